' Fills one patient slot on a status board: a name label, a number label, a reason label and a
' coloured status badge. pyosi takes parallel name and reason arrays plus a DataTable whose rows
' line up with them by the same 1-based position num. It picks the badge from flag columns in that
' row. When DIR.ophHospital is "1", it calls EyeexamChk first, which queries the eyeexam table
' once per slot for the chart's rows dated today. Controls are reached through lookups keyed by
' the group string alpha and indexed by pNum.
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread.modComSpread
Imports MySql.Data.MySqlClient

Partial Public Class DayLengthAdForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' num is 1-based into suname, Sayu and the dt1 rows; e.g. num 3 reads suname(2), Sayu(2) and
    ''' row 2, and shows "3" as the number. Everything runs in one Try with an empty Catch, so any
    ''' exception, such as an index beyond the arrays, ends the update silently and leaves the
    ''' labels already set as they are.
    ''' </summary>
    Private Sub pyosi(alpha As String, pNum As Integer, num As Integer, dt1 As DataTable, suname() As String, Optional Sayu() As String = Nothing)
        Try
            lblDname(alpha)(pNum).Text = suname(num - 1)
            lblSayu(alpha)(pNum).Text = Sayu(num - 1)

            ' An empty name marks a vacant slot, so the number and reason are blanked even if Sayu
            ' held text for that position.
            If lblDname(alpha)(pNum).Text <> "" Then
                lblDnum(alpha)(pNum).Text = num - 1 + 1
            Else
                lblDnum(alpha)(pNum).Text = ""
                lblSayu(alpha)(pNum).Text = ""
            End If

            ' When dt1 has no row at index num-1, e.g. num 4 with 3 rows, the badge panel is not
            ' touched and keeps its earlier visibility, colour and text.
            If dt1.Rows.Count > num - 1 Then
                ' The first matching condition wins. The ophthalmology branch only adds the open
                ' eye exam check in front; the rest of the cascade is the same as the Else branch:
                ' in consultation, hold, completed tests, reservation, otherwise hidden.
                If DIR.ophHospital = "1" Then
                    ' An open eye exam today outranks every row flag and is shown in teal
                    ' RGB(25,99,106) as "검사중" (testing).
                    If EyeexamChk(dt1.Rows(num - 1)("chart")) Then
                        pnljiningback(alpha)(pNum).Visible = True
                        pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(106, Byte), Integer))
                        pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(106, Byte), Integer))
                        lbljinIng(alpha)(pNum).Text = "검사중"
                    ElseIf dt1.Rows(num - 1)("jdcheck") = 3 And Trim(dt1.Rows(num - 1)("jd_etc5") & "") = "1" Then
                        ' Reached when jdcheck is 3 and jd_etc5 is "1"; the Highlight system
                        ' colour marks "진료중", in consultation.
                        pnljiningback(alpha)(pNum).Visible = True
                        pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.Highlight)
                        pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.Highlight)
                        lbljinIng(alpha)(pNum).Text = "진료중"
                    ElseIf dt1.Rows(num - 1)("jd_boryu") = "1" Then
                        ' A held row with any of jd_xray, jd_lab or jd_pt set to "1" is shown as
                        ' testing in the same teal as an eye exam; otherwise it is plain hold in
                        ' InactiveCaption.
                        If dt1.Rows(num - 1)("jd_xray") = "1" Or dt1.Rows(num - 1)("jd_lab") = "1" Or dt1.Rows(num - 1)("jd_pt") = "1" Then
                            pnljiningback(alpha)(pNum).Visible = True
                            pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(106, Byte), Integer))
                            pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(106, Byte), Integer))
                            lbljinIng(alpha)(pNum).Text = "검사중"
                        Else
                            pnljiningback(alpha)(pNum).Visible = True
                            pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.InactiveCaption)
                            pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.InactiveCaption)
                            lbljinIng(alpha)(pNum).Text = "보류중"
                        End If
                    ElseIf Trim(dt1.Rows(num - 1)("jd_etc7") & "") = "1" Then
                        ' jd_etc7 "1" gives the olive RGB(96,106,25) badge, and its text comes
                        ' from jd_xray and jd_lab: x-ray 1 with lab 0 reads "촬영완료", lab 1 with
                        ' x-ray 1 or 0 reads "검사완료", and any other pair leaves the text empty
                        ' while the badge stays visible.
                        pnljiningback(alpha)(pNum).Visible = True
                        pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(96, 106, 25)
                        pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(96, 106, 25)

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
                        ' jd_etc8 "1" is the lowest-ranked flag, shown in HotPink as "예약"
                        ' (reservation).
                        pnljiningback(alpha)(pNum).Visible = True
                        pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.HotPink)
                        pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.HotPink)
                        lbljinIng(alpha)(pNum).Text = "예약"
                    Else
                        ' No flag matched, so the badge is hidden; the earlier text stays in
                        ' lbljinIng but is not seen.
                        pnljiningback(alpha)(pNum).Visible = False
                    End If
                Else
                    ' Same cascade without the eye exam check, so an eye exam in progress is never
                    ' shown on this path.
                    If dt1.Rows(num - 1)("jdcheck") = 3 And Trim(dt1.Rows(num - 1)("jd_etc5") & "") = "1" Then
                        pnljiningback(alpha)(pNum).Visible = True
                        pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.Highlight)
                        pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.Highlight)
                        lbljinIng(alpha)(pNum).Text = "진료중"
                    ElseIf dt1.Rows(num - 1)("jd_boryu") = "1" Then
                        If dt1.Rows(num - 1)("jd_xray") = "1" Or dt1.Rows(num - 1)("jd_lab") = "1" Or dt1.Rows(num - 1)("jd_pt") = "1" Then

                            pnljiningback(alpha)(pNum).Visible = True
                            pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(106, Byte), Integer))
                            pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(106, Byte), Integer))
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
    ''' Returns True as soon as a row for the chart dated today, with ee_dc not '1', has ee_chk
    ''' other than "1" and a non-empty ee_state. Otherwise it returns False.
    ''' </summary>
    Private Function EyeexamChk(Chart As String) As Boolean
        Dim Query As String
        ' Taken from the local clock as yyyyMMdd to compare with ee_ymd, so only today's rows
        ' count; a row from yesterday never does.
        Dim Ymd As String = Date.Now.ToString("yyyyMMdd")

        ' The chart is escaped with MySqlHelper.EscapeString before it goes into the quoted
        ' literal; Ymd is built locally from digits only.
        Query = String.Format(" SELECT ee_chk, ee_state FROM eyeexam WHERE ee_chart = '{0}' AND ee_ymd = '{1}' AND ee_dc <> '1' ", MySqlHelper.EscapeString(Chart & ""), Ymd)
        ' Using closes the reader even on the early Return inside the loop, so the reader on mycon
        ' is not left open for the next slot's query.
        Using reader As MySqlDataReader = MyReader(mycon, Query, WSREC.DBDir)
            While reader.Read()
                ' Each row for the day is read until one is an open exam.
                If reader("ee_chk") <> "1" And reader("ee_state") <> "" Then
                    Return True
                Else
                    Continue While
                End If
            End While
        End Using
        ' Reached with no rows, or when every row has ee_chk "1" or an empty ee_state.
        Return False
    End Function

End Class
