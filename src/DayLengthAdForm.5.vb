' Applies a saved display configuration to an advertising screen form, shows either looping video
' or a five-image slideshow, and lets the form be closed from code or from a button. ConfigureForm
' copies every setting from the dpModel into the shared DIR object, places the form on a monitor,
' starts media by dpuse, and then colours the panels for the chosen skin. The media step reads
' values that were copied into DIR earlier in the same method, so the copy must run first.
' pb_adimgtime is a state machine keyed on imgTimechk. Each call shows one image and starts
' Timer_img1, and the method skips slots that have no image.
Imports cspControls
Imports cspModCommon.modCommon


Partial Public Class DayLengthAdForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    ''' <summary>
    ''' Copies the settings before any other step, because Play reads DIR.videofpath,
    ''' DIR.videofpath2 and DIR.videovolume, and pb_adimgtime reads DIR.vimg1 to DIR.vimg5. Moving
    ''' the Select Case above these copies would leave it reading values from an earlier
    ''' configuration.
    ''' </summary>
    Public Sub ConfigureForm(dpModel As dpModel) Implements IConfigurableForm.ConfigureForm

        DIR.ophHospital = dpModel.ophHospital
        DIR.computer = dpModel.computer
        lblHpName.Text = dpModel.HpName
        DIR.logoimg = dpModel.logoimg

        DIR.AneSpeed = dpModel.AneSpeed
        DIR.Red = dpModel.fColorR

        DIR.Green = dpModel.fColorG
        DIR.Blue = dpModel.fColorB
        DIR.dpuse = dpModel.dpuse
        DIR.dfont = dpModel.dFont
        DIR.dfontSize = dpModel.dFontSize 'db형식이 nvarchar라 스트링으로 했으나 큰의미없으나 환자정보에서만 사이즈select가 스트링 혹 변경될 수 있음
        DIR.AnefontSize = dpModel.infofSize
        DIR.AnefontFamily = dpModel.infofont
        DIR.boryu = dpModel.boryu
        DIR.Sayu = dpModel.Sayu
        DIR.dgsound = dpModel.dgsound
        DIR.nameprotect = dpModel.nameprotect
        DIR.dfontsizechg = dpModel.dfontsizechg
        DIR.dfonthpname = dpModel.dfonthpname
        DIR.dfontjinnum = dpModel.dfontjinnum
        DIR.dfontjintitle = dpModel.dfontjintitle
        DIR.dfontdnum = dpModel.dfontdnum
        DIR.dfontdname = dpModel.dfontdname
        DIR.dfontsayu = dpModel.dfontsayu
        DIR.dfontjining = dpModel.dfontjining
        DIR.dfontdaegitext = dpModel.dfontdaegitext
        DIR.dfontdaegimyung = dpModel.dfontdaegimyung
        ' An empty dgCallUp becomes 1, so DIR.dgCallUp always gets a value. Any other text is
        ' assigned as it stands.
        If dpModel.dgCallUp = "" Then
            DIR.dgCallUp = 1
        Else
            DIR.dgCallUp = dpModel.dgCallUp
        End If
        '뉴티비관련
        DIR.TvVolume = dpModel.tvVol
        DIR.videofpath = dpModel.videofpath
        DIR.videofile = dpModel.videofile  'hdd or usb인 경우 사용
        DIR.videofpath2 = dpModel.videofpath2 'dvd인경우 사용
        DIR.videofile2 = dpModel.videofile2
        DIR.videovolume = dpModel.videovoloume
        '이미지
        DIR.vimg1 = dpModel.vimg1
        DIR.vimg2 = dpModel.vimg2
        DIR.vimg3 = dpModel.vimg3
        DIR.vimg4 = dpModel.vimg4
        DIR.vimg5 = dpModel.vimg5

        'btn.Visible 설정
        If dpModel.dpWayMonitor = "1" Then
            btnclose.Visible = True
        ElseIf dpModel.dpWayMonitor = "2" Then
            btnclose.Visible = True
        End If
        '아네볼드
        If dpModel.infofbold = 0 Then
            DIR.AnefontBold = False
        ElseIf dpModel.infofbold = 1 Then
            DIR.AnefontBold = True
        End If
        '디스플레이 속도 
        DIR.Dspeed = dpModel.dSpeed

        ' Placement runs only with two or more screens. With one screen, DIR.dpway,
        ' DIR.popLocation and Me.Location are not touched here. Monitor "1" takes the screen whose
        ' X is 0 when that screen is screens(0), and otherwise takes screens(1). For example,
        ' screens(0).X = 1920 and screens(1).X = 0 gives screens(1).
        Dim screens() As Screen = Screen.AllScreens
        If screens.Length >= 2 Then
            If dpModel.dpWayMonitor = "1" And dpModel.dpway = "0" Then
                DIR.dpway = "0"
                DIR.popLocation = False
                If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                    Me.Location = screens(0).Bounds.Location
                Else
                    Me.Location = screens(1).Bounds.Location
                End If
            ElseIf dpModel.dpWayMonitor = "1" And dpModel.dpway = "1" Then
                ' The stored dpway disagrees with dpWayMonitor, so the user is asked whether to
                ' use the checked monitor. Yes makes DIR.dpway match and moves the form. No leaves
                ' DIR.dpway, popLocation and the location unchanged.
                If Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?",
                                     MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.Yes Then
                    DIR.dpway = "0"

                    DIR.popLocation = False
                    If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                        Me.Location = screens(0).Bounds.Location
                    Else
                        Me.Location = screens(1).Bounds.Location
                    End If
                End If
            End If

            ' Mirrors the monitor "1" logic. When screens(0) is at X 0, the form goes to
            ' screens(1), and otherwise it goes to screens(0). DIR.popLocation becomes True here,
            ' where the monitor "1" path sets it to False.
            If dpModel.dpWayMonitor = "2" And dpModel.dpway = "1" Then
                DIR.dpway = "1"
                DIR.popLocation = True
                If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                    Me.Location = screens(1).Bounds.Location
                Else
                    Me.Location = screens(0).Bounds.Location
                End If
            ElseIf dpModel.dpWayMonitor = "2" And dpModel.dpway = "0" Then
                If Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?",
                                     MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.Yes Then
                    DIR.dpway = "1"
                    DIR.popLocation = True

                    If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                        Me.Location = screens(1).Bounds.Location
                    Else
                        Me.Location = screens(0).Bounds.Location
                    End If
                End If

            End If

            ' Needs a third screen. Both branches place the form at screens(2), whatever X
            ' screens(0) has. With only two screens, monitor "3" leaves the placement unchanged,
            ' and no prompt is shown.
            If dpModel.dpWayMonitor = "3" And dpModel.dpway = "2" And screens.Length >= 3 Then
                DIR.dpway = "2"
                DIR.popLocation = True
                If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                    Me.Location = screens(2).Bounds.Location
                Else
                    Me.Location = screens(2).Bounds.Location
                End If

            End If

        End If


        ' dpuse 2 plays video from both stored paths, and 3 starts the image slideshow. Case 1
        ' does nothing, and any other value starts no media.
        Select Case dpModel.dpuse
            Case 2
                ' Scales the stored volume by 0.02 and keeps the fraction: 25 gives 0.5, 50 gives
                ' 1. CDbl throws on text that is not numeric.
                Dim tempVolumn As Double = CDbl(DIR.videovolume) * 0.02
                Play({DIR.videofpath, DIR.videofpath2}, tempVolumn)

            Case 3  '이미지
                ' Set before the first pb_adimgtime call, because that call starts Timer_img1. A
                ' Windows Forms Timer interval is in milliseconds, and a value below 1 throws.
                Timer_img1.Interval = dpModel.imgInterval
                Call pb_adimgtime()
            Case 1
        End Select


        ' Skins "01" to "05" apply the same assignments from TBparts, TFparts, PT1parts, LTFparts
        ' and BBparts. Both gradient colours of each panel get the same value, so each panel is a
        ' solid colour. Each parts array needs three elements in 0 to 255, or Color.FromArgb
        ' throws. Any other cmbSkin leaves the existing colours.
        If dpModel.cmbSkin = "01" Then 'Dreaming
            pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))


            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))

        ElseIf dpModel.cmbSkin = "02" Then 'Amazing 
            pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))

            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))

        ElseIf dpModel.cmbSkin = "03" Then 'Brilliant
            pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))

            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))

        ElseIf dpModel.cmbSkin = "04" Then 'Colorful
            pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))

            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))

        ElseIf dpModel.cmbSkin = "05" Then 'Natural
            pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))

            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))

        End If


    End Sub
    ''' <summary>
    ''' Closes the form for callers that use the interface. An exception thrown by Close is
    ''' swallowed, so the caller gets no error.
    ''' </summary>
    Public Sub CloseForm() Implements IConfigurableForm.CloseForm

        Try
            ' Set before Close, so escExit is already True when the closing events run inside
            ' Close.
            escExit = True
            Me.Close()


        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click

        ' NotifyFormEnded is raised before escExit is set and the form closes, so its handlers run
        ' while the form is still open.
        RaiseEvent NotifyFormEnded()

        With Me

            .escExit = True

            Try
                .Close()


            Catch ex As Exception

            End Try
        End With
    End Sub
    ''' <summary>
    ''' Each state 0 to 4 shows image slot imgTimechk+1, hides the other four picture boxes, loads
    ''' the next slot's image into its box, and starts Timer_img1. A state whose image is empty
    ''' advances imgTimechk and calls itself at once, so empty slots are skipped without waiting for
    ''' the timer. For example, with only vimg1 and vimg3 set, state 0 shows image 1 and moves to 1.
    ''' State 1 then finds vimg2 empty and moves straight to 2, which shows image 3.
    ''' </summary>
    Public Sub pb_adimgtime()

        If imgTimechk = 0 Then

            ' Convert.ToString gives empty text for Nothing, and VB compares Nothing as an empty
            ' string. The test therefore passes only when the converted text is non-empty.
            If Convert.ToString(DIR.vimg1) <> Nothing Then
                pb_adimg1.Image = DIR.vimg1
                pb_adimg1.Visible = True
                pb_adimg2.Visible = False
                pb_adimg3.Visible = False
                pb_adimg4.Visible = False
                pb_adimg5.Visible = False

                ' The next image is loaded into its hidden box now, so that box already holds its
                ' picture when it is shown.
                If Convert.ToString(DIR.vimg2) <> Nothing Then
                    pb_adimg2.Image = DIR.vimg2
                    Timer_img1.Start()
                Else
                    ' When the next slot is empty, imgTimechk is moved past the current image
                    ' before the timer starts, so the following call does not show image 1 again.
                    imgTimechk = 1
                    Timer_img1.Start()
                End If
            Else
                ' An empty current slot is skipped by moving to the next state and recursing,
                ' without starting the timer.
                imgTimechk = 1
                Call pb_adimgtime()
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
                Call pb_adimgtime()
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
                Call pb_adimgtime()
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
                Call pb_adimgtime()
            End If

        ElseIf imgTimechk = 4 Then

            If Convert.ToString(DIR.vimg5) <> Nothing Then
                pb_adimg5.Image = DIR.vimg5

                pb_adimg1.Visible = False
                pb_adimg2.Visible = False
                pb_adimg3.Visible = False
                pb_adimg4.Visible = False
                pb_adimg5.Visible = True

                ' After the fifth image the state becomes -1. The final Else turns -1 into 0, so
                ' the next call starts again from image 1.
                imgTimechk = -1
                Timer_img1.Start()

            Else
                imgTimechk = 0
                Call pb_adimgtime()
            End If

        Else
            ' Any state outside -1 to 4 also restarts the slideshow at image 1.
            imgTimechk = 0
            Call pb_adimgtime()

        End If

    End Sub
    ''' <summary>
    ''' The file paths, repeat flag and volume are set before Play, so playback starts with them and
    ''' loops. The volume arrives already scaled by ConfigureForm.
    ''' </summary>
    Sub Play(filePaths As String(), volumn As Double)
        MediaElementWPF1.SetFIlePaths(filePaths)
        MediaElementWPF1.RepeatPlay = True
        MediaElementWPF1.Volumn = volumn
        MediaElementWPF1.Play()
    End Sub
End Class
