' Sets up and runs an advertising display window from a settings model. ConfigureForm copies the
' model's values into the shared DIR settings object. It then picks which attached screen the
' window opens on, starts either video playback or an image slideshow according to the usage code,
' and applies skin colors to the top, title and bottom panels. The slideshow is driven by
' pb_adimgtime, which keeps its position in imgTimechk between calls and starts Timer_img1 after
' each image. CloseForm and the close button both set escExit before closing the window, and the
' button also raises NotifyFormEnded first.
Option Explicit On

Imports cspControls
Imports cspModCommon.modCommon
Imports cspModels.FormModels
Partial Public Class AdDisplayForm
    Inherits System.Windows.Forms.Form
    Implements cspModels.IConfigurableForm

    ''' <summary>
    ''' Settings go into DIR first because later steps read them back from there: the video branch
    ''' takes its paths and volume from DIR, and pb_adimgtime reads the images from DIR. Monitor
    ''' placement runs before playback starts, and colors are applied last.
    ''' </summary>
    Public Sub ConfigureForm(dpModel As dpModel) Implements cspModels.IConfigurableForm.ConfigureForm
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
        DIR.dfontSize = dpModel.dFontSize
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
        ' An empty string defaults to 1. Any other value goes through CInt, so a non-numeric
        ' string raises an exception and the rest of the configuration does not run.
        If dpModel.dgCallUp <> "" Then
            DIR.dgCallUp = CInt(dpModel.dgCallUp)
        Else
            DIR.dgCallUp = 1
        End If

        DIR.TvVolume = dpModel.tvVol

        DIR.videofpath = dpModel.videofpath
        DIR.videofile = dpModel.videofile
        DIR.videofpath2 = dpModel.videofpath2
        DIR.videofile2 = dpModel.videofile2
        DIR.videovolume = dpModel.videovoloume

        DIR.vimg1 = dpModel.vimg1
        DIR.vimg2 = dpModel.vimg2
        DIR.vimg3 = dpModel.vimg3
        DIR.vimg4 = dpModel.vimg4
        DIR.vimg5 = dpModel.vimg5


        ' Codes "1" and "2" both show the close button. Any other code leaves its visibility as
        ' the designer set it.
        If dpModel.dpWayMonitor = "1" Then
            Me.btnclose.Visible = True
        ElseIf dpModel.dpWayMonitor = "2" Then
            Me.btnclose.Visible = True
        End If

        ' Only 0 and 1 are mapped. Any other value leaves DIR.AnefontBold unchanged.
        If dpModel.infofbold = 0 Then
            DIR.AnefontBold = False
        ElseIf dpModel.infofbold = 1 Then
            DIR.AnefontBold = True
        End If

        DIR.Dspeed = dpModel.dSpeed

        ' Screen.AllScreens gives one entry per attached display, and the index tests below depend
        ' on its order.
        Dim screens() = Screen.AllScreens


        ' With a single screen none of the placement runs. The window keeps its default location,
        ' and DIR.dpway and DIR.popLocation keep whatever they already held.
        If screens.Length >= 2 Then
            ' The saved and checked monitors agree here, so the window moves without asking.
            If dpModel.dpWayMonitor = "1" And dpModel.dpway = "0" Then
                DIR.dpway = "0"
                DIR.popLocation = False
                ' Monitor 1 means the screen whose left edge is at X = 0. If screens(0) is there
                ' it is used; otherwise screens(1) is assumed to be that screen. Example:
                ' screens(0) at X = 1920 and screens(1) at X = 0 puts the window on screens(1).
                If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                    Me.Location = screens(0).Bounds.Location
                Else
                    Me.Location = screens(1).Bounds.Location
                End If
            ElseIf dpModel.dpWayMonitor = "1" And dpModel.dpway = "1" Then
                ' Declining only skips the move, as with the similar prompt for monitor 2.
                If Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?",
                        MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.Yes Then
                    ' Only a Yes answer writes DIR.dpway and DIR.popLocation, so after No they
                    ' keep their previous values.
                    DIR.dpway = "0"
                    DIR.popLocation = False
                    If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                        Me.Location = screens(0).Bounds.Location
                    Else
                        Me.Location = screens(1).Bounds.Location
                    End If
                End If
            End If

            ' This is a separate If rather than an ElseIf, but it cannot overlap the monitor-1
            ' block because dpWayMonitor differs. Monitor 2 is the mirror case: the screen that is
            ' not at X = 0.
            If dpModel.dpWayMonitor = "2" And dpModel.dpway = "1" Then
                DIR.dpway = "1"
                DIR.popLocation = True '카운트다운이후 전체화면으로 전환 
                ' Example: with screens(0) at X = 0 the window goes to screens(1); with screens(0)
                ' at X = -1280 it goes to screens(0).
                If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                    Me.Location = screens(1).Bounds.Location
                Else
                    Me.Location = screens(0).Bounds.Location
                End If
            ElseIf dpModel.dpWayMonitor = "2" And dpModel.dpway = "0" Then
                ' This is the same Yes/No prompt as for monitor 1, and a Yes applies the monitor-2
                ' placement below.
                If Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?",
                        MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.Yes Then
                    DIR.dpway = "1"
                    DIR.popLocation = True '카운트다운이후 전체화면으로 전환 
                    If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                        Me.Location = screens(1).Bounds.Location
                    Else
                        Me.Location = screens(0).Bounds.Location
                    End If
                End If
            End If

            ' Both branches use screens(2), so this path needs a third screen attached. It is
            ' skipped when fewer than three are attached.
            If dpModel.dpWayMonitor = "3" And dpModel.dpway = "2" AndAlso screens.Length >= 3 Then
                ' DIR.dpway becomes "2" only after the three-screen check has passed; otherwise
                ' DIR keeps its previous dpway.
                DIR.dpway = "2"
                DIR.popLocation = True '카운트다운이후 전체화면으로 전환 
                If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                    Me.Location = screens(2).Bounds.Location
                Else
                    Me.Location = screens(2).Bounds.Location
                End If
            End If

        End If

        ' Usage 1 does nothing here, 2 starts the two videos, and 3 starts the slideshow. Other
        ' values start neither.
        Select Case dpModel.dpuse
            Case 1  '이미지 일경우 

            Case 2  '영상일경우 
                ' The stored volume is scaled by 0.02, so a setting of 50 gives 1.0 and 25 gives
                ' 0.5. CDbl raises an exception if the stored value is not numeric.
                Play({DIR.videofpath, DIR.videofpath2}, CDbl(DIR.videovolume) * 0.02)
            Case 3
                ' The interval is set before pb_adimgtime because that call starts Timer_img1 with
                ' whatever interval it holds.
                Timer_img1.Interval = dpModel.imgInterval
                pb_adimgtime()
        End Select

        '아래에서 색 변경.----시작

        If dpModel.cmbSkin = "01" Then  'IBS 스킨 
            ' Each parts array holds red, green and blue at indexes 0 to 2. CInt raises an
            ' exception for a non-numeric entry, and Color.FromArgb raises ArgumentException for a
            ' component outside 0 to 255. Both style colors get the same value.
            pnlTop.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            lblHpName.ForeColor = Color.FromArgb(CInt(dpModel.TFparts(0)), CInt(dpModel.TFparts(1)), CInt(dpModel.TFparts(2)))

            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            lblJinTitle1.ForeColor = Color.FromArgb(CInt(dpModel.LTFparts(0)), CInt(dpModel.LTFparts(1)), CInt(dpModel.LTFparts(2)))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))

        ElseIf dpModel.cmbSkin = "02" Then 'avante 스킨
            ' Skin "02" runs exactly the same assignments as "01", and so do "03" to "05".
            pnlTop.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            lblHpName.ForeColor = Color.FromArgb(CInt(dpModel.TFparts(0)), CInt(dpModel.TFparts(1)), CInt(dpModel.TFparts(2)))

            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            lblJinTitle1.ForeColor = Color.FromArgb(CInt(dpModel.LTFparts(0)), CInt(dpModel.LTFparts(1)), CInt(dpModel.LTFparts(2)))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))

        ElseIf dpModel.cmbSkin = "03" Then  '- sonata 스킨
            pnlTop.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            lblHpName.ForeColor = Color.FromArgb(CInt(dpModel.TFparts(0)), CInt(dpModel.TFparts(1)), CInt(dpModel.TFparts(2)))

            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            lblJinTitle1.ForeColor = Color.FromArgb(CInt(dpModel.LTFparts(0)), CInt(dpModel.LTFparts(1)), CInt(dpModel.LTFparts(2)))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))

        ElseIf dpModel.cmbSkin = "04" Then '- Grandeur 스킨
            pnlTop.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            lblHpName.ForeColor = Color.FromArgb(CInt(dpModel.TFparts(0)), CInt(dpModel.TFparts(1)), CInt(dpModel.TFparts(2)))

            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            lblJinTitle1.ForeColor = Color.FromArgb(CInt(dpModel.LTFparts(0)), CInt(dpModel.LTFparts(1)), CInt(dpModel.LTFparts(2)))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))

        ElseIf dpModel.cmbSkin = "05" Then ' Santafe 스킨
            ' A skin code outside "01" to "05" skips all coloring, so the panels and labels keep
            ' their designer colors.
            pnlTop.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            lblHpName.ForeColor = Color.FromArgb(CInt(dpModel.TFparts(0)), CInt(dpModel.TFparts(1)), CInt(dpModel.TFparts(2)))

            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            lblJinTitle1.ForeColor = Color.FromArgb(CInt(dpModel.LTFparts(0)), CInt(dpModel.LTFparts(1)), CInt(dpModel.LTFparts(2)))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))

        End If

    End Sub

    ''' <summary>
    ''' Sets escExit before Close, so anything that reads escExit while the form closes sees True.
    ''' Exceptions from Close are swallowed, so a failed close returns silently. Unlike the button
    ''' handler, this method raises no NotifyFormEnded.
    ''' </summary>
    Public Sub CloseForm() Implements cspModels.IConfigurableForm.CloseForm
        Try
            escExit = True
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The event is raised before escExit is set and before Close, so listeners are notified even
    ''' if Close then fails; that failure is swallowed.
    ''' </summary>
    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        RaiseEvent NotifyFormEnded()
        escExit = True
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows one slideshow slot per call. imgTimechk values 0 to 4 select slots 1 to 5. The chosen
    ''' slot's picture box becomes the only visible one, the next slot's image is preloaded into its
    ''' picture box, and Timer_img1 is started. An empty slot is skipped by advancing the index and
    ''' calling the method again at once.
    ''' </summary>
    Public Sub pb_adimgtime()
        '이미지 타이머


        If imgTimechk = 0 Then
            ' Convert.ToString turns Nothing into an empty string, and VB's string comparison
            ' treats that as equal to Nothing, so an unset image counts as empty. A set image
            ' yields its type name, which is not empty.
            If Convert.ToString(DIR.vimg1) <> Nothing Then
                pb_adimg1.Image = DIR.vimg1
                pb_adimg1.Visible = True
                pb_adimg2.Visible = False
                pb_adimg3.Visible = False
                pb_adimg4.Visible = False
                pb_adimg5.Visible = False

                ' If slot 2 holds an image the index stays at 0. If it is empty the index moves to
                ' 1 now, so the next call tests slot 2, finds it empty and skips ahead again.
                If Convert.ToString(DIR.vimg2) <> Nothing Then
                    pb_adimg2.Image = DIR.vimg2
                    Timer_img1.Start()
                Else
                    imgTimechk = 1
                    Timer_img1.Start()
                End If
            Else
                ' When slot 1 is empty, the method moves on to slot 2 in the same call without
                ' waiting for the timer.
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
                ' The value -1 marks that the last slot has been shown.
                imgTimechk = -1
                Timer_img1.Start()
            Else
                ' When slot 5 is empty, the method wraps around to slot 1 immediately.
                imgTimechk = 0
                pb_adimgtime()
            End If
        Else
            ' Any index outside 0 to 4, including the -1 set after slot 5, resets to 0. Example:
            ' after slot 5 is shown, the next call lands here and shows slot 1 again.
            imgTimechk = 0
            pb_adimgtime()
        End If
    End Sub
    '영상자동 시작
    Public Sub Play(filePaths As String(), volumn As Double)
        ' The paths, looping and volume are set before Play so that playback starts with them.
        ' RepeatPlay is turned on regardless of the settings model.
        MediaElementWPF1.SetFIlePaths(filePaths)
        MediaElementWPF1.RepeatPlay = True '무조건 반복

        ' The volume that ConfigureForm passes in is the stored setting times 0.02, so 1.0
        ' corresponds to a stored 50.
        MediaElementWPF1.Volumn = volumn
        MediaElementWPF1.Play()
    End Sub
End Class
