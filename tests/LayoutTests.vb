''' <summary>Layouts 03, 10, 12 (and the forms written on them) opened from the settings screen, and the call popup.</summary>
Public Class LayoutTests
    Implements IDisposable

    Public Sub New()
        Db.Open()
        Seed.Rooms()
        Db.Exec("INSERT IGNORE INTO doctor (doctor_code, doctor_ymd, doctor_myung, doctor_name) VALUES ('03', '20200101', '소아과', '박의사')")
        If modInfo.TableExist(myCon, "", WSREC.DBDir, "displayset") Then Db.Exec("DELETE FROM displayset WHERE ds_computer = @Machine", New With {Seed.Machine})
        Boards.ClearQueue()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Exec("DELETE FROM doctor WHERE doctor_code = '03' AND doctor_myung = '소아과'")
        If modInfo.TableExist(myCon, "", WSREC.DBDir, "dinfoment") Then Db.Exec("DELETE FROM dinfoment WHERE dif_computer = @Machine", New With {Seed.Machine})
        Boards.ClearQueue()
    End Sub

    ''' <summary>
    ''' Three rooms: rooms 01 and 02 side by side (split evenly), room 01's names 6-7 on its second turn,
    ''' then room 03 alone; clock and notice line (with this computer's notice) run, two patients called
    ''' at once pop up one after the other (the later first), and Esc gives the settings back. Layout 04 (03 with a media side) plays the first picked video.
    ''' </summary>
    <Theory>
    <InlineData(3, GetType(frmDpLayout03), 1)>
    <InlineData(4, GetType(frmDpLayout04), 2)>
    Public Sub Layout03PagesTwoRoomsOfTenNamesAndPopsUpACall(layout As Integer, form As Type, use As Integer)
        Boards.Waiting("01", 7, "김가")
        Boards.Waiting("02", 2, "이나")
        Boards.Waiting("03", 1, "박다")
        Boards.Show(Of frmDpLayout03)(layout, 3,
            Sub(f, d)
                Assert.IsType(form, d)
                If use = 2 Then Assert.Equal(Media("a.mp4"), CType(d, frmDpLayoutMedia).AxWindowsMediaPlayer1.URL)
                Assert.Equal({"내과", "외과", "김☆1", "김☆5", "이☆1", "", "7"}, {d.lblJinTitle1.Text, d.lblJinTitle2.Text, d.lblDnameA01.Text, d.lblDnameA05.Text, d.lblDnameB01.Text, d.lblDnameB03.Text, d.DaegiLabel1.Text})
                Assert.Equal(Format(Date.Now, "yyyy-MM-dd"), d.lblDate.Text)
                Assert.NotEqual("", d.lblTime.Text)
                Assert.Contains("진료 순서를 확인하세요     ", d.txtInfo.Text)
                Assert.True(d.txtInfo.Left < Screen.PrimaryScreen.Bounds.Width, "notice line not moving: " & d.txtInfo.Left)
                Assert.True(Ui.PumpUntil(Function() d.lblDnameA01.Text = "김☆6", 3000), "second turn: " & d.lblDnameA01.Text)
                Assert.Equal({"김☆7", "", "6"}, {d.lblDnameA02.Text, d.lblDnameA03.Text, d.lblDnumA01.Text})
                Assert.True(Ui.PumpUntil(Function() d.lblJinTitle1.Text = "소아과", 3000), "next page: " & d.lblJinTitle1.Text)
                Assert.Equal({"박☆1", "", ""}, {d.lblDnameA01.Text, d.lblJinTitle2.Text, d.lblDnameB01.Text})

                Dim widths = d.TableLayoutPanel2.GetColumnWidths()
                Assert.InRange(widths(0) - widths(1), -1, 1)

                Db.Exec("UPDATE jd SET jd_check = '3' WHERE jd_ymd = @Today AND jd_chart = '박다1'", New With {Boards.Today})
                Assert.Equal({"이☆2/외과", "박☆1/소아과"}, CallPatient("이나2"))

                Ui.Press(d, Keys.Escape)
                Ui.Pump(200)
                Assert.True(d.IsDisposed)
                Assert.True(f.btnOpen.Visible)
                Assert.True(f.pnlDPconfig.Enabled)
            End Sub,
            Sub(f)
                f.sldDaegi.Value = 20
                Db.Exec("REPLACE INTO dinfoment (dif_computer, dif_code, dif_value1, dif_value2) VALUES (@Machine, 'L7', 0, '진료 순서를 확인하세요')", New With {Seed.Machine})
                Pick(f, use)
            End Sub, 1500)
    End Sub

    ''' <summary>
    ''' Layout 10 plays the picked video list (use 2) or turns the picked images (use 3), and pops up
    ''' called patients: two at once one after the other (the earlier first), one of a room with no
    ''' doctor row, and one whose announced mark was left from before the display opened.
    ''' </summary>
    <Theory>
    <InlineData(2)>
    <InlineData(3)>
    Public Sub Layout10ShowsItsVideoOrImagesAndPopsUpACall(use As Integer)
        Boards.Waiting("01", 3, "최라")
        Boards.Waiting("09", 1, "유령")
        Db.Exec("UPDATE jd SET jd_etc5 = '1' WHERE jd_ymd = @Today AND jd_chart = '최라3'", New With {Boards.Today})
        Boards.Show(Of frmDpLayout10)(10, 1,
            Sub(f, d)
                Assert.Equal({use = 2, use = 3}, {d.pnl_video2.Visible, d.pnl_video3.Visible})
                If use = 2 Then
                    Assert.Equal({Media("a.mp4"), Media("b.mp4")}, Ui.Field(d.MediaElementWPF1, "filePaths"))
                    Assert.True(Ui.Field(d.MediaElementWPF1, "playing"))
                Else
                    Assert.Equal({True, False}, {d.pb_adimg1.Visible, d.pb_adimg2.Visible})
                    Assert.Equal({New Size(7, 5), New Size(5, 7)}, {d.pb_adimg1.Image.Size, d.pb_adimg2.Image.Size})
                    Assert.True(d.Timer_img1.Enabled)
                End If
                Db.Exec("UPDATE jd SET jd_check = '3' WHERE jd_ymd = @Today AND jd_chart = '최라1'", New With {Boards.Today})
                Assert.Equal({"최☆1/내과", "최☆2/내과"}, CallPatient("최라2"))
                Assert.Equal({"유☆1/"}, CallPatient("유령1"))
                Assert.Equal({"최☆3/내과"}, CallPatient("최라3"))
            End Sub,
            Sub(f) Pick(f, use))
    End Sub

    ''' <summary>
    ''' Layout 12 (and 11, its halves swapped) turns the picked images beside the TV (use 1) or the
    ''' picked video list (use 2), and pops up called patients as layout 10 does.
    ''' </summary>
    <Theory>
    <InlineData(12, 2)>
    <InlineData(11, 1)>
    Public Sub Layout12ShowsImagesBesideItsVideoAndPopsUpACall(layout As Integer, use As Integer)
        Boards.Waiting("02", 3, "정마")
        Boards.Waiting("09", 1, "유령")
        Db.Exec("UPDATE jd SET jd_etc5 = '1' WHERE jd_ymd = @Today AND jd_chart = '정마3'", New With {Boards.Today})
        Boards.Show(Of frmDpLayout12)(layout, 2,
            Sub(f, d)
                Assert.Same(If(layout = 11, d.SplitContainer1.Panel2, d.SplitContainer1.Panel1), d.pnl_video3.Parent)
                Assert.Equal({use = 1, use = 2, True}, {d.pnl_video1.Visible, d.pnl_video2.Visible, d.pnl_video3.Visible})
                Assert.Equal(use = 1, Ui.Field(d.VideoGrabber1, "previewing"))
                Assert.Equal(If(use = 2, {Media("a.mp4"), Media("b.mp4")}, Nothing), Ui.Field(d.MediaElementWPF1, "filePaths"))
                Assert.Equal({True, False}, {d.pb_adimg1.Visible, d.pb_adimg2.Visible})
                Assert.Equal(New Size(7, 5), d.pb_adimg1.Image.Size)
                Assert.True(d.Timer_img1.Enabled)
                Db.Exec("UPDATE jd SET jd_check = '3' WHERE jd_ymd = @Today AND jd_chart = '정마1'", New With {Boards.Today})
                Assert.Equal({"정☆1/외과", "정☆2/외과"}, CallPatient("정마2"))
                Assert.Equal({"유☆1/"}, CallPatient("유령1"))
                Assert.Equal({"정☆3/외과"}, CallPatient("정마3"))
            End Sub,
            Sub(f) Pick(f, use, images:=True))
    End Sub

    ''' <summary>
    ''' The popup of a patient called on layout 29 (frmDpLengthWithOutAD01) finds that display by its
    ''' name, stands centred over it, and shows the room and the name masked (names protected by default).
    ''' </summary>
    <Fact>
    Public Sub PopupStandsOverTheDisplayWithTheMaskedName()
        Boards.Waiting("01", 1, "홍길")
        Dim popups As List(Of String) = Nothing
        Boards.Show(Of frmDpLengthWithOutAD01)(29, 1,
            Sub(f, d) popups = CallPatient("홍길1", Function(p) If(p.Location = New Point(d.Left + CInt((d.Width - p.Width) / 2), d.Top + CInt((d.Height - p.Height) / 2)), "centred", p.Bounds.ToString() & " over " & d.Bounds.ToString())))
        Assert.Equal({"홍☆1/내과/centred"}, popups)
    End Sub

    ''' <summary>With the voice on where no sound device is found, the popup stays up as long as without the voice (5 s).</summary>
    <Fact>
    Public Sub PopupWithTheVoiceOnButNoSoundDeviceStaysUp()
        If IO.File.Exists("/proc/asound/cards") Then Return ' this machine has a sound device: the voice speaks instead
        If Not modInfo.TableExist(myCon, "", WSREC.DBDir, "displayset") Then modInfo.displaysetCreat(myCon)
        Dim p As New PopupJinryo With {.myCon = myCon}
        p.di.dgSound = "1"
        p.di.computer = Seed.Machine
        Dim watch = Diagnostics.Stopwatch.StartNew()
        p.Show()
        Assert.True(Ui.PumpUntil(Function() p.IsDisposed, 9000), "the popup did not close")
        Assert.InRange(watch.ElapsedMilliseconds, 4500, 9000)
    End Sub

    ''' <summary>Calls the waiting patient of chart (jd_check 3) and returns the popups seen (name/room, then more) until the display has marked every call.</summary>
    Private Function CallPatient(chart As String, Optional more As Func(Of PopupJinryo, String) = Nothing) As List(Of String)
        Db.Exec("UPDATE jd SET jd_check = '3' WHERE jd_ymd = @Today AND jd_chart = @chart", New With {Boards.Today, chart})
        Return Ui.Seen(Of PopupJinryo)(Function(p) p.lbl_popName.Text & "/" & p.lbl_popJinryo.Text & If(more Is Nothing, "", "/" & more(p)),
                                       Sub() Ui.PumpUntil(Function() Not DpQueryFirst(Of Boolean)(myCon, "SELECT 1 FROM jd WHERE jd_ymd = @Today AND jd_check = '3' AND IFNULL(jd_etc5, '') <> '1'", New With {Boards.Today}, WSREC.DBDir), 8000))
    End Function

    ''' <summary>
    ''' Picks the display use on the settings screen (1 TV, 2 video, 3 images) and, through its file
    ''' dialogs, the video list (a.mp4, b.mp4) for use 2 and the images (7x5, 5x7) for use 3 or images.
    ''' </summary>
    Private Sub Pick(f As frmInfoMain, use As Integer, Optional images As Boolean = False)
        Dim useBox = {f.chkUseTV, f.chkUseGita, f.chkUseHpInfo}(use - 1)
        useBox.Checked = True
        If use = 2 Then
            Ui.ShowTabOf(f, f.addPlaylist)
            Ui.PickFile(Media("a.mp4"))
            f.addPlaylist.PerformClick()
            Ui.PickFile(Media("b.mp4"))
            f.addPlaylist2.PerformClick()
        End If
        If use = 3 OrElse images Then
            Ui.ShowTabOf(f, f.btnVimgPath1)
            Ui.PickFile(Media("a.png"))
            f.btnVimgPath1.PerformClick()
            Ui.PickFile(Media("b.png"))
            f.btnVimgPath2.PerformClick()
        End If
    End Sub

    ''' <summary>A media file of the tests (made on first use): a.png is 7x5, b.png 5x7, others empty.</summary>
    Private Shared Function Media(name As String) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "clsinfo-layout-" & name)
        If Not IO.File.Exists(path) Then
            If name.EndsWith(".png") Then
                Using b As New Bitmap(If(name = "a.png", 7, 5), If(name = "a.png", 5, 7))
                    b.Save(path, Imaging.ImageFormat.Png)
                End Using
            Else
                IO.File.WriteAllBytes(path, {})
            End If
        End If
        Return path
    End Function
End Class
