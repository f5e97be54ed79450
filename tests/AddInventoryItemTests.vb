''' <summary>
''' Drives the add screen against the real database: each test types a new row into the form, saves
''' it, and reads what was stored back with SQL. Every test gets its own form, opened by the
''' constructor, and Dispose closes all open forms afterwards.
''' </summary>
Public Class AddInventoryItemTests
    Implements IDisposable

    Private ReadOnly form As New TalbeTec.AddInventoryItem()

    Public Sub New()
        ' Leaves the database's next id ahead of the table's own, so the id shown must come from the database.
        Scalar("DELETE FROM Inventory WHERE InventoryID = @p0", AddItem(UniqueName("gap")))
        form.Show()
    End Sub

    Private Sub Type(ByVal itemName As String, ByVal cost As String)
        ' Starts a new empty row in the form's binding source, and the typed values land in it.
        form.BindingNavigatorAddNewItem.PerformClick()
        TypeInto(form.ItemNoTextBox, "A-1")
        TypeInto(form.ItemNameTextBox, itemName)
        TypeInto(form.ItemDescriptionTextBox, "added")
        TypeInto(form.InStockTextBox, "9")
        ' Cost is typed last, so the cursor is still in the cost box when the save is clicked.
        TypeInto(form.CostComboBox, cost)
    End Sub

    <Fact>
    Public Sub AddedItemIsSavedAndShowsTheDatabaseId()
        Dim name As String = UniqueName("add")
        Type(name, "19.99")

        Assert.True(ClickClosingMessage(AddressOf form.InventoryBindingNavigatorSaveItem.PerformClick, "Saved"))

        Dim id As Integer = CInt(Scalar("SELECT InventoryID FROM Inventory WHERE ItemName = @p0", name))
        Assert.Equal(CStr(id), form.InventoryIDTextBox.Text)
        ' CONCAT_WS skips NULL values, so a cost that was not stored would drop its field rather
        ' than leave an empty one.
        Assert.Equal("A-1|added|9|19.99", Scalar("SELECT CONCAT_WS('|', ItemNo, ItemDescription, InStock, Cost) FROM Inventory WHERE InventoryID = @p0", id))
    End Sub

    <Fact>
    Public Sub CostThatIsNotANumberIsNotStored()
        Dim name As String = UniqueName("cost")
        Type(name, "abc")

        Assert.True(ClickClosingMessage(AddressOf form.InventoryBindingNavigatorSaveItem.PerformClick, "Saved"))

        ' The save still reports success, and the unusable cost ends up NULL.
        Assert.Equal(DBNull.Value, Scalar("SELECT Cost FROM Inventory WHERE ItemName = @p0", name))
    End Sub

    <Fact>
    Public Sub SecondItemIsStoredAfterTheCursorWasLeftInTheNewRowsEmptyCost()
        Type(UniqueName("first"), "3.50")
        Assert.True(ClickClosingMessage(AddressOf form.InventoryBindingNavigatorSaveItem.PerformClick, "Saved"))
        Dim name As String = UniqueName("second")
        Type(name, "0.75")

        Assert.True(ClickClosingMessage(AddressOf form.InventoryBindingNavigatorSaveItem.PerformClick, "Saved"))

        Assert.Equal("A-1|added|9|0.75", Scalar("SELECT CONCAT_WS('|', ItemNo, ItemDescription, InStock, Cost) FROM Inventory WHERE ItemName = @p0", name))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
