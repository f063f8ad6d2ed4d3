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

''' <summary>Rows every test may rely on: this machine and another in computer, rooms 01 and 02 in doctor.</summary>
Public Module Seed
    Public ReadOnly Machine As String = Environment.MachineName

    Public Sub Rooms()
        Db.Exec("INSERT IGNORE INTO computer (computer_name) VALUES (@Machine), ('PC-OTHER')", New With {Machine})
        Db.Exec("INSERT IGNORE INTO doctor (doctor_code, doctor_ymd, doctor_myung, doctor_name) VALUES ('01', '20200101', '내과', '김의사'), ('02', '20200101', '외과', '이의사')")
    End Sub
End Module
