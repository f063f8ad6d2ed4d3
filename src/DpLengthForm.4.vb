' Fills a display of queued patient rows and doctor title labels. DpZone takes a table of rows and
' masks names when nameprotect asks for it. It picks which 20-row page of the table to show and
' hands each slot to pyosi, which writes the name, reason and number labels and colors a status
' panel from the row's flags. ApplyScheduleRow sets the title labels from schedule arrays indexed
' by the shared _rotationCycle, then runs JDQuery for the hospital kind. EyeexamChk reads today's
' eye-exam records so that, in ophthalmology mode, a pending exam outranks every other status.
' Paging state is shared through moredaegi, nowRotaion and daegirotations, each indexed by zone
' number ss.
Imports System.Drawing
Imports cspControls
Imports cspControls.ControlsConstants
Imports cspModels

Imports cspCodeResource
Imports cspVarSetup
Imports cspYoyangkwanri
Imports cspCodeResource.Varset

Partial Public Class DpLengthForm
	Inherits Form
	Implements IConfigurableForm
#Region "설정 초기화"
#End Region
#Region "환자 진료 영역 배치"
	Private Sub DpZone(ss As Integer, dT1 As DataTable, suname As String(), Sayu As String(), row As Integer, rows As Integer, jCount As String(), cCount As String(), jjs As String())
#Region "ROTATION 설정"
		' The row count sets how many extra 20-row pages the zone has: 21 to 40 rows gives 1, 41
		' to 60 gives 2, above 60 gives 3, and 20 or fewer (including 0) gives 0 with moredaegi
		' cleared. For example, 45 rows sets nowRotaion to 2.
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
#End Region
#Region "진료실 배치"
		Dim s As Integer = 19
#Region "IF"
		' An empty table only resets the display for zone 0, through nullA; for other zones
		' nothing on screen changes.
		If dT1.Rows.Count = 0 Then
			Select Case ss
				Case 0
					nullA()
			End Select
		Else
			' The arrays grow to a size above the count in steps of 20: 18 rows gives 20, 19 or 25
			' gives 40, and 80 or more gives count + 1. The parameters are ByVal, so Array.Resize
			' rebinds only this method's references and the caller's arrays keep their size.
			If dT1.Rows.Count < 19 Then
				Array.Resize(suname, 20)
				Array.Resize(Sayu, 20)
			Else
				If dT1.Rows.Count < 39 Then
					Array.Resize(suname, 40)
					Array.Resize(Sayu, 40)
				ElseIf dT1.Rows.Count < 59 Then
					Array.Resize(suname, 60)
					Array.Resize(Sayu, 60)
				ElseIf dT1.Rows.Count < 79 Then
					Array.Resize(suname, 80)
					Array.Resize(Sayu, 80)
				Else
					Array.Resize(suname, dT1.Rows.Count + 1)
					Array.Resize(Sayu, dT1.Rows.Count + 1)
				End If
			End If
			' The first count label shows the total number of rows, not the number on the current
			' page.
			lbldaegi(ss)(0).Text = dT1.Rows.Count

			row = 0
               ' When nameprotect is 1, the second character is replaced by ☆, so "ABC" becomes
               ' "A☆C". Any nameprotect value other than 0 or 1 leaves that entry Nothing, which
               ' pyosi then shows as an empty slot.
               For Each dr As DataRow In dT1.Rows
                   If DIR.nameprotect = 0 Then
                       suname(row) = dr("suName")
                   ElseIf DIR.nameprotect = 1 Then
                       suname(row) = Strings.Left(dr("suName"), 1) & "☆" & Mid(dr("suName"), 3)
                   End If
                   Sayu(row) = dr("jd_sayu")
                   row = row + 1
               Next
               ' The page offset is daegirotations(ss) × 20 (19 + 1). For example, rotation 2
               ' gives offset 40, so the first slot shows table row index 40. With 20 or fewer
               ' rows the first page is always shown.
               If dT1.Rows.Count > 20 Then
				rows = daegirotations(ss) * 19 + daegirotations(ss)
			Else
				rows = 0
			End If

			' Only zone 0 is drawn, into the "A" label set. Slot 0 gets num = offset + 1 and slot
			' i gets offset + i + 1, so slots 0 to 19 show array indices offset to offset + 19.
			Select Case ss
				Case 0
					pyosi("A", 0, rows + 1, dT1, suname, Sayu)
					For i = 1 To 19
						rows = rows + 1
						pyosi("A", i, rows + 1, dT1, suname, Sayu)

					Next
			End Select
               ' After the slot loop, rows equals offset + 19, so this clears names from index 0
               ' up to the last index shown.
               For i = 0 To rows
                   suname(i) = Nothing
               Next
               rows = 0
           End If
