Imports System.Reflection

''' <summary>
''' Layouts 21, 22, 25 and 26 (DayLengthAdForm, DpLengthWithAdForm, AdDisplayForm, DpLengthForm)
''' opened from the settings screen on rooms 01 (내과) and 02 (외과): the board, its paging and its
''' call popup. Ticks are raised through each board's own timer; the room-change speed is saved as
''' 10 s, so Timer2 does not tick by itself while a check runs.
''' </summary>
Public Class AdLayoutTests
    Implements IDisposable
    Private Const Notice As String = "오늘도 건강하세요"

    ''' <summary>
    ''' Rooms 01 and 02 open today (no closure), an empty queue, this computer's notice and no saved
    ''' settings (rooms ticked before would stay ticked beside those Boards.Show ticks).
    ''' </summary>
    Public Sub New()
        Db.Open()
        Seed.Rooms()
        Boards.ClearQueue()
        If modInfo.TableExist(myCon, "", WSREC.DBDir, "displayset") Then Db.Exec("DELETE FROM displayset WHERE ds_computer = @Machine", New With {Seed.Machine})
        If modInfo.TableExist(myCon, "", WSREC.DBDir, "jinryoclose") Then Db.Exec("DELETE FROM jinryoclose WHERE jc_ymd = @Today", New With {Boards.Today})
        If Not modInfo.TableExist(myCon, "", WSREC.DBDir, "dinfoment") Then modInfo.dinfomentCreate(myCon)
        Db.Exec("REPLACE INTO dinfoment (dif_computer, dif_code, dif_value1, dif_value2) VALUES (@Machine, 'AD', 1, @Notice)", New With {Seed.Machine, Notice})
    End Sub

    ''' <summary>Leaves no queue, notice or saved settings (images, call-up off, speed) to the next test.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Boards.ClearQueue()
        Db.Exec("DELETE FROM dinfoment WHERE dif_computer = @Machine AND dif_code = 'AD'", New With {Seed.Machine})
        Db.Exec("DELETE FROM displayset WHERE ds_computer = @Machine", New With {Seed.Machine})
    End Sub

    ''' <summary>
    ''' Each layout with advert images (dpuse 3): the first room's title, number, count and first page
    ''' of names, the clock, the moving notice and the saved speed; the next tick the rest of that
    ''' room (numbers and badges go on), the next the second room; the advert image turns; a patient
    ''' set to '3' (waiting with a mark left from before the board opened) pops up once and is marked '1'; 종료 closes the board and gives the settings back.
    ''' </summary>
    <Theory>
    <InlineData(21, GetType(DayLengthAdForm), "DaegiLabel", "NumberLabel01", 10)>
    <InlineData(22, GetType(DpLengthWithAdForm), "lbldaegi1", "lblDnumA01", 20)>
    <InlineData(25, GetType(AdDisplayForm), "lbldaegi1", "lblDnumA01", 10)>
    <InlineData(26, GetType(DpLengthForm), "lbldaegi1", "lblDnumA01", 20)>
    Public Sub BoardPagesRoomsCallsOnceTurnsAdvertsAndEnds(layout As Integer, form As Type, countLabel As String, numLabel As String, perPage As Integer)
        Boards.Waiting("01", perPage + 2, "가")
        Boards.Waiting("02", 1, "나")
        Db.Exec("UPDATE jd SET jd_etc7 = '1', jd_xray = '1' WHERE jd_ymd = @Today AND jd_chart = @Chart", New With {Boards.Today, .Chart = "가" & (perPage + 1)})
        Db.Exec("UPDATE jd SET jd_etc5 = '1' WHERE jd_ymd = @Today AND jd_chart = '나1'", New With {Boards.Today})
        Show(form, layout, 2,
             Sub(f)
                 f.chkNameProtect.Checked = False
                 f.chkDaeGi.Checked = True
                 Adverts(f)
             End Sub,
             Sub(f, b)
                 Assert.Equal({"내과", "01", CStr(perPage + 2), "가1", "가" & perPage},
                              Texts(b, "lblJinTitle1", "lblJinTitleNum1", countLabel, "lblDnameA01", "lblDnameA" & perPage.ToString("00")))
                 Assert.False(Find(b, "pnljiningbackA1").Visible)
                 Assert.Equal(Format(Date.Now, "yyyy-MM-dd"), Texts(b, "lblDate")(0))
                 Assert.NotEqual("", Texts(b, "lblTime")(0))
                 Dim info = Find(b, "txtInfo")
                 Assert.Contains(Notice, info.Text)
                 Assert.True(info.Left < Screen.PrimaryScreen.Bounds.Width, "the notice does not move")
                 Assert.Equal(10000, TimerOf(b, "Timer2").Interval)

                 Tick(b, "Timer2")
                 Assert.Equal({"내과", "가" & (perPage + 1), CStr(perPage + 1), "촬영완료", "가" & (perPage + 2), ""},
                              Texts(b, "lblJinTitle1", "lblDnameA01", numLabel, "lbljinIngA1", "lblDnameA02", "lblDnameA03"))
                 Assert.True(Find(b, "pnljiningbackA1").Visible)
                 Tick(b, "Timer2")
                 Assert.Equal({"외과", "02", "1", "나1", ""}, Texts(b, "lblJinTitle1", "lblJinTitleNum1", countLabel, "lblDnameA01", "lblDnameA02"))

                 Assert.True(Find(b, "pnl_video2").Visible)
                 Dim before = Advert(b)
                 Tick(b, "Timer_img1")
                 Assert.NotEqual(before, Advert(b))

                 Db.Exec("UPDATE jd SET jd_check = '3' WHERE jd_ymd = @Today AND jd_chart = '나1'", New With {Boards.Today})
                 Assert.Equal({"나1 외과"}, Popups(b))
                 Assert.Equal("1", Etc5("나1"))
                 Assert.Empty(Popups(b))

                 f.btndpend.PerformClick()
                 Assert.True(b.IsDisposed)
                 Assert.Equal({True, True, True}, {f.btnOpen.Visible, f.pnlDPconfig.Enabled, f.btnSave.Enabled})
             End Sub)
    End Sub

    ''' <summary>
    ''' Paging: a room nobody waits in shows count 0 and no names (none left from the room before);
    ''' a room that fills exactly one page gets no second page; after the last room the first
    ''' comes back.
    ''' </summary>
    <Theory>
    <InlineData(21, GetType(DayLengthAdForm), "DaegiLabel", 10)>
    <InlineData(22, GetType(DpLengthWithAdForm), "lbldaegi1", 20)>
    <InlineData(25, GetType(AdDisplayForm), "lbldaegi1", 10)>
    <InlineData(26, GetType(DpLengthForm), "lbldaegi1", 20)>
    Public Sub EmptyRoomShowsNoNamesAFullPageIsOnePageAndRoomsWrap(layout As Integer, form As Type, countLabel As String, perPage As Integer)
        Boards.Waiting("02", perPage, "나")
        Dim last = "lblDnameA" & perPage.ToString("00")
        Show(form, layout, 2,
             Sub(f)
                 f.chkNameProtect.Checked = False
                 Adverts(f)
             End Sub,
             Sub(f, b)
                 Assert.Equal({"내과", "0", "", ""}, Texts(b, "lblJinTitle1", countLabel, "lblDnameA01", last))
                 Tick(b, "Timer2")
                 Assert.Equal({"외과", CStr(perPage), "나1", "나" & perPage}, Texts(b, "lblJinTitle1", countLabel, "lblDnameA01", last))
                 Tick(b, "Timer2")
                 Assert.Equal({"내과", "0", "", ""}, Texts(b, "lblJinTitle1", countLabel, "lblDnameA01", last))
                 f.btndpend.PerformClick()
             End Sub)
    End Sub

    ''' <summary>
    ''' Popup rules with 호출 팝업 (dgCallUp) off and 성명보호 on, on video (dpuse 2): a patient set
    ''' to '3' pops nothing but is marked '1' (and then shows 진료중); one set to '3' with jd_etc5 'A'
    ''' pops up anyway, masked as 김☆2 in the popup and the list, is marked '1' and pops no more;
    ''' sent back to waiting ('0'), the patient loses the mark, so a new call is announced again.
    ''' </summary>
    <Theory>
    <InlineData(21, GetType(DayLengthAdForm))>
    <InlineData(22, GetType(DpLengthWithAdForm))>
    <InlineData(25, GetType(AdDisplayForm))>
    <InlineData(26, GetType(DpLengthForm))>
    Public Sub CallUpOffPopsOnlyEtc5AOncePerCallWithTheNameMasked(layout As Integer, form As Type)
        Boards.Waiting("01", 2, "김철")
        Show(form, layout, 1,
             Sub(f)
                 f.chkNameProtect.Checked = True
                 f.chkDaeGi.Checked = False
                 f.sldDaegi.Value = 100
                 f.chkUseGita.Checked = True
                 f.txtVideok.Text = "/tmp/ad.mp4"
                 f.txtVideoFile.Text = "ad.mp4"
             End Sub,
             Sub(f, b)
                 Assert.True(Find(b, "pnl_video1").Visible)
                 Db.Exec("UPDATE jd SET jd_check = '3' WHERE jd_ymd = @Today AND jd_chart = '김철1'", New With {Boards.Today})
                 Assert.Empty(Popups(b))
                 Assert.Equal("1", Etc5("김철1"))

                 Db.Exec("UPDATE jd SET jd_check = '3', jd_etc5 = 'A' WHERE jd_ymd = @Today AND jd_chart = '김철2'", New With {Boards.Today})
                 Assert.Equal({"김☆2 내과"}, Popups(b))
                 Assert.Equal("1", Etc5("김철2"))
                 Assert.Equal({"김☆1", "진료중", "김☆2"}, Texts(b, "lblDnameA01", "lbljinIngA1", "lblDnameA02"))
                 Assert.True(Find(b, "pnljiningbackA1").Visible)
                 Assert.Empty(Popups(b))

                 Db.Exec("UPDATE jd SET jd_check = '0' WHERE jd_ymd = @Today AND jd_chart = '김철2'", New With {Boards.Today})
                 Tick(b, "Timer3")
                 Assert.Equal("", Etc5("김철2"))
                 f.btndpend.PerformClick()
             End Sub)
    End Sub

    ''' <summary>
    ''' Picks images (dpuse 3, 1 s each, speed 10 s): saves once so this computer's row exists, then
    ''' stores two advert images in it, as the image buttons do.
    ''' </summary>
    Private Shared Sub Adverts(f As frmInfoMain)
        f.sldDaegi.Value = 100
        f.chkUseHpInfo.Checked = True
        f.cmbadimg.SelectedIndex = 0
        f.btnSave.PerformClick()
        Db.Exec("UPDATE displayset SET ds_vimg1 = @A, ds_vimg2 = @B WHERE ds_computer = @Machine", New With {.A = Png(Color.Red), .B = Png(Color.Blue), Seed.Machine})
    End Sub

    Private Shared Function Png(c As Color) As Byte()
        Using b As New Bitmap(4, 4), ms As New IO.MemoryStream()
            Using g = Graphics.FromImage(b)
                g.Clear(c)
            End Using
            b.Save(ms, Imaging.ImageFormat.Png)
            Return ms.ToArray()
        End Using
    End Function

    Private Shared Function Etc5(chart As String) As String
        Return My_SELECT(myCon, "SELECT jd_etc5 FROM jd WHERE jd_ymd = '" & Boards.Today & "' AND jd_chart = '" & chart & "'", WSREC.DBDir).Rows(0)(0) & ""
    End Function

    Private Shared Function Find(b As Form, name As String) As Control
        Return b.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Texts(b As Form, ParamArray names As String()) As String()
        Return names.Select(Function(n) Find(b, n).Text).ToArray()
    End Function

    ''' <summary>The one advert picture shown (1-5).</summary>
    Private Shared Function Advert(b As Form) As Integer
        Return Enumerable.Range(1, 5).Single(Function(i) Find(b, "pb_adimg" & i).Visible)
    End Function

    Private Shared Function TimerOf(b As Form, name As String) As Timer
        Return CType(b.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(b), Timer)
    End Function

    ''' <summary>One tick of the board's timer, raised by the timer itself.</summary>
    Private Shared Sub Tick(b As Form, timer As String)
        Ui.Fire(TimerOf(b, timer), "OnTick", EventArgs.Empty)
    End Sub

    ''' <summary>"name room" of each call popup shown during one tick of the call check (Timer3).</summary>
    Private Shared Function Popups(b As Form) As List(Of String)
        Return Ui.Seen(Of PopupJinryo)(Function(p) p.lbl_popName.Text & " " & p.lbl_popJinryo.Text, Sub() Tick(b, "Timer3"))
    End Function

    ''' <summary>
    ''' Boards.Show for a display type given by a Theory, ticking the first rooms. A failed check
    ''' still ends the display with 종료, as only that ends its notice loop.
    ''' </summary>
    Private Shared Sub Show(form As Type, layout As Integer, rooms As Integer, setup As Action(Of frmInfoMain), check As Action(Of frmInfoMain, Form))
        Dim ending As Action(Of frmInfoMain, Form) = Sub(f, b)
                                                         Try
                                                             check(f, b)
                                                         Catch
                                                             f.btndpend.PerformClick()
                                                             Throw
                                                         End Try
                                                     End Sub
        Dim typed = [Delegate].CreateDelegate(GetType(Action(Of ,)).MakeGenericType(GetType(frmInfoMain), form), ending.Target, ending.Method)
        Try
            Dim generic = GetType(Boards).GetMethods().Single(Function(m) m.Name = "Show" AndAlso m.IsGenericMethodDefinition)
            generic.MakeGenericMethod(form).Invoke(Nothing, {layout, rooms, typed, setup, 4000})
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub
End Class
