' Fills one patient slot of a waiting-list display from one row of a DataTable and colours that
' slot's status badge. pyosi takes a group key (alpha) and a slot position (pNum) into the form's
' label and panel collections, copies a name and a reason from parallel arrays, and takes the
' status from the same 1-based entry (num) of dt1. When DIR.ophHospital is "1", it first asks
' EyeexamChk, which reads today's eyeexam rows through mycon, before it checks the reception
' flags.
Imports cspCommon.DataControlCls
Imports cspModCommon
Imports cspModCommon.HospInfoService
Imports cspModCommon.JsonConvertCsp
Imports cspModels.models
Imports MySql.Data.MySqlClient
Imports System.Drawing.Drawing2D

Partial Public Class frmDpLengthWithOutAD04
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' num is 1-based: entry num - 1 is read from suname, Sayu and dt1.Rows, so num = 3 uses index
    ''' 2 and shows "3" as the slot number.
    ''' </summary>
    Private Sub pyosi(ByVal alpha As String, ByVal pNum As Integer, ByVal num As Integer, ByVal dt1 As DataTable, ByVal suname() As String, Optional ByVal Sayu() As String = Nothing)
        ' Any exception in this block is swallowed by the empty Catch, and the method then
        ' returns. Labels already set by that point keep their new text, and the rest of the slot
        ' keeps what it showed before.
        Try
            Me.lblDname(alpha)(pNum).Text = suname(num - 1)
            Me.lblSayu(alpha)(pNum).Text = Sayu(num - 1)

            ' An empty name marks the slot as unused, so its number and reason are cleared even
            ' when Sayu held text.
            If Me.lblDname(alpha)(pNum).Text <> "" Then
                ' Evaluates to num itself, so the number shown is the 1-based position in the
                ' list.
                Me.lblDnum(alpha)(pNum).Text = num - 1 + 1
            Else
                Me.lblDnum(alpha)(pNum).Text = ""
                Me.lblSayu(alpha)(pNum).Text = ""
            End If

            ' The badge is updated only when dt1 has a row at index num - 1. Otherwise the panel's
            ' visibility and colours stay as they were.
            If dt1.Rows.Count > num - 1 Then

                ' Eye-hospital mode runs the same chain of checks as the Else branch, with one
                ' extra check placed first: an open eye exam today outranks every reception flag.
                If DIR.ophHospital = "1" Then

                    ' Each test in the chain applies only if all earlier tests failed. The order
                    ' is: exam in progress, then jdcheck = 3 with jd_etc5 "1", then jd_boryu, then
                    ' jd_etc7, then jd_etc8. If none matches, the badge is hidden.
                    If EyeexamChk(dt1.Rows(num - 1)("chart")) = True Then
                        Me.pnljiningback(alpha)(pNum).Visible = True
                        Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106)
                        Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(25, 99, 106)
                        Me.lbljinIng(alpha)(pNum).Text = "검사중"
                    ElseIf dt1.Rows(num - 1)("jdcheck") = 3 And Trim(dt1.Rows(num - 1)("jd_etc5") & "") = "1" Then
                        Me.pnljiningback(alpha)(pNum).Visible = True
                        Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.Highlight)
                        Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.Highlight)
                        Me.lbljinIng(alpha)(pNum).Text = "진료중"
                    ElseIf dt1.Rows(num - 1)("jd_boryu") = "1" Then  '보류
                        If dt1.Rows(num - 1)("jd_xray") = "1" Or dt1.Rows(num - 1)("jd_lab") = "1" Or dt1.Rows(num - 1)("jd_pt") = "1" Then
                            Me.pnljiningback(alpha)(pNum).Visible = True
                            Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106)
                            Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(25, 99, 106)
                            Me.lbljinIng(alpha)(pNum).Text = "검사중"
                        Else
                            Me.pnljiningback(alpha)(pNum).Visible = True
                            Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.InactiveCaption)
                            Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.InactiveCaption)
                            Me.lbljinIng(alpha)(pNum).Text = "보류중"
                        End If
                    ElseIf Trim(dt1.Rows(num - 1)("jd_etc7") & "") = "1" Then
                        Me.pnljiningback(alpha)(pNum).Visible = True
                        Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(96, 106, 25)
                        Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(96, 106, 25)
                        ' Under jd_etc7 the panel is always shown in olive. Its text comes from
                        ' the jd_xray/jd_lab pair: xray "1" with lab "0" gives "촬영완료", and any
                        ' pair with lab "1" gives "검사완료".
                        If Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "0") Then
                            Me.lbljinIng(alpha)(pNum).Text = "촬영완료"
                        ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then
                            Me.lbljinIng(alpha)(pNum).Text = "검사완료"
                        ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "0" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then
                            Me.lbljinIng(alpha)(pNum).Text = "검사완료"
                        Else
                            ' With both flags "0", or any other values, the olive panel stays
                            ' visible but has no text.
                            Me.lbljinIng(alpha)(pNum).Text = ""
                        End If
                    ElseIf Trim(dt1.Rows(num - 1)("jd_etc8") & "") = "1" Then  '예약인 경우
                        Me.pnljiningback(alpha)(pNum).Visible = True
                        Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.HotPink)
                        Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.HotPink)
                        Me.lbljinIng(alpha)(pNum).Text = "예약"
                    Else
                        ' This hides the badge without clearing lbljinIng, so old text stays on
                        ' the hidden label.
                        Me.pnljiningback(alpha)(pNum).Visible = False
                    End If
                Else
                    ' This branch skips the eye-exam check and otherwise repeats the chain above
                    ' in the same order, with the same colours and texts.
                    If dt1.Rows(num - 1)("jdcheck") = 3 And Trim(dt1.Rows(num - 1)("jd_etc5") & "") = "1" Then
                        Me.pnljiningback(alpha)(pNum).Visible = True
                        Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.Highlight)
                        Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.Highlight)
                        Me.lbljinIng(alpha)(pNum).Text = "진료중"
                    ElseIf dt1.Rows(num - 1)("jd_boryu") = "1" Then  '보류
                        If dt1.Rows(num - 1)("jd_xray") = "1" Or dt1.Rows(num - 1)("jd_lab") = "1" Or dt1.Rows(num - 1)("jd_pt") = "1" Then
                            Me.pnljiningback(alpha)(pNum).Visible = True
                            Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106)
                            Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(25, 99, 106)
                            Me.lbljinIng(alpha)(pNum).Text = "검사중"
                        Else
                            Me.pnljiningback(alpha)(pNum).Visible = True
                            Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.InactiveCaption)
                            Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.InactiveCaption)
                            Me.lbljinIng(alpha)(pNum).Text = "보류중"
                        End If
                    ElseIf Trim(dt1.Rows(num - 1)("jd_etc7") & "") = "1" Then
                        Me.pnljiningback(alpha)(pNum).Visible = True
                        Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(96, 106, 25)
                        Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(96, 106, 25)
                        If Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "0") Then
                            Me.lbljinIng(alpha)(pNum).Text = "촬영완료"
                        ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then
                            Me.lbljinIng(alpha)(pNum).Text = "검사완료"
                        ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "0" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then
                            Me.lbljinIng(alpha)(pNum).Text = "검사완료"
                        Else
                            Me.lbljinIng(alpha)(pNum).Text = ""
                        End If
                    ElseIf Trim(dt1.Rows(num - 1)("jd_etc8") & "") = "1" Then
                        Me.pnljiningback(alpha)(pNum).Visible = True
                        Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.HotPink)
                        Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.HotPink)
                        Me.lbljinIng(alpha)(pNum).Text = "예약"
                    Else
                        ' The badge is hidden here too, and the label text is left as it was.
                        Me.pnljiningback(alpha)(pNum).Visible = False
                    End If
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Returns True when the chart number has an eyeexam row for today that is not marked ee_dc =
    ''' '1' and that passes the test in the loop. It returns False when no such row exists.
    ''' </summary>
    Private Function EyeexamChk(ByVal Chart As String) As Boolean
        Dim sSql As String
        ' Today's date as eight digits (year, month, day), so only exam rows dated today are
        ' selected.
        Dim Values As String = DateTime.Now.ToString("yyyyMMdd")
        ' The chart value is escaped and then quoted into the SQL text. The date string is built
        ' locally and holds only digits.
        sSql = String.Format(" SELECT ee_chk, ee_state FROM eyeexam WHERE ee_chart = '{0}' AND ee_ymd = '{1}' AND ee_dc <> '1' ", MySqlHelper.EscapeString(Chart & ""), Values)

        ' The Using block closes the reader on both exits, including the early Return inside the
        ' loop.
        Using drd As MySqlDataReader = MyReader(mycon, sSql, WSREC.DBDir)
            ' Every returned row is checked until one has ee_chk other than "1" and a non-empty
            ' ee_state.
            While drd.Read
                ' A row whose ee_chk is "1", or whose ee_state is empty, does not count as an open
                ' exam.
                If drd("ee_chk") <> "1" And drd("ee_state") <> "" Then
                    Return True
                Else
                    Continue While
                End If
            End While
        End Using

        ' Reached when the query returns no rows, or when none of them passes the test in the
        ' loop.
        Return False
    End Function

End Class
