' Fills one display slot with an entry's name, reason and position, then picks a coloured status
' panel and caption from that entry's DataTable row. pyosi does the slot work. When
' DIR.ophHospital is "1", it first calls HasActiveEyeExam, which reads today's rows for the chart
' from the MySQL eyeexam table through the shared mycon connection. The label and panel
' collections are indexed by a group key and a slot index, and they must already hold controls for
' both before pyosi runs.
Imports MySql.Data.MySqlClient

Imports cspModCommon.modCommon
Imports cspModels.modJson
Imports cspModels.ExamChart
Imports cspModels.modJsExport
Imports cspModels.MssqlCore
Imports cspModels.OcsLink
Imports cspModels.TypeInfo
Imports System.Xml.Serialization

Partial Public Class AdDisplayForm
    Inherits Form

    ''' <summary>
    ''' alpha and pNum pick the slot controls, and num is the 1-based position shared by suname,
    ''' Sayu and dt1. Any exception is swallowed by the empty Catch, so a failure part way through
    ''' leaves the slot partly updated.
    ''' </summary>
    Private Sub pyosi(ByVal alpha As String, ByVal pNum As Integer, ByVal num As Integer, ByVal dt1 As DataTable, ByVal suname() As String, Optional ByVal Sayu() As String = Nothing)

        Try
            ' The index is num - 1, so num = 1 reads suname(0) and Sayu(0).
            lblDname(alpha)(pNum).Text = suname(num - 1)
            lblSayu(alpha).Item(pNum).Text = Sayu(num - 1)

            ' The shown number is (num - 1) + 1, which is num itself, so num = 3 displays "3". A
            ' blank name clears both the number and the reason, so empty slots stay fully empty.
            If Not lblDname(alpha)(pNum).Text = "" Then
                lblDnum(alpha)(pNum).Text = (num - 1) + 1
            Else
                lblDnum(alpha)(pNum).Text = ""
                lblSayu(alpha).Item(pNum).Text = ""
            End If

            ' The status panel changes only when a row exists at index num - 1; num = 5 needs at
            ' least 5 rows. Otherwise the panel keeps whatever it showed before.
            If dt1.Rows.Count > num - 1 Then
                ' The ophthalmology branch differs from the Else branch only by the eye-exam check
                ' in front. The checks run in a fixed order, so the first match wins: active eye
                ' exam, then jdcheck 3 with jd_etc5 "1", then jd_boryu, then jd_etc7, then
                ' jd_etc8.
                If DIR.ophHospital = "1" Then

                    ' The eye-exam check queries the database for every slot refresh, before any
                    ' row flag is looked at.
                    If HasActiveEyeExam(dt1.Rows(num - 1)("chart")) Then
                        pnljiningback(alpha)(pNum).Visible = True
                        pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106)
                        pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(25, 99, 106)
                        lbljinIng(alpha)(pNum).Text = "검사중"

                    ElseIf dt1.Rows(num - 1)("jdcheck") = 3 And Trim(dt1.Rows(num - 1)("jd_etc5") & "") = "1" Then
                        ' Both jdcheck = 3 and jd_etc5 = "1" are needed for this state; either one
                        ' alone falls through to the later checks.
                        pnljiningback(alpha)(pNum).Visible = True
                        pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.Highlight)
                        pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.Highlight)
                        lbljinIng(alpha)(pNum).Text = "진료중"

                    ElseIf dt1.Rows(num - 1)("jd_boryu") = "1" Then
                        If dt1.Rows(num - 1)("jd_xray") = "1" Or dt1.Rows(num - 1)("jd_lab") = "1" Or dt1.Rows(num - 1)("jd_pt") = "1" Then
                            ' If any of xray, lab or pt is flagged on a held entry, it gets the
                            ' same teal colour and "검사중" caption as an active eye exam. Only a
                            ' hold with none of them shows "보류중".
                            pnljiningback(alpha)(pNum).Visible = True
                            pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106)
                            pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(25, 99, 106)
                            lbljinIng(alpha)(pNum).Text = "검사중"
                        Else
                            pnljiningback(alpha)(pNum).Visible = True
                            pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.InactiveCaption)
                            pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.InactiveCaption)
                            lbljinIng(alpha)(pNum).Text = "보류중"
                        End If

                    ElseIf Trim(dt1.Rows(num - 1)("jd_etc7") & "") = "1" Then
                        ' The panel turns the olive colour whenever jd_etc7 is "1", but the
                        ' caption depends on the xray and lab pair. xray only gives "촬영완료", lab
                        ' with or without xray gives "검사완료", and any other pair leaves the caption
                        ' blank.
                        pnljiningback(alpha)(pNum).Visible = True
                        pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(96, 106, 25)
                        pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(96, 106, 25)

                        '검사안내
                        If Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "0") Then
                            lbljinIng(alpha)(pNum).Text = "촬영완료"
                        ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then
                            lbljinIng(alpha)(pNum).Text = "검사완료"
                        ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "0" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then
                            lbljinIng(alpha)(pNum).Text = "검사완료"
                        Else
                            lbljinIng(alpha)(pNum).Text = ""
                        End If


                    ElseIf Trim(dt1.Rows(num - 1)("jd_etc8") & "") = "1" Then
                        pnljiningback(alpha)(pNum).Visible = True
                        pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.HotPink)
                        pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.HotPink)
                        lbljinIng(alpha)(pNum).Text = "예약"
                    Else
                        ' This is the only path that hides the panel. Every earlier match shows
                        ' it.
                        pnljiningback(alpha)(pNum).Visible = False
                    End If


                Else
                    ' This chain is the same as the ophthalmology one without the eye-exam check,
                    ' so jdcheck 3 with jd_etc5 "1" is the highest-ranked state here.
                    If dt1.Rows(num - 1)("jdcheck") = 3 And Trim(dt1.Rows(num - 1)("jd_etc5") & "") = "1" Then
                        pnljiningback(alpha)(pNum).Visible = True
                        pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.Highlight)
                        pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.Highlight)
                        lbljinIng(alpha)(pNum).Text = "진료중"
                    ElseIf dt1.Rows(num - 1)("jd_boryu") = "1" Then
                        If dt1.Rows(num - 1)("jd_xray") = "1" Or dt1.Rows(num - 1)("jd_lab") = "1" Or dt1.Rows(num - 1)("jd_pt") = "1" Then
                            pnljiningback(alpha)(pNum).Visible = True
                            pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106)
                            pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(25, 99, 106)
                            lbljinIng(alpha)(pNum).Text = "검사중"
                        Else
                            pnljiningback(alpha)(pNum).Visible = True
                            pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.InactiveCaption)
                            pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.InactiveCaption)
                            lbljinIng(alpha)(pNum).Text = "보류중"
                        End If
                    ElseIf Trim(dt1.Rows(num - 1)("jd_etc7") & "") = "1" Then
                        pnljiningback(alpha)(pNum).Visible = True
                        pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(96, 106, 25)
                        pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(96, 106, 25)

                        '검사완료
                        If Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "0") Then
                            lbljinIng(alpha)(pNum).Text = "촬영완료"
                        ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then
                            lbljinIng(alpha)(pNum).Text = "검사완료"
                        ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "0" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then
                            lbljinIng(alpha)(pNum).Text = "검사완료"
                        Else
                            lbljinIng(alpha)(pNum).Text = ""
                        End If

                    ElseIf Trim(dt1.Rows(num - 1)("jd_etc8") & "") = "1" Then
                        pnljiningback(alpha)(pNum).Visible = True
                        pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.HotPink)
                        pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.HotPink)
                        lbljinIng(alpha)(pNum).Text = "예약"
                    Else

                        pnljiningback(alpha)(pNum).Visible = False

                    End If
                End If

            End If

        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Returns True as soon as one of today's non-discarded rows for the chart has ee_chk other
    ''' than "1" and a non-empty ee_state. Returning inside the Using block still disposes the
    ''' reader.
    ''' </summary>
    Private Function HasActiveEyeExam(Chart As String) As Boolean
        Dim Sql As String
        Dim Ymd As String = Date.Now.ToString("yyyyMMdd")
        ' Ymd uses the local date in yyyyMMdd form, so only rows recorded for today count. The
        ' chart value is escaped with MySqlHelper.EscapeString before it is placed in the quoted
        ' literal, and rows with ee_dc = '1' are left out.
        Sql = $" SELECT ee_chk, ee_state FROM eyeexam WHERE ee_chart = '{MySqlHelper.EscapeString(Chart)}' AND ee_ymd = '{Ymd}' AND ee_dc <> '1' "
        Using di As MySqlDataReader = MyReader(mycon, Sql, WSREC.DBDir)
            ' Each row for the day is looked at until one is an active exam.
            Do While di.Read
                ' With ee_chk "1", or with an empty ee_state, a row does not count as active.
                If di.Item("ee_chk") <> "1" And di.Item("ee_state") <> "" Then
                    Return True
                Else
                    Continue Do
                End If
            Loop
        End Using
        ' Reached when no row is an active exam, giving False.
        Return False
    End Function

End Class
