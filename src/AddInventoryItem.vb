Public Class AddInventoryItem

    Private Sub InventoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryBindingNavigatorSaveItem.Click
        ' Pushes the focused box's text into the row first.
        Me.Validate()
        ' Commits the pending new row; without this, Update skips the row just added.
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.BBSDataSet.Inventory)
        MsgBox("Saved", , "Saved")
    End Sub

    Private Sub AddInventoryItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InventoryTableAdapter.Fill(Me.BBSDataSet.Inventory)

    End Sub
End Class
