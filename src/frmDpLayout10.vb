Imports WMPLib
Imports cspModCommon
Imports MySql.Data.MySqlClient

Public Class frmDpLayout10
    ''' <summary>
    ''' Filled from the chosen display's bounds in Load and sizeChange. Load uses the width as the
    ''' ticker's restart X. Both stay 0 when there are two or more screens and dpway is neither "1"
    ''' nor "0".
    ''' </summary>
    Dim screenWidth As Integer = 0
    Dim screenheight As Integer = 0
    ''' <summary>
    ''' Stop flag for the scrolling loop at the end of Load. The form's close handlers set it, and
    ''' the loop checks it after every step.
    ''' </summary>
    Friend escExit As Boolean = False
    Dim timechk As Boolean = False
    Dim tchk As Integer = 0
    Private frmInfoMain As frmInfoMain
    ''' <summary>
    ''' Set True while JDpopupchk builds a popup and reset to False at the end of every pass, so it
    ''' does not carry over from one Timer3 tick to the next.
    ''' </summary>
    Dim isOpenForm As Boolean = False

    ''' <summary>
    ''' Sets escExit first so the scrolling loop still running inside Load ends on its next pass.
    ''' Then it stops and releases the camera and the media player.
    ''' </summary>
    Private Sub frmDpLayout10_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        escExit = True
        VideoGrabber1.Stop()
        VideoGrabber1.ClosePlayer()
        AxWindowsMediaPlayer1.close()
    End Sub

    ''' <summary>
    ''' Load never returns until escExit is set. It picks the display, starts polling, sets up the
    ''' video mode and builds the ticker text from the database. It then runs the scrolling loop
    ''' itself, and that loop's Application.DoEvents is what lets timers, clicks and closing be
    ''' handled meanwhile.
    ''' </summary>
    Private Sub frmDpLayout10_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim scr As Screen() = Screen.AllScreens

        'Screen 의 객체는 DisplayDevice 에 대한 해상도, 상태, 이름등을 가지고 있습니다.. +_+
        If scr.Length >= 2 Then
            ' dpway "1" selects the second screen and "0" the first. Any other value leaves the
            ' size at 0 and the close button where the designer placed it.
            If DIR.dpway = "1" Then
                Me.screenWidth = scr(1).Bounds.Width
                Me.screenheight = scr(1).Bounds.Height
                ' Puts the close button 30 px in from the right edge of the chosen screen. For
                ' example, a width of 1920 gives X = 1890.
                btnclose.Location = New Point(scr(1).Bounds.Width - 30, 3)
            ElseIf DIR.dpway = "0" Then
                Me.screenWidth = scr(0).Bounds.Width
                Me.screenheight = scr(0).Bounds.Height
                btnclose.Location = New Point(scr(0).Bounds.Width - 30, 3)
            End If
        Else
            Me.screenWidth = scr(0).Bounds.Width
            Me.screenheight = scr(0).Bounds.Height
            btnclose.Location = New Point(scr(0).Bounds.Width - 30, 3)
        End If

        '장비 및 영상 설정
        Timer3.Start()
        ' Owner is assigned to a frmInfoMain field, so the form must be shown with such an owner
        ' or with none, which gives Nothing.
        Me.frmInfoMain = Me.Owner
        draw()
        lblHpName.Font = New Font("맑은 고딕", 40)

        '영상보기 설정 체크 (1:camera, 2:mp4)
        Select Case DIR.dpuse
            ' dpuse 1 shows the camera preview, 2 plays video files and 3 runs the image
            ' slideshow. Any other value leaves every video panel hidden.
            Case 1
                pnl_video1.Visible = True
                pnl_video1.Dock = DockStyle.Fill
                VideoGrabber1.Dock = DockStyle.Fill
                VideoGrabber1.StartPreview()

            Case 2
                pnl_video2.Visible = True
                pnl_video2.Dock = DockStyle.Fill
                If pnl_video2.Visible = True Then
                    AxWindowsMediaPlayer1.uiMode = "none"
                End If
                ' Volume is Val(videovolume) times 0.02. For example, "50" gives 1.0 and "25"
                ' gives 0.5. Text that is not a number gives 0.
                Play({DIR.videofpath, DIR.videofpath2}, Val(DIR.videovolume) * 0.02)
            Case 3
                pnl_video3.Visible = True
                pnl_video3.Dock = DockStyle.Fill
                ' The slideshow starts only if at least one of the five images is set.
                ' pb_adimgtime relies on this, because with no image at all it would keep calling
                ' itself.
                If {DIR.vimg1, DIR.vimg2, DIR.vimg3, DIR.vimg4, DIR.vimg5}.Any(Function(i) i IsNot Nothing) Then pb_adimgtime()
        End Select

        '자막뿌려주기
        Dim strSQL As String
        Dim sRet As String = ""

        Dim myFontMR() As String
        Dim myFontBold As FontStyle
        If DIR.AnefontBold Then myFontBold = FontStyle.Bold Else myFontBold = FontStyle.Regular


        ' Ticker messages for this computer, in dif_code order. The & "" turns a missing computer
        ' name into empty text before escaping.
        strSQL = " SELECT * FROM dinfoment where dif_computer = '" & MySqlHelper.EscapeString(DIR.computer & "") & "' ORDER BY dif_code "
        Dim odt As DataTable = My_SELECT(mycon, strSQL, WSREC.DBDir)

        ReDim Preserve myFontMR(0 To 0)

        Dim h As Integer
        If odt.Rows.Count <> 0 Then

            For Each odr As DataRow In odt.Rows
                ReDim Preserve myFontMR(0 To h)
                ' Each message gets five trailing spaces as a separator. For example, rows "A" and
                ' "B" give "A     B     ".
                myFontMR(h) = odr("dif_value2") & "     "
                h = h + 1
            Next
            For hR As Integer = 0 To h - 1
                sRet = sRet + myFontMR(hR)
            Next
        Else
            ' With no rows, a fixed prompt asking for messages to be configured scrolls instead.
            sRet = "안내멘트를 설정해주세요!!"
        End If


        ' Timer2 gets its interval from Dspeed, but its Tick handler does nothing. The scrolling
        ' speed comes from AneSpeed in the loop below.
        Timer2.Interval = DIR.Dspeed
        txtInfo.Text = sRet
        txtInfo.ForeColor = Color.FromArgb(DIR.Red, DIR.Green, DIR.Blue)
        txtInfo.Font = New Font(DIR.AnefontFamily, DIR.AnefontSize, myFontBold)
        ' The width is estimated from the character count. For example, 10 characters at font size
        ' 20 give 10 × 50 = 500 px.
        txtInfo.Width = Len(txtInfo.Text) * (DIR.AnefontSize + 30)

        ' This is a shared Control property, so it turns off the cross-thread check for every
        ' control in the process, not just this form.
        CheckForIllegalCrossThreadCalls = False

        ' Keeps the designer Y. Every later move sets X only, so the ticker keeps that row.
        Dim tmpPoint As Point
        tmpPoint.Y = txtInfo.Location.Y
        tmpPoint.X = txtInfo.Location.X

        If scr.Length >= 2 Then
            If DIR.dpway = "1" Then
                Me.screenWidth = scr(1).Bounds.Width
                Me.screenheight = scr(1).Bounds.Height
                ' The single-integer Point constructor packs X in the low 16 bits and Y in the
                ' high 16 bits. A width of 1920 gives (1920, 0), which starts the text just off
                ' the right edge. The loop's first step restores the Y kept in tmpPoint.
                txtInfo.Location = New Point(Me.screenWidth)
            ElseIf DIR.dpway = "0" Then
                Me.screenWidth = scr(0).Bounds.Width
                Me.screenheight = scr(0).Bounds.Height
                txtInfo.Location = New Point(Me.screenWidth)
            End If
        Else
            Me.screenWidth = scr(0).Bounds.Width
            Me.screenheight = scr(0).Bounds.Height
            txtInfo.Location = New Point(Me.screenWidth)
        End If

        ' Each pass moves the text 3 px left, lets pending events run, then sleeps according to
        ' AneSpeed.
        Do
            tmpPoint.X = txtInfo.Location.X - 3
            Application.DoEvents()
            txtInfo.Location = tmpPoint

            ' Only the exact values 0, 20, 40, 60, 80 and 100 add a pause. For example, 40 gives 3
            ' px every 30 ms, about 100 px per second. Any other value has no sleep, so the text
            ' moves as fast as the loop runs.
            Select Case DIR.AneSpeed
                Case 0
                    Threading.Thread.Sleep(100)
                Case 20
                    Threading.Thread.Sleep(50)
                Case 40
                    Threading.Thread.Sleep(30)
                Case 60
                    Threading.Thread.Sleep(15)
                Case 80
                    Threading.Thread.Sleep(10)
                Case 100
                    Threading.Thread.Sleep(5)
            End Select


            ' The text counts as gone once X is below −(fontSize + 5) × characters. For example,
            ' size 20 and 10 characters restart it at the right edge when X < −250.
            If tmpPoint.X < -(DIR.AnefontSize + 5) * Len(txtInfo.Text) Then
                If scr.Length >= 2 Then
                    If DIR.dpway = "1" Then
                        Me.screenWidth = scr(1).Bounds.Width
                        Me.screenheight = scr(1).Bounds.Height
                        txtInfo.Location = New Point(Me.screenWidth)
                    ElseIf DIR.dpway = "0" Then
                        Me.screenWidth = scr(0).Bounds.Width
                        Me.screenheight = scr(0).Bounds.Height
                        txtInfo.Location = New Point(Me.screenWidth)
                    End If
                Else
                    Me.screenWidth = scr(0).Bounds.Width
                    Me.screenheight = scr(0).Bounds.Height
                    txtInfo.Location = New Point(Me.screenWidth)
                End If
            End If

        Loop Until escExit = True

    End Sub
    ''' <summary>
    ''' Called on each Timer3 tick. First it clears the '1' mark on today's rows whose jd_check is
    ''' '0' or '2'. Then it takes the earliest of today's jd_check '3' rows that are unmarked or
    ''' marked 'A' and builds a PopupJinryo for it. Finally it marks that row '1' so later ticks
    ''' skip it.
    ''' </summary>
    Private Sub JDpopupchk()
        Dim strSQL As String
        Dim odt As DataTable

        Dim callUp As String = ""

        If isOpenForm = False Then
            ' Today is a yyyyMMdd string, compared as text against jd_ymd and doctor_ymd.
            Dim today As String = Format(DateTime.Now, "yyyyMMdd")

            strSQL = " SELECT jd_jinchal AS jinchal, jd_chart AS chart, jd_suname AS suname,  jd_time AS jdtime, jd_check AS jdcheck, jd_boryu, jd_etc5"
            strSQL &= " FROM jd WHERE jd_ymd = '" & today & "' "
            strSQL &= " AND (jd_check = '0' or jd_check = '2') AND jd_etc5 = '1' "
            strSQL &= " ORDER BY jdtime "
            odt = My_SELECT(mycon, strSQL, WSREC.DBDir)
            If odt.Rows.Count <> 0 Then
                Dim strEtc5 As String
                strEtc5 = " UPDATE jd SET jd_etc5 = null "
                strEtc5 &= String.Format(" WHERE jd_etc5 = '1' AND (jd_check = '2' or jd_check = '0') AND jd_ymd = '{0}' ", today)
                My_EXECUTE(mycon, strEtc5, WSREC.DBDir)
            End If
            strSQL = " SELECT jd_jinchal AS jinchal, jd_chart AS chart, jd_suname AS suname,  jd_time AS jdtime, jd_check AS jdcheck, jd_boryu, jd_etc5 "
            strSQL &= " FROM jd WHERE jd_ymd = '" & today & "' "
            strSQL &= " AND jd_check = '3' "
            strSQL &= " AND (jd_etc5 is null or jd_etc5 = '' or jd_etc5 = 'A') "
            strSQL &= " order by jdtime "
            odt = My_SELECT(mycon, strSQL, WSREC.DBDir)
            ' Only the first row, the earliest by jdtime, is used. It sets DIR.chart and
            ' DIR.jdTime, which the final UPDATE uses to mark the row.
            For Each odr As DataRow In odt.Rows
                DIR.chart = odr("chart")
                DIR.jdTime = odr("jdtime")

                ' A null jd_etc5 becomes empty text here, so callUp is "A" only for rows marked
                ' 'A'.
                callUp = Trim(odr("jd_etc5") & "")
                Exit For
            Next
            If odt.Rows.Count <> 0 Then
                If isOpenForm = False Then
                    isOpenForm = True
                    Dim PopupJinryo As New PopupJinryo
                    With PopupJinryo
                        .BringToFront()
                        .TopMost = True
                        .di.popLocation = DIR.popLocation
                        .di.dgSound = DIR.dgsound
                        .di.computer = DIR.computer

                        .myCon = mycon

                        Dim strSQL_드 As String
                        ' Selects a doctor whose start date is on or before today, and who either
                        ' has no stop date or a stop date not yet passed. Doctors with doctor_etc3
                        ' '1' are left out. The match is on the row's jinchal code. Because
                        ' doctor_ymd is sorted descending, Rows(0) is the latest entry. With no
                        ' match, di.Jinryo stays unset.
                        strSQL_드 = " SELECT doctor_code, doctor_myung, doctor_jungji FROM doctor"
                        strSQL_드 &= " WHERE (( doctor_jungji = '' AND doctor_ymd <= '" & today & "' ) "
                        strSQL_드 &= " OR ( doctor_jungji <> '' AND doctor_ymd <= '" & today & "' "
                        strSQL_드 &= " AND doctor_jungji >= '" & today & "' ))"
                        strSQL_드 &= " AND doctor_etc3 <> '1' "
                        strSQL_드 &= " AND doctor_code = '" & MySqlHelper.EscapeString(odt.Rows(0)("jinchal") & "") & "' "
                        strSQL_드 &= " ORDER BY doctor_code ASC, doctor_ymd DESC "
                        Dim odt_드 As DataTable = My_SELECT(mycon, strSQL_드, WSREC.DBDir)

                        If odt_드.Rows.Count <> 0 Then
                            .di.Jinryo = odt_드.Rows(0)("doctor_myung")
                        End If

                        ' nameprotect 0 shows the full name. 1 keeps the first character, puts a
                        ' star in place of the second, then adds the rest. For example, "ABC"
                        ' becomes "A☆C" and a two-character "AB" becomes "A☆". Other values leave
                        ' di.Name unset.
                        If DIR.nameprotect = 0 Then
                            .di.Name = odt.Rows(0)("suname")
                            .di.realName = odt.Rows(0)("suname")
                        ElseIf DIR.nameprotect = 1 Then
                            .di.realName = odt.Rows(0)("suname")
                            .di.Name = Strings.Left(odt.Rows(0)("suName"), 1) & "☆" & Mid(odt.Rows(0)("suName"), 3)
                        End If
                    End With
                    ' Sound is muted only while the Show call runs. Show does not wait for the
                    ' popup to close, so the mute is lifted as soon as the popup is opened.
                    Select Case DIR.dpuse
                        Case 1
                            VideoGrabber1.MuteAudioRendering = True                         '팝업시 캠소리 꺼주자!
                            ' The popup is shown only when dgCallUp is 1 or the row was marked
                            ' 'A'. If not, it is built but never shown, yet the row is still
                            ' marked below.
                            If Trim(DIR.dgCallUp & "") = 1 Or callUp = "A" Then
                                PopupJinryo.Show()
                            End If
                            VideoGrabber1.MuteAudioRendering = False
                        Case 2
                            AxWindowsMediaPlayer1.settings.mute = True                      'mute => True : 음소거     /    False : 음소거 해제
                            If Trim(DIR.dgCallUp & "") = 1 Or callUp = "A" Then
                                PopupJinryo.Show()
                            End If
                            AxWindowsMediaPlayer1.settings.mute = False
                        Case 3
                            If Trim(DIR.dgCallUp & "") = 1 Or callUp = "A" Then
                                PopupJinryo.Show()
                            End If
                    End Select

                End If
                ' Marks the handled row '1', keyed by chart and time. The next tick's search only
                ' takes unmarked or 'A' rows, so this row is not picked again.
                Dim strupdate As String
                strupdate = " UPDATE jd set jd_etc5 = '1' "
                strupdate &= " WHERE jd_chart = '" & MySqlHelper.EscapeString(DIR.chart & "") & "' AND jd_time = '" & MySqlHelper.EscapeString(DIR.jdTime & "") & "' "
                My_EXECUTE(mycon, strupdate, WSREC.DBDir)
            End If

            isOpenForm = False

        End If

    End Sub
    ''' <summary>
    ''' Refreshes the stored size from the chosen screen and resets the hospital-name font. On a
    ''' single screen the stored size is left unchanged.
    ''' </summary>
    Private Sub sizeChange()
        Dim scr As Screen() = Screen.AllScreens

        If scr.Length >= 2 Then
            If DIR.dpway = "1" Then
                Me.screenWidth = scr(1).Bounds.Width
                Me.screenheight = scr(1).Bounds.Height
            ElseIf DIR.dpway = "0" Then
                Me.screenWidth = scr(0).Bounds.Width
                Me.screenheight = scr(0).Bounds.Height
            End If
        End If
        lblHpName.Font = New Font("맑은 고딕", 40)
    End Sub

    ''' <summary>
    ''' Moves the date and time labels onto the picture boxes so their transparent backgrounds show
    ''' the image. Locations are converted from form coordinates to box coordinates by subtracting
    ''' the box offset. For example, a label at (120,40) over a box at (100,30) ends up at (20,10).
    ''' </summary>
    Private Sub draw()
        lblDate.Parent = pbBack
        lblDate.BackColor = Color.Transparent
        lblTime.Parent = pbBack2
        lblTime.BackColor = Color.Transparent

        lblDate.Location = New Point(lblDate.Left - pbBack.Left, lblDate.Top - pbBack.Top)
        lblTime.Location = New Point(lblTime.Left - pbBack2.Left, lblTime.Top - pbBack2.Top)
    End Sub

    ''' <summary>
    ''' Clock display, refreshed on each Timer1 tick.
    ''' </summary>
    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles Timer1.Tick
        lblTime.Text = FormatDateTime(DateTime.Now, DateFormat.LongTime)
        lblDate.Text = Format(DateTime.Now, "yyyy-MM-dd")
    End Sub


    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

    End Sub

    ''' <summary>
    ''' Timer3 is started in Load and drives the popup polling.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        JDpopupchk()
    End Sub
  
    ''' <summary>
    ''' Sets escExit before Close so the loop in Load stops.
    ''' </summary>
    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        escExit = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the player's uiMode back to "none" on each tick.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        AxWindowsMediaPlayer1.uiMode = "none"
    End Sub

    ''' <summary>
    ''' Index of the slide to show, 0 to 4. It becomes −1 after the fifth slide, so the next tick's
    ''' +1 gives 0.
    ''' </summary>
    Dim imgTimechk As Integer
    ''' <summary>
    ''' Shows the image for imgTimechk, hides the other four boxes, loads the next image if there is
    ''' one, and starts Timer_img1. A missing current image is skipped by raising the index and
    ''' calling again at once. A missing next image raises the index early, so the tick's +1 jumps
    ''' past it. For example, with only vimg1 and vimg3 set, the order is img1, img3, img1 and so
    ''' on.
    ''' </summary>
    Sub pb_adimgtime()
        If imgTimechk = 0 Then '첫번째
            If Convert.ToString(DIR.vimg1) <> Nothing Then            '이미지 있으면

                pb_adimg1.Image = DIR.vimg1
                pb_adimg1.Visible = True
                pb_adimg2.Visible = False
                pb_adimg3.Visible = False
                pb_adimg4.Visible = False
                pb_adimg5.Visible = False

                If Convert.ToString(DIR.vimg2) <> Nothing Then   '다음 이미지 있으면 여기서조절
                    pb_adimg2.Image = DIR.vimg2
                    Timer_img1.Start()
                Else                  '없으면 다음으로 넘어간다 왜? 첨에 이미지 있고 둘째이미지 없을 경우로 인식해야 되므로
                    imgTimechk = 1
                    Timer_img1.Start()
                End If

            Else                 '첨부터 이미지 없을경우는 넘어간다.
                imgTimechk = 1
                pb_adimgtime()
            End If

        ElseIf imgTimechk = 1 Then
            If Convert.ToString(DIR.vimg2) <> Nothing Then

                pb_adimg2.Image = DIR.vimg2
                pb_adimg1.Visible = False
                pb_adimg2.Visible = True
                pb_adimg3.Visible = False
                pb_adimg4.Visible = False
                pb_adimg5.Visible = False


                If Convert.ToString(DIR.vimg3) <> Nothing Then
                    pb_adimg3.Image = DIR.vimg3
                    Timer_img1.Start()
                Else
                    imgTimechk = 2
                    Timer_img1.Start()
                End If


            Else
                imgTimechk = 2
                pb_adimgtime()
            End If
        ElseIf imgTimechk = 2 Then
            If Convert.ToString(DIR.vimg3) <> Nothing Then

                pb_adimg3.Image = DIR.vimg3
                pb_adimg1.Visible = False
                pb_adimg2.Visible = False
                pb_adimg3.Visible = True
                pb_adimg4.Visible = False
                pb_adimg5.Visible = False



                If Convert.ToString(DIR.vimg4) <> Nothing Then
                    pb_adimg4.Image = DIR.vimg4
                    Timer_img1.Start()
                Else
                    imgTimechk = 3
                    Timer_img1.Start()
                End If
            Else
                imgTimechk = 3
                pb_adimgtime()
            End If
        ElseIf imgTimechk = 3 Then
            If Convert.ToString(DIR.vimg4) <> Nothing Then
                pb_adimg4.Image = DIR.vimg4

                pb_adimg1.Visible = False
                pb_adimg2.Visible = False
                pb_adimg3.Visible = False
                pb_adimg4.Visible = True
                pb_adimg5.Visible = False


                If Convert.ToString(DIR.vimg5) <> Nothing Then
                    pb_adimg5.Image = DIR.vimg5
                    Timer_img1.Start()
                Else
                    imgTimechk = 4
                    Timer_img1.Start()
                End If
            Else
                imgTimechk = 4
                pb_adimgtime()
            End If
        ElseIf imgTimechk = 4 Then
            If Convert.ToString(DIR.vimg5) <> Nothing Then
                pb_adimg5.Image = DIR.vimg5
                pb_adimg1.Visible = False
                pb_adimg2.Visible = False
                pb_adimg3.Visible = False
                pb_adimg4.Visible = False
                pb_adimg5.Visible = True
                ' After the fifth image the sequence starts over from the first.
                imgTimechk = -1
                Timer_img1.Start()
            Else
                imgTimechk = 0
                pb_adimgtime()
            End If

        Else
            ' Any index outside 0 to 4 restarts the cycle at the first image.
            imgTimechk = 0
            pb_adimgtime()
        End If
    End Sub

    ''' <summary>
    ''' Each Timer_img1 tick moves to the next slide index and shows it.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer_img1.Tick
        imgTimechk += 1
        pb_adimgtime()
    End Sub

    ''' <summary>
    ''' Gives both paths to MediaElementWPF1 with repeat on, using the volume computed in Load.
    ''' </summary>
    Sub Play(ByVal filePaths() As String, ByVal volumn As Double)
        MediaElementWPF1.SetFIlePaths(filePaths)
        MediaElementWPF1.RepeatPlay = True
        MediaElementWPF1.Volumn = volumn
        MediaElementWPF1.Play()
    End Sub

    ''' <summary>
    ''' Must be assigned before the form loads, because Load queries with it right away. It is also
    ''' handed to each popup.
    ''' </summary>
    Public mycon As Object
    ''' <summary>
    ''' Settings record read throughout the form, so it must be filled before Show. JDpopupchk
    ''' writes chart and jdTime into it.
    ''' </summary>
    Friend DIR As modInfo.DinfoRecord
End Class
