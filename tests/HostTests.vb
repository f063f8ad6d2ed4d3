''' <summary>The entry points a host program uses: clsInfo, clsMent and JdQuery.</summary>
Public Class HostTests
    ''' <summary>
    ''' Passed to infoShow and DirectStart; only its ID is set.
    ''' </summary>
    Private user As pelnodexVarSetup.clsVarSetup.userRecord

    Public Sub New()
        Db.Open()
        Seed.Rooms()
        Ui.Reset()
        user.ID = "host"
    End Sub

    <Fact>
    Public Sub InfoShowMakesJinryocloseAndShowsTheSettingsWithTheHostsConnection()
        ' Dropped first, so the existence check below proves that infoShow creates the table.
        Db.Exec("DROP TABLE IF EXISTS jinryoclose")
        Call New clsInfo(myCon).infoShow(user)
        ' Lets the settings form show before it is looked up.
        Ui.Pump(300)
        Dim f = Ui.OpenForm(Of frmInfoMain)()
        Try
            Assert.True(modInfo.TableExist(myCon, "", WSREC.DBDir, "jinryoclose"))
            Assert.Same(myCon, f.Connection)
            Assert.Equal(Seed.Machine, f.cmbComputer.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DirectStartOpensTheNamedComputersSavedLayout()
        ' Saving layout 29 here leaves a displayset row for this machine to copy.
        Boards.Show(Of frmDpLengthWithOutAD01)(29, 1, Sub(f, d) Assert.Equal(Seed.Machine, d.DIR.computer))
        Db.Exec("DROP TEMPORARY TABLE IF EXISTS copyset")
        Db.Exec("CREATE TEMPORARY TABLE copyset AS SELECT * FROM displayset WHERE ds_computer = @Machine", New With {Seed.Machine})
        ' The copy becomes PC-OTHER's row with ds_dpconfig '3', which DirectStart is expected to
        ' open as frmDpLayout03.
        Db.Exec("UPDATE copyset SET ds_computer = 'PC-OTHER', ds_dpconfig = '3'")
        Db.Exec("REPLACE INTO displayset SELECT * FROM copyset")
        Ui.Reset()
        Ui.WhileBlocked(1500, Sub()
                                  Dim shown = Ui.OpenForm(Of frmDpLayout03)()
                                  Assert.Equal("PC-OTHER", shown.DIR.computer)
                                  ' Starting directly must not ask for the change confirmation.
                                  Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("변경하시겠습니까"))
                                  ' Ends the display with 종료, as Boards.Show does.
                                  Ui.OpenForm(Of frmInfoMain)().btndpend.PerformClick()
                              End Sub, Sub() Call New clsInfo(myCon).DirectStart(user, "PC-OTHER"))
        ' The settings form is still open after the display ends, so it is closed here.
        Ui.OpenForm(Of frmInfoMain)().Close()
    End Sub

    <Fact>
    Public Sub InfoMentJoinsTheComputersMessagesInCodeOrder()
        If Not modInfo.TableExist(myCon, "", WSREC.DBDir, "dinfoment") Then modInfo.dinfomentCreate(myCon)
        Db.Exec("DELETE FROM dinfoment WHERE dif_computer IN ('T-MENT', 'T-NONE')")
        Db.Exec("INSERT INTO dinfoment (dif_computer, dif_code, dif_value2) VALUES ('T-MENT', '002', '둘째'), ('T-MENT', '001', '첫째')")
        ' Values come in dif_code order, 001 before 002 though it was inserted later, each with a
        ' space before it.
        Assert.Equal(" 첫째 둘째", New clsMent().InfoMent("T-MENT"))
        ' A computer with no rows gets the fixed prompt instead.
        Assert.Equal("안내멘트를 설정해주세요!!", New clsMent().InfoMent("T-NONE"))
    End Sub

    ''' <summary>Today's queue of room 09: checks 2, 4 and 5 left out, by time; 보류 and the eye-clinic order.</summary>
    <Theory>
    <InlineData(EnumInfo.일반, "1", "A3,A1,A6,A2")>
    <InlineData(EnumInfo.일반, "0", "A3,A6,A2")>
    <InlineData(EnumInfo.안과, "1", "A1,A2,A3,A6")>
    Public Sub JDQueryGivesTodaysQueueOfTheRoom(kind As EnumInfo, boryu As String, expected As String)
        Db.Exec("DELETE FROM jd WHERE jd_jinchal = '09'")
        ' Fields are chart, time, jd_check, jd_boryu and jd_gubun. With boryu "1", A4 and A5
        ' (checks 2 and 4) drop out and the rest run by time: A3 0900, A1 0910, A6 0920, A2 0950.
        ' Boryu "0" also drops A1, whose jd_boryu is 1. The eye clinic puts A1 and A2 (with 검사)
        ' first.
        Dim rows = {("A1", "0910", "0", "1", "검사"), ("A2", "0950", "3", "0", "검사"), ("A3", "0900", "1", "0", ""),
                    ("A4", "0905", "2", "0", ""), ("A5", "0906", "4", "0", ""), ("A6", "0920", "0", "0", "")}
        For Each r In rows
            Db.Exec("INSERT INTO jd (jd_ymd, jd_chart, jd_time, jd_jinchal, jd_suname, jd_check, jd_boryu, jd_gubun) VALUES (@Today, @Chart, @Time, '09', @Chart, @Check, @Boryu, @Gubun)",
                    New With {Boards.Today, .Chart = r.Item1, .Time = r.Item2, .Check = r.Item3, .Boryu = r.Item4, .Gubun = r.Item5})
        Next
        ' Same room on another day, so it never appears in today's queue.
        Db.Exec("INSERT INTO jd (jd_ymd, jd_chart, jd_time, jd_jinchal, jd_suname) VALUES ('20200101', 'A7', '0800', '09', 'A7')")
        Dim dt = New JdQuery().JDQuery(kind, 0, boryu, 1, {"0"}, {"09"}, 0)
        Assert.Equal(expected, String.Join(",", dt.AsEnumerable().Select(Function(r) r("chart"))))
    End Sub

    <Theory>
    <InlineData("01,A", "내과")>
    <InlineData("01,B", "휴진")>
    <InlineData("01,C", "수술중")>
    Public Sub UpdateQueueLabelsTitlesTheRoomByItsStatus(status As String, title As String)
        Dim titles = {New DevComponents.DotNetBar.LabelX}
        Dim counts = {New DevComponents.DotNetBar.LabelX}
        ' The count label takes the given "3"; the status letter after the room code picks the
        ' title.
        Call New JdQuery().UpdateQueueLabels(titles, counts, 1, 0, EnumInfo.일반, "1", {"3"}, {"내과"}, 0, {status})
        Assert.Equal(title, titles(0).Text)
        Assert.Equal("3", counts(0).Text)
    End Sub
End Class
