''' <summary>
''' Shows every inventory row in a grid, and when a cell's content is clicked, opens a
''' DeleteInventoryDetails form loaded with only the current row, then closes itself. The clicked
''' row is read through InventoryBindingSource, whose Current must be a DataRowView backed by a
''' typed InventoryRow.
''' </summary>
Public Class DeleteInventory

    Private Sub InventoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.BBSDataSet.Inventory)

    End Sub

    Private Sub DeleteInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the dataset with all inventory rows so the grid lists every item.
        Me.InventoryTableAdapter.Fill(Me.BBSDataSet.Inventory)

    End Sub

    Private Sub InventoryDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InventoryDataGridView.CellContentClick
        Dim sDetails As DeleteInventoryDetails
        Dim sInventory As TalbeTec.BBSDataSet.InventoryRow
        Dim drv As DataRowView

        ' Current follows the grid's current row; the cast fails if no row is current.
        drv = CType(Me.InventoryBindingSource.Current, DataRowView)
        sInventory = CType(drv.Row, TalbeTec.BBSDataSet.InventoryRow)

        sDetails = New DeleteInventoryDetails()

        ' Passes only the ID, so the details form refetches that single row into its own dataset.
        sDetails.LoadInventoryItem(sInventory.InventoryID)

        ' LoadInventoryItem must run before Show, because Show raises Load, which fills the whole table
        ' unless loadedByID is already set.
        sDetails.Show()
        Me.Close()

    End Sub

End Class
