' Drives the program's forms as a user would: message boxes are closed, grid rows clicked.
Friend Module Forms

    ' Runs a click whose handler shows a message box, closes every box, and tells whether one with the caption came up.
    Friend Function ClickClosingMessage(ByVal click As Action, ByVal caption As String) As Boolean
        Dim seen As Boolean = False
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                        seen = seen OrElse box.Text = caption
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        click()
        closer.Stop()
        closer.Dispose()
        Return seen
    End Function

    ' Makes the row of an item the grid's current one and raises the click on one of its cells.
    Friend Sub ClickRow(ByVal grid As DataGridView, ByVal inventoryID As Integer)
        Dim row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells(0).Value) = inventoryID)
        grid.CurrentCell = row.Cells(2)
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(grid, New Object() {New DataGridViewCellEventArgs(2, row.Index)})
    End Sub

    ' Clicks into a box and types as a user would: the text goes where the cursor is, and the cursor
    ' stays in the box it should leave when that box refuses its text.
    Friend Sub TypeInto(ByVal box As Control, ByVal text As String)
        box.Focus()
        box.FindForm().ActiveControl.Text = text
    End Sub

    ' Clicks a button as a user would: it is clicked only when the cursor can move onto it.
    Friend Sub ClickButton(ByVal button As Button)
        If button.Focus() Then button.PerformClick()
    End Sub

    Friend Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    Friend Sub CloseAll()
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Module
