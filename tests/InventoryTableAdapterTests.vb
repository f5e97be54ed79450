''' <summary>
''' Exercises the typed table adapter against the database without any form: filling all rows,
''' filling one row by id, and sending inserts, updates and deletes back. Each test gets a fresh
''' adapter and an empty table.
''' </summary>
Public Class InventoryTableAdapterTests

    Private ReadOnly adapter As New TalbeTec.BBSDataSetTableAdapters.InventoryTableAdapter()
    Private ReadOnly table As New TalbeTec.BBSDataSet.InventoryDataTable()

    <Fact>
    Public Sub FillBringsEveryRow()
        Dim first As Integer = AddItem(UniqueName("fill"))
        Dim second As Integer = AddItem(UniqueName("fill"))

        adapter.Fill(table)

        Assert.Equal(CInt(CLng(Scalar("SELECT COUNT(*) FROM Inventory"))), table.Count)
        Assert.NotNull(table.FindByInventoryID(first))
        Assert.NotNull(table.FindByInventoryID(second))
    End Sub

    <Fact>
    Public Sub FillByInventoryIDBringsOnlyThatRow()
        Dim name As String = UniqueName("one")
        Dim id As Integer = AddItem(name)
        AddItem(UniqueName("other"))
        adapter.Fill(table)

        ' The table already holds every row, so a count of one shows that this fill clears it
        ' first.
        adapter.FillByInventoryID(table, id)

        Assert.Equal(1, table.Count)
        Assert.Equal(id, table(0).InventoryID)
        Assert.Equal(name, table(0).ItemName)
        Assert.Equal(4.25D, table(0).Cost)
    End Sub

    <Fact>
    Public Sub UpdateInsertsChangesAndDeletes()
        adapter.Fill(table)
        Dim row As TalbeTec.BBSDataSet.InventoryRow = table.AddInventoryRow("N1", UniqueName("new"), "desc", "7", 12.5D)

        adapter.Update(table)

        ' The insert writes the generated id back into the row; comparing it with the table's
        ' largest id relies on tests not running in parallel.
        Assert.Equal(CInt(Scalar("SELECT MAX(InventoryID) FROM Inventory")), row.InventoryID)
        Assert.Equal(row.ItemName, ItemName(row.InventoryID))
        Assert.Equal(12.5D, CDec(Scalar("SELECT Cost FROM Inventory WHERE InventoryID = @p0", row.InventoryID)))

        Dim changed As String = UniqueName("changed")
        row.ItemName = changed
        adapter.Update(table)
        Assert.Equal(changed, ItemName(row.InventoryID))
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM Inventory WHERE ItemName = @p0", changed)))

        ' The id is read before Delete, because a deleted row's values can no longer be read.
        Dim id As Integer = row.InventoryID
        row.Delete()
        adapter.Update(CType(row, DataRow))
        Assert.Null(ItemName(id))
    End Sub
End Class
