Public Class AddInventoryItem

    Private Sub InventoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryBindingNavigatorSaveItem.Click
        ' Pushes the boxes' text into the row first (Mono's Validate does nothing).
        Me.ValidateChildren()
        ' Commits the pending new row; without this, Update skips the row just added.
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.BBSDataSet.Inventory)
        ' Shows the InventoryID that the database gave the row; Mono's boxes don't reread a changed row.
        Me.InventoryBindingSource.ResetBindings(False)
        MsgBox("Saved", , "Saved")
    End Sub

    Private Sub AddInventoryItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InventoryTableAdapter.Fill(Me.BBSDataSet.Inventory)

    End Sub

    Private Sub InventoryBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles InventoryBindingSource.ListChanged
        ' Mono's AddNew leaves Position on the old row: move to the added one, so the boxes edit it.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            Me.InventoryBindingSource.Position = e.NewIndex
        End If
    End Sub
End Class
