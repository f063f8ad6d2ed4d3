' Runs a waiting-patient display that shows one doctor at a time with up to 20 of that doctor's
' queued patients, paging through longer queues and then moving to the next doctor. On load,
' showDaegiDisplay reads today's doctors through DataQuery and settles each doctor's status code.
' It then fills the labels through JDQuery.UpdateQueueLabels and DpZone, and restarts Timer2.
' Form-level state carries the paging between refreshes: TimeCheckTicks holds the current doctor
' index and daegirotations holds the current page. JDpopupchk separately polls the jd table for
' called patients, shows a PopupJinryo, and marks each patient so the popup is not repeated.
Option Explicit On
Imports pelnodexModCommon
Imports pelnodexModels

Partial Public Class frmDpLengthWithOutAD01
    Inherits System.Windows.Forms.Form
	Implements IConfigurableForm

    Public myConValue As Object

	''' <summary>
	''' Created with the form; every queue lookup in showDaegiDisplay and BindDoctorSlot goes
	''' through this instance.
	''' </summary>
	Private Property JDQuery As New JdQuery

	''' <summary>
	''' Reads and writes _doctorRepository. showDaegiDisplay calls DoctorSQstr and DoctorQuery on
	''' it, so it must be assigned before the form loads or the first refresh throws.
	''' </summary>
	Private Property DataQuery As DataQuery
		Get
			Return _doctorRepository
		End Get
		Set(value As DataQuery)
			_doctorRepository = value
		End Set
	End Property


    ''' <summary>
    ''' The first display refresh runs before Timer3 starts and before frmInfoMain is taken from
    ''' Owner, so the form must be shown with an owner for InfoMentSetting to see it.
    ''' </summary>
    Private Sub frmDpLengthWithOutAD01_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim screens As Screen() = Screen.AllScreens

        showDaegiDisplay()

        Timer3.Start()

        frmInfoMain = Owner
		InfoMentSetting(screens)

    End Sub


    ''' <summary>
    ''' Picks the doctor at index TimeCheckTicks and shows page daegirotations(0) of that doctor's
    ''' queue. It advances the page or doctor counters for the next Timer2 tick.
    ''' </summary>
    Private Sub showDaegiDisplay()
        Dim Chart As String
        Dim Sname As String
        Dim arrSName(), arrSayu(), arrChart() As String
        '-------------------------------------
        Dim iRow As Integer
        Dim mySuname(), mySayu() As String
        Dim JdTable As DataTable

        ' Resets the 20 name and reason labels of zone A to the default dark colour and hides
        ' their highlight panels before new data is drawn.
        For i As Integer = 0 To 19
            lblDname("A")(i).ForeColor = Color.FromArgb(&H2D, &H2D, &H30)
            lblSayu("A")(i).ForeColor = Color.FromArgb(&H2D, &H2D, &H30)
            pnljiningback("A")(i).Visible = False
        Next

        '사유 사용유무
        If DIR.Sayu = "1" Then
            For i As Integer = 0 To 19
                pnl("A")(i).Visible = True
                lblSayu("A")(i).Text = ""
            Next
        Else
			For i As Integer = 0 To 19
				pnl("A")(i).Visible = False
			Next
		End If

		Dim WZDate As String = Format(Date.Now, "yyyyMMdd")

		'조건문 시작
		Dim bindList As String() = Nothing
		Dim SqlCode As String()
		Dim DoctorChk As Boolean
		' Returns one status code per doctor row. bindList starts as Nothing here and is then
		' handed to DoctorQuery for today's date.
		SqlCode = DataQuery.DoctorSQstr(WSREC.Kiosk, DIR.computer, bindList, DoctorChk)

		Dim Rech As DataTable = DataQuery.DoctorQuery(WZDate, bindList)



		Dim RecCount As Integer = Rech.Rows.Count

		' Preserve keeps the paging state from the previous refresh; only index 0 is used below.
		ReDim Preserve moredaegi(3)
		ReDim Preserve nowRotaion(3)
		ReDim Preserve daegirotations(3)

		Dim MVPbox As Integer
		Dim MVPbox1 As Integer
    	Dim XRec As Integer
        Dim minRow As Integer
        Dim rows As Integer

        ' With no doctors the labels keep their reset state and Timer2 is not restarted from here.
        If Rech.Rows.Count = 0 Then Exit Sub

        '총 박스 개수
        MVPbox = Rech.Rows.Count \ 1
        '나머지 개수
        MVPbox1 = Rech.Rows.Count Mod 1

		ReDim Preserve arrChart(Rech.Rows.Count)
		ReDim Preserve arrSName(Rech.Rows.Count)
		' iRow is a fresh local starting at 0 and ends equal to the number of doctor rows. arrSayu
		' entries are filled only when DoctorChk is True.
		ReDim Preserve arrSayu(Rech.Rows.Count - 1)

		For Each R1 As DataRow In Rech.Rows
			Chart = R1("doctor_code")
			Sname = R1("doctor_myung")
			arrChart(iRow) = Chart
			arrSName(iRow) = Sname
			If DoctorChk Then
				If WSREC.Kiosk Then
					arrSayu(iRow) = SqlCode(iRow)
				Else
					' Off the kiosk, an open code "A" becomes "B" when IsJinryoClosed finds a
					' closure in effect now. A "B" becomes "A" when BaseListR.실손보험청구.CIcorpName is
					' non-empty and no closure is in effect; any other code passes through
					' unchanged.
					If SqlCode(iRow) = "A" Then
						If IsJinryoClosed(arrChart(iRow)) Then
							arrSayu(iRow) = "B"
						Else
							arrSayu(iRow) = SqlCode(iRow)
						End If
					ElseIf SqlCode(iRow) = "B" Then
						If BaseListR.실손보험청구.CIcorpName <> "" Then
							If IsJinryoClosed(arrChart(iRow)) Then
								arrSayu(iRow) = SqlCode(iRow)
							Else
								arrSayu(iRow) = "A"
							End If
						Else
							arrSayu(iRow) = SqlCode(iRow)
						End If
					Else
						arrSayu(iRow) = SqlCode(iRow)
					End If
				End If
			End If
			iRow += 1
		Next

		If MVPbox = 0 Then
			For bxs As Integer = 0 To MVPbox1 - 1 Step 1
				If DIR.ophHospital = "1" Then
					JdTable = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, TimeCheckTicks, EnumInfo.안과, DIR.boryu, arrSName, arrChart, bxs, arrSayu)
				Else
					JdTable = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, TimeCheckTicks, EnumInfo.일반, DIR.boryu, arrSName, arrChart, bxs, arrSayu)
				End If
				DpZone(bxs, JdTable, mySuname, mySayu, iRow, rows, arrSName, arrChart, arrSayu)
			Next

			If DIR.dfontsizechg = "0" Then
				SizeChange()
			Else
				SizeChangeCustom()
			End If

			' The page counter counts up to nowRotaion(0) and then wraps. With nowRotaion 2 it
			' goes 0, 1, 2, 0, showing three pages of 20.
			If (moredaegi(0)) Then
				For i As Integer = 0 To 0
					If nowRotaion(i) > daegirotations(i) Then
						daegirotations(i) += 1
					Else
						daegirotations(i) = 0
					End If
				Next
			Else
				For i As Integer = 0 To 0
					daegirotations(i) = 0
				Next
				TimeCheckTicks = 0
			End If

			Timer2.Start()
			Exit Sub
		ElseIf MVPbox >= 1 Then
			' TimeCheckTicks reaching MVPbox means every doctor has been shown. With 3 doctors,
			' ticks 0, 1 and 2 show doctors 0 to 2, and at 3 the index is reset to 0. Because
			' MVPbox1 is 0, execution then falls through to show doctor 0 again.
			If TimeCheckTicks = MVPbox Then
				For i As Integer = 0 To 0
					moredaegi(i) = False
				Next

				For bxs As Integer = 0 To MVPbox1 - 1 Step 1
					If DIR.ophHospital = "1" Then
						JdTable = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, TimeCheckTicks, EnumInfo.안과, DIR.boryu, arrSName, arrChart, bxs, arrSayu)
					Else
						JdTable = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, TimeCheckTicks, EnumInfo.일반, DIR.boryu, arrSName, arrChart, bxs, arrSayu)
					End If
					DpZone(bxs, JdTable, mySuname, mySayu, iRow, rows, arrSName, arrChart, arrSayu)
				Next

				If DIR.dfontsizechg = "0" Then
					SizeChange()
				Else
					SizeChangeCustom()
				End If

				If (moredaegi(0)) Then
					For i As Integer = 0 To 0
						If nowRotaion(i) > daegirotations(i) Then
							daegirotations(i) += 1
						Else
							daegirotations(i) = 0
							XRec += 1
						End If
					Next

					' XRec is 1 only when the page counter has just wrapped, so the doctor index
					' restarts at 0 on the same pass.
					If XRec = 1 Then
						TimeCheckTicks = 0
					End If

					Timer2.Start()
					Exit Sub
				Else
					For i As Integer = 0 To 0
						daegirotations(i) = 0
					Next

					TimeCheckTicks = 0
					If MVPbox1 <> 0 Then Exit Sub
				End If
			End If

			' Shows the doctor at the current TimeCheckTicks in zone 0.
			For i As Integer = 0 To 0
				If DIR.ophHospital = "1" Then
					JdTable = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, TimeCheckTicks, EnumInfo.안과, DIR.boryu, arrSName, arrChart, i, arrSayu)
				Else
					JdTable = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, TimeCheckTicks, EnumInfo.일반, DIR.boryu, arrSName, arrChart, i, arrSayu)
				End If
				DpZone(i, JdTable, mySuname, mySayu, iRow, rows, arrSName, arrChart, arrSayu)
			Next

			If DIR.dfontsizechg = "0" Then
				SizeChange()
			Else
				SizeChangeCustom()
			End If

			' If the queue fits on one page, the doctor index advances at once. Otherwise it
			' advances only when the page counter wraps, which sets minRow to 1.
			If (moredaegi(0)) Then
				For i As Integer = 0 To 0
					If nowRotaion(i) > daegirotations(i) Then
						daegirotations(i) += 1
					Else
						daegirotations(i) = 0
						minRow += 1
					End If
				Next
			Else
				For i As Integer = 0 To 0
					daegirotations(i) = 0
				Next
				TimeCheckTicks += 1
			End If
			If minRow = 1 Then
				TimeCheckTicks += 1
			End If

			Timer2.Start()
			Exit Sub
    	End If
	End Sub
   
    ''' <summary>
    ''' JD에 환자가 있는지 여부를 감시한다.
    ''' </summary>
    Private Sub JDpopupchk()
        Dim mySql As String
		Dim ymd As String
		Dim Jch As String = ""
		Dim sName As String = ""
		Dim myChart As String = ""
		Dim myTime As String = ""
        Dim bResult As Boolean


        ' isOpenForm keeps a second call from opening another popup while one is being prepared;
        ' it is cleared at the end of the method.
        If isOpenForm Then Exit Sub
        ymd = Format(Date.Now, "yyyyMMdd")


        '대기환자 없을경우
        mySql = " SELECT 1 FROM jd WHERE jd_ymd = @Ymd
             AND (jd_check = '0' or jd_check = '2') AND jd_etc5 = '1' ORDER BY jd_time "
        bResult = DpQueryFirst(Of Boolean)(mycon, mySql, New With {.Ymd = ymd}, "cs2002")
        ' Rows already marked '1' but now back in state '0' or '2' have the mark cleared, so they
        ' can pop up again when called later.
        If bResult Then
            mySql = " UPDATE jd SET jd_etc5 = NULL
               WHERE jd_etc5 = '1'
               AND (jd_check = '2' or jd_check = '0') 
               AND jd_ymd = @Ymd "
            DpExecute(mycon, mySql, New With {.Ymd = ymd}, "cs2002")
        End If

        'jd에 대기환자가 있는지 확인
        mySql = " SELECT jd_jinchal, jd_chart, jd_suname, jd_time, jd_check, jd_boryu, jd_etc5
               FROM jd WHERE jd_ymd = @Ymd 
               AND jd_check = '3'
               AND (jd_etc5 IS NULL OR jd_etc5 = '' OR jd_etc5 = 'A')
               ORDER BY jd_time "
        Dim query1 = DpQuery(Of Cs2002.Jd)(mycon, mySql, New With {.Ymd = ymd}, "cs2002")
        ' Only the values of the last row, ordered by jd_time, survive the loop, so only the most
        ' recent call is shown and marked.
        For Each item In query1
            myChart = item.Chart
            myTime = item.Time
            sName = item.Suname
            Jch = item.Jinchal
            Dim jBoryu = item.Etc5
        Next
        If query1.Count > 0 Then
            If isOpenForm Then Exit Sub
            isOpenForm = True
            Dim fPopup As PopupJinryo
            fPopup = New PopupJinryo()
            fPopup.BringToFront()
            fPopup.TopMost = True
			fPopup.di.popLocation = DIR.popLocation
			fPopup.di.dgSound = DIR.dgsound
            fPopup.di.computer = DIR.computer
            fPopup.myCon = mycon

            '진료과 구하기
            mySql = " SELECT doctor_code, doctor_myung, doctor_jungji FROM doctor
                   WHERE (( doctor_jungji = '' AND doctor_ymd <= @Ymd )
                   OR ( doctor_jungji <> '' AND doctor_ymd <= @Ymd 
                   AND doctor_jungji >= @Ymd )) 
                   AND doctor_etc3 <> '1'
                   AND doctor_code = @Jinchal 
                   ORDER BY doctor_code ASC, doctor_ymd DESC "
            ' Looks up the doctor for the patient's jd_jinchal among doctors active today and not
            ' flagged by doctor_etc3 '1'.
            Dim q2 = DpQuery(Of Cs2002.Doctor)(mycon, mySql, New With {.Ymd = ymd, .Jinchal = Jch}, "cs2002")
            For Each item In q2
                fPopup.di.Jinryo = item.Myung
                If DIR.nameprotect = 0 Then
					fPopup.di.Name = sName
					fPopup.di.realName = sName
				ElseIf DIR.nameprotect = 1 Then
                    ' Masks the second character, so a three-character name "ABC" is shown as
                    ' "A☆C" while realName keeps the full name.
                    fPopup.di.Name = Microsoft.VisualBasic.Left(sName, 1) & "☆" & Microsoft.VisualBasic.Mid(sName, 3)
					fPopup.di.realName = sName
                End If
            Next
			' The popup is shown when DIR.dgCallUp is "1" or when the newest row's Etc5 is "A".
			' Either way the display is refreshed and the patient is marked.
			If Trim(DIR.dgCallUp & "") = "1" Or query1.Last().Etc5 = "A" Then fPopup.Show()

			Call showDaegiDisplay()

            'jd_etc5에 체크. 한번 띄우면 다시 띄우지 않기 위해
            mySql = " UPDATE jd SET jd_etc5 = '1' 
               WHERE jd_chart = @Chart
               AND jd_time = @jdTime "
            DpExecute(mycon, mySql, New With {.Chart = myChart, .jdTime = myTime}, "cs2002")

        End If
        '--------------------------------------------------------------
        isOpenForm = False

    End Sub


    ''' <summary>
    ''' 진료과 휴진 체크(전체)
    ''' </summary>
    ''' <returns></returns>
    Private Function IsJinryoClosed(jinCode As String) As Boolean

        Dim ymd As String = Date.Now.ToString("yyyyMMdd")
        Dim nowTime As String = Date.Now.ToString("HHmm")
        Dim SqlCode As String

        ' Backslashes and single quotes in jinCode are escaped before it is embedded in the SQL
        ' text.
        SqlCode = String.Format(" SELECT * from jinryoclose WHERE jc_code = '{0}' and jc_ymd = '{1}' ", Replace(Replace(jinCode, "\", "\\"), "'", "''"), ymd)
		Dim jcRec = My_SELECT(mycon, SqlCode, WSREC.DBDir)
		If jcRec.Rows.Count Then
            If jcRec.Rows(0)("jc_timegubun") = "당일" Then
                Return True
            ElseIf jcRec.Rows(0)("jc_timegubun") = "오전" Then
                ' Times are compared as HHmm numbers, so at 1130 with a morning end of 1200 the
                ' code counts as closed.
                If Val(nowTime) <= Val(jcRec.Rows(0)("jc_amtimesend")) Then Return True
            ElseIf jcRec.Rows(0)("jc_timegubun") = "오후" Then
                If Val(nowTime) >= Val(jcRec.Rows(0)("jc_pmtimestart")) Then Return True
            End If
        End If
        Return False
    End Function


#Region "필수기능"
	''' <summary>
	''' Sets the paging limits for zone ss from the queue size, copies names and reasons into the
	''' arrays, and fills the 20 labels for the current page.
	''' </summary>
	Private Sub DpZone(ByVal ss As Integer, ByVal dT1 As DataTable, suname() As String, ByVal Sayu() As String, ByVal row As Integer, ByVal rows As Integer, ByVal jCount() As String, ByVal cCount() As String, jjs() As String)
		' 1 to 20 rows give one page, 21 to 40 give nowRotaion 1, and 41 to 60 give 2. Anything
		' above 60 stays at 3.
		If dT1.Rows.Count > 20 And dT1.Rows.Count <= 40 Then
			moredaegi(ss) = True : nowRotaion(ss) = 1
		ElseIf dT1.Rows.Count > 40 And dT1.Rows.Count <= 60 Then
			moredaegi(ss) = True : nowRotaion(ss) = 2
		ElseIf dT1.Rows.Count > 60 Then
			moredaegi(ss) = True : nowRotaion(ss) = 3
		ElseIf dT1.Rows.Count <= 20 Then
			moredaegi(ss) = False : nowRotaion(ss) = 0
		End If

		If dT1.Rows.Count <> 0 Then
			' Grows the arrays in steps of 20 so the 20 label slots of each page always have an
			' element.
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
            For Each R1 As DataRow In dT1.Rows
                If DIR.nameprotect = 0 Then
                    suname(row) = R1("suName")
                ElseIf DIR.nameprotect = 1 Then
					suname(row) = Microsoft.VisualBasic.Left(R1("suName"), 1) & "☆" & Microsoft.VisualBasic.Mid(R1("suName"), 3)
                End If
                Sayu(row) = R1("jd_sayu")
                row += 1
            Next

            If dT1.Rows.Count > 20 Then
                ' The page offset is daegirotations times 20, so page 1 draws queue rows 21 to 40
                ' through pyosi.
                rows = daegirotations(ss) * 19 + daegirotations(ss)
            Else
                rows = 0
            End If

			Select Case ss
				Case 0
					pyosi("A", 0, rows + 1, dT1, suname, Sayu)
					For i As Integer = 1 To 19
						rows += 1 : pyosi("A", i, rows + 1, dT1, suname, Sayu)
					Next
			End Select
            ' Clears the name entries up to the last index drawn before the offset is reset.
            For i As Integer = 0 To rows
                suname(i) = Nothing
            Next
            rows = 0
        Else
			Select Case ss
				Case 0
					' An empty queue blanks zone A through NullA.
					NullA()
			End Select
		End If
    End Sub


#End Region


	Private Function BindDoctorSlot(ByVal jCount() As String,
				   ByVal cCount() As String,
				   ByVal countNum As Integer,
				   Optional ByVal jjs() As String = Nothing) As Object
		Dim nowTime As String = Format(Date.Now, "yyyyMMdd")
		Dim dt As DataTable
		' The last character of the doctor's status code selects the title style. "A" shows the
		' doctor code, while "B" and "C" show fixed texts on black.
		Select Case Microsoft.VisualBasic.Strings.Right(jjs(TimeCheckTicks * CInt(1) + countNum), 1)
			Case "A"
				GetJinLabels("TN")(countNum).Text = cCount(TimeCheckTicks * CInt(1) + countNum)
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
		GetJinLabels("T")(countNum).Text = jCount(TimeCheckTicks * CInt(1) + countNum)
		If DIR.ophHospital = "1" Then
			dt = JDQuery.JDQuery(EnumInfo.안과, TimeCheckTicks, DIR.boryu, CInt(1), jCount, cCount, countNum, jjs)
		Else
			dt = JDQuery.JDQuery(EnumInfo.일반, TimeCheckTicks, DIR.boryu, CInt(1), jCount, cCount, countNum, jjs)
		End If

		Return dt
	End Function


	''' <summary>
	''' Each key returns a one-element array holding the single title label. Any other key returns
	''' Nothing.
	''' </summary>
	Private Function GetJinLabels(Gubun As String) As DevComponents.DotNetBar.LabelX()

		Select Case Gubun
			Case "TN"
				Return (New DevComponents.DotNetBar.LabelX() {lblJinTitleNum1})
			Case "T"
				Return (New DevComponents.DotNetBar.LabelX() {lblJinTitle1})
		End Select

		Return Nothing
	End Function

	''' <summary>
	''' Implements IConfigurableForm.myCon by storing the value in the public myConValue field.
	''' </summary>
	Public Property myCon As Object Implements IConfigurableForm.myCon
		Get
			Return myConValue
		End Get
		Set(ByVal value As Object)
			myConValue = value
		End Set
	End Property

	''' <summary>
	''' Backed by _escExit.
	''' </summary>
	Public Property escExit As Boolean
		Get
			Return _escExit
		End Get
		Set(value As Boolean)
			_escExit = value
		End Set
	End Property

End Class
