''' <summary>
''' Starts the application the way its own startup does, then checks that each main window button
''' opens its screen.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    <Fact>
    Public Sub StartsTheMainWindowWhoseButtonsOpenTheThreeScreens()
        ' What My.Application.Run does first: create the main form.
        Dim app As New TalbeTec.My.MyApplication()
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are not public, so both are reached by reflection; the
        ' created form must be a MainWindow.
        GetType(TalbeTec.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main As TalbeTec.MainWindow = Assert.IsType(Of TalbeTec.MainWindow)(GetType(TalbeTec.My.MyApplication).GetProperty("MainForm", flags).GetValue(app))
        main.Show()

        main.AddInventoryItemButton.PerformClick()
        main.EditInventoryButton.PerformClick()
        main.DeleteInventoryButton.PerformClick()

        ' OpenForm requires exactly one open form of each type, so each click must have opened
        ' exactly one screen.
        Assert.True(OpenForm(Of TalbeTec.AddInventoryItem)().Visible)
        Assert.True(OpenForm(Of TalbeTec.EditInventory)().Visible)
        Assert.True(OpenForm(Of TalbeTec.DeleteInventory)().Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
