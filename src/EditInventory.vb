''' <summary>
''' Loads the whole Inventory table into the form's dataset when the form opens. Clicking a grid
''' cell opens a new details form for the current row's InventoryID, then closes this form.
''' </summary>
Public Class EditInventory

    Private Sub InventoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.BBSDataSet.Inventory)

    End Sub

    Private Sub EditInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InventoryTableAdapter.Fill(Me.BBSDataSet.Inventory)

    End Sub

    Private Sub InventoryDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InventoryDataGridView.CellContentClick
        ' Picks the row from the binding source's current position, not from the clicked cell's
        ' indexes.
        Dim rowView As DataRowView = CType(InventoryBindingSource.Current, DataRowView)
        Dim invRow As BBSDataSet.InventoryRow = CType(rowView.Row, BBSDataSet.InventoryRow)

        Dim details As New EditInventoryDetails
        details.LoadInventoryItem(invRow.InventoryID)
        details.Show()
        Me.Close()

    End Sub


End Class
