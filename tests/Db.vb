' Reads and writes the Inventory table of MariaDB directly, so that tests check what the program stored.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Db

    Friend Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New MySqlConnection(TalbeTec.My.MySettings.Default.BBSConnectionString)
            connection.Open()
            Using command As New MySqlCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Friend Function AddItem(ByVal name As String) As Integer
        ' The INSERT yields no result set, so the value returned is the new row's id from the
        ' SELECT; the one name fills both ItemNo and ItemName.
        Return CInt(Scalar("INSERT INTO Inventory (ItemNo, ItemName, ItemDescription, InStock, Cost) VALUES (@p0, @p0, 'test item', '3', 4.25); SELECT LAST_INSERT_ID()", name))
    End Function

    Friend Function ItemName(ByVal id As Integer) As Object
        Return Scalar("SELECT ItemName FROM Inventory WHERE InventoryID = @p0", id)
    End Function

    Friend Function UniqueName(ByVal prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function
End Module
