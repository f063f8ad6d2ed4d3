' Configures a display form from a dpModel settings object and handles its closing. ConfigureForm
' copies font, colour, speed and sound settings into DIR, shows the close button for monitor
' choices "1" and "2", and places the form on a screen. The screen is picked from the monitor
' choice and the saved dpway, and the user is asked when the two disagree. It then applies skin
' colours to the panels and labels. CloseForm and the close button both set escExit before closing
' and ignore exceptions from Close, but only the button raises NotifyFormEnded.
Imports cspModCommon.modCommon
Partial Public Class frmDpLengthWithOutAD04
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    ''' <summary>
    ''' The steps run in a fixed order: settings copy, close-button visibility, bold flag, screen
    ''' placement, then skin colours. Placement and colours only read dpModel, so a declined monitor
    ''' prompt still lets the colours apply.
    ''' </summary>
    Public Sub ConfigureForm(dpModel As dpModel) Implements IConfigurableForm.ConfigureForm
        Me.DIR.ophHospital = dpModel.ophHospital
        Me.DIR.computer = dpModel.computer
        Me.lblHpName.Text = dpModel.HpName
        Me.DIR.logoimg = dpModel.logoimg
        Me.DIR.AneSpeed = dpModel.AneSpeed
        Me.DIR.Red = dpModel.fColorR
        Me.DIR.Green = dpModel.fColorG
        Me.DIR.Blue = dpModel.fColorB
        Me.DIR.dpuse = dpModel.dpuse
        Me.DIR.dfont = dpModel.dFont
        Me.DIR.dfontSize = dpModel.dFontSize
        Me.DIR.AnefontSize = dpModel.infofSize
        Me.DIR.AnefontFamily = dpModel.infofont
        Me.DIR.boryu = dpModel.boryu
        Me.DIR.Sayu = dpModel.Sayu
        Me.DIR.dgsound = dpModel.dgsound
        Me.DIR.nameprotect = dpModel.nameprotect
        Me.DIR.dfontsizechg = dpModel.dfontsizechg
        Me.DIR.dfonthpname = dpModel.dfonthpname
        Me.DIR.dfontjinnum = dpModel.dfontjinnum
        Me.DIR.dfontjintitle = dpModel.dfontjintitle
        Me.DIR.dfontdnum = dpModel.dfontdnum
        Me.DIR.dfontdname = dpModel.dfontdname
        Me.DIR.dfontsayu = dpModel.dfontsayu
        Me.DIR.dfontjining = dpModel.dfontjining
        Me.DIR.dfontdaegitext = dpModel.dfontdaegitext
        Me.DIR.dfontdaegimyung = dpModel.dfontdaegimyung
        ' When dgCallUp is empty, DIR.dgCallUp falls back to 1 instead of copying the empty value.
        If dpModel.dgCallUp <> "" Then Me.DIR.dgCallUp = dpModel.dgCallUp Else Me.DIR.dgCallUp = 1

        ' Monitor choices "1" and "2" both reveal the close button. Any other value leaves it with
        ' the visibility set in the designer.
        If dpModel.dpWayMonitor = "1" Then
            Me.btnclose.Visible = True
        ElseIf dpModel.dpWayMonitor = "2" Then
            Me.btnclose.Visible = True
        End If

        ' Only 0 and 1 are mapped. Any other infofbold value leaves DIR.AnefontBold unchanged.
        If dpModel.infofbold = 0 Then Me.DIR.AnefontBold = False
        If dpModel.infofbold = 1 Then Me.DIR.AnefontBold = True

        Me.DIR.Dspeed = dpModel.dSpeed


        '모니터2개 이상 점검에서 추가
        Dim LISTSC As Screen() = Screen.AllScreens
        ' With a single screen none of the placement runs, so the form keeps its default location
        ' and DIR.dpway and DIR.popLocation are not set here.
        If LISTSC.Length >= 2 Then
            ' Choice "1" targets the screen whose bounds start at X = 0. For example, with screens
            ' at X = 1920 and X = 0, LISTSC(0) fails the test and LISTSC(1) is used.
            If dpModel.dpWayMonitor = "1" And dpModel.dpway = "0" Then
                Me.DIR.dpway = "0"
                Me.DIR.popLocation = False
                If Convert.ToInt32(LISTSC(0).Bounds.X) = 0 Then
                    Me.Location = LISTSC(0).Bounds.Location
                Else
                    Me.Location = LISTSC(1).Bounds.Location
                End If
            ElseIf dpModel.dpWayMonitor = "1" And dpModel.dpway = "1" Then
                ' The saved dpway points at the other monitor, so the user confirms the move.
                ' Answering No leaves the location, DIR.dpway and DIR.popLocation untouched.
                If Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.Yes Then
                    Me.DIR.dpway = "0"
                    Me.DIR.popLocation = False
                    If Convert.ToInt32(LISTSC(0).Bounds.X) = 0 Then
                        Me.Location = LISTSC(0).Bounds.Location
                    Else
                        Me.Location = LISTSC(1).Bounds.Location
                    End If
                End If
            End If

            ' Choice "2" is the mirror of choice "1" and targets the screen that does not start at
            ' X = 0. With screens at X = 0 and X = 1920, LISTSC(1) is used. Because dpWayMonitor
            ' holds one value, at most one of the "1" and "2" blocks can act.
            If dpModel.dpWayMonitor = "2" And dpModel.dpway = "1" Then
                Me.DIR.dpway = "1"
                Me.DIR.popLocation = True
                If Convert.ToInt32(LISTSC(0).Bounds.X) = 0 Then
                    Me.Location = LISTSC(1).Bounds.Location
                Else
                    Me.Location = LISTSC(0).Bounds.Location
                End If
            ElseIf dpModel.dpWayMonitor = "2" And dpModel.dpway = "0" Then
                ' As with the prompt for choice "1", answering No here falls through, so the colour
                ' theme is still applied.
                If Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.Yes Then
                    Me.DIR.dpway = "1"
                    Me.DIR.popLocation = True
                    If Convert.ToInt32(LISTSC(0).Bounds.X) = 0 Then
                        Me.Location = LISTSC(1).Bounds.Location
                    Else
                        Me.Location = LISTSC(0).Bounds.Location
                    End If
                End If
            End If

            ' The third-screen case needs three or more screens and a saved dpway of "2". A
            ' mismatch here brings no prompt and no placement.
            If dpModel.dpWayMonitor = "3" And dpModel.dpway = "2" And LISTSC.Length >= 3 Then
                Me.DIR.dpway = "2"
                Me.DIR.popLocation = True
                ' Both branches use LISTSC(2), so the X test has no effect on where the form goes.
                If Convert.ToInt32(LISTSC(0).Bounds.X) = 0 Then
                    Me.Location = LISTSC(2).Bounds.Location
                Else
                    Me.Location = LISTSC(2).Bounds.Location
                End If
            End If
        End If

        ' Skins "01" to "05" apply the same mapping from the dpModel colour arrays. Any other
        ' cmbSkin value keeps the designer colours. Each part must convert to a value from 0 to
        ' 255, or Color.FromArgb throws.
        If dpModel.cmbSkin = "01" Then
            ' Both style colours get the same value, so the top panel shows a single colour.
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
            Me.pnlBottom.Style.BackColor1.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
            Me.pnlBottom.Style.BackColor2.Color = Color.FromArgb(dpModel.BBparts(0), dpModel.BBparts(1), dpModel.BBparts(2))
        ElseIf dpModel.cmbSkin = "04" Then
            Me.pnlTop.Style.BackColor1.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            Me.pnlTop.Style.BackColor2.Color = Color.FromArgb(dpModel.TBparts(0), dpModel.TBparts(1), dpModel.TBparts(2))
            Me.lblHpName.ForeColor = Color.FromArgb(dpModel.TFparts(0), dpModel.TFparts(1), dpModel.TFparts(2))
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
    ''' CloseForm raises no NotifyFormEnded, unlike the close button.
    ''' </summary>
    Public Sub CloseForm() Implements IConfigurableForm.CloseForm
        Try
            ' escExit is set before Close, so it already reads True while the form's closing
            ' handlers run.
            escExit = True
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        ' The event is raised before closing, so its handlers run while the form is still open.
        RaiseEvent NotifyFormEnded()

        escExit = True
        ' Any exception from Close is swallowed, so the click never fails even when closing does.
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
