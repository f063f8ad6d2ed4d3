' Applies a saved display configuration to a form that shows a hospital name header with a looping
' video or a rotating set of up to five advertisement images. ConfigureForm copies settings into
' the shared DIR object, picks a monitor for the form, starts either video playback through Play
' or the image rotation through pb_adimgtime, and recolours the panels for a recognised skin.
' pb_adimgtime keeps its position in imgTimechk between calls and restarts Timer_img1 after each
' image it shows. Both close paths set escExit before closing the form.
Imports pelnodexControls
Imports pelnodexModCommon.modCommon
Partial Public Class DpLengthWithAdForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    ''' <summary>
    ''' Rotation state for pb_adimgtime: 0 to 4 select which of the five image slots to show, and -1
    ''' is set after the fifth is shown. It starts at 0, so the first call begins with vimg1.
    ''' </summary>
    Dim imgTimechk As Integer

    ''' <summary>
    ''' Reads every setting from dpModel, so it must run before the form is used. It also starts
    ''' media or the image timer, so calling it twice starts playback or the rotation again.
    ''' </summary>
    Public Sub ConfigureForm(dpModel As dpModel) Implements IConfigurableForm.ConfigureForm

        ' Settings are copied one field at a time into DIR. The only other thing this block sets
        ' is lblHpName's text.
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

        '-------------------------------------------------------------DB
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
        ' An empty dgCallUp falls back to 1. For example, "" gives 1 and "3" is copied as is.
        If dpModel.dgCallUp <> "" Then
            DIR.dgCallUp = dpModel.dgCallUp
        Else
            DIR.dgCallUp = 1
        End If
        '-------------------------------------------------------------DB

        DIR.TvVolume = dpModel.tvVol '볼륨
        DIR.videofpath = dpModel.videofpath '파일경로
        DIR.videofile = dpModel.videofile '파일명
        DIR.videofpath2 = dpModel.videofpath2 '파일경로
        DIR.videofile2 = dpModel.videofile2 '파일명
        DIR.videovolume = dpModel.videovoloume
        DIR.vimg1 = dpModel.vimg1
        DIR.vimg2 = dpModel.vimg2
        DIR.vimg3 = dpModel.vimg3
        DIR.vimg4 = dpModel.vimg4
        DIR.vimg5 = dpModel.vimg5

        ' The close button is shown only for monitor modes "1" and "2". Any other value leaves its
        ' designer visibility unchanged.
        If dpModel.dpWayMonitor = "1" Then
            btnclose.Visible = True
        ElseIf dpModel.dpWayMonitor = "2" Then
            btnclose.Visible = True
        End If

        ' Only 0 and 1 are mapped. Any other infofbold value leaves DIR.AnefontBold as it was.
        If dpModel.infofbold = 0 Then
            DIR.AnefontBold = False
        ElseIf dpModel.infofbold = 1 Then
            DIR.AnefontBold = True
        End If
        DIR.Dspeed = dpModel.dSpeed

        ' Monitor placement runs only when at least two screens exist. With a single screen, the
        ' form's location, DIR.dpway and DIR.popLocation are not touched here.
        Dim allDisplay As Screen() = Screen.AllScreens
        If allDisplay.Length() >= 2 Then
            ' Mode "1" puts the form on whichever of the first two screens has X = 0. For example,
            ' screens at X = 0 and X = 1920 give screen 0. If screen 0 sits at X = -1920, screen 1
            ' is used instead.
            If dpModel.dpWayMonitor = "1" And dpModel.dpway = "0" Then
                DIR.dpway = "0"
                DIR.popLocation = False
                If Convert.ToInt32(allDisplay(0).Bounds.X) = 0 Then
                    Me.Location = allDisplay(0).Bounds.Location
                Else
                    Me.Location = allDisplay(1).Bounds.Location
                End If
            ElseIf dpModel.dpWayMonitor = "1" And dpModel.dpway = "1" Then
                ' Any answer other than Yes only skips the move.
                If Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?", MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.Yes Then
                    DIR.dpway = "0"
                    DIR.popLocation = False
                    If Convert.ToInt32(allDisplay(0).Bounds.X) = 0 Then
                        Me.Location = allDisplay(0).Bounds.Location
                    Else
                        Me.Location = allDisplay(1).Bounds.Location
                    End If
                End If
            End If

            ' Mode "2" is the mirror of mode "1": the form goes to the one of the first two
            ' screens that does not have X = 0, and popLocation becomes True.
            If dpModel.dpWayMonitor = "2" And dpModel.dpway = "1" Then
                DIR.dpway = "1"
                DIR.popLocation = True
                If Convert.ToInt32(allDisplay(0).Bounds.X) = 0 Then
                    Me.Location = allDisplay(1).Bounds.Location
                Else
                    Me.Location = allDisplay(0).Bounds.Location
                End If

            ElseIf dpModel.dpWayMonitor = "2" And dpModel.dpway = "0" Then
                ' As with the mode "1" mismatch, only Yes changes DIR.dpway and popLocation and
                ' moves the form.
                If Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?", MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.Yes Then
                    DIR.dpway = "1"
                    DIR.popLocation = True
                    If Convert.ToInt32(allDisplay(0).Bounds.X) = 0 Then
                        Me.Location = allDisplay(1).Bounds.Location
                    Else
                        Me.Location = allDisplay(0).Bounds.Location
                    End If
                End If
            End If

            ' Mode "3" needs three screens and a saved dpway of "2". Both branches choose screen
            ' 2, so its X value does not matter. With any other dpway, nothing is moved for mode
            ' "3".
            If dpModel.dpWayMonitor = "3" And dpModel.dpway = "2" And allDisplay.Length() >= 3 Then
                DIR.dpway = "2"
                DIR.popLocation = True
                If Convert.ToInt32(allDisplay(0).Bounds.X) = 0 Then
                    Me.Location = allDisplay(2).Bounds.Location
                Else
                    Me.Location = allDisplay(2).Bounds.Location
                End If
            End If
        End If

        ' dpuse 2 plays video, 3 rotates images, and 1 or any other value starts neither.
        Select Case dpModel.dpuse
            Case Is = 2
                ' The product keeps its fraction, so a videovolume of 50 gives 1 and 100 gives
                ' 2.
                Dim newvol As Double = (DIR.videovolume * 0.02)
                Play(New String() {DIR.videofpath, DIR.videofpath2}, newvol) '호출단
            Case Is = 3
                ' The interval is set before pb_adimgtime because that call starts Timer_img1.
                Timer_img1.Interval = dpModel.imgInterval
                Call pb_adimgtime()
            Case Is = 1
        End Select

        '----------------------------------------------------------------------


        If dpModel.cmbSkin = "01" Then
            ' Skins "01" to "05" all apply the same assignments from the model's colour arrays.
            ' Any other cmbSkin keeps the designer colours. Each array is read as red, green and
            ' blue at indexes 0 to 2, and Color.FromArgb throws if a component falls outside 0 to
            ' 255.
            pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))
            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))
            pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))

        ElseIf dpModel.cmbSkin = "02" Then
            pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))
            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))
            pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))

        ElseIf dpModel.cmbSkin = "03" Then
            pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))
            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))
            pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))

        ElseIf dpModel.cmbSkin = "04" Then
            pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))
            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(dpModel.PT1parts(0), dpModel.PT1parts(1), dpModel.PT1parts(2))
            lblJinTitle1.ForeColor = Color.FromArgb(dpModel.LTFparts(0), dpModel.LTFparts(1), dpModel.LTFparts(2))
            pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))

        ElseIf dpModel.cmbSkin = "05" Then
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
    ''' Any exception raised while closing is caught and discarded, so callers never see one from
    ''' this method.
    ''' </summary>
    Public Sub CloseForm() Implements IConfigurableForm.CloseForm
        Try
            ' escExit is set before Close so that code running during the close already sees it as
            ' True.
            escExit = True
            Me.Close()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Unlike CloseForm, this click path first raises NotifyFormEnded while the form is still open.
    ''' Only after that does it set escExit and close the form.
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
    ''' Shows the image slot chosen by imgTimechk and hides the other four picture boxes. A slot
    ''' whose image is Nothing counts as empty. When the next slot has an image, it is loaded into
    ''' its box ahead of time and imgTimechk is left unchanged. When the next slot is empty,
    ''' imgTimechk is moved onto that slot.
    ''' </summary>
    Public Sub pb_adimgtime()
        ' State 0 shows vimg1 in pb_adimg1.
        If imgTimechk = 0 Then
            If Convert.ToString(DIR.vimg1) <> Nothing Then
                pb_adimg1.Image = DIR.vimg1
                pb_adimg1.Visible = True
                pb_adimg2.Visible = False
                pb_adimg3.Visible = False
                pb_adimg4.Visible = False
                pb_adimg5.Visible = False
                ' The next image is placed in its box while that box is still hidden, so it is
                ' ready when its turn comes. imgTimechk is not advanced on this path.
                If Convert.ToString(DIR.vimg2) <> Nothing Then
                    pb_adimg2.Image = DIR.vimg2
                    Timer_img1.Start()
                Else
                    ' With vimg2 empty, the state is set to 1, so the next call finds slot 2 empty
                    ' and passes straight on. For example, with vimg1 and vimg3 set, the next call
                    ' goes from 1 to 2 and shows vimg3.
                    imgTimechk = 1
                    Timer_img1.Start()
                End If
            Else
                ' An empty current slot is skipped at once by advancing the state and calling
                ' again, with no timer wait in between.
                imgTimechk = 1
                Call pb_adimgtime()
            End If
        ElseIf imgTimechk = 1 Then
            ' States 1 to 3 repeat the state 0 pattern, one slot further along each time.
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
            ' State 4 has no following slot to preload. It only shows vimg5 when present, or wraps
            ' to state 0 and calls again.
            If Convert.ToString(DIR.vimg5) <> Nothing Then
                pb_adimg5.Image = DIR.vimg5
                pb_adimg1.Visible = False
                pb_adimg2.Visible = False
                pb_adimg3.Visible = False
                pb_adimg4.Visible = False
                pb_adimg5.Visible = True
                ' -1 falls into the final Else on the next call, which resets the state to 0 and
                ' shows the first slot again.
                imgTimechk = -1
                Timer_img1.Start()
            Else
                imgTimechk = 0
                Call pb_adimgtime()
            End If
        Else
            ' Any value outside 0 to 4, including the -1 set after the fifth image, restarts the
            ' rotation at slot 0 immediately.
            imgTimechk = 0
            Call pb_adimgtime()
        End If
    End Sub

    ''' <summary>
    ''' Both file paths go to the player as a single array, and RepeatPlay is set so playback loops.
    ''' Paths, repeat and volume are all assigned before Play, so the first playback already uses
    ''' them.
    ''' </summary>
    Public Sub Play(ByVal filePaths As String(), volumn As Double)
        MediaElementWPF1.SetFIlePaths(filePaths)
        MediaElementWPF1.RepeatPlay = True
        MediaElementWPF1.Volumn = volumn
        MediaElementWPF1.Play()
    End Sub

End Class
