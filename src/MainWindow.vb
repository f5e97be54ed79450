''' <summary>
''' Serves as a launcher: each of its three buttons creates a fresh instance of one inventory screen
''' and shows it without blocking, so repeated clicks open more independent windows and this window
''' stays usable.
''' </summary>
Public Class MainWindow

    Private Sub AddInventoryItemButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddInventoryItemButton.Click
        Dim form As New AddInventoryItem
        form.Show()
    End Sub

    Private Sub EditInventoryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditInventoryButton.Click
        Dim form As New EditInventory
        form.Show()
    End Sub

    Private Sub DeleteInventoryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteInventoryButton.Click
        Dim form As New DeleteInventory
        form.Show()
    End Sub
End Class
