''' <summary>
''' Checks two query helpers against the database opened by Db: DoctorSQstr, which reads a
''' computer's ticked rooms and their statuses from displayset, and JDQuery's ordering of an eye
''' clinic's queue. The constructor creates displayset when it is missing, so the first test can
''' write to it.
''' </summary>
Public Class DataQueryTests
    Public Sub New()
        Db.Open()
        If Not modInfo.TableExist(myCon, "", WSREC.DBDir, "displayset") Then modInfo.displaysetCreat(myCon)
    End Sub

    <Fact>
    Public Sub DoctorSQstrGivesTickedRoomsWithTheirStatus()
        Db.Exec("DELETE FROM displayset WHERE ds_computer = 'T-DQ'")
        ' Rooms 01 and 03 are ticked and 02's slot is blank, so only the A of 01 and the B of 03
        ' come back.
        Db.Exec("INSERT INTO displayset (ds_computer, ds_etc1, ds_etc5) VALUES ('T-DQ', '01  03 ', '01,A/02,D/03,B')")
        Dim codes() As String = Nothing
        Dim hasStatus As Boolean
        Dim status = New DataQuery().DoctorSQstr(False, "T-DQ", codes, hasStatus)
        Assert.Equal({"01", "03"}, codes)
        Assert.Equal({"A", "B"}, status)
        Assert.True(hasStatus)
    End Sub

    ''' <summary>An eye clinic's queue for a room lists the rows with a jd_gubun first, each part by time (not by chart).</summary>
    <Fact>
    Public Sub EyeClinicQueueListsMarkedRowsFirstEachByTime()
        Boards.ClearQueue()
        ' Chart order would put 가 first; the expected order is 라 and 다 (marked, 0902 and 0904),
        ' then 나 and 가 (0901 and 0903).
        For Each r In {({"가", "0903", ""}), ({"나", "0901", ""}), ({"다", "0904", "X"}), ({"라", "0902", "X"})}
            Db.Exec("INSERT INTO jd (jd_ymd, jd_chart, jd_time, jd_jinchal, jd_suname, jd_gubun) VALUES (@Today, @Chart, @Time, '01', @Chart, @Gubun)",
                    New With {Boards.Today, .Chart = r(0), .Time = r(1), .Gubun = r(2)})
        Next
        Dim queue = New JdQuery().JDQuery(EnumInfo.안과, 0, "0", 1, {"내과"}, {"01"}, 0)
        ' Clearing before the assertion leaves no rows behind even when it fails.
        Boards.ClearQueue()
        Assert.Equal({"라", "다", "나", "가"}, queue.Rows.Cast(Of DataRow)().Select(Function(row) CStr(row("chart"))))
    End Sub
End Class
