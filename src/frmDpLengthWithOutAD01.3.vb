' Fills one slot of a patient status board and picks that slot's status badge. pyosi writes the
' name, reason and queue number into label collections indexed by a group key and a slot index. It
' then reads the matching row of a DataTable and sets a coloured panel and caption from that row's
' flags, taking the first flag rule that matches. When DIR.ophHospital is "1", it first calls
' EyeexamChk, which queries today's eyeexam rows over Me.mycon. Any exception inside pyosi is
' swallowed, so the slot keeps whatever was set before the failure.
Imports cspModCommon

Partial Public Class frmDpLengthWithOutAD01
    Inherits Form
    Implements IConfigurableForm

    ''' <summary>
    ''' num is 1-based: suname, Sayu and dt1's rows are all read at num - 1, so the caller must pass
    ''' them in the same order. alpha picks a control group and pNum picks a slot within that group.
    ''' </summary>
    Private Sub pyosi(alpha As String, pNum As Integer, num As Integer, dt1 As DataTable, suname() As String, Optional Sayu() As String = Nothing)
        Try
            lblDname(alpha)(pNum).Text = suname(num - 1)
            ' If Sayu is omitted it is Nothing, so indexing it throws and the empty Catch ends the
            ' method with only the name label set.
            lblSayu(alpha)(pNum).Text = Sayu(num - 1)
            ' An empty name marks an unused slot, so the number and reason labels are cleared
            ' instead of filled.
            If lblDname(alpha)(pNum).Text <> "" Then
                ' num - 1 + 1 equals num, so num = 3 shows suname(2) with the number "3".
                lblDnum(alpha)(pNum).Text = num - 1 + 1
            Else
                lblDnum(alpha)(pNum).Text = ""
                lblSayu(alpha)(pNum).Text = ""
            End If

            ' The badge is only touched when a row exists for this slot; with 2 rows and num = 3,
            ' the panel keeps its previous look.
            If dt1.Rows.Count > (num - 1) Then

                ' In ophthalmology mode an open eye exam for today outranks every other flag. The
                ' Else branch runs the same chain without this first step, so rule changes must be
                ' made in both branches.
                If DIR.ophHospital = "1" Then


                    ' Issues one database query per slot through EyeexamChk, keyed on the row's
                    ' chart value.
                    If EyeexamChk(dt1.Rows(num - 1)("chart")) = True Then
                        Me.pnljiningback(alpha)(pNum).Visible = True
                        ' Both gradient colours are set to the same value, so the panel shows a
                        ' flat fill.
                        Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106)
                        Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(25, 99, 106)
                        Me.lbljinIng(alpha)(pNum).Text = "검사중"
                    Else
                        ' The first match wins, in this order: jdcheck 3 with jd_etc5 "1", then
                        ' jd_boryu "1", then jd_etc7 "1", then jd_etc8 "1", otherwise the badge is
                        ' hidden.
                        If dt1.Rows(num - 1)("jdcheck") = 3 And
                            Trim(dt1.Rows(num - 1)("jd_etc5") & "") = "1" Then '단골

                            Me.pnljiningback(alpha)(pNum).Visible = True
                            Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.Highlight)
                            Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.Highlight)
                            Me.lbljinIng(alpha)(pNum).Text = "진료중"

                        ElseIf dt1.Rows(num - 1)("jd_boryu") = "1" Then
                            '보류 1이면서 어디라도 1개이면     검사중
                            '보류 1이면서 수납                   보류중 
                            If dt1.Rows(num - 1)("jd_xray") = "1" Or dt1.Rows(num - 1)("jd_lab") = "1" Or dt1.Rows(num - 1)("jd_pt") = "1" Then
                                ' A held row where any of jd_xray, jd_lab or jd_pt is "1" reads as
                                ' in examination; a held row with none of them reads as on hold.
                                Me.pnljiningback(alpha)(pNum).Visible = True
                                Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106) '25,99,106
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
                            ' jd_etc7 rows always get this olive fill, and the caption then
                            ' depends only on the jd_xray and jd_lab pair.
                            Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(96, 106, 25)
                            Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(96, 106, 25)

                            ' Traced pairs: xray "1" with lab "0" gives "촬영완료"; "1" with "1" or
                            ' "0" with "1" gives "검사완료"; any other pair leaves the caption blank
                            ' on a visible panel.
                            If Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "0") Then     '01  	촬영완료
                                Me.lbljinIng(alpha)(pNum).Text = "촬영완료"
                            ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then   '11  	검사완료
                                Me.lbljinIng(alpha)(pNum).Text = "검사완료"
                            ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "0" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then   '10  	검사완료
                                Me.lbljinIng(alpha)(pNum).Text = "검사완료"
                            Else
                                Me.lbljinIng(alpha)(pNum).Text = ""
                            End If


                        ElseIf Trim(dt1.Rows(num - 1)("jd_etc8") & "") = "1" Then '예약
                            Me.pnljiningback(alpha)(pNum).Visible = True
                            Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.HotPink)
                            Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.HotPink)
                            Me.lbljinIng(alpha)(pNum).Text = "예약"
                        Else
                            ' Hiding the panel leaves its old caption and colours in place, and
                            ' the next visible state overwrites them.
                            Me.pnljiningback(alpha)(pNum).Visible = False
                        End If
                    End If


                Else
                    '단골
                    If dt1.Rows(num - 1)("jdcheck") = 3 And
                            Trim(dt1.Rows(num - 1)("jd_etc5") & "") = "1" Then '단골

                        ' Same priority chain as the ophthalmology branch, minus the eye exam
                        ' check.
                        Me.pnljiningback(alpha)(pNum).Visible = True
                        Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.Highlight)
                        Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.Highlight)
                        Me.lbljinIng(alpha)(pNum).Text = "진료중"

                    ElseIf dt1.Rows(num - 1)("jd_boryu") = "1" Then            '보류 1이면서 어디라도 1개이면     검사중
                        '보류 1이면서 수납                   보류중 
                        If dt1.Rows(num - 1)("jd_xray") = "1" Or dt1.Rows(num - 1)("jd_lab") = "1" Or dt1.Rows(num - 1)("jd_pt") = "1" Then
                            Me.pnljiningback(alpha)(pNum).Visible = True
                            Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106) '25,99,106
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

                        ' Same xray and lab mapping as the ophthalmology branch.
                        If Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "0") Then     '01  	촬영완료
                            Me.lbljinIng(alpha)(pNum).Text = "촬영완료"
                        ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then   '11  	검사완료
                            Me.lbljinIng(alpha)(pNum).Text = "검사완료"
                        ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "0" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then   '10  	검사완료
                            Me.lbljinIng(alpha)(pNum).Text = "검사완료"
                        Else
                            Me.lbljinIng(alpha)(pNum).Text = ""
                        End If


                    ElseIf Trim(dt1.Rows(num - 1)("jd_etc8") & "") = "1" Then '예약
                        Me.pnljiningback(alpha)(pNum).Visible = True
                        Me.pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.HotPink)
                        Me.pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.HotPink)
                        Me.lbljinIng(alpha)(pNum).Text = "예약"
                    Else
                        ' No recognised flag means no badge for this slot.
                        Me.pnljiningback(alpha)(pNum).Visible = False
                    End If
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Any open exam row gives True, and no such row gives False. Rows with ee_dc "1" are
    ''' excluded.
    ''' </summary>
    Private Function EyeexamChk(Chart As String) As Boolean
        Dim Query As String
        ' The eight-digit year-month-day string matches ee_ymd, so only exams recorded for the
        ' current day are considered.
        Dim ToDay As String = Date.Now.ToString("yyyyMMdd")

        ' The chart value is escaped before being placed in the SQL text, and a Nothing chart
        ' becomes an empty string first.
        Query = String.Format(" SELECT ee_chk, ee_state FROM eyeexam WHERE ee_chart = '{0}' AND ee_ymd = '{1}' AND ee_dc <> '1' ", MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(Chart, "")), ToDay)

        ' Using closes the reader even when the loop returns early from inside.
        Using rs As MySql.Data.MySqlClient.MySqlDataReader = modCommon.MyReader(Me.mycon, Query, modCommon.WSREC.DBDir)
            While rs.Read
                ' A row counts as open when ee_chk is anything but "1" and ee_state is non-empty;
                ' the first such row ends the search.
                If rs("ee_chk") <> "1" And rs("ee_state") <> "" Then
                    Return True
                Else
                    ' A row that fails the test just moves the reader to the next row.
                    Continue While
                End If

            End While
        End Using

        ' Reached when the query returns no rows or none of them is open.
        Return False
    End Function

End Class
