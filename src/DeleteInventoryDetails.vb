Public Class DeleteInventoryDetails

    ''' <summary>
    ''' Set by LoadInventoryItem so that Load keeps the single-item fill instead of refilling every row.
    ''' </summary>
    Private loadedByID As Boolean

    Friend Sub LoadInventoryItem(ByVal InventoryID As Integer)
        Me.InventoryTableAdapter.FillByInventoryID(Me.BBSDataSet.Inventory, InventoryID)
        loadedByID = True

    End Sub
    Private Sub InventoryBindingNavigatorSaveItem_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.BBSDataSet.Inventory)

    End Sub

    Private Sub DeleteInventoryDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not loadedByID Then
            Me.InventoryTableAdapter.Fill(Me.BBSDataSet.Inventory)
        End If

    End Sub

    Private Sub DeleteItemButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteItemButton.Click
        Dim eRow As DataRow

        eRow = CType(Me.InventoryBindingSource.Current, DataRowView).Row

        Try
            Me.InventoryBindingSource.EndEdit()
            ' Delete only marks the row, and Update sends it to the database. AcceptChanges must
            ' come after, because run earlier it would drop the row unsent.
            eRow.Delete()
            Me.InventoryTableAdapter.Update(eRow)
            Me.BBSDataSet.AcceptChanges()
        Catch ex As Exception
            ' The database refused the delete: the row comes back, so the item stays shown and can be tried again.
            eRow.RejectChanges()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Not Deleted")
            Return
        End Try

        MsgBox("Deleted", , "Deleted")
        Me.Close()
    End Sub
End Class
