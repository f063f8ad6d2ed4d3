' Applies a saved display configuration to a full-screen display form and sizes its text.
' ConfigureForm copies settings from a dpModel into DIR, picks the monitor for the form from
' dpWayMonitor and dpway, and colours the panels by skin. sizeChange later sets fonts from label
' text lengths and the DIR.dfont and DIR.dfontSize values that ConfigureForm assigns. CloseForm
' and the close button both set escExit before closing, and the button also raises NotifyFormEnded
' first.
Option Strict Off
Option Explicit On
Imports pelnodexModCommon

Partial Public Class frmDpLengthWithOutAD02
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    ''' <summary>
    ''' Runs in three stages: it copies plain settings into DIR, places the form on a monitor when
    ''' two or more screens exist, and then applies the skin colours. Apart from the hospital-name
    ''' label, only the close button's visibility, the form location and the colours change on the
    ''' form itself.
    ''' </summary>
    Public Sub ConfigureForm(dpModel As dpModel) Implements IConfigurableForm.ConfigureForm

        ' These values are copied unchanged into DIR. sizeChange reads DIR.dfont and DIR.dfontSize
        ' later, so it gives the configured sizes only after this method has run.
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

        ' An empty dgCallUp falls back to 1. Any other value, including text that is not a number,
        ' is copied as it is.
        If dpModel.dgCallUp <> "" Then
            DIR.dgCallUp = dpModel.dgCallUp
        Else
            DIR.dgCallUp = 1
        End If

        ' Modes "1" and "2" both show the close button. Any other mode leaves its Visible setting
        ' as it was.
        If dpModel.dpWayMonitor = "1" Then
            btnclose.Visible = True
        ElseIf dpModel.dpWayMonitor = "2" Then
            btnclose.Visible = True
        End If

        ' Values other than 0 or 1 leave DIR.AnefontBold unchanged.
        If dpModel.infofbold = 0 Then
            DIR.AnefontBold = False
        ElseIf dpModel.infofbold = 1 Then
            DIR.AnefontBold = True
        End If

        DIR.Dspeed = dpModel.dSpeed

        '화면위치를 사용할 때
        Dim Screens As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
        ' With only one screen, all placement is skipped. DIR.dpway and DIR.popLocation then keep
        ' their earlier values, and the form keeps its default location.
        If Screens.Length >= 2 Then
            ' The checked monitor (mode 1) matches the saved side (dpway "0"), so the form goes
            ' straight to the screen at X = 0. For example, with screens at X = 0 and X = 1920 it
            ' opens at X = 0.
            If dpModel.dpWayMonitor = "1" And dpModel.dpway = "0" Then
                DIR.dpway = "0"
                DIR.popLocation = False
                ' Monitor mode 1 goes to whichever screen sits at X = 0, and mode 2 below goes to
                ' the other one.
                If Convert.ToInt32(Screens(0).Bounds.X) = 0 Then
                    Me.Location = Screens(0).Bounds.Location
                Else
                    Me.Location = Screens(1).Bounds.Location
                End If

            ElseIf dpModel.dpWayMonitor = "1" And dpModel.dpway = "1" Then
                ' The saved side differs from the checked monitor, so the user is asked. Answering
                ' No leaves DIR.dpway, popLocation and the location untouched.
                If modCommon.Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.Yes Then
                    DIR.dpway = "0"
                    DIR.popLocation = False
                    If Convert.ToInt32(Screens(0).Bounds.X) = 0 Then
                        Me.Location = Screens(0).Bounds.Location
                    Else
                        Me.Location = Screens(1).Bounds.Location
                    End If
                End If
            End If

            '후방모니터
            If dpModel.dpWayMonitor = "2" And dpModel.dpway = "1" Then
                ' The rear monitor is the screen that is not at X = 0. With Screens(0) at X = 0
                ' and Screens(1) at X = 1920, the form opens at X = 1920. If Screens(0) sits at X
                ' = -1920, Screens(0) is the rear one.
                DIR.dpway = "1"
                DIR.popLocation = True
                If Convert.ToInt32(Screens(0).Bounds.X) = 0 Then
                    Me.Location = Screens(1).Bounds.Location
                Else
                    Me.Location = Screens(0).Bounds.Location
                End If
            ElseIf dpModel.dpWayMonitor = "2" And dpModel.dpway = "0" Then
                ' This is the same mismatch prompt as in mode 1, but Yes switches to the rear side
                ' (dpway "1", popLocation True).
                If modCommon.Msg("저장된 화면표시 모니터와 다릅니다. 체크한 모니터로 화면을 띄우겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.Yes Then
                    DIR.dpway = "1"
                    DIR.popLocation = True
                    If Convert.ToInt32(Screens(0).Bounds.X) = 0 Then
                        Me.Location = Screens(1).Bounds.Location
                    Else
                        Me.Location = Screens(0).Bounds.Location
                    End If
                End If
            End If


            'preview모드일 경우
            If dpModel.dpWayMonitor = "3" And dpModel.dpway = "2" And Screens.Length >= 3 Then
                ' Both branches use Screens(2), so this path is taken only when a third monitor
                ' is attached.
                DIR.dpway = "2"
                ' Preview sets popLocation True like the rear monitor. With fewer than three
                ' screens this block is skipped and the location stays as chosen above.
                DIR.popLocation = True
                If Convert.ToInt32(Screens(0).Bounds.X) = 0 Then
                    Me.Location = Screens(2).Bounds.Location
                Else
                    Me.Location = Screens(2).Bounds.Location
                End If
            End If
        End If

        ' Skins "01" to "05" apply the same colour arrays, and any other skin keeps the designer
        ' colours. Each parts array needs at least three entries from 0 to 255, or Color.FromArgb
        ' throws. BackColor1 and BackColor2 get the same colour, so each panel is one solid
        ' colour.
        If dpModel.cmbSkin = "01" Then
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
    ''' escExit is set before Close, so it is already true while the closing events run. Any
    ''' exception from Close is swallowed.
    ''' </summary>
    Public Sub CloseForm() Implements IConfigurableForm.CloseForm
        Try
            escExit = True
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' NotifyFormEnded is raised before escExit is set and before the form closes, so its handlers
    ''' run while the form is still open.
    ''' </summary>
    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        RaiseEvent NotifyFormEnded() ' 사용자에게 이벤트 생성
        escExit = True
        Try
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fonts are chosen from each label's current text length, so this should run after the labels
    ''' are filled. Each loop indexes items 0 to 39, so every "A" label group must hold at least 40
    ''' items.
    ''' </summary>
    Private Sub sizeChange()


        ' The hospital name always uses this fixed face and size and ignores DIR.dfont.
        lblHpName.Font = New Font("맑은 고딕", 40)


        For i = 0 To 40 - 1
            ' Entries of four or more characters drop to 12pt, and shorter ones use 15pt. For
            ' example, a three-character entry gets 15pt.
            If Len(lbljinIng("A").Item(i).Text) >= 4 Then
                lbljinIng("A").Item(i).Font = New Font(DIR.dfont, 12, FontStyle.Bold)
            Else
                lbljinIng("A").Item(i).Font = New Font(DIR.dfont, 15, FontStyle.Bold)
            End If

        Next

        ' A non-numeric title number gets 25pt and a numeric one gets 35pt.
        If IsNumeric(lblJinTitleNum1.Text) = False Then
            lblJinTitleNum1.Font = New Font(DIR.dfont, 25, FontStyle.Bold)
        Else
            lblJinTitleNum1.Font = New Font(DIR.dfont, 35, FontStyle.Bold)
        End If

        '글자수에 따라서 폰트 줄여서 나타냄
        If Len(lblJinTitle1.Text) > 7 And Len(lblJinTitle1.Text) <= 9 Then
            ' Titles of 8 or 9 characters get 30 plus dfontSize. With dfontSize 5 that is 35pt.
            ' dfontSize must convert with CInt, or this line throws.
            lblJinTitle1.Font = New Font(DIR.dfont, 30 + CInt(DIR.dfontSize), FontStyle.Bold)
        ElseIf Len(lblJinTitle1.Text) > 9 And Len(lblJinTitle1.Text) Then
            ' Titles longer than nine characters shrink further, to 28 plus dfontSize.
            lblJinTitle1.Font = New Font(DIR.dfont, 28 + CInt(DIR.dfontSize), FontStyle.Bold)
        Else
            ' Titles of seven characters or fewer get the largest size, 35 plus dfontSize. With
            ' dfontSize 0 that is 35pt.
            lblJinTitle1.Font = New Font(DIR.dfont, 35 + CInt(DIR.dfontSize), FontStyle.Bold)
        End If

        For i = 0 To 40 - 1
            ' The number labels use a fixed 33pt whatever the settings.
            lblDnum("A").Item(i).Font = New Font(DIR.dfont, 33, FontStyle.Bold)
        Next

        ' When Sayu is "1", name labels share their space with the Sayu labels, so names get a
        ' smaller base size. With dfontSize 15 the name is 20 + 15 = 35pt, and with dfontSize 10
        ' it is 25 + 10 = 35pt. The Sayu labels stay at 10pt.
        If DIR.Sayu = "1" Then

            For i = 0 To 40 - 1
                If DIR.dfontSize >= 15 Then
                    lblDname("A").Item(i).Font = New Font(DIR.dfont, 20 + CInt(DIR.dfontSize), FontStyle.Bold)
                    lblSayu("A").Item(i).Font = New Font(DIR.dfont, 10, FontStyle.Bold)
                Else
                    lblDname("A").Item(i).Font = New Font(DIR.dfont, 25 + CInt(DIR.dfontSize), FontStyle.Bold)
                    lblSayu("A").Item(i).Font = New Font(DIR.dfont, 10, FontStyle.Bold)
                End If

            Next

        Else
            For i = 0 To 40 - 1

                ' Without Sayu, names use the larger base of 30 plus dfontSize, and the lblSayu
                ' fonts are left unchanged.
                lblDname("A").Item(i).Font = New Font(DIR.dfont, 30 + CInt(DIR.dfontSize), FontStyle.Bold)
            Next
        End If

        ' Both waiting labels use a fixed 25pt in the configured face.
        lbldaegitext1.Font = New Font(DIR.dfont, 25, FontStyle.Bold)
        DaegiLabel.Font = New Font(DIR.dfont, 25, FontStyle.Bold)
    End Sub

End Class
