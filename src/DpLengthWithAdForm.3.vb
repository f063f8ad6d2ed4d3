' Draws a paged patient list for one zone of the form and sets the doctor title labels. DpZone
' reads a patient table, masks names when configured, picks which page of 20 to show from the
' zone's rotation counter, and hands each of the 20 slots to pyosi. pyosi writes the name, reason
' and position into a slot's labels and picks a status badge from the row's flags, calling
' EyeexamChk on ophthalmic sites to look up today's eye exams. jdNchk fills the title labels from
' the jCount, cCount and jjs arrays, then runs a patient query and returns its table. Only zone 0
' ("A") is drawn; other zone numbers update the counters and arrays but draw no slots.
Imports cspInfo.modSpdJinData
Imports cspInfo.modSpdJinds
Imports clsCardRead.modCardRead
Imports clsSchDR.modSchDR
Imports clsInfo.modInfo
Imports MySql.Data.MySqlClient
Imports cspModels
Imports cspModels.SpreadModel
Imports cspModCommon.modCommon

Partial Public Class DpLengthWithAdForm
   Inherits System.Windows.Forms.Form
   Implements IConfigurableForm

   ''' <summary>
   ''' Draws zone ss from dT1. row and rows are overwritten as scratch counters, and jCount, cCount
   ''' and jjs are not read here.
   ''' </summary>
   Private Sub DpZone(ss As Integer, dT1 As DataTable, suname() As String, Sayu() As String, row As Integer, rows As Integer, jCount() As String, cCount() As String, jjs() As String)
      ' Sets moredaegi and nowRotaion from bands of 20 rows: 21 to 40 rows give 1, 41 to 60 give
      ' 2, over 60 give 3, and 20 or fewer give 0 with moredaegi False. For example, 45 rows set
      ' nowRotaion to 2.
      If dT1.Rows.Count > 20 And dT1.Rows.Count <= 40 Then
         moredaegi(ss) = True
         nowRotaion(ss) = 1
      ElseIf dT1.Rows.Count > 40 And dT1.Rows.Count <= 60 Then
         moredaegi(ss) = True
         nowRotaion(ss) = 2
      ElseIf dT1.Rows.Count > 60 Then
         moredaegi(ss) = True
         nowRotaion(ss) = 3
      ElseIf dT1.Rows.Count <= 20 Then
         moredaegi(ss) = False
         nowRotaion(ss) = 0
      End If

      ' An empty table clears the zone through nullA instead.
      If dT1.Rows.Count <> 0 Then
         ' Grows both arrays so their upper bound reaches the last index a 20-slot page can read:
         ' 15 rows give bound 19, 30 rows give 39 and 50 give 59. Preserve keeps the entries
         ' already present, and above 78 rows the bound equals the row count.
         If dT1.Rows.Count < 19 Then
            ReDim Preserve suname(19)
            ReDim Preserve Sayu(19)
         ElseIf dT1.Rows.Count < 39 Then
            ReDim Preserve suname(39)
            ReDim Preserve Sayu(39)
         ElseIf dT1.Rows.Count < 59 Then
            ReDim Preserve suname(59)
            ReDim Preserve Sayu(59)
         ElseIf dT1.Rows.Count < 79 Then
            ReDim Preserve suname(79)
            ReDim Preserve Sayu(79)
         Else
            ReDim Preserve suname(dT1.Rows.Count)
            ReDim Preserve Sayu(dT1.Rows.Count)
         End If

         lbldaegi(ss)(0).Text = dT1.Rows.Count

         row = 0
         For Each dr As DataRow In dT1.Rows
            ' With nameprotect 1 the second character of the name is replaced by ☆, so "ABC"
            ' becomes "A☆C". Any other nameprotect value leaves that slot as it was.
            If DIR.nameprotect = 0 Then
               suname(row) = dr("suName")
            ElseIf DIR.nameprotect = 1 Then
               suname(row) = Strings.Left(dr("suName"), 1) & "☆" & Mid(dr("suName"), 3)
            End If
            Sayu(row) = dr("jd_sayu")
            row += 1
         Next

         ' The page starts at index daegirotations(ss) times 20, so with more than 20 rows and
         ' daegirotations 2, the slots read indexes 40 to 59. A table of 20 rows or fewer always
         ' shows the first page.
         If dT1.Rows.Count > 20 Then
            rows = daegirotations(ss) * 19 + daegirotations(ss)
         Else
            rows = 0
         End If

         Select Case ss
            Case 0
               ' pyosi takes a 1-based position, so rows + 1 addresses index rows. Slot 0 and then
               ' slots 1 to 19 each move rows on by one, which leaves rows at the page's last
               ' index.
               pyosi("A", 0, rows + 1, dT1, suname, Sayu)
               For slot = 1 To 19
                  rows += 1
                  pyosi("A", slot, rows + 1, dT1, suname, Sayu)
               Next
         End Select

         ' Clears the names from index 0 to the last one shown, so entries before the page are
         ' blanked as well; entries after it are kept.
         For idx = 0 To rows
            suname(idx) = Nothing
         Next
         rows = 0
      Else
         Select Case ss
            Case 0
               nullA()
         End Select
      End If
   End Sub

   ''' <summary>
   ''' jjs, jCount and cCount must each hold an entry at _displayPassCount + countNum. countNum must
   ''' be 0, because lblJinT returns one-element arrays.
   ''' </summary>
   Private Function jdNchk(jCount() As String,
                            cCount() As String,
                            countNum As Integer, Optional jjs() As String = Nothing)
      Dim jd_date = Format(Date.Now, "yyyyMMdd")

      'DATA추출
      Dim DT1 As DataTable

      ''예약구분
      If Strings.Right(jjs(_displayPassCount * 1 + countNum), 1) Like "[ABC]" Then
         ' The last character of the entry picks the title: A shows the count, B shows the doctor
         ' as off and C shows the doctor in surgery. Any other character, or none, shows the
         ' count.
         Select Case Strings.Right(jjs(_displayPassCount * 1 + countNum), 1)
            Case "A"
               lblJinT("TN")(countNum).Text = cCount(_displayPassCount * 1 + countNum)
               lblJinT("TN")(countNum).ForeColor = Color.White
               lblJinT("TN")(countNum).BackColor = Color.Transparent

            Case "B"
               lblJinT("TN")(countNum).Text = "휴진"
               lblJinT("TN")(countNum).BackColor = Color.Black
               lblJinT("TN")(countNum).ForeColor = Color.Yellow
            Case "C"
               lblJinT("TN")(countNum).Text = "수술중"
               lblJinT("TN")(countNum).BackColor = Color.Black
               lblJinT("TN")(countNum).ForeColor = Color.FromArgb(52, 255, 162)
         End Select
      Else
         ' An entry whose last character is not A, B or C shows the count the same way as A.
         lblJinT("TN")(countNum).Text = cCount(_displayPassCount * 1 + countNum)
         lblJinT("TN")(countNum).ForeColor = Color.White
         lblJinT("TN")(countNum).BackColor = Color.Transparent
      End If

      ' The second title label shows jCount at the same index used for cCount and jjs.
      lblJinT("T")(countNum).Text = jCount(_displayPassCount * 1 + countNum) ''"진료순번"

      ' ophHospital "1" selects the ophthalmic query type; any other value uses the general one.
      If DIR.ophHospital = "1" Then
         DT1 = JDQuery.JDQuery(EnumInfo.안과, _displayPassCount, DIR.boryu, 1, jCount, cCount, countNum, jjs)
      Else
         DT1 = JDQuery.JDQuery(EnumInfo.일반, _displayPassCount, DIR.boryu, 1, jCount, cCount, countNum, jjs)
      End If

      Return DT1
   End Function

   ''' <summary>
   ''' Maps a key to an array holding its single title label. An unknown key yields Nothing, so a
   ''' caller that indexes the result fails.
   ''' </summary>
   Private Function lblJinT(Gubun As String) As DevComponents.DotNetBar.LabelX()
      Select Case Gubun
         Case "TN"
            Return New DevComponents.DotNetBar.LabelX() {lblJinTitleNum1}
         Case "T"
            Return New DevComponents.DotNetBar.LabelX() {lblJinTitle1}
      End Select
      Return Nothing
   End Function


   ''' <summary>
   ''' Fills slot pNum of zone alpha with the entry at 1-based position num: name and reason come
   ''' from the arrays, the shown number is num, and the status badge comes from row num - 1 of dt1.
   ''' </summary>
   Private Sub pyosi(alpha As String, pNum As Integer, num As Integer, ByVal dt1 As DataTable, suname() As String, Optional Sayu() As String = Nothing)

      ' Any exception, such as num past the array bounds, is discarded, so the slot keeps whatever
      ' was written before the failure.
      Try
         lblDname(alpha)(pNum).Text = suname(num - 1)
         lblSayu(alpha)(pNum).Text = Sayu(num - 1)

         ' An empty name means the slot lies past the list, so the number and reason are blanked
         ' too.
         If lblDname(alpha)(pNum).Text <> "" Then
            lblDnum(alpha)(pNum).Text = num - 1 + 1
         Else
            lblDnum(alpha)(pNum).Text = ""
            lblSayu(alpha)(pNum).Text = ""
         End If

         ' The badge is only changed when dt1 has a row for this position; otherwise the panel
         ' keeps its earlier state.
         If dt1.Rows.Count > num - 1 Then

            ' Ophthalmic sites first check today's eye exams for the chart, and an open exam wins
            ' over every other flag. After that both branches use the same order: jdcheck 3 with
            ' jd_etc5 "1", then jd_boryu, then jd_etc7, then jd_etc8; if none match, the panel is
            ' hidden.
            If DIR.ophHospital = "1" Then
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
               Else
                  ' A row on hold with any of jd_xray, jd_lab or jd_pt set to "1" shows the exam
                  ' badge instead of the hold badge.
                  If dt1.Rows(num - 1)("jd_boryu") = "1" Then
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
                     ' Completion text: xray "1" with lab "0" shows 촬영완료, and lab "1" with xray
                     ' "1" or "0" shows 검사완료. Any other mix keeps the green panel visible with
                     ' empty text.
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
            Else
               ' Same order as the ophthalmic branch, without the eye-exam lookup.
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
   ''' True when any of today's non-cancelled exam rows is open. If there are no rows, the result
   ''' is False.
   ''' </summary>
   Private Function EyeexamChk(Chart As String) As Boolean
      Dim SQL As String
      Dim ymd As String = Date.Now.ToString("yyyyMMdd")

      ' The chart is escaped and Nothing becomes an empty string. Rows from other days and rows
      ' with ee_dc "1" are excluded.
      SQL = String.Format(" SELECT ee_chk, ee_state FROM eyeexam WHERE ee_chart = '{0}' AND ee_ymd = '{1}' AND ee_dc <> '1' ", MySqlHelper.EscapeString(If(Chart, "")), ymd)
      Using reader = MyReader(mycon, SQL, WSREC.DBDir)
         While reader.Read
            ' A row counts as open when ee_chk is not "1" and ee_state is not empty. The first
            ' such row returns True, and the Using block still closes the reader on that early
            ' return.
            If reader("ee_chk") <> "1" And reader("ee_state") <> "" Then
               Return True
            Else
               Continue While
            End If
         End While
      End Using
      Return False
   End Function
End Class
