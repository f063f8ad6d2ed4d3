' Fills one display slot with text from the suname and Sayu arrays plus a number, then picks a
' coloured status badge from the flags of the matching DataTable row. The slot is addressed by a
' group key and a position into collections of labels and panels, while the array entries and the
' row are both chosen by the 1-based num. When DIR.ophHospital is "1", EyeexamChk first queries
' the MySQL eyeexam table for the row's chart, and an open exam there outranks every flag-based
' status.
Imports pelnodexControls.MainModule
Imports pelnodexModels
Imports pelnodexModCommon.modCommon
Imports pelnodexModCommon.AlarmModules
Imports pelnodexModCommon.PelnodexDirectories
Imports pelnodexModComSpread.modComSpread
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports MySql.Data.MySqlClient
Imports pelnodexModComSpread
Imports pelnodexVarSetup.VarSetupModule
Imports DevComponents.DotNetBar

Partial Public Class frmDpLengthWithOutAD02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' num is 1-based: for num = 3 the labels take suname(2) and Sayu(2), the number label shows 3,
    ''' and the badge reads dt1.Rows(2), which exists only when dt1 holds at least three rows.
    ''' </summary>
    Private Sub pyosi(alpha As String, pNum As Integer, num As Integer, dt1 As DataTable, suname() As String, Optional Sayu() As String = Nothing)
        ' Any exception, including one from indexing Sayu when it is left as Nothing, is swallowed
        ' by the empty Catch, so the slot keeps only what was assigned before the failure.
        Try
            lblDname(alpha)(pNum).Text = suname(num - 1)
            lblSayu(alpha)(pNum).Text = Sayu(num - 1)
            ' An empty name marks an unused slot, so its number and Sayu text are blanked rather
            ' than left over from an earlier fill.
            If lblDname(alpha)(pNum).Text <> "" Then
                lblDnum(alpha)(pNum).Text = num - 1 + 1
            Else
                lblDnum(alpha)(pNum).Text = ""
                lblSayu(alpha)(pNum).Text = ""
            End If
            ' Without a matching row the badge is not touched and keeps the visibility and text it
            ' had from an earlier call.
            If dt1.Rows.Count > num - 1 Then
                ' The ElseIf order sets priority: a row that meets several conditions shows only
                ' the first matching badge, and here an open eye exam comes before all of them.
                If DIR.ophHospital = "1" Then
                    ' This issues one database query for each slot that has a row, so refreshing
                    ' many slots means as many round trips.
                    If EyeexamChk(dt1.Rows(num - 1)("chart")) Then
                        pnljiningback(alpha)(pNum).Visible = True
                        pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106)
                        pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(25, 99, 106)
                        lbljinIng(alpha)(pNum).Text = "검사중"
                    ElseIf dt1.Rows(num - 1)("jdcheck") = 3 And Trim(dt1.Rows(num - 1)("jd_etc5") & "") = "1" Then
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
                Else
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
    ''' Returns True when today's eyeexam rows for the chart include one whose ee_chk is not "1" and
    ''' whose ee_state is non-empty.
    ''' </summary>
    Private Function EyeexamChk(Chart As String) As Boolean
        ' ee_ymd is matched against an eight-digit yyyyMMdd string from the local clock, so only
        ' records dated today count.
        Dim sBDate As String = DateTime.Now.ToString("yyyyMMdd")
        ' The chart goes through MySqlHelper.EscapeString before being spliced into the SQL text,
        ' with & "" turning Nothing into an empty string first; rows whose ee_dc is '1' are
        ' excluded.
        Dim sql As String = String.Format(" SELECT ee_chk, ee_state FROM eyeexam WHERE ee_chart = '{0}' AND ee_ymd = '{1}' AND ee_dc <> '1' ",
                                          MySqlHelper.EscapeString(Chart & ""), sBDate)
        ' Using closes the reader even when the loop returns early from inside it.
        Using reader As MySqlDataReader = MyReader(mycon, sql, WSREC.DBDir)
            While reader.Read
                ' Every row read is checked until one open exam is found, so the order the
                ' server returns the rows in does not matter.
                If reader("ee_chk") <> "1" And reader("ee_state") <> "" Then
                    Return True
                Else
                    Continue While
                End If
            End While
        End Using
        ' No rows, or none meeting both conditions, gives False, so the caller falls through to
        ' its flag-based statuses.
        Return False
    End Function

End Class
