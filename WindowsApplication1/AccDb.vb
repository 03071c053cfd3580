''' <summary>
''' The one connection that every form shares. ConnectDb opens it on the project's connection
''' string when it is not open yet.
''' </summary>
Module AccDb
    Public cnn As New OleDb.OleDbConnection(My.Settings.project1ConnectionString)

    Public Sub ConnectDb()
        If cnn.State <> ConnectionState.Open Then cnn.Open()
    End Sub
End Module
