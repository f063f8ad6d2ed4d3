Public Class DataQueryTests
    Public Sub New()
        Db.Open()
        If Not modInfo.TableExist(myCon, "", WSREC.DBDir, "displayset") Then modInfo.displaysetCreat(myCon)
    End Sub

    <Fact>
    Public Sub DoctorSQstrGivesTickedRoomsWithTheirStatus()
        Db.Exec("DELETE FROM displayset WHERE ds_computer = 'T-DQ'")
        Db.Exec("INSERT INTO displayset (ds_computer, ds_etc1, ds_etc5) VALUES ('T-DQ', '01  03 ', '01,A/02,D/03,B')")
        Dim codes() As String = Nothing
        Dim hasStatus As Boolean
        Dim status = New DataQuery().DoctorSQstr(False, "T-DQ", codes, hasStatus)
        Assert.Equal({"01", "03"}, codes)
        Assert.Equal({"A", "B"}, status)
        Assert.True(hasStatus)
    End Sub
End Class
