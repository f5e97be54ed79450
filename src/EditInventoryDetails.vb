''' <summary>
''' Shows and edits one inventory record: the caller loads the record by InventoryID before showing
''' the form, and saving validates the form, writes the Inventory table back, confirms, then closes.
''' </summary>
Public Class EditInventoryDetails

    Friend Sub LoadInventoryItem(ByVal InventoryID As Integer)
        Me.InventoryTableAdapter.FillByInventoryID(BBSDataSet.Inventory, InventoryID)

    End Sub

    Private Sub EditInventoryDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub SaveChangesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveChangesButton.Click
        Me.Validate()
        ' Commits the bound controls' pending edit into the row so that Update sees the change.
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.BBSDataSet.Inventory)
        MsgBox("Saved", MsgBoxStyle.OkOnly, "Changes Saved")
        Me.Close()

    End Sub
End Class
