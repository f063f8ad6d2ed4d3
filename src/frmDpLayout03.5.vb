' Fills and styles a waiting-room display with two groups, "A" and "B", of five slots each. Lookup
' functions map a group letter to that group's five name, number, reason, panel and status
' controls, so other code can address a slot by letter and index; each lookup returns Nothing for
' any other letter. pyosi writes one slot's name and reason, then picks a coloured status badge
' from the matching DataTable row. When DIR.ophHospital is "1", it first asks EyeexamChk about
' today's eye-exam rows. nullA and nullB blank a group, and sizeChangeCustom sets every font from
' the DIR settings, sizing each status label by the text it holds at that moment.
Imports pelnodexControls
Imports pelnodexModCommon
Imports pelnodexModels
Imports pelnodexVarSetup
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports MySql.Data.MySqlClient
Partial Public Class frmDpLayout03
  Inherits OfficeForm


  ''' <summary>
  ''' alpha picks the group, pNum is the zero-based slot within it, and num is the 1-based position
  ''' used to read suname, Sayu and dt1.Rows. For example, num = 3 reads suname(2), Sayu(2) and row
  ''' 2, and shows "3" as the number. Every exception is swallowed by the empty Catch, so an
  ''' out-of-range num, a Sayu left as Nothing or a DBNull flag leaves the slot only as far as it
  ''' got.
  ''' </summary>
  Private Sub pyosi(ByVal alpha As String, ByVal pNum As Integer, ByVal num As Integer, ByVal dt1 As DataTable, ByVal suname() As String, Optional ByVal Sayu() As String = Nothing)
    Try

      lblDname(alpha)(pNum).Text = suname(num - 1)
      lblSayu(alpha)(pNum).Text = Sayu(num - 1)


      ' An empty name counts as an empty slot, so its number and reason are cleared even when a
      ' reason was passed in.
      If Not lblDname(alpha)(pNum).Text = "" Then
        ' (num - 1) + 1 equals num, so the displayed number is the 1-based position.
        lblDnum(alpha)(pNum).Text = (num - 1) + 1
      Else
        lblDnum(alpha)(pNum).Text = ""
        lblSayu(alpha)(pNum).Text = ""
      End If

      ' The badge is only touched when dt1 has a row for this position. Otherwise the panel keeps
      ' its earlier visibility, which nullA or nullB reset to hidden.
      If dt1.Rows.Count > num - 1 Then


        ' Both branches test the same flags in the same order, and the first match wins. The order
        ' is: in treatment (jdcheck 3 with jd_etc5 "1"), then jd_boryu "1" (testing if any of
        ' jd_xray, jd_lab or jd_pt is "1", else on hold), then jd_etc7, then reservation via
        ' jd_etc8, otherwise hidden. With DIR.ophHospital "1", an open eye exam is checked before
        ' all of these.
        If DIR.ophHospital = "1" Then

          ' This runs one database query per displayed row. A True result shows the teal testing
          ' badge and skips every other flag.
          If EyeexamChk(dt1.Rows(num - 1)("chart")) = True Then
            pnljiningback(alpha)(pNum).Visible = True
            pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106)
            pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(25, 99, 106)
            lbljinIng(alpha)(pNum).Text = "검사중"
          ElseIf dt1.Rows(num - 1)("jdcheck") = 3 And (Trim(dt1.Rows(num - 1)("jd_etc5") & "") = "1") Then
            '진료중
            pnljiningback(alpha)(pNum).Visible = True
            pnljiningback(alpha)(pNum).Style.BackColor1.Color = SystemColors.Highlight
            pnljiningback(alpha)(pNum).Style.BackColor2.Color = SystemColors.Highlight
            lbljinIng(alpha)(num - 1).Text = "진료중"
          ElseIf dt1.Rows(num - 1)("jd_boryu") = "1" Then
            If dt1.Rows(num - 1)("jd_xray") = "1" Or dt1.Rows(num - 1)("jd_lab") = "1" Or dt1.Rows(num - 1)("jd_pt") = "1" Then
              '검사 중
              pnljiningback(alpha)(pNum).Visible = True
              pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106)
              pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(25, 99, 106)
              lbljinIng(alpha)(pNum).Text = "검사중"
            Else
              '보류중
              pnljiningback(alpha)(pNum).Visible = True
              pnljiningback(alpha)(pNum).Style.BackColor1.Color = SystemColors.InactiveCaption
              pnljiningback(alpha)(pNum).Style.BackColor2.Color = SystemColors.InactiveCaption
              lbljinIng(alpha)(pNum).Text = "보류중"
            End If
          ElseIf Trim(dt1.Rows(num - 1)("jd_etc7") & "") = "1" Then
            '그 외 건물에서 검사 발생
            pnljiningback(alpha)(pNum).Visible = True
            pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(96, 106, 25)
            pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(96, 106, 25)
            ' If none of these flag patterns match, the panel takes this colour and the label
            ' is left empty.
            lbljinIng(alpha)(pNum).Text = ""
            ' Under jd_etc7 the text depends on jd_xray and jd_lab. xray "1" with lab "0" gives
            ' imaging done (촬영완료), and lab "1" with xray "1" or "0" gives exam done (검사완료).
            If Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "0") Then
              lbljinIng(alpha)(num - 1).Text = "촬영완료"
            ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then
              lbljinIng(alpha)(num - 1).Text = "검사완료"
            ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "0" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then
              lbljinIng(alpha)(num - 1).Text = "검사완료"
            End If
          ElseIf Trim(dt1.Rows(num - 1)("jd_etc8") & "") = "1" Then
            '예약
            pnljiningback(alpha)(pNum).Visible = True
            pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.HotPink
            pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.HotPink
            lbljinIng(alpha)(pNum).Text = "예약"
          Else
            pnljiningback(alpha)(pNum).Visible = False
          End If
        Else
          ' Without the eye-exam check, the chain starts at the in-treatment test, and the
          ' remaining branches mirror the ones above.
          If dt1.Rows(num - 1)("jdcheck") = 3 And (Trim(dt1.Rows(num - 1)("jd_etc5") & "") = "1") Then
            '진료
            pnljiningback(alpha)(pNum).Visible = True
            pnljiningback(alpha)(pNum).Style.BackColor1.Color = SystemColors.Highlight
            pnljiningback(alpha)(pNum).Style.BackColor2.Color = SystemColors.Highlight
            lbljinIng(alpha)(num - 1).Text = "진료중"
          ElseIf dt1.Rows(num - 1)("jd_boryu") = "1" Then
            If dt1.Rows(num - 1)("jd_xray") = "1" Or dt1.Rows(num - 1)("jd_lab") = "1" Or dt1.Rows(num - 1)("jd_pt") = "1" Then
              '검사 중
              pnljiningback(alpha)(pNum).Visible = True
              pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106)
              pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(25, 99, 106)
              lbljinIng(alpha)(pNum).Text = "검사중"
            Else
              '보류중
              pnljiningback(alpha)(pNum).Visible = True
              pnljiningback(alpha)(pNum).Style.BackColor1.Color = SystemColors.InactiveCaption
              pnljiningback(alpha)(pNum).Style.BackColor2.Color = SystemColors.InactiveCaption
              lbljinIng(alpha)(pNum).Text = "보류중"
            End If
          ElseIf Trim(dt1.Rows(num - 1)("jd_etc7") & "") = "1" Then
            '그 외 건물에서 검사 발생
            pnljiningback(alpha)(pNum).Visible = True
            pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(96, 106, 25)
            pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(96, 106, 25)
            lbljinIng(alpha)(pNum).Text = ""
            If Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "0") Then
              lbljinIng(alpha)(num - 1).Text = "촬영완료"
            ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then
              lbljinIng(alpha)(num - 1).Text = "검사완료"
            ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "0" And Trim(dt1.Rows(num - 1)("jd_lab") = "1") Then
              lbljinIng(alpha)(num - 1).Text = "검사완료"
            End If
          ElseIf Trim(dt1.Rows(num - 1)("jd_etc8") & "") = "1" Then
            '예약
            pnljiningback(alpha)(pNum).Visible = True
            pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.HotPink
            pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.HotPink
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
  ''' Returns True when any of today's rows for this chart has ee_chk other than "1" and a
  ''' non-empty ee_state. With no rows the loop never runs and the function returns its default,
  ''' False.
  ''' </summary>
  Private Function EyeexamChk(ByVal Chart As String) As Boolean
    Dim strToday = Date.Now.ToString("yyyyMMdd")
    ' Only today's rows count, with the date taken as yyyyMMdd from the local clock. Rows with
    ' ee_dc '1' are skipped, and the chart value is escaped before it goes into the quoted
    ' literal.
    Dim strSql As String = String.Format(" SELECT ee_chk, ee_state FROM eyeexam WHERE ee_chart = '{0}' AND ee_ymd = '{1}' AND ee_dc <> '1' ", MySqlHelper.EscapeString(Chart & ""), strToday)
    Using dw As MySqlDataReader = MyReader(mycon, strSql, WSREC.DBDir)
      While dw.Read()
        ' VB And evaluates both comparisons. The first qualifying row ends the loop, so later rows
        ' cannot reset the result to False.
        If dw("ee_chk") <> "1" And dw("ee_state") <> "" Then
          EyeexamChk = True
          Exit While
        Else
          EyeexamChk = False
        End If
      End While
    End Using
  End Function
  ''' <summary>
  ''' Each lookup builds a new array of one group's five designer controls in slot order, so index 0
  ''' is slot 01. Callers must pass "A" or "B", or they index Nothing.
  ''' </summary>
  Private Function lblDname(Gubun As String) As LabelX()
    Select Case Gubun
      Case "A"
        Return {lblDnameA01, lblDnameA02, lblDnameA03, lblDnameA04, lblDnameA05}
      Case "B"
        Return {lblDnameB01, lblDnameB02, lblDnameB03, lblDnameB04, lblDnameB05}
      Case Else
        Return Nothing
    End Select
  End Function
  Private Function lblDnum(Gubun As String) As LabelX()
    Select Case Gubun
      Case "A"
        Return {lblDnumA01, lblDnumA02, lblDnumA03, lblDnumA04, lblDnumA05}
      Case "B"
        Return {lblDnumB01, lblDnumB02, lblDnumB03, lblDnumB04, lblDnumB05}
      Case Else
        Return Nothing
    End Select
  End Function
  Private Function lblSayu(Gubun As String) As LabelX()
    Select Case Gubun
      Case "A"
        Return {lblSayuA01, lblSayuA02, lblSayuA03, lblSayuA04, lblSayuA05}
      Case "B"
        Return {lblSayuB01, lblSayuB02, lblSayuB03, lblSayuB04, lblSayuB05}
      Case Else
        Return Nothing
    End Select
  End Function
  Private Function pnl(Gubun As String) As Panel()
    Select Case Gubun
      Case "A"
        Return {pnlA01, pnlA02, pnlA03, pnlA04, pnlA05}
      Case "B"
        Return {pnlB01, pnlB02, pnlB03, pnlB04, pnlB05}
      Case Else
        Return Nothing
    End Select
  End Function
  Private Function pnljiningback(Gubun As String) As PanelEx()
    Select Case Gubun
      Case "A"
        Return {pnljiningbackA1, pnljiningbackA2, pnljiningbackA3, pnljiningbackA4, pnljiningbackA5}
      Case "B"
        Return {pnljiningbackB1, pnljiningbackB2, pnljiningbackB3, pnljiningbackB4, pnljiningbackB5}
      Case Else
        Return Nothing
    End Select
  End Function
  Private Function lbljinIng(Gubun As String) As LabelX()
    Select Case Gubun
      Case "A"
        ' The five labels appear twice, so index i and i + 5 reach the same label and indexes up
        ' to 9 are valid.
        Return {lbljinIngA1, lbljinIngA2, lbljinIngA3, lbljinIngA4, lbljinIngA5, lbljinIngA1, lbljinIngA2, lbljinIngA3, lbljinIngA4, lbljinIngA5}
      Case "B"
        Return {lbljinIngB1, lbljinIngB2, lbljinIngB3, lbljinIngB4, lbljinIngB5, lbljinIngB1, lbljinIngB2, lbljinIngB3, lbljinIngB4, lbljinIngB5}
      Case Else
        Return Nothing
    End Select
  End Function
  ''' <summary>
  ''' Maps group number 1 or 2 to that group's waiting-count label.
  ''' </summary>
  Private Function lbldaegi(Gubun As Integer) As LabelX
    Select Case Gubun
      Case 1
        Return DaegiLabel1
      Case 2
        Return DaegiLabel2
      Case Else
        Return Nothing
    End Select
  End Function
  ''' <summary>
  ''' Resets group A to a waiting count of 0, with all five names, numbers and reasons empty and
  ''' every badge hidden. The status label text itself is not cleared here.
  ''' </summary>
  Private Sub nullA()
    DaegiLabel1.Text = 0
    For index = 0 To 4
      lblDname("A")(index).Text = ""
      pnljiningback("A")(index).Visible = False
      lblDnum("A")(index).Text = ""
      lblSayu("A")(index).Text = ""
    Next
  End Sub
  ''' <summary>
  ''' Same reset as nullA, applied to group B and its count label.
  ''' </summary>
  Private Sub nullB()
    DaegiLabel2.Text = 0
    For index = 0 To 4
      lblDname("B")(index).Text = ""
      pnljiningback("B")(index).Visible = False
      lblDnum("B")(index).Text = ""
      lblSayu("B")(index).Text = ""
    Next
  End Sub
  ''' <summary>
  ''' Each Timer2 tick calls showDaegiDisplay, so the board refreshes at the timer's interval.
  ''' </summary>
  Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
    Call showDaegiDisplay()
  End Sub

  Private Sub sizeChangeCustom()
    lblDnameA01.AutoSize = True
    lblDnameA02.AutoSize = True
    lblDnameA03.AutoSize = True
    lblDnameA04.AutoSize = True
    lblDnameA05.AutoSize = True

    lblDnameB01.AutoSize = True
    lblDnameB02.AutoSize = True
    lblDnameB03.AutoSize = True
    lblDnameB04.AutoSize = True
    lblDnameB05.AutoSize = True

    lblJinTitle1.AutoSize = True
    lblJinTitle2.AutoSize = True
    ' The hospital name uses a fixed font family with its size from DIR.dfonthpname, while the
    ' other labels use the DIR.dfont family.
    lblHpName.Font = New Font("맑은 고딕", DIR.dfonthpname)
    For ind = 0 To 4
      ' Status texts of four or more characters get a font 3 points smaller. With a setting of 20,
      ' "촬영완료" (4 characters) gets 17 while "검사중" (3 characters) stays at 20. Because this reads
      ' the current text, it only fits the statuses when called after they are set.
      If Len(lbljinIng("A")(ind).Text) >= 4 Then
        lbljinIng("A")(ind).Font = New Font(DIR.dfont, CInt(DIR.dfontjining) - 3, FontStyle.Bold)
      Else
        lbljinIng("A")(ind).Font = New Font(DIR.dfont, CInt(DIR.dfontjining), FontStyle.Bold)
      End If
      If Len(lbljinIng("B")(ind).Text) >= 4 Then
        lbljinIng("B")(ind).Font = New Font(DIR.dfont, CInt(DIR.dfontjining) - 3, FontStyle.Bold)
      Else
        lbljinIng("B")(ind).Font = New Font(DIR.dfont, CInt(DIR.dfontjining), FontStyle.Bold)
      End If
    Next

    lblJinTitleNum1.Font = New Font(DIR.dfont, CInt(DIR.dfontjinnum), FontStyle.Bold)
    lblJinTitleNum2.Font = New Font(DIR.dfont, CInt(DIR.dfontjinnum), FontStyle.Bold)
    lblJinTitle1.Font = New Font(DIR.dfont, CInt(DIR.dfontjintitle), FontStyle.Bold)
    lblJinTitle2.Font = New Font(DIR.dfont, CInt(DIR.dfontjintitle), FontStyle.Bold)

    For index = 0 To 4
      lblDnum("A")(index).Font = New Font(DIR.dfont, CInt(DIR.dfontdnum), FontStyle.Bold)
      lblDnum("B")(index).Font = New Font(DIR.dfont, CInt(DIR.dfontdnum), FontStyle.Bold)
    Next

    ' With DIR.Sayu "1", names shrink by 5 points (a setting of 30 becomes 25) and reasons get
    ' DIR.dfontsayu. Otherwise reason fonts are left unchanged.
    If DIR.Sayu = "1" Then
      For index = 0 To 4
        lblDname("A")(index).Font = New Font(DIR.dfont, CInt(DIR.dfontdname) - 5, FontStyle.Bold)
        lblDname("B")(index).Font = New Font(DIR.dfont, CInt(DIR.dfontdname) - 5, FontStyle.Bold)

        lblSayu("A")(index).Font = New Font(DIR.dfont, CInt(DIR.dfontsayu), FontStyle.Bold)
        lblSayu("B")(index).Font = New Font(DIR.dfont, CInt(DIR.dfontsayu), FontStyle.Bold)
      Next
    Else
      For index = 0 To 4
        lblDname("A")(index).Font = New Font(DIR.dfont, CInt(DIR.dfontdname), FontStyle.Bold)
        lblDname("B")(index).Font = New Font(DIR.dfont, CInt(DIR.dfontdname), FontStyle.Bold)
      Next
    End If

    ' The waiting caption and count labels of both groups take their sizes from their own DIR
    ' settings. Each value goes through CInt, so it must be numeric.
    lbldaegitext1.Font = New Font(DIR.dfont, CInt(DIR.dfontdaegitext), FontStyle.Bold)
    lbldaegitext2.Font = New Font(DIR.dfont, CInt(DIR.dfontdaegitext), FontStyle.Bold)

    DaegiLabel1.Font = New Font(DIR.dfont, CInt(DIR.dfontdaegimyung), FontStyle.Bold)
    DaegiLabel2.Font = New Font(DIR.dfont, CInt(DIR.dfontdaegimyung), FontStyle.Bold)

  End Sub
End Class