#End Region
#End Region
	End Sub
#End Region
#Region "진료실내에 환자명 찍기 및 검사실"
	''' <summary>
	''' jjs, cCount and jCount are all indexed by _rotationCycle + countNum. The returned table
	''' comes from JDQuery, run as 안과 when ophHospital is "1" and as 일반 otherwise.
	''' </summary>
	Private Function ApplyScheduleRow(jCount As String(), cCount As String(), countNum As Integer, Optional jjs As String() = Nothing)

		Dim today As String
		Dim result As DataTable
		today = Format(Date.Now, "yyyyMMdd")
           ' The last character of the jjs entry sets how the number label looks. "A" or an empty
           ' entry shows the cCount value in white on a transparent background. "B" shows 휴진 and
           ' "C" shows 수술중, both on black. Any other character leaves that label as it was.
           If Strings.Right(jjs(_rotationCycle * 1 + countNum), 1) <> "" Then
               Select Case Strings.Right(jjs(_rotationCycle * 1 + countNum), 1)
                   Case "A"
                       GetJinLabels("TN")(countNum).Text = cCount(_rotationCycle * 1 + countNum)
                       GetJinLabels("TN")(countNum).ForeColor = Color.White
                       GetJinLabels("TN")(countNum).BackColor = Color.Transparent
                   Case "B"
                       GetJinLabels("TN")(countNum).Text = "휴진"
                       GetJinLabels("TN")(countNum).BackColor = Color.Black
                       GetJinLabels("TN")(countNum).ForeColor = Color.Yellow
                   Case "C"
                       GetJinLabels("TN")(countNum).Text = "수술중"
                       GetJinLabels("TN")(countNum).BackColor = Color.Black
                       GetJinLabels("TN")(countNum).ForeColor = Color.FromArgb(52, 255, 162)
               End Select
           Else
               GetJinLabels("TN")(countNum).Text = cCount(_rotationCycle * 1 + countNum)
               GetJinLabels("TN")(countNum).ForeColor = Color.White
               GetJinLabels("TN")(countNum).BackColor = Color.Transparent

           End If
           GetJinLabels("T")(countNum).Text = jCount(_rotationCycle * 1 + countNum)
           If DIR.ophHospital = "1" Then
               result = JDQuery.JDQuery(EnumInfo.안과, _rotationCycle, DIR.boryu, 1, jCount, cCount, countNum, jjs)
		Else
			result = JDQuery.JDQuery(EnumInfo.일반, _rotationCycle, DIR.boryu, 1, jCount, cCount, countNum, jjs)
		End If
		Return result
       End Function
	''' <summary>
	''' Each label kind has a single control, so only index 0 of the returned array exists and
	''' callers must pass countNum 0. An unknown kind returns Nothing.
	''' </summary>
	Private Function GetJinLabels(Gubun As String) As DevComponents.DotNetBar.LabelX()
		Select Case Gubun
			Case "TN"
				Return {lblJinTitleNum1}
			Case "T"
				Return {lblJinTitle1}
		End Select
		Return Nothing

	End Function
	''' <summary>
	''' Draws one slot. num is 1-based, so the array index and table index are num - 1. The body
	''' sits in a Try with an empty Catch, so any exception, such as an index past the arrays, ends
	''' the slot silently and keeps whatever was already set.
	''' </summary>
	Private Sub pyosi(alpha As String, pNum As Integer, num As Integer, dt1 As DataTable, suname As String(), Optional Sayu As String() = Nothing)
		Try
               lblDname(alpha)(pNum).Text = suname(num - 1)
               lblSayu(alpha)(pNum).Text = Sayu(num - 1)

			' An empty or Nothing name blanks both the number and the reason. Otherwise the number
			' shown is num itself.
			If lblDname(alpha)(pNum).Text <> "" Then
				lblDnum(alpha)(pNum).Text = (num - 1 + 1)
			Else
				lblDnum(alpha)(pNum).Text = ""
				lblSayu(alpha)(pNum).Text = ""
			End If

               ' Status is shown only when the table has a row for this slot. Slots past the last
               ' row keep the panel and status label they had before.
               If dt1.Rows.Count > num - 1 Then
                   If DIR.ophHospital = "1" Then

                       ' In ophthalmology mode, a pending eye exam for the chart outranks every
                       ' other flag and exits the method immediately.
                       If EyeexamChk(dt1.Rows(num - 1)("chart")) Then
                           pnljiningback(alpha)(pNum).Visible = True
                           pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromArgb(25, 99, 106)
                           pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromArgb(25, 99, 106)
                           lbljinIng(alpha)(pNum).Text = "검사중"
						Exit Sub
					End If


					' Flags are checked in a fixed order and the first match decides: jdcheck 3
					' with jd_etc5 1 gives 진료중, then jd_boryu, then jd_etc7, then jd_etc8, and
					' otherwise the panel is hidden. Appending "" turns DBNull into an empty
					' string before Trim and Val, and Val of an empty string is 0.
					If Val(dt1.Rows(num - 1)("jdcheck") & "") = 3 And Trim(dt1.Rows(num - 1)("jd_etc5") & "") = "1" Then
                           pnljiningback(alpha)(pNum).Visible = True
                           pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.Highlight)
                           pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.Highlight)
                           lbljinIng(alpha)(pNum).Text = "진료중"
                       ElseIf Trim(dt1.Rows(num - 1)("jd_boryu") & "") = "1" Then
                           ' A held row with any of jd_xray, jd_lab or jd_pt set to 1 is shown as
                           ' under examination. Otherwise it shows as plain hold.
                           If Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" Or
                               Trim(dt1.Rows(num - 1)("jd_lab") & "") = "1" Or
                               Trim(dt1.Rows(num - 1)("jd_pt") & "") = "1" Then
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

                           ' If no xray/lab pair below matches, the panel turns green and the
                           ' label is left empty.
                           If Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") & "") = "0" Then

                               lbljinIng(alpha)(pNum).Text = "촬영완료"
                           ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") & "") = "1" Then

                               lbljinIng(alpha)(pNum).Text = "검사완료"
                           ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "0" And Trim(dt1.Rows(num - 1)("jd_lab") & "") = "1" Then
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
                       ' This chain is the same as the ophthalmology one without the eye-exam
                       ' check. A change to one chain needs the same change in the other, or the
                       ' two hospital kinds will show the same row differently.
                       If Val(dt1.Rows(num - 1)("jdcheck") & "") = 3 And Trim(dt1.Rows(num - 1)("jd_etc5") & "") = "1" Then
                           pnljiningback(alpha)(pNum).Visible = True
                           pnljiningback(alpha)(pNum).Style.BackColor1.Color = Color.FromKnownColor(KnownColor.Highlight)
                           pnljiningback(alpha)(pNum).Style.BackColor2.Color = Color.FromKnownColor(KnownColor.Highlight)
                           lbljinIng(alpha)(pNum).Text = "진료중"
                       ElseIf Trim(dt1.Rows(num - 1)("jd_boryu") & "") = "1" Then
                           If Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" Or
                               Trim(dt1.Rows(num - 1)("jd_lab") & "") = "1" Or
                               Trim(dt1.Rows(num - 1)("jd_pt") & "") = "1" Then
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
                           ' Here jd_xray 1 with jd_lab 0 shows 촬영완료. Either flag pairing that
                           ' includes jd_lab 1 shows 검사완료.
                           If Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") & "") = "0" Then

                               lbljinIng(alpha)(pNum).Text = "촬영완료"
                           ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "1" And Trim(dt1.Rows(num - 1)("jd_lab") & "") = "1" Then

                               lbljinIng(alpha)(pNum).Text = "검사완료"
                           ElseIf Trim(dt1.Rows(num - 1)("jd_xray") & "") = "0" And Trim(dt1.Rows(num - 1)("jd_lab") & "") = "1" Then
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
#End Region

	''' <summary>
	''' It returns True when any row has ee_chk other than "1" and a non-empty ee_state. No such
	''' row returns False.
	''' </summary>
	Private Function EyeexamChk(Chart As String) As Boolean
		' Only records dated today and not marked ee_dc = '1' are read. The chart value is escaped
		' before it goes into the SQL text.
		Dim today As String = Date.Now.ToString("yyyyMMdd")
		Dim query = $" SELECT ee_chk, ee_state FROM eyeexam WHERE ee_chart = '{MySql.Data.MySqlClient.MySqlHelper.EscapeString(Chart & "")}' AND ee_ymd = '{today}' AND ee_dc <> '1' "
		' Using disposes the reader even when the loop returns early on the first matching row.
		Using idr As MySql.Data.MySqlClient.MySqlDataReader = cspModCommon.modCommon.MyReader(mycon, query, cspModCommon.modCommon.WSREC.DBDir)
			While idr.Read
				If idr("ee_chk") <> "1" And idr("ee_state") <> "" Then
					Return True
				Else
					Continue While
				End If
			End While
		End Using
		Return False

	End Function
End Class
