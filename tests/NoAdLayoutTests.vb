Imports System.Reflection
Imports DevComponents.DotNetBar

''' <summary>Layouts 29, 30 and 32 (frmDpLengthWithOutAD01, 02, 04) opened from the settings screen.</summary>
Public Class NoAdLayoutTests
    Implements IDisposable

    Private Const Notice As String = "접수 순서대로 모십니다"

    Public Sub New()
        Db.Open()
        Seed.Rooms()
        Db.Exec("INSERT IGNORE INTO doctor (doctor_code, doctor_ymd, doctor_myung, doctor_name) VALUES ('03', '20200101', '소아과', '박의사')")
        If modInfo.TableExist(myCon, "", WSREC.DBDir, "displayset") Then Db.Exec("DELETE FROM displayset WHERE ds_computer = @Machine", New With {Seed.Machine})
        Boards.ClearQueue()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If modInfo.TableExist(myCon, "", WSREC.DBDir, "dinfoment") Then Db.Exec("DELETE FROM dinfoment WHERE dif_computer = @Machine", New With {Seed.Machine})
    End Sub

    ''' <summary>
    ''' Opened from the settings screen, the board shows the waiting count, clock and this computer's
    ''' notice; a patient called in (waiting with a mark left from before the board opened) pops up
    ''' once and is marked (jd_etc5 '1'), sent back to waiting is unmarked and pops up again when
    ''' called again; 종료 closes the board (no call pops up after it)
    ''' and gives the settings back.
    ''' </summary>
    <Theory>
    <InlineData(29)>
    <InlineData(30)>
    <InlineData(32)>
    Public Sub ShowsCountClockNoticeAndPopsACallUpOnce(layout As Integer)
        Boards.Waiting("01", 3, "김가")
        Db.Exec("UPDATE jd SET jd_etc5 = '1' WHERE jd_ymd = @Today AND jd_chart = '김가2'", New With {Boards.Today})
        Open(layout, 1,
             Sub(f, d)
                 Assert.Equal({"3", Format(Date.Now, "yyyy-MM-dd"), " " & Notice}, {Ctl(d, "DaegiLabel").Text, Ctl(d, "lblDate").Text, Ctl(d, "txtInfo").Text})
                 Assert.NotEqual("", Ctl(d, "lblTime").Text)
                 Assert.True(Ctl(d, "txtInfo").Left < Screen.PrimaryScreen.Bounds.Width, "notice line not moving")
                 Db.Exec("UPDATE jd SET jd_check = '3' WHERE jd_ymd = @Today AND jd_chart = '김가2'", New With {Boards.Today})
                 Dim called = Function() My_SELECT(myCon, "SELECT jd_etc5 FROM jd WHERE jd_chart = '김가2'", WSREC.DBDir).Rows(0)(0) & ""
                 Assert.Equal({"김☆2/내과"}, Ui.Seen(Of PopupJinryo)(AddressOf Popup, Sub() Ui.PumpUntil(Function() called() = "1", 9000)))
                 Assert.Empty(Ui.Seen(Of PopupJinryo)(AddressOf Popup, Sub() Ui.Pump(1500)))
                 Db.Exec("UPDATE jd SET jd_check = '0' WHERE jd_ymd = @Today AND jd_chart = '김가2'", New With {Boards.Today})
                 Assert.True(Ui.PumpUntil(Function() called() = "", 3000), "sent back to waiting, still marked")
                 Db.Exec("UPDATE jd SET jd_check = '3' WHERE jd_ymd = @Today AND jd_chart = '김가2'", New With {Boards.Today})
                 Assert.Equal({"김☆2/내과"}, Ui.Seen(Of PopupJinryo)(AddressOf Popup, Sub() Ui.PumpUntil(Function() called() = "1", 9000)))
                 f.btndpend.PerformClick()
                 Assert.True(d.IsDisposed AndAlso f.btnOpen.Visible AndAlso f.pnlDPconfig.Enabled)
                 Db.Exec("UPDATE jd SET jd_check = '3' WHERE jd_ymd = @Today AND jd_chart = '김가3'", New With {Boards.Today})
                 Assert.Empty(Ui.Seen(Of PopupJinryo)(AddressOf Popup, Sub() Ui.Pump(1500)))
             End Sub)
    End Sub

    ''' <summary>
    ''' A room of more names than a page (01: 20, 02: 40) shows them a page at a time (a patient on
    ''' the second page wears its own badge), the next room follows, then the first again.
    ''' </summary>
    <Theory>
    <InlineData(29, 20)>
    <InlineData(30, 40)>
    Public Sub ARoomPagesByThePageSizeThenTheNextRoomFollows(layout As Integer, size As Integer)
        Boards.Waiting("01", size + 3, "김가")
        Boards.Waiting("02", 2, "이나")
        Db.Exec("UPDATE jd SET jd_etc7 = '1', jd_xray = '1' WHERE jd_chart = @Chart", New With {.Chart = "김가" & (size + 2)})
        Dim first = String.Join(" ", Enumerable.Range(1, size).Select(Function(i) "김☆" & i))
        Cycles(layout, 2, Function(d) Column(d, "A", "lblJinTitleNum1", "DaegiLabel"),
               {$"01 {size + 3}: {first}", $"01 {size + 3}: 김☆{size + 1} 김☆{size + 2}[촬영완료] 김☆{size + 3}", "02 2: 이☆1 이☆2"})
    End Sub

    ''' <summary>
    ''' Layout 32 shows two rooms side by side (split evenly) and turns the page only when both columns have shown
    ''' all their names (badges on the second turn too); an odd last room leaves the right side empty.
    ''' </summary>
    <Fact>
    Public Sub TwoRoomsSideBySideAndAnOddLastRoomLeavesTheRightEmpty()
        Boards.Waiting("01", 23, "김가")
        Boards.Waiting("02", 1, "이나")
        Boards.Waiting("03", 1, "박다")
        Db.Exec("UPDATE jd SET jd_etc7 = '1', jd_xray = '1' WHERE jd_chart = '김가22'")
        Dim first = String.Join(" ", Enumerable.Range(1, 20).Select(Function(i) "김☆" & i))
        Cycles(32, 3, Function(d) Column(d, "A", "lblJinTitleNum1", "DaegiLabel") & " | " & Column(d, "B", "lblJinTitleNum2", "DetailLabel2"),
               {$"01 23: {first} | 02 1: 이☆1", "01 23: 김☆21 김☆22[촬영완료] 김☆23 | 02 1: 이☆1", "03 1: 박☆1 |  0: "},
               Sub(d)
                   Dim widths = CType(Ctl(d, "pnlPList"), TableLayoutPanel).GetColumnWidths()
                   Assert.InRange(widths(0) - widths(1), -1, 1)
               End Sub)
    End Sub

    ''' <summary>Opens layout, runs shown on it, records each page the room change draws and checks they come round as expected.</summary>
    Private Sub Cycles(layout As Integer, rooms As Integer, page As Func(Of Form, String), expected As String(), Optional shown As Action(Of Form) = Nothing)
        Open(layout, rooms,
             Sub(f, d)
                 shown?.Invoke(d)
                 Dim pages As New List(Of String)
                 AddHandler CType(Ctl(d, "Timer2"), Timer).Tick, Sub() pages.Add(page(d))
                 Assert.True(Ui.PumpUntil(Function() pages.Count > expected.Length, 5000), String.Join(" / ", pages))
                 Dim start = Array.IndexOf(expected, pages(0))
                 Assert.True(start >= 0, pages(0))
                 For i = 0 To expected.Length
                     Assert.Equal(expected((start + i) Mod expected.Length), pages(i))
                 Next
             End Sub)
    End Sub

    ''' <summary>
    ''' Boards.Show with the room change at 300 ms and a notice; a failing check ends the board with
    ''' CloseForm (the Close of Ui.WhileBlocked would leave its notice loop running).
    ''' </summary>
    Private Sub Open(layout As Integer, rooms As Integer, checks As Action(Of frmInfoMain, Form))
        Dim check = Sub(f As frmInfoMain, d As Form)
                        Try
                            checks(f, d)
                        Catch
                            CType(d, cspModels.IConfigurableForm).CloseForm()
                            Throw
                        End Try
                    End Sub
        Dim setup = Sub(f As frmInfoMain)
                        f.sldDaegi.Value = 3
                        Db.Exec("REPLACE INTO dinfoment (dif_computer, dif_code, dif_value1, dif_value2) VALUES (@Machine, 'T6', 0, @Notice)", New With {Seed.Machine, Notice})
                    End Sub
        Select Case layout
            Case 29 : Boards.Show(Of frmDpLengthWithOutAD01)(layout, rooms, check, setup)
            Case 30 : Boards.Show(Of frmDpLengthWithOutAD02)(layout, rooms, check, setup)
            Case 32 : Boards.Show(Of frmDpLengthWithOutAD04)(layout, rooms, check, setup)
        End Select
    End Sub

    ''' <summary>A column of a board: room number, waiting count and the names shown (with the badge of a patient who has one).</summary>
    Private Shared Function Column(d As Form, group As String, title As String, count As String) As String
        Dim names = Slots(d, "lblDname", group), badges = Slots(d, "lbljinIng", group)
        Dim shown = Enumerable.Range(0, names.Count).Where(Function(i) names(i).Text <> "").
            Select(Function(i) names(i).Text & If(badges(i).Parent.Visible, "[" & badges(i).Text & "]", ""))
        Return $"{Ctl(d, title).Text} {Ctl(d, count).Text}: {String.Join(" ", shown)}"
    End Function

    Private Shared Function Slots(d As Form, accessor As String, group As String) As IList(Of LabelX)
        Return d.GetType().GetMethod(accessor, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d, {group})
    End Function

    Private Shared Function Ctl(d As Form, name As String) As Object
        Return d.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(d)
    End Function

    Private Shared Function Popup(p As PopupJinryo) As String
        Return p.lbl_popName.Text & "/" & p.lbl_popJinryo.Text
    End Function
End Class
