' Shows a display board whose look and screen position come from a dpModel settings object, and
' closes it on request. ConfigureForm runs first: it copies the display settings into DIR, picks a
' monitor from dpWayMonitor and the saved dpway, and paints the panels when the skin code is one
' of "01" to "05". sizeChange later sets each label's font from its current text length and the
' font settings copied into DIR. CloseForm and the close button both set escExit before they call
' Close.
Imports pelnodexModCommon

Partial Public Class frmDpLengthWithOutAD01
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    ''' <summary>
    ''' Runs in a fixed order: settings first, then window placement, then skin colors. A failed
    ''' CInt or an out-of-range color throws partway through and leaves the form partly configured.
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
        ' An empty dgCallUp falls back to 1. Any other text goes through CInt, so a non-numeric
        ' value such as "x" throws an InvalidCastException here.
        If dpModel.dgCallUp <> "" Then
            Me.DIR.dgCallUp = CInt(dpModel.dgCallUp)
        Else
            Me.DIR.dgCallUp = 1
        End If
        ' Only monitor modes "1" and "2" show the close button. Other values leave its visibility
        ' as the designer set it.
        If dpModel.dpWayMonitor = "1" Then
            btnclose.Visible = True
        ElseIf dpModel.dpWayMonitor = "2" Then
            btnclose.Visible = True
        End If
        ' Only 0 and 1 are mapped. Any other value leaves AnefontBold as it was.
        If dpModel.infofbold = 0 Then
            Me.DIR.AnefontBold = False
        ElseIf dpModel.infofbold = 1 Then
            Me.DIR.AnefontBold = True
        End If
        Me.DIR.Dspeed = dpModel.dSpeed
        '다중모니터 설정
        Dim screens As Screen() = Screen.AllScreens
        ' Placement needs at least two screens. With one screen the window keeps the location it
        ' already has, and DIR.dpway and DIR.popLocation are not touched.
        If screens.Length >= 2 Then
            If dpModel.dpWayMonitor = "1" And dpModel.dpway = "0" Then
                DIR.dpway = "0"
                DIR.popLocation = False
                ' Mode "1" targets whichever of the first two screens starts at X 0. The window
                ' takes that screen's top-left corner, both X and Y.
                If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                    Me.Location = screens(0).Bounds.Location
                Else
                    Me.Location = screens(1).Bounds.Location
                End If
            ElseIf dpModel.dpWayMonitor = "1" And dpModel.dpway = "1" Then
                ' This prompt appears when the saved monitor is the other one. Answering No
                ' leaves the location as it is.
                If Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?", MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.Yes Then
                    DIR.dpway = "0"
                    DIR.popLocation = False
                    If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                        Me.Location = screens(0).Bounds.Location
                    Else
                        Me.Location = screens(1).Bounds.Location
                    End If
                End If
            End If

            ' Mode "2" is the reverse of mode "1". It takes whichever of the first two screens
            ' does not start at X 0, and it sets popLocation to True instead of False.
            If dpModel.dpWayMonitor = "2" And dpModel.dpway = "1" Then
                DIR.dpway = "1"
                DIR.popLocation = True
                If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                    Me.Location = screens(1).Bounds.Location
                Else
                    Me.Location = screens(0).Bounds.Location
                End If
            ElseIf dpModel.dpWayMonitor = "2" And dpModel.dpway = "0" Then
                ' This is the same prompt as mode "1". Answering No keeps the current location,
                ' dpway and popLocation.
                If Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?", MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.Yes Then
                    DIR.dpway = "1"
                    DIR.popLocation = True
                    If Convert.ToInt32(screens(0).Bounds.X) = 0 Then
                        Me.Location = screens(1).Bounds.Location
                    Else
                        Me.Location = screens(0).Bounds.Location
                    End If
                End If
            End If

            ' Mode "3" needs dpway "2" and at least three screens. Both branches then place the
            ' window on screens(2), so the X test does not change the result. No prompt is shown
            ' when dpway does not match.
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

        ' Skin codes "01" to "05" all apply the same colors from the same arrays. Any other code
        ' keeps the designer colors. Each parts array needs at least three entries that convert to
        ' integers. Color.FromArgb throws an ArgumentException if a value is outside 0 to 255.
        If dpModel.cmbSkin = "01" Then
            ' BackColor1 and BackColor2 of each panel get the same color here.
            pnlTop.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            lblHpName.ForeColor = Color.FromArgb(CInt(dpModel.TFparts(0)), CInt(dpModel.TFparts(1)), CInt(dpModel.TFparts(2)))
            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            lblJinTitle1.ForeColor = Color.FromArgb(CInt(dpModel.LTFparts(0)), CInt(dpModel.LTFparts(1)), CInt(dpModel.LTFparts(2)))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))
        ElseIf dpModel.cmbSkin = "02" Then
            pnlTop.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            lblHpName.ForeColor = Color.FromArgb(CInt(dpModel.TFparts(0)), CInt(dpModel.TFparts(1)), CInt(dpModel.TFparts(2)))

            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            lblJinTitle1.ForeColor = Color.FromArgb(CInt(dpModel.LTFparts(0)), CInt(dpModel.LTFparts(1)), CInt(dpModel.LTFparts(2)))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))
        ElseIf dpModel.cmbSkin = "03" Then
            pnlTop.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            lblHpName.ForeColor = Color.FromArgb(CInt(dpModel.TFparts(0)), CInt(dpModel.TFparts(1)), CInt(dpModel.TFparts(2)))

            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            lblJinTitle1.ForeColor = Color.FromArgb(CInt(dpModel.LTFparts(0)), CInt(dpModel.LTFparts(1)), CInt(dpModel.LTFparts(2)))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))
        ElseIf dpModel.cmbSkin = "04" Then
            pnlTop.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.TBparts(0)), CInt(dpModel.TBparts(1)), CInt(dpModel.TBparts(2)))
            lblHpName.ForeColor = Color.FromArgb(CInt(dpModel.TFparts(0)), CInt(dpModel.TFparts(1)), CInt(dpModel.TFparts(2)))

            pnlJinTitle1.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            pnlJinTitle1.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.PT1parts(0)), CInt(dpModel.PT1parts(1)), CInt(dpModel.PT1parts(2)))
            lblJinTitle1.ForeColor = Color.FromArgb(CInt(dpModel.LTFparts(0)), CInt(dpModel.LTFparts(1)), CInt(dpModel.LTFparts(2)))

            pnlBottom.Style.BackColor1.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))
            pnlBottom.Style.BackColor2.Color = Color.FromArgb(CInt(dpModel.BBparts(0)), CInt(dpModel.BBparts(1)), CInt(dpModel.BBparts(2)))
        ElseIf dpModel.cmbSkin = "05" Then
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
    ''' escExit is set before Close, so any handler that runs during Close already sees it as True.
    ''' Exceptions from Close are caught and ignored.
    ''' </summary>
    Public Sub CloseForm() Implements IConfigurableForm.CloseForm
        Try
            escExit = True
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fonts are chosen from each label's current text, so this should run after the labels are
    ''' filled. The loops assume each "A" collection holds at least 20 labels, at indexes 0 to 19.
    ''' </summary>
    Private Sub sizeChange()

        ' The hospital name always gets a fixed font at size 40. It does not use DIR.dfont.
        lblHpName.Font = New Font("맑은 고딕", 40)


        For ix As Integer = 0 To 19
            ' Text of four or more characters gets size 12 and shorter text gets 15. For example
            ' "ABCD" gets 12 and "ABC" gets 15.
            If Len(lbljinIng("A")(ix).Text) >= 4 Then
                lbljinIng("A")(ix).Font = New Font(DIR.dfont, 12, FontStyle.Bold)
            Else
                lbljinIng("A")(ix).Font = New Font(DIR.dfont, 15, FontStyle.Bold)
            End If
        Next

        ' Non-numeric text such as "A-1" gets size 25, and numeric text such as "3" gets 35.
        If IsNumeric(lblJinTitleNum1.Text) = False Then
            lblJinTitleNum1.Font = New Font(DIR.dfont, 25, FontStyle.Bold)
        Else
            lblJinTitleNum1.Font = New Font(DIR.dfont, 35, FontStyle.Bold)
        End If

        ' The first condition matches only a length of exactly 8. Example with DIR.dfontSize 5: 8
        ' characters gives 35, 9 or more gives 33, and 7 or fewer gives 40.
        If Len(lblJinTitle1.Text) > 7 And Len(lblJinTitle1.Text) < 9 Then

            lblJinTitle1.Font = New Font(DIR.dfont, 30 + CInt(DIR.dfontSize), FontStyle.Bold)
        ElseIf Len(lblJinTitle1.Text) > 8 Then
            lblJinTitle1.Font = New Font(DIR.dfont, 28 + CInt(DIR.dfontSize), FontStyle.Bold)
        Else
            lblJinTitle1.Font = New Font(DIR.dfont, 35 + CInt(DIR.dfontSize), FontStyle.Bold)
        End If

        ' Every number label gets size 33, whatever its text.
        For ix As Integer = 0 To 19
            lblDnum("A")(ix).Font = New Font(DIR.dfont, 33, FontStyle.Bold)
        Next

        ' When Sayu is "1", the name labels shrink to leave room for the Sayu labels, which are
        ' fixed at size 10. Example: dfontSize 14 gives 25 + 14 = 39, but dfontSize 15 gives 20 +
        ' 15 = 35, so crossing the threshold makes the font smaller.
        If DIR.Sayu = "1" Then
            For ix As Integer = 0 To 19
                If DIR.dfontSize >= 15 Then

                    lblDname("A")(ix).Font = New Font(DIR.dfont, 20 + CInt(DIR.dfontSize), FontStyle.Bold)

                    lblSayu("A")(ix).Font = New Font(DIR.dfont, 10, FontStyle.Bold)
                Else
                    lblDname("A")(ix).Font = New Font(DIR.dfont, 25 + CInt(DIR.dfontSize), FontStyle.Bold)

                    lblSayu("A")(ix).Font = New Font(DIR.dfont, 10, FontStyle.Bold)
                End If
            Next
        Else
            ' Without Sayu, the names get 30 + dfontSize, and the lblSayu fonts are left
            ' unchanged.
            For ix As Integer = 0 To 19
                lblDname("A")(ix).Font = New Font(DIR.dfont, 30 + CInt(DIR.dfontSize), FontStyle.Bold)
            Next

        End If
        ' Both waiting labels use a fixed size of 25, whatever the dfontSize setting.
        lbldaegitext1.Font = New Font(DIR.dfont, 25, FontStyle.Bold)
        DaegiLabel.Font = New Font(DIR.dfont, 25, FontStyle.Bold)
    End Sub

    ''' <summary>
    ''' NotifyFormEnded is raised first, so its handlers run before escExit is set and before the
    ''' form closes. Exceptions from Close are then caught and ignored, as in CloseForm.
    ''' </summary>
    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        RaiseEvent NotifyFormEnded()
        escExit = True
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

End Class
