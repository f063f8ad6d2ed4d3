''' <summary>Opens the program's connection once (DbConLoad reads dbcon.ini beside the tests) and runs test SQL.</summary>
Public Module Db
    Public Sub Open()
        If myCon IsNot Nothing Then Exit Sub
        modCommon.BasePath = AppDomain.CurrentDomain.BaseDirectory
        DbConLoad(True)
    End Sub

    Public Sub Exec(sql As String, Optional param As Object = Nothing)
        Open()
        DpExecute(myCon, sql, param, WSREC.DBDir)
    End Sub
End Module
