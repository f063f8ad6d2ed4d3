' Runs a full-screen patient guidance board that shows a clock, rotating ad images, an optional
' video or media playlist, and a right-to-left scrolling announcement line. The Load handler sets
' everything up and then never returns: it loops moving the announcement label, and calls
' Application.DoEvents so that timers and clicks still run. The loop ends only when escExit is set
' by the close button or by FormClosed. Meanwhile Timer3 calls JDpopupchk, which polls today's jd
' rows for a newly called patient, opens a PopupJinryo for it and marks the row so it pops only
' once. Timer_img1 and pb_adimgtime step through up to five ad images using the shared imgTimechk
' index.
Imports System.Windows
Imports System.Text
Imports cspModCommon

Public Class frmDpLayout12

    ''' <summary>
    ''' Size of the display the board runs on. It is chosen from DIR.dpway and refreshed whenever
    ''' the scroll wraps, and the announcement restarts at x = screenWidth.
    ''' </summary>
    Dim screenWidth As Integer = 0
    Dim screenheight As Integer = 0
    ''' <summary>
    ''' Stop flag for the scrolling Do loop in the Load handler. The loop tests it after every step.
    ''' </summary>
    Friend escExit As Boolean = False
    Dim timechk As Boolean = False
    Dim tchk As Integer = 0
    Dim frmInfoMain As frmInfoMain

    ''' <summary>
    ''' Set while JDpopupchk is building a popup so that a second call returns early. It is cleared
    ''' again at the end of each call.
    ''' </summary>
    Dim isOpenForm As Boolean = False

    ''' <summary>
    ''' Current ad slot, 0 to 4 for vimg1 to vimg5. A value of -1 means the next Timer_img1 tick
    ''' adds one and restarts at slot 0.
    ''' </summary>
    Dim imgTimechk As Integer
    Public mycon                    '** DB 커넥션 변수
    Friend DIR As DinfoRecord      '-- 환자안내 설정정보

    '-- SQL 문자열 값 이스케이프
    Private Function SqlText(ByVal value As Object) As String
        ' Nothing becomes an empty string through the & "", then backslashes are doubled and
        ' single quotes are doubled. For example, O'Neil becomes O''Neil, so the value stays
        ' inside the quoted SQL literal.
        Return Replace(Replace(CStr(value & ""), "\", "\\"), "'", "''")
    End Function

    Private Sub frmDpLayout12_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Set first so that the scrolling loop, which may still be running under DoEvents, stops
        ' on its next check before the players are shut down.
        escExit = True
        '영상재생 멈추고 닫기
        VideoGrabber1.Stop()
        VideoGrabber1.ClosePlayer()

        AxWindowsMediaPlayer1.close()

    End Sub

    '-- 폼로드
    Private Sub frmDpLayout12_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '--환자안내 전광판
        Dim screens As Screen() = Screen.AllScreens
        Dim retStr As String, dbField As String
        Dim dt As DataTable
        Dim fontStyle As Drawing.FontStyle
        Dim jincharr() As String
        Dim idx As Integer
        Dim strtemp As Point

        ' With two or more screens, dpway "1" uses the second screen and "0" uses the first. Any
        ' other dpway value leaves both sizes unchanged, at 0 on first load. With a single screen,
        ' the first screen is always used.
        If screens.Length >= 2 Then
            If DIR.dpway = "1" Then        '듀얼모니터
                screenWidth = screens(1).Bounds.Width
                screenheight = screens(1).Bounds.Height
                ' Puts the close button 30 px in from the right edge of the chosen screen and 3 px
                ' down.
                btnclose.Location = New Point(screens(1).Bounds.Width - 30, 3)
            ElseIf DIR.dpway = "0" Then
                screenWidth = screens(0).Bounds.Width
                screenheight = screens(0).Bounds.Height
                btnclose.Location = New Point(screens(0).Bounds.Width - 30, 3)
            End If
        Else
            screenWidth = screens(0).Bounds.Width
            screenheight = screens(0).Bounds.Height
            btnclose.Location = New Point(screens(0).Bounds.Width - 30, 3)
        End If

        ' Started before the endless loop below, because its ticks can only run while that loop
        ' calls DoEvents.
        Timer3.Start()

        ' Casts the owning form. It is Nothing when the form has no owner.
        frmInfoMain = CType(Me.Owner, frmInfoMain)
        Call draw()
        lblHpName.Font = New Font("맑은 고딕", 40)


        '동영상 쓸 수 있는지 여부
        Select Case DIR.dpuse
            ' Mode 1 fills the panel with VideoGrabber1 and starts its preview. Mode 2 hides the
            ' media player's UI and plays the two configured files. Mode 3 shows only pnl_video3.
            ' Any other value shows no video panel.
            Case 1
                pnl_video1.Visible = True
                pnl_video1.Dock = DockStyle.Fill
                VideoGrabber1.Dock = DockStyle.Fill
                VideoGrabber1.StartPreview()
                pnl_video3.Visible = True
                pnl_video3.Dock = DockStyle.Fill
            Case 2
                pnl_video2.Visible = True
                pnl_video2.Dock = DockStyle.Fill

                If pnl_video2.Visible = True Then
                    AxWindowsMediaPlayer1.uiMode = "none"
                End If

                pnl_video3.Visible = True
                pnl_video3.Dock = DockStyle.Fill
                ' The volume setting is scaled by 0.02, so a setting of 50 gives 1.0 and 25 gives
                ' 0.5.
                Play({DIR.videofpath, DIR.videofpath2}, Val(DIR.videovolume) * 0.02)
            Case 3
                pnl_video3.Visible = True
                pnl_video3.Dock = DockStyle.Fill
        End Select
        ' Shows the first available ad image and starts the rotation timer.
        pb_adimgtime()


        '--환자 안내멘트 출력
        dbField = ""


        If DIR.AnefontBold Then
            fontStyle = FontStyle.Bold
        Else
            fontStyle = FontStyle.Regular
        End If

        retStr = " SELECT * FROM dinfoment where dif_computer = '" & SqlText(DIR.computer) & "' ORDER BY dif_code "
        dt = My_SELECT(mycon, retStr, WSREC.DBDir)

        ' Each dinfoment row for this computer adds its dif_value2 plus five spaces, in dif_code
        ' order, so all the messages scroll as one line. When there are no rows, a fixed prompt is
        ' shown instead.
        ReDim Preserve jincharr(0)

        If dt.Rows.Count <> 0 Then '영상창고 나오면 체크해서 추가
            For Each dr As DataRow In dt.Rows
                ReDim Preserve jincharr(idx)
                jincharr(idx) = dr("dif_value2") & "     "
                idx += 1
            Next

            For i = 0 To idx - 1
                dbField = dbField + jincharr(i)
            Next i
        Else
            dbField = "안내멘트를 설정해주세요!!"
        End If

        Timer2.Interval = DIR.Dspeed
        txtInfo.Text = dbField
        txtInfo.ForeColor = Color.FromArgb(DIR.Red, DIR.Green, DIR.Blue)
        txtInfo.Font = New Font(DIR.AnefontFamily, DIR.AnefontSize, fontStyle)
        ' The label width is an estimate from the character count. For example, 20 characters at
        ' font size 30 give 20 × 60 = 1200 px.
        txtInfo.Width = Len(txtInfo.Text) * (DIR.AnefontSize + 30)


        '--scroll1
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

        ' Keeps the label's designed Y. Every loop step writes strtemp back to the label, so the
        ' text stays on that line.
        strtemp.Y = txtInfo.Location.Y
        strtemp.X = txtInfo.Location.X

        If screens.Length >= 2 Then
            If DIR.dpway = "1" Then        '듀얼모니터
                screenWidth = screens(1).Bounds.Width
                screenheight = screens(1).Bounds.Height
                ' The single-integer Point constructor takes X from the low 16 bits and Y from the
                ' high 16 bits, so this places the label at x = screenWidth, y = 0. The next loop
                ' step restores the Y from strtemp.
                txtInfo.Location = New Point((screenWidth))
            ElseIf DIR.dpway = "0" Then
                screenWidth = screens(0).Bounds.Width
                screenheight = screens(0).Bounds.Height
                txtInfo.Location = New Point((screenWidth))
            End If
        Else
            screenWidth = screens(0).Bounds.Width
            screenheight = screens(0).Bounds.Height
            txtInfo.Location = New Point((screenWidth))
        End If

        ' Each pass moves the text 3 px left and then sleeps. The Load handler stays inside this
        ' loop for the life of the form, and DoEvents is what lets timers, painting and the close
        ' button run.
        Do
            strtemp.X = (txtInfo.Location.X - 3)

            Application.DoEvents()

            txtInfo.Location = strtemp


            ' Only the speeds 0, 20, 40, 60, 80 and 100 add a delay; any other value loops with no
            ' sleep. For example, speed 40 sleeps 30 ms per 3 px step, roughly 100 px per second
            ' before drawing time.
            Select Case DIR.AneSpeed
                Case 0
                    System.Threading.Thread.Sleep(100)
                Case 20
                    System.Threading.Thread.Sleep(50)
                Case 40
                    System.Threading.Thread.Sleep(30)
                Case 60
                    System.Threading.Thread.Sleep(15)
                Case 80
                    System.Threading.Thread.Sleep(10)
                Case 100
                    System.Threading.Thread.Sleep(5)
            End Select


            ' The text wraps once its left edge passes minus (font size + 5) × character count.
            ' For example, size 30 with 20 characters wraps below x = -700, and the text then
            ' restarts at the right edge of the screen.
            If strtemp.X < -((DIR.AnefontSize + 5) * Len(txtInfo.Text)) Then

                If screens.Length >= 2 Then
                    If DIR.dpway = "1" Then        '듀얼모니터
                        screenWidth = screens(1).Bounds.Width
                        screenheight = screens(1).Bounds.Height
                        txtInfo.Location = New Point((screenWidth))
                    ElseIf DIR.dpway = "0" Then
                        screenWidth = screens(0).Bounds.Width
                        screenheight = screens(0).Bounds.Height
                        txtInfo.Location = New Point((screenWidth))
                    End If
                Else
                    screenWidth = screens(0).Bounds.Width
                    screenheight = screens(0).Bounds.Height
                    txtInfo.Location = New Point((screenWidth))
                End If
            End If
        Loop While Not escExit


    End Sub

    Private Sub JDpopupchk()
        '--환자정보로 등록된내용중 진료실버전일 경우
        Dim dt1 As DataTable
        Dim dt As DataTable
        Dim sqlStr As String
        Dim alterQ As String
        Dim tmpStr As String = ""
        Dim retStr As String

        Dim chkjd As String

        Dim nToday As String        '오늘날짜


        ' Skips the whole check while a popup is being prepared.
        If Not isOpenForm Then
            nToday = Format(DateTime.Now, "yyyyMMdd")
            '-- 대기자 조회를 한다.
            sqlStr = " SELECT jd_jinchal AS jinchal, jd_chart AS chart, jd_suname AS suname, " & _
                     " jd_time AS jdtime, jd_check AS jdcheck, jd_boryu, jd_etc5"
            ' jd_ymd is compared as a yyyyMMdd string, so only today's rows are read.
            sqlStr = sqlStr & " FROM jd WHERE jd_ymd = '" & nToday & "' "
            sqlStr = sqlStr & " AND (jd_check = '0' or jd_check = '2') AND jd_etc5 = '1' "
            sqlStr = sqlStr & " ORDER BY jdtime "

            dt1 = My_SELECT(mycon, sqlStr, WSREC.DBDir)

            '----------------------------------------------------------------
            '팝업시 3번과 같은 데이타가 입력되면서 2,0번에 '1'전송여부가 남아있으면
            '전송여부 null 해주기  ->  팝업 계속 주기적으로 뜨는 현상발생.
            If dt1.Rows.Count <> 0 Then

                ' Runs only when today still has a waiting row marked '1'; it clears every such
                ' mark.
                alterQ = " UPDATE jd SET jd_etc5 = null "
                alterQ = alterQ & " WHERE jd_etc5 = '1' AND (jd_check = '2' or jd_check = '0') AND jd_ymd = '" & nToday & "' "

                My_EXECUTE(mycon, alterQ, WSREC.DBDir)

            End If
            '-----------------------------------------------------------------

            sqlStr = " SELECT jd_jinchal AS jinchal, jd_chart AS chart, jd_suname AS suname, " & _
                     " jd_time AS jdtime, jd_check AS jdcheck, jd_boryu, jd_etc5 "
            sqlStr = sqlStr & " FROM jd WHERE jd_ymd = '" & nToday & "' "
            sqlStr = sqlStr & " AND jd_check = '3' "
            ' Only called rows (jd_check '3') that have not yet been popped are taken: blank or
            ' null jd_etc5, or 'A'. Rows marked '1' are skipped. The clearing step above lets a
            ' patient who went back to waiting pop up again when called a second time.
            sqlStr = sqlStr & " AND (jd_etc5 is null or jd_etc5 = '' or jd_etc5 = 'A') "
            sqlStr = sqlStr & " order by jdtime "

            dt1 = My_SELECT(mycon, sqlStr, WSREC.DBDir)
            ' Rows come ordered by jdtime, so after the loop DIR.chart, DIR.jdTime and tmpStr hold
            ' the earliest called patient, the same row shown below.
            For Each dr As DataRow In dt1.Rows         '--환자를 찾으면.
                DIR.chart = dr("chart")             '--chart번호
                DIR.jdTime = dr("jdtime")              '--접수시간
                tmpStr = Trim(dr!jd_etc5 & "")
                Exit For
            Next

            '--팝업창 띄우는 조건
            If dt1.Rows.Count <> 0 Then

                ' While the popup is set up, later calls see isOpenForm and return at the outer
                ' test.
                If isOpenForm Then Exit Sub
                isOpenForm = True

                '--메인화면에서 리스트 클릭시 진료중환자팝업창 나오게 설정.
                Dim frm As New PopupJinryo
                With frm
                    .BringToFront()
                    .TopMost = True

                    '-- 팝업창에서 사용될 choice변수 정보 설정.
                    .di.popLocation = DIR.popLocation
                    .di.dgSound = DIR.dgsound
                    .di.computer = DIR.computer

                    .myCon = mycon          '-- DB연결정보 등록.

                    retStr = " SELECT doctor_code, doctor_myung, doctor_jungji FROM doctor"

                    ' Finds the doctor for the row's jd_jinchal who started on or before today and
                    ' either has no stop date or stops today or later, excluding doctor_etc3 '1'.
                    ' Ordering by doctor_ymd DESC makes the first row the latest entry.
                    retStr = retStr & " WHERE (( doctor_jungji = '' AND doctor_ymd <= '" & nToday & "' ) "
                    retStr = retStr & " OR ( doctor_jungji <> '' AND doctor_ymd <= '" & nToday & "' "
                    retStr = retStr & " AND doctor_jungji >= '" & nToday & "' ))"

                    retStr = retStr & " AND doctor_etc3 <> '1' "
                    retStr = retStr & " AND doctor_code = '" & SqlText(dt1.Rows(0).Item("jinchal")) & "' "
                    retStr = retStr & " ORDER BY doctor_code ASC, doctor_ymd DESC "

                    dt = My_SELECT(mycon, retStr, WSREC.DBDir)

                    ' The room name is set only when a matching doctor row exists.
                    If dt.Rows.Count <> 0 Then
                        .di.Jinryo = dt.Rows(0)("doctor_myung")
                    End If

                    '-- 이름보호설정
                    If DIR.nameprotect = 0 Then      '-- 이름 그대로
                        .di.Name = dt1.Rows(0)("suname")
                        .di.realName = dt1.Rows(0)("suname")
                    ElseIf DIR.nameprotect = 1 Then  '-- 가운데 ☆ 처리
                        .di.realName = dt1.Rows(0)("suname")
                        ' Name protection 1 keeps the first character, puts a star in place of the
                        ' second and keeps the rest. For example, a three-character name ABC
                        ' becomes A☆C. realName keeps the full name.
                        .di.Name = Strings.Left(dt1.Rows(0)("suName"), 1) & "☆" & Mid(dt1.Rows(0)("suName"), 3)
                    End If
                End With


                '-- 음소거/음소거해제 후 창띄우기
                Select Case DIR.dpuse
                    ' The popup is shown only when dgCallUp is 1 or the row's jd_etc5 is 'A'. The
                    ' current video source is muted around the Show call and unmuted right after
                    ' it.
                    Case 1
                        VideoGrabber1.MuteAudioRendering = True
                        If Trim(DIR.dgCallUp) = 1 Or tmpStr = "A" Then
                            frm.Show()
                        End If
                        VideoGrabber1.MuteAudioRendering = False
                    Case 2
                        AxWindowsMediaPlayer1.settings.mute = True
                        If Trim(DIR.dgCallUp) = 1 Or tmpStr = "A" Then
                            frm.Show()
                        End If
                        AxWindowsMediaPlayer1.settings.mute = False
                    Case 3
                        If Trim(DIR.dgCallUp) = 1 Or tmpStr = "A" Then
                            frm.Show()
                        End If
                End Select


                '--------------------------------------------------------------------
                chkjd = " UPDATE jd set jd_etc5 = '1' "
                ' Marks the same earliest row as popped, whether or not the popup was shown. Later
                ' ticks then skip it until the waiting-row cleanup resets the mark.
                chkjd = chkjd & " WHERE jd_chart = '" & SqlText(DIR.chart) & "' AND jd_time = '" & SqlText(DIR.jdTime) & "' "
                My_EXECUTE(mycon, chkjd, WSREC.DBDir)
            End If
            ' Reached both after a popup and when no called row was found, so the guard is always
            ' released.
            isOpenForm = False
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the display size only when two or more screens exist. On a single screen the
    ''' stored size is left as it is.
    ''' </summary>
    Private Sub sizeChange()

        '--환자안내 전광판
        Dim screens As Screen() = Screen.AllScreens
        If screens.Length >= 2 Then
            If DIR.dpway = "1" Then        '듀얼모니터
                screenWidth = screens(1).Bounds.Width
                screenheight = screens(1).Bounds.Height
            ElseIf DIR.dpway = "0" Then
                screenWidth = screens(0).Bounds.Width
                screenheight = screens(0).Bounds.Height
            End If
        End If
        lblHpName.Font = New Font("맑은 고딕", 40)
    End Sub

    '시계 크기 조정
    Private Sub draw()     '--대기환자 표시, 시계

        ' Reparenting onto the picture boxes lets the Transparent back colour show the picture
        ' behind it. The location is then made relative to the new parent. For example, a label at
        ' (100,50) over pbBack at (80,40) moves to (20,10), so it stays in the same place on
        ' screen.
        lblDate.Parent = pbBack
        lblDate.BackColor = Color.Transparent
        lblTime.Parent = pbBack2
        lblTime.BackColor = Color.Transparent

        lblDate.Location = New Point(lblDate.Left - pbBack.Left,
                                     lblDate.Top - pbBack.Top)

        lblTime.Location = New Point(lblTime.Left - pbBack2.Left,
                                     lblTime.Top - pbBack2.Top)

    End Sub

    '--시계 Timer
    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The time uses the system long-time format and the date uses yyyy-MM-dd.
        lblTime.Text = FormatDateTime(DateTime.Now, DateFormat.LongTime)
        lblDate.Text = Format(DateTime.Now, "yyyy-MM-dd")
    End Sub

    '--진료실변경 Timer([INI]Timeleng설정(초), N초마다 변경)
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

    End Sub


    '--대기자번경 Timer(1초마다)
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick

        '--진료중 환자 있으면 화면지우기
        JDpopupchk()

    End Sub

    ''' <summary>
    ''' Sets the stop flag before Close so that the scrolling loop in Load ends.
    ''' </summary>
    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        escExit = True
        Me.Close()
    End Sub

    '-- 추가 후 10초마다 영상 실행 timer
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        ' Re-applies the hidden player UI on every tick.
        AxWindowsMediaPlayer1.uiMode = "none"
    End Sub

    Sub pb_adimgtime()

        ' Each branch shows one slot's picture, hides the other four, preloads the next slot's
        ' image and starts Timer_img1. An empty slot advances imgTimechk and recurses at once.
        ' When the next slot is empty, imgTimechk is set to that slot's index, so the tick's +1
        ' passes over it. For example, slot 0 shown with vimg2 empty sets 1, and the next tick
        ' shows slot 2.
        If imgTimechk = 0 Then
            ' Convert.ToString of Nothing gives an empty string, and VB treats Nothing as equal to
            ' an empty string, so an image that is not set fails this test.
            If System.Convert.ToString(DIR.vimg1) <> Nothing Then
                pb_adimg1.Image = DIR.vimg1
                pb_adimg1.Visible = True
                pb_adimg2.Visible = False
                pb_adimg3.Visible = False
                pb_adimg4.Visible = False
                pb_adimg5.Visible = False
                If System.Convert.ToString(DIR.vimg2) <> Nothing Then
                    pb_adimg2.Image = DIR.vimg2
                    Timer_img1.Start()
                Else
                    imgTimechk = 1
                    Timer_img1.Start()
                End If
            Else
                imgTimechk = 1
                Call pb_adimgtime()
            End If
        ElseIf imgTimechk = 1 Then
            If System.Convert.ToString(DIR.vimg2) <> Nothing Then
                pb_adimg2.Image = DIR.vimg2
                pb_adimg1.Visible = False
                pb_adimg2.Visible = True
                pb_adimg3.Visible = False
                pb_adimg4.Visible = False
                pb_adimg5.Visible = False
                If System.Convert.ToString(DIR.vimg3) <> Nothing Then
                    pb_adimg3.Image = DIR.vimg3
                    Timer_img1.Start()
                Else
                    imgTimechk = 2
                    Timer_img1.Start()
                End If
            Else
                imgTimechk = 2
                Call pb_adimgtime()
            End If
        ElseIf imgTimechk = 2 Then
            If System.Convert.ToString(DIR.vimg3) <> Nothing Then
                pb_adimg3.Image = DIR.vimg3
                pb_adimg1.Visible = False
                pb_adimg2.Visible = False
                pb_adimg3.Visible = True
                pb_adimg4.Visible = False
                pb_adimg5.Visible = False
                If System.Convert.ToString(DIR.vimg4) <> Nothing Then
                    pb_adimg4.Image = DIR.vimg4
                    Timer_img1.Start()
                Else
                    imgTimechk = 3
                    Timer_img1.Start()
                End If
            Else
                imgTimechk = 3
                Call pb_adimgtime()
            End If
        ElseIf imgTimechk = 3 Then
            If System.Convert.ToString(DIR.vimg4) <> Nothing Then
                pb_adimg4.Image = DIR.vimg4
                pb_adimg1.Visible = False
                pb_adimg2.Visible = False
                pb_adimg3.Visible = False
                pb_adimg4.Visible = True
                pb_adimg5.Visible = False
                If System.Convert.ToString(DIR.vimg5) <> Nothing Then
                    pb_adimg5.Image = DIR.vimg5
                    Timer_img1.Start()
                Else
                    ' Slot 4 has no image, so -1 makes the next tick wrap back to slot 0.
                    imgTimechk = -1
                    Timer_img1.Start()
                End If
            Else
                imgTimechk = 4
                Call pb_adimgtime()
            End If
        ElseIf imgTimechk = 4 Then
            If System.Convert.ToString(DIR.vimg5) <> Nothing Then
                pb_adimg5.Image = DIR.vimg5
                pb_adimg1.Visible = False
                pb_adimg2.Visible = False
                pb_adimg3.Visible = False
                pb_adimg4.Visible = False
                pb_adimg5.Visible = True

                imgTimechk = -1
                Timer_img1.Start()
            Else
                imgTimechk = 5
                Call pb_adimgtime()
            End If
        Else
            ' Any value past 4 resets to -1 without changing the pictures; the next tick of the
            ' running timer then adds one and shows slot 0.
            imgTimechk = -1
        End If
    End Sub

    ''' <summary>
    ''' Advances the slot by one and redraws. pb_adimgtime decides which image appears, and it may
    ''' skip ahead or wrap.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer_img1.Tick
        '--광고이미지 설정한 시간에 따라 이미지변경
        imgTimechk += 1

        Call pb_adimgtime()
    End Sub

    ''' <summary>
    ''' Hands the file list to the WPF media host, sets it to loop and play at the given volume,
    ''' then starts it.
    ''' </summary>
    Public Sub Play(ByVal filePaths() As String, ByVal volumn As Double)
        Me.MediaElementWPF1.SetFIlePaths(filePaths)
        Me.MediaElementWPF1.RepeatPlay = True
        Me.MediaElementWPF1.Volumn = volumn
        Me.MediaElementWPF1.Play()
    End Sub


End Class
