''' <summary>
''' Drives the edit and delete flows, from list screen to details screen, against the real database.
''' Each test instance inserts two items: the picked one, which the test opens through the list
''' grid, and another that must come out unchanged. OpenPicked shows the list, clicks the picked row
''' and fetches the single details form that opens. Dispose closes every open form, so the next
''' test's lookup again finds just one.
''' </summary>
Public Class EditAndDeleteTests
    Implements IDisposable

    Private ReadOnly otherName As String = UniqueName("other")
    Private ReadOnly other As Integer = AddItem(otherName)
    Private ReadOnly picked As Integer = AddItem(UniqueName("picked"))

    ' Shows a list screen, clicks the picked item's row and returns the details screen that opens.
    Private Function OpenPicked(Of T As Form)(ByVal grid As DataGridView) As T
        grid.FindForm().Show()
        ClickRow(grid, picked)
        Return OpenForm(Of T)()
    End Function

    <Fact>
    Public Sub EditOpensTheClickedItemAndSavesTheChange()
        Dim list As New TalbeTec.EditInventory()

        Dim details As TalbeTec.EditInventoryDetails = OpenPicked(Of TalbeTec.EditInventoryDetails)(list.InventoryDataGridView)
        ' Picking a row disposes the list screen, and the details screen is bound to that one item
        ' only.
        Assert.True(list.IsDisposed)
        Assert.Equal(1, details.InventoryBindingSource.Count)
        Assert.Equal(CStr(picked), details.InventoryIDTextBox.Text)
        Dim changed As String = UniqueName("edited")
        details.ItemNameTextBox.Text = changed
        ' Setting Text alone does not reach the data source; WriteValue pushes it into the bound
        ' row before the save.
        details.ItemNameTextBox.DataBindings(0).WriteValue()

        Assert.True(ClickClosingMessage(AddressOf details.SaveChangesButton.PerformClick, "Changes Saved"))

        Assert.True(details.IsDisposed)
        Assert.Equal(changed, ItemName(picked))
        Assert.Equal(otherName, ItemName(other))
    End Sub

    <Fact>
    Public Sub EditOfAnItemWithNoCostIsSavedWithCostLeftEmptyButNotWithCostNotANumber()
        Scalar("UPDATE Inventory SET Cost = NULL WHERE InventoryID = @p0", picked)
        Dim details As TalbeTec.EditInventoryDetails = OpenPicked(Of TalbeTec.EditInventoryDetails)(New TalbeTec.EditInventory().InventoryDataGridView)

        TypeInto(details.InStockTextBox, "7")
        TypeInto(details.CostComboBox, "abc")
        ' ClickButton clicks only if the focus can leave the cost box, so a refused cost means no
        ' save and no message.
        Assert.False(ClickClosingMessage(Sub() ClickButton(details.SaveChangesButton), "Changes Saved"))
        TypeInto(details.CostComboBox, "")

        Assert.True(ClickClosingMessage(Sub() ClickButton(details.SaveChangesButton), "Changes Saved"))
        ' IFNULL turns the cost stored as NULL into an empty field, giving 7 followed by a bare
        ' separator.
        Assert.Equal("7|", Scalar("SELECT CONCAT(InStock, '|', IFNULL(Cost, '')) FROM Inventory WHERE InventoryID = @p0", picked))
    End Sub

    <Fact>
    Public Sub DeleteOpensTheClickedItemAndRemovesOnlyIt()
        Dim list As New TalbeTec.DeleteInventory()

        Dim details As TalbeTec.DeleteInventoryDetails = OpenPicked(Of TalbeTec.DeleteInventoryDetails)(list.InventoryDataGridView)
        Assert.True(list.IsDisposed)
        Assert.Equal(1, details.InventoryBindingSource.Count)
        Assert.Equal(CStr(picked), details.InventoryIDTextBox.Text)

        Assert.True(ClickClosingMessage(AddressOf details.DeleteItemButton.PerformClick, "Deleted"))

        Assert.True(details.IsDisposed)
        Assert.Null(ItemName(picked))
        Assert.Equal(otherName, ItemName(other))
    End Sub

    <Fact>
    Public Sub DeleteThatTheDatabaseRefusesIsNotReportedAsDoneAndCanBeTriedAgain()
        ' A row referencing the picked item makes the database refuse its deletion; IF NOT EXISTS
        ' reuses the table if it is already there.
        Scalar("CREATE TABLE IF NOT EXISTS OrderLines (InventoryID INT, FOREIGN KEY (InventoryID) REFERENCES Inventory (InventoryID))")
        Scalar("INSERT INTO OrderLines VALUES (@p0)", picked)
        Dim details As TalbeTec.DeleteInventoryDetails = OpenPicked(Of TalbeTec.DeleteInventoryDetails)(New TalbeTec.DeleteInventory().InventoryDataGridView)

        Assert.True(ClickClosingMessage(AddressOf details.DeleteItemButton.PerformClick, "Not Deleted"))
        ' A refused delete keeps the details screen open, so the same button can be clicked again.
        Assert.False(details.IsDisposed)
        Assert.NotNull(ItemName(picked))

        Scalar("DROP TABLE OrderLines")
        Assert.True(ClickClosingMessage(AddressOf details.DeleteItemButton.PerformClick, "Deleted"))
        Assert.Null(ItemName(picked))
    End Sub

    <Fact>
    Public Sub DeleteDetailsOpenedOnItsOwnShowsEveryItem()
        Dim details As New TalbeTec.DeleteInventoryDetails()
        details.Show()

        ' COUNT(*) comes back as a Long, so it is converted before being compared with the bound
        ' row count.
        Assert.Equal(CInt(CLng(Scalar("SELECT COUNT(*) FROM Inventory"))), details.InventoryBindingSource.Count)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
