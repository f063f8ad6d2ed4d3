' Loads a dpModel's settings into the display form. ConfigureForm copies font, colour, sound,
' video and image settings onto DIR, picks the monitor the window opens on, then starts either
' video through Play or the image rotation through pb_adimgtime, and finally applies skin colours.
' pb_adimgtime steps through up to five images using the imgTimechk index and Timer_img1, whose
' interval ConfigureForm assigns before the first call. CloseForm and the close button both set
' escExit before closing the form, and only the button raises NotifyFormEnded.
Imports System.Runtime.InteropServices
Imports pelnodexModels
Imports pelnodexModCommon

Partial Public Class DpLengthForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    ''' <summary>
    ''' The settings are copied onto DIR before the placement and playback steps below because Play
    ''' reads DIR.videofpath, DIR.videofpath2 and DIR.videovolume, and pb_adimgtime reads DIR.vimg1
    ''' to DIR.vimg5. Most values are passed through unchanged. The exceptions are dgCallUp, the
    ''' bold flag and the screen choice, which are decided case by case.
    ''' </summary>
    Public Sub ConfigureForm(dpModel As dpModel) Implements IConfigurableForm.ConfigureForm
        DIR.ophHospital = dpModel.ophHospital
        DIR.computer = dpModel.computer

        Me.lblHpName.Text = dpModel.HpName
        Me.DIR.logoimg = dpModel.logoimg

        Me.DIR.AneSpeed = dpModel.AneSpeed

        Me.DIR.Red = dpModel.fColorR
        Me.DIR.Green = dpModel.fColorG
        Me.DIR.Blue = dpModel.fColorB
        Me.DIR.dpuse = dpModel.dpuse
        Me.DIR.dfont = dpModel.dFont   'F:S
        Me.DIR.dfontSize = dpModel.dFontSize '3.75 176프로 14 해상도 //F:S
        Me.DIR.AnefontSize = dpModel.infofSize '인포크기 //F:S
        Me.DIR.AnefontFamily = dpModel.infofont  '폰트 종류
        Me.DIR.boryu = dpModel.boryu 'F:S
        Me.DIR.Sayu = dpModel.Sayu 'F:S
        Me.DIR.dgsound = dpModel.dgsound 'F:S
        Me.DIR.nameprotect = dpModel.nameprotect

        Me.DIR.dfontsizechg = dpModel.dfontsizechg
        Me.DIR.dfonthpname = dpModel.dfonthpname
        Me.DIR.dfontjinnum = dpModel.dfontjinnum
        Me.DIR.dfontjintitle = dpModel.dfontjintitle
        Me.DIR.dfontdnum = dpModel.dfontdnum
        Me.DIR.dfontdname = dpModel.dfontdname
        Me.DIR.dfontsayu = dpModel.dfontsayu
        Me.DIR.dfontjining = dpModel.dFontJining
        Me.DIR.dfontdaegitext = dpModel.dFontDaegiText
        Me.DIR.dfontdaegimyung = dpModel.dFontDaegiMyung
        ' dgCallUp is compared with an empty string. When it is empty, DIR.dgCallUp falls back to
        ' 1 instead of taking the empty value.
        If dpModel.dgCallUp <> "" Then
            Me.DIR.dgCallUp = dpModel.dgCallUp
        Else
            Me.DIR.dgCallUp = 1
        End If
        Me.DIR.TvVolume = dpModel.tvVol
        Me.DIR.videofpath = dpModel.videofpath
        Me.DIR.videofile = dpModel.videofile
        Me.DIR.videofpath2 = dpModel.videofpath2
        Me.DIR.videofile2 = dpModel.videofile2
        Me.DIR.videovolume = dpModel.videovoloume

        Me.DIR.vimg1 = dpModel.vimg1
        Me.DIR.vimg2 = dpModel.vimg2
        Me.DIR.vimg3 = dpModel.vimg3
        Me.DIR.vimg4 = dpModel.vimg4
        Me.DIR.vimg5 = dpModel.vimg5

        ' Only the values "1" and "2" make the close button visible. Any other value leaves the
        ' button's visibility as it already was.
        If dpModel.dpWayMonitor = "1" Then '화면표시모니터
            Me.btnclose.Visible = True
        ElseIf dpModel.dpWayMonitor = "2" Then
            Me.btnclose.Visible = True
        End If

        ' Only 0 and 1 are mapped. Any other infofbold value leaves DIR.AnefontBold as it already
        ' was.
        If dpModel.infofbold = 0 Then
            DIR.AnefontBold = False
        ElseIf dpModel.infofbold = 1 Then
            DIR.AnefontBold = True
        End If

        Me.DIR.Dspeed = dpModel.dSpeed

        ' Window placement runs only when at least two screens are attached. With a single screen,
        ' DIR.dpway, popLocation and Location all keep their current values.
        Dim allScreens As Screen() = Screen.AllScreens
        If allScreens.Length >= 2 Then
            '화면표시모니터 이부분.
            If dpModel.dpWayMonitor = "1" And dpModel.dpway = "0" Then
                Me.DIR.dpway = "0"
                Me.DIR.popLocation = False

                ' If the first screen starts at X = 0, the window goes to its top-left corner,
                ' otherwise to the second screen's.
                If Convert.ToInt32(allScreens(0).Bounds.X) = 0 Then
                    Me.Location = allScreens(0).Bounds.Location
                Else
                    Me.Location = allScreens(1).Bounds.Location
                End If
            ElseIf dpModel.dpWayMonitor = "1" And dpModel.dpway = "1" Then
                '화면표시모니터와 다를 때
                If Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?", MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.Yes Then

                ' The saved monitor is overridden only when the user answers Yes to Msg. Answering
                ' No leaves DIR.dpway, popLocation and Location untouched.
                Me.DIR.dpway = "0"
                Me.DIR.popLocation = False

                If Convert.ToInt32(allScreens(0).Bounds.X) = 0 Then
                    Me.Location = allScreens(0).Bounds.Location
                Else
                    Me.Location = allScreens(1).Bounds.Location
                End If
                End If
            End If

            ' This is the mirror of the monitor-1 rule: it picks whichever of the first two
            ' screens does not start at X = 0. With screens at X = 0 and X = 1920, the window
            ' lands at X = 1920 in whichever order AllScreens lists them.
            If dpModel.dpWayMonitor = "2" And dpModel.dpway = "1" Then
                Me.DIR.dpway = "1"
                Me.DIR.popLocation = True

                If Convert.ToInt32(allScreens(0).Bounds.X) = 0 Then
                    Me.Location = allScreens(1).Bounds.Location
                Else
                    Me.Location = allScreens(0).Bounds.Location
                End If

            ElseIf dpModel.dpWayMonitor = "2" And dpModel.dpway = "0" Then
                '화면표시모니터와 다를 때
                If Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?", MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.Yes Then
                    ' As in the monitor-1 case, the saved choice is applied only after a Yes
                    ' answer. This is a separate If from the monitor-1 block, but both blocks test
                    ' dpWayMonitor, so at most one of them acts.
                    Me.DIR.dpway = "1"
                    Me.DIR.popLocation = True

                    If Convert.ToInt32(allScreens(0).Bounds.X) = 0 Then
                        Me.Location = allScreens(1).Bounds.Location
                    Else
                        Me.Location = allScreens(0).Bounds.Location
                    End If
                End If
            End If

            '3개 모니터인 경우
            If dpModel.dpWayMonitor = "3" And dpModel.dpway = "2" And allScreens.Length >= 3 Then
                ' Both branches below choose allScreens(2), so the first screen's X makes no
                ' difference here. The Length >= 3 test in the condition keeps index 2 in range.
                Me.DIR.dpway = "2"
                Me.DIR.popLocation = True

                If Convert.ToInt32(allScreens(0).Bounds.X) = 0 Then
                    Me.Location = allScreens(2).Bounds.Location
                Else
                    Me.Location = allScreens(2).Bounds.Location
                End If
            End If
        End If
        ' Case 1 has only a comment after its colon, so a still-screen setting runs nothing here.
        ' Values other than 1, 2 and 3 also do nothing.
        Select Case dpModel.dpuse
            Case 1 : '정지화면
            Case 2 : '동영상
                ' Example: a videovolume of 50 gives 50 * 0.02 = 1.0, and a value of 25 gives
                ' 0.5. The fractional value reaches Play unrounded.
                Dim n3 As Double = DIR.videovolume * 0.02
                Play(New String() {DIR.videofpath, DIR.videofpath2}, n3)
            Case 3 : '이미지
                '이미지경로 보낸거 
                Me.Timer_img1.Interval = dpModel.imgInterval
                ' Timer_img1's interval is assigned just above, before this first call, because
                ' the call can start the timer. A Windows Forms Timer throws when given an
                ' interval of zero or less.
                pb_adimgtime()
        End Select

        ' Skins "01" through "05" run identical assignments, and any other code keeps the designer
        ' colours. Each parts array must hold at least three values, each between 0 and 255, or
        ' Color.FromArgb throws. BackColor1 and BackColor2 get the same colour, so each panel
        ' shows one flat colour.
        If dpModel.cmbSkin = "01" Then
            Me.pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            Me.pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            Me.lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))

            Me.pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            Me.pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            Me.lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))

            Me.pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            Me.pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
        ElseIf dpModel.cmbSkin = "02" Then
            Me.pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            Me.pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            Me.lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))

            Me.pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            Me.pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            Me.lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))

            Me.pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            Me.pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))

        ElseIf dpModel.cmbSkin = "03" Then
            Me.pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            Me.pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            Me.lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))

            Me.pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            Me.pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            Me.lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))

            '처방내역
            Me.pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            Me.pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))

        ElseIf dpModel.cmbSkin = "04" Then
            '바탕화면 상단색 부분
            Me.pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            Me.pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            Me.lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))

            '진찰
            Me.pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            Me.pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            Me.lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))

            Me.pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            Me.pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
        ElseIf dpModel.cmbSkin = "05" Then
            Me.pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            Me.pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            Me.lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))

            Me.pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            Me.pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            Me.lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))

            Me.pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            Me.pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
        End If
    End Sub


    ''' <summary>
    ''' Closing is reached through the IConfigurableForm interface. Unlike btnclose_Click, it does
    ''' not raise NotifyFormEnded. Any exception from Close is caught and discarded.
    ''' </summary>
    Public Sub CloseForm() Implements IConfigurableForm.CloseForm
        Try
            ' escExit is set before Close so that it already reads True while the closing events
            ' run during Close.
            escExit = True
            Me.Close()
        Catch ex As Exception
            'this exception serves as a double check for the internal workings of your code
            'so log the exception if you really think you should be handling this exception
            'but be sure to remember you could just let it run in this scenario and it wont matter
        End Try
    End Sub


    ''' <summary>
    ''' Raises NotifyFormEnded before closing, so its handlers run while the form is still open.
    ''' escExit is then set before Close, in the same order as CloseForm.
    ''' </summary>
    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click

        RaiseEvent NotifyFormEnded()
        escExit = True     ''용
        Try
            Me.Close()
        Catch ex As Exception
            'this exception serves as a double check for the internal workings of your code
            'so log the exception if you really think you should be handling this exception
            'but be sure to remember you could just let it run in this scenario and it wont matter
        End Try

    End Sub

    ''' <summary>
    ''' Rotates through five image slots, with imgTimechk holding the slot to show (0 to 4). Each
    ''' call shows the current slot's image and hides the other picture boxes, then starts
    ''' Timer_img1. An empty slot is skipped by advancing imgTimechk and calling again at once.
    ''' Example: with vimg1 set and vimg2 empty, slot 0 shows image 1 and sets imgTimechk to 1. The
    ''' next call finds slot 1 empty and moves on to slot 2 in the same call.
    ''' </summary>
    Public Sub pb_adimgtime()

        If imgTimechk = 0 Then
            ' An image that is Nothing converts to an empty string, which VB's <> counts as equal
            ' to Nothing, so this test is true only when vimg1 is set.
            If Convert.ToString(DIR.vimg1) <> Nothing Then
                pb_adimg1.Image = DIR.vimg1
                pb_adimg1.Visible = True
                pb_adimg2.Visible = False
                pb_adimg3.Visible = False
                pb_adimg4.Visible = False
                pb_adimg5.Visible = False

                ' The next image is loaded into its hidden picture box ahead of time. In this
                ' branch the method leaves imgTimechk unchanged; only the Else branch advances it
                ' before starting the timer.
                If Convert.ToString(DIR.vimg2) <> Nothing Then
                    pb_adimg2.Image = DIR.vimg2
                    Timer_img1.Start()
                Else
                    imgTimechk = 1
                    Timer_img1.Start()
                End If
            Else
                ' Slot 1 is empty, so the method moves to slot 2 and calls itself again straight
                ' away instead of waiting for the timer.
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

                ' -1 is outside slots 0 to 4, so the next call reaches the final Else, resets to 0
                ' and wraps back to the first image.
                imgTimechk = -1
                Timer_img1.Start()
            Else
                ' When the fifth slot is empty, the rotation wraps straight back to slot 0 within
                ' the same call chain.
                imgTimechk = 0
                pb_adimgtime()
            End If
        Else
            ' Any imgTimechk value outside 0 to 4, including the -1 set after image 5, restarts
            ' the rotation at slot 0.
            imgTimechk = 0
            pb_adimgtime()
        End If
    End Sub

    ''' <summary>
    ''' Hands the paths and volume to MediaElementWPF1. The paths and settings are assigned before
    ''' Play so that playback starts with them applied. The volume arrives already scaled by
    ''' ConfigureForm, for example 1.0 for a videovolume of 50.
    ''' </summary>
    Public Sub Play(filePaths As String(), volumn As Double)
        Dim files As String() = filePaths

        MediaElementWPF1.SetFIlePaths(files)

        ' RepeatPlay is set before Play so that the list loops from the first playback.
        MediaElementWPF1.RepeatPlay = True
        MediaElementWPF1.Volumn = volumn
        MediaElementWPF1.Play()
    End Sub
End Class
