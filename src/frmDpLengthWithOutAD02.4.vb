' Drives a waiting-room display form that shows one doctor at a time and that doctor's waiting
' patients in a 40-slot grid (group "A"). showDaegiDisplay loads today's doctor list, works out
' each doctor's status code, and picks the current doctor from _pageIndex. DpZone fills the grid
' and splits lists of more than 40 patients into screens, which moredaegi, nowRotaion and
' daegirotations track between calls. JDpopupchk finds patients marked as called (jd_check '3'),
' opens a PopupJinryo call popup, refreshes the display and flags the row so it is not picked up
' again. IsClinicOpen checks today's jinryoclose entry against the current time, and RefreshSlot
' and GetTitleLabels style the single doctor title slot.
Imports cspControls.Controls.Commons
Imports cspModCommon
Imports cspModels.Cs2002
Imports DevComponents.DotNetBar
Imports MySql.Data.MySqlClient

Partial Public Class frmDpLengthWithOutAD02
    Inherits Form
    Implements IConfigurableForm

    ''' <summary>
    ''' Builds each doctor's waiting table (UpdateQueueLabels, JDQuery) from the doctor codes, names
    ''' and status arrays passed to it.
    ''' </summary>
    Private Property QueueQuery As New JdQuery
    ''' <summary>
    ''' Supplies the doctor lists (DoctorSQstr) and today's doctor rows (DoctorQuery) that
    ''' showDaegiDisplay pages through.
    ''' </summary>
    Private Property DisplayQueue As New DataQuery

    ''' <summary>
    ''' Rebuilds the screen for the doctor at _pageIndex, then moves to the next screen or doctor by
    ''' adjusting _pageIndex and daegirotations, and restarts Timer2. It clears colours and panels
    ''' on every call, so no leftovers from the previous doctor stay visible.
    ''' </summary>
    Private Sub showDaegiDisplay()
        For i = 0 To 39
            lblDname("A")(i).ForeColor = Color.FromArgb(45, 45, 48)
            lblSayu("A")(i).ForeColor = Color.FromArgb(45, 45, 48)
            pnljiningback("A")(i).Visible = False
        Next

        ' When DIR.Sayu is "1", the 40 reason panels are shown with empty text, and DpZone refills
        ' them.
        If DIR.Sayu = "1" Then
            For ss = 0 To 39
                pnl("A")(ss).Visible = True
                lblSayu("A")(ss).Text = ""
            Next
        Else
            For ss = 0 To 39
                pnl("A")(ss).Visible = False
            Next
        End If

        Dim row As Integer
        Dim lblDaegi As Integer
        Dim jCount() As String
        Dim cCount() As String
        Dim suName() As String
        Dim Sayu() As String
        Dim jdStatus() As String
        Dim jdTable As DataTable
        Dim yymmdd = Format(Date.Now, "yyyyMMdd")
        Dim jdFixedYn As Boolean
        Dim doctorsIN() As String = Nothing
        ' doctorsIN and jdFixedYn are passed into DoctorSQstr together with the kiosk and computer
        ' settings, and doctorsIN then filters today's DoctorQuery rows.
        Dim doctorsALLOW() As String = DisplayQueue.DoctorSQstr(WSREC.Kiosk, DIR.Computer, doctorsIN, jdFixedYn)
        Dim jdQuerynChk = DisplayQueue.DoctorQuery(yymmdd, doctorsIN)
        Dim dRows As Integer = jdQuerynChk.Rows.Count
        ' Indexes 0 to 3 of the rotation arrays exist before the early exit on an empty list, so
        ' index 0 can be read and written later in this call and in DpZone.
        ReDim Preserve moredaegi(3)
        ReDim Preserve nowRotaion(3)
        ReDim Preserve daegirotations(3)
        If jdQuerynChk.Rows.Count = 0 Then Exit Sub
        ' Dividing by 1 makes quot the doctor count and remain always 0. For example, 3 doctors
        ' give quot 3 and remain 0, and valid page indexes are 0 to 2.
        Dim quot As Integer = jdQuerynChk.Rows.Count \ 1
        Dim remain As Integer = jdQuerynChk.Rows.Count Mod 1
        ReDim Preserve cCount(jdQuerynChk.Rows.Count)
        ReDim Preserve jCount(jdQuerynChk.Rows.Count)
        ReDim Preserve jdStatus(jdQuerynChk.Rows.Count - 1)
        Dim _dChange As Integer = 0
        Dim _tChange As Integer
        For Each dr As DataRow In jdQuerynChk.Rows
            Dim doctorCode = CStr(dr("doctor_code"))
            Dim DoctorMyung = CStr(dr("doctor_myung"))
            jCount(row) = doctorCode
            cCount(row) = DoctorMyung
            ' Statuses are filled only when jdFixedYn is set. A kiosk copies them as given.
            ' Otherwise IsClinicOpen can override "A" and "B", and RefreshSlot then styles the
            ' title from the last character of the status.
            If jdFixedYn Then
                If WSREC.Kiosk Then
                    jdStatus(row) = doctorsALLOW(row)
                Else
                    ' IsClinicOpen returns True when today's jinryoclose entry applies at this
                    ' time, so a doctor marked "A" shows as "B" during that period.
                    If doctorsALLOW(row) = "A" Then
                        If IsClinicOpen(jCount(row)) Then
                            jdStatus(row) = "B"
                        Else
                            jdStatus(row) = doctorsALLOW(row)
                        End If
                    ElseIf doctorsALLOW(row) = "B" Then
                        ' A "B" doctor is turned back to "A" only when CIcorpName is set and no
                        ' closure entry applies now.
                        If BaseListR.실손보험청구.CIcorpName <> "" Then
                            If Not IsClinicOpen(jCount(row)) Then
                                jdStatus(row) = "A"
                            Else
                                jdStatus(row) = doctorsALLOW(row)
                            End If
                        Else
                            jdStatus(row) = doctorsALLOW(row)
                        End If
                    Else
                        jdStatus(row) = doctorsALLOW(row)
                    End If
                End If
            End If

            row += 1
        Next

        If quot = 0 Then
            For i = 0 To remain - 1
                If DIR.ophHospital = "1" Then
                    jdTable = QueueQuery.UpdateQueueLabels(GetTitleLabels("TN"), GetTitleLabels("T"), 1, _pageIndex, EnumInfo.안과, DIR.Boryu, cCount, jCount, i, jdStatus)
                Else
                    jdTable = QueueQuery.UpdateQueueLabels(GetTitleLabels("TN"), GetTitleLabels("T"), 1, _pageIndex, EnumInfo.일반, DIR.Boryu, cCount, jCount, i, jdStatus)
                End If

                DpZone(i, jdTable, suName, Sayu, row, lblDaegi, cCount, jCount, jdStatus)
            Next
            If DIR.dfontsizechg = "0" Then
                sizeChange()
            Else
                sizeChangeCustom()
            End If
            If moredaegi(0) = True Then
                For i = 0 To 0
                    If nowRotaion(i) > daegirotations(i) Then
                        daegirotations(i) += 1
                    Else
                        daegirotations(i) = 0
                    End If
                Next
            Else
                For i = 0 To 0
                    daegirotations(i) = 0
                Next
                _pageIndex = 0
            End If

            Timer2.Start()
        ElseIf quot >= 1 Then
            ' _pageIndex equal to quot means the last doctor has been passed. Example with 3
            ' doctors: at _pageIndex 3 the remain loop runs zero times and moredaegi(0) becomes
            ' False, so _pageIndex resets to 0 and control jumps to aNext to show doctor 0.
            If _pageIndex = quot Then
                For i = 0 To 0
                    moredaegi(i) = False
                Next
                For i = 0 To remain - 1
                    If DIR.ophHospital = "1" Then
                        jdTable = QueueQuery.UpdateQueueLabels(GetTitleLabels("TN"), GetTitleLabels("T"), 1, _pageIndex, EnumInfo.안과, DIR.Boryu, cCount, jCount, i, jdStatus)
                    Else
                        jdTable = QueueQuery.UpdateQueueLabels(GetTitleLabels("TN"), GetTitleLabels("T"), 1, _pageIndex, EnumInfo.일반, DIR.Boryu, cCount, jCount, i, jdStatus)
                    End If

                    DpZone(i, jdTable, suName, Sayu, row, lblDaegi, cCount, jCount, jdStatus)
                Next

                If DIR.dfontsizechg = "0" Then
                    sizeChange()
                Else
                    sizeChangeCustom()
                End If

                If moredaegi(0) = True Then
                    For i = 0 To 0
                        If nowRotaion(i) > daegirotations(i) Then
                            daegirotations(i) += 1
                        Else
                            daegirotations(i) = 0
                            _dChange += 1
                        End If
                    Next
                Else
                    For i = 0 To 0
                        daegirotations(i) = 0
                    Next
                    _pageIndex = 0

                    If remain = 0 Then
                        GoTo aNext
                    Else
                        Exit Sub
                    End If
                End If

                ' _dChange becomes 1 only when a multi-screen rotation has just wrapped to 0, and
                ' in that case the page restarts from the first doctor.
                If _dChange = 1 Then _pageIndex = 0
                Timer2.Start()
                Exit Sub
            End If
aNext:
            ' Shows the doctor at _pageIndex in slot 0. Example with 95 waiting patients
            ' (nowRotaion 2): calls show rows 1-40, 41-80, then 81-120, with daegirotations going
            ' 0, 1, 2 and back to 0. At that wrap _tChange moves to the next doctor.
            For i = 0 To 0
                If DIR.ophHospital = "1" Then
                    jdTable = QueueQuery.UpdateQueueLabels(GetTitleLabels("TN"), GetTitleLabels("T"), 1, _pageIndex, EnumInfo.안과, DIR.Boryu, cCount, jCount, i, jdStatus)
                Else
                    jdTable = QueueQuery.UpdateQueueLabels(GetTitleLabels("TN"), GetTitleLabels("T"), 1, _pageIndex, EnumInfo.일반, DIR.Boryu, cCount, jCount, i, jdStatus)
                End If

                DpZone(i, jdTable, suName, Sayu, row, lblDaegi, cCount, jCount, jdStatus)
            Next
            If DIR.dfontsizechg = "0" Then
                sizeChange()
            Else
                sizeChangeCustom()
            End If
            If moredaegi(0) = True Then
                For i = 0 To 0
                    If nowRotaion(i) > daegirotations(i) Then
                        daegirotations(i) += 1
                    Else
                        daegirotations(i) = 0
                        _tChange += 1
                    End If
                Next
            Else
                For i = 0 To 0
                    daegirotations(i) = 0
                Next
                ' With 40 or fewer patients the doctor fits on one screen, so the next call goes
                ' straight to the next doctor.
                _pageIndex += 1
            End If
            If _tChange = 1 Then _pageIndex += 1
            Timer2.Start()
        End If
    End Sub

    ''' <summary>
    ''' Looks for today's called patients and shows a popup for the latest one. isOpenForm stops a
    ''' second run while one is already in progress and is cleared at the end.
    ''' </summary>
    Private Sub JDpopupchk()
        If isOpenForm = True Then
            Exit Sub
        End If

        Dim jinCode As String = ""
        Dim yymmdd As String = Format(Date.Now, "yyyyMMdd")
        Dim ChkDeleteJIC As String
        Dim chkChart As String = ""
        Dim chkName As String = ""
        Dim chkTime As String = ""
        Dim chckPlace As String = ""

        ' Rows whose status went back to 0 or 2 lose their "1" processed marker. This lets them
        ' raise a popup again the next time they are called.
        ChkDeleteJIC = " SELECT 1 FROM jd WHERE jd_ymd = @Ymd
             AND (jd_check = '0' or jd_check = '2') AND jd_etc5 = '1' ORDER BY jd_time "
        If DpQueryFirst(Of Boolean)(mycon, ChkDeleteJIC, New With {.Ymd = yymmdd}, "cs2002") Then
            ChkDeleteJIC = " UPDATE jd SET jd_etc5 = NULL
               WHERE jd_etc5 = '1'
               AND (jd_check = '2' or jd_check = '0') 
               AND jd_ymd = @Ymd "
            DpExecute(mycon, ChkDeleteJIC, New With {.Ymd = yymmdd}, "cs2002")
        End If

        ' Called rows (jd_check '3') whose jd_etc5 is empty or 'A' have not been announced yet.
        ' Ordering by jd_time means the loop below ends on the latest one.
        ChkDeleteJIC = " SELECT jd_jinchal, jd_chart, jd_suname, jd_time, jd_check, jd_boryu, jd_etc5
               FROM jd WHERE jd_ymd = @Ymd 
               AND jd_check = '3'
               AND (jd_etc5 IS NULL OR jd_etc5 = '' OR jd_etc5 = 'A')
               ORDER BY jd_time "
        Dim jdTups As IEnumerable(Of Jd) = DpQuery(Of Jd)(mycon, ChkDeleteJIC, New With {.Ymd = yymmdd}, "cs2002")

        ' Only the last row's values survive the loop, so one popup is shown per run even when
        ' several rows match.
        For Each tup In jdTups
            chkChart = tup.Chart
            chkTime = tup.Time
            chkName = tup.Suname
            jinCode = tup.Jinchal
            chckPlace = tup.Etc5
        Next

        If jdTups.Count > 0 Then
            If isOpenForm Then Exit Sub
            isOpenForm = True
            Dim NewChoiceCall As New PopupJinryo
            NewChoiceCall.BringToFront()
            NewChoiceCall.TopMost = True
            NewChoiceCall.di.popLocation = DIR.popLocation
            NewChoiceCall.di.dgSound = DIR.dgsound
            NewChoiceCall.di.Computer = DIR.Computer
            NewChoiceCall.myCon = mycon
            ' A doctor counts as active when doctor_ymd is on or before today and doctor_jungji is
            ' empty or today or later. Rows with doctor_etc3 '1' are excluded.
            Dim doctorSql As String = " SELECT doctor_code, doctor_myung, doctor_jungji FROM doctor
                   WHERE (( doctor_jungji = '' AND doctor_ymd <= @Ymd )
                   OR ( doctor_jungji <> '' AND doctor_ymd <= @Ymd 
                   AND doctor_jungji >= @Ymd )) 
                   AND doctor_etc3 <> '1'
                   AND doctor_code = @Jinchal 
                   ORDER BY doctor_code ASC, doctor_ymd DESC "
            Dim doctroTup As IEnumerable(Of Doctor) = DpQuery(Of Doctor)(mycon, doctorSql, New With {.Ymd = yymmdd, .Jinchal = jinCode}, "cs2002")
            For Each row In doctroTup
                NewChoiceCall.di.Jinryo = row.Myung
                ' With nameprotect 1 the second character is replaced, so a three-character name
                ' "ABC" is shown as "A☆C". realName always keeps the full name.
                If DIR.nameprotect = 0 Then
                    NewChoiceCall.di.Name = chkName
                    NewChoiceCall.di.realName = chkName
                ElseIf DIR.nameprotect = 1 Then
                    NewChoiceCall.di.Name = Microsoft.VisualBasic.Left(chkName, 1) & "☆" & Microsoft.VisualBasic.Mid(chkName, 3)
                    NewChoiceCall.di.realName = chkName
                End If
            Next
            ' The popup is shown only when DIR.dgCallUp is "1" or the row's jd_etc5 is "A". The
            ' display is refreshed either way.
            If Trim(DIR.dgCallUp & "") = "1" Or chckPlace = "A" Then NewChoiceCall.Show()

            showDaegiDisplay()


            ' Setting jd_etc5 to '1' for this chart and time keeps the row out of the SELECT above
            ' on later runs.
            ChkDeleteJIC = " UPDATE jd SET jd_etc5 = '1' 
               WHERE jd_chart = @Chart
               AND jd_time = @jdTime "
            DpExecute(mycon, ChkDeleteJIC, New With {.Chart = chkChart, .jdTime = chkTime}, "cs2002")
        End If
        isOpenForm = False
    End Sub

    ''' <summary>
    ''' Returns True when today's jinryoclose row for the code applies now. The "당일" value applies
    ''' all day, "오전" applies until jc_amtimesend, and "오후" applies from jc_pmtimestart. Only the
    ''' first row is checked.
    ''' </summary>
    Private Function IsClinicOpen(ByVal jinCode As String) As Boolean
        Dim yymmdd = Date.Now.ToString("yyyyMMdd")
        Dim Hmm = Date.Now.ToString("HHmm")
        ' The code is escaped with MySqlHelper.EscapeString, and a Nothing code becomes an empty
        ' string.
        Dim SQL As String = String.Format(" SELECT * from jinryoclose WHERE jc_code = '{0}' and jc_ymd = '{1}' ", MySqlHelper.EscapeString(If(jinCode, "")), yymmdd)
        Dim Ds3 = My_SELECT(mycon, SQL, WSREC.DBDir)

        If Ds3.Rows.Count Then
            If Ds3.Rows(0)!jc_timegubun = "당일" Then
                Return True
            ElseIf Ds3.Rows(0)!jc_timegubun = "오전" Then
                ' Times compare as HHmm numbers. At 11:30 with jc_amtimesend "1200", 1130 <= 1200
                ' gives True.
                If Val(Hmm) <= Val(Ds3.Rows(0)!jc_amtimesend) Then
                    Return True
                End If
            ElseIf Ds3.Rows(0)!jc_timegubun = "오후" Then
                If Val(Hmm) >= Val(Ds3.Rows(0)!jc_pmtimestart) Then
                    Return True
                End If
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' Fills grid slot ss from the doctor's waiting table and records in moredaegi and nowRotaion
    ''' how many extra 40-row screens the list needs. The row and rows arguments are overwritten and
    ''' used as scratch counters.
    ''' </summary>
    Private Sub DpZone(ByVal ss As Integer, ByVal dT1 As DataTable, ByVal suname() As String, ByVal Sayu() As String, ByVal row As Integer, ByVal rows As Integer, ByVal jCount() As String, ByVal cCount() As String, ByVal jjs() As String)
        ' Example: 95 rows fall in the 81-120 band, so nowRotaion is 2, which means three screens
        ' in total.
        If dT1.Rows.Count > 40 And dT1.Rows.Count <= 80 Then
            moredaegi(ss) = True
            nowRotaion(ss) = 1
        ElseIf dT1.Rows.Count > 80 And dT1.Rows.Count <= 120 Then
            moredaegi(ss) = True
            nowRotaion(ss) = 2
        ElseIf dT1.Rows.Count > 120 Then
            moredaegi(ss) = True
            nowRotaion(ss) = 3
        ElseIf dT1.Rows.Count <= 40 Then
            moredaegi(ss) = False
            nowRotaion(ss) = 0
        End If

        ' The name and reason arrays grow to at least the next 40-slot boundary, so indexes up to
        ' the end of the last screen can be read. For example, 50 rows give upper bound 79.
        If Not dT1.Rows.Count = 0 Then
            If dT1.Rows.Count < 39 Then
                ReDim Preserve suname(39)
                ReDim Preserve Sayu(39)
            ElseIf dT1.Rows.Count < 79 Then
                ReDim Preserve suname(79)
                ReDim Preserve Sayu(79)
            ElseIf dT1.Rows.Count < 119 Then
                ReDim Preserve suname(119)
                ReDim Preserve Sayu(119)
            ElseIf dT1.Rows.Count < 159 Then
                ReDim Preserve suname(159)
                ReDim Preserve Sayu(159)
            Else
                ReDim Preserve suname(dT1.Rows.Count)
                ReDim Preserve Sayu(dT1.Rows.Count)
            End If

            ' The label shows the doctor's total waiting count, not the count on this screen.
            lbldaegi(ss)(0).Text = dT1.Rows.Count
            row = 0

            For Each dR As DataRow In dT1.Rows
                If DIR.nameprotect = 0 Then
                    suname(row) = dR("suName")
                ElseIf DIR.nameprotect = 1 Then
                    suname(row) = Microsoft.VisualBasic.Left(dR("suName"), 1) & "☆" & Microsoft.VisualBasic.Mid(dR("suName"), 3)
                End If

                Sayu(row) = dR("jd_sayu")
                row += 1
            Next

            ' The start offset is daegirotations × 40. Rotation 2 gives rows = 80, so the grid
            ' shows rows 81 to 120.
            If dT1.Rows.Count > 40 Then
                rows = (daegirotations(ss) * (40 - 1) + daegirotations(ss))
            Else
                rows = 0
            End If

            Select Case ss
                Case 0
                    pyosi("A", 0, rows + 1, dT1, suname, Sayu)
                    For i = 1 To 39
                        rows += 1
                        pyosi("A", i, rows + 1, dT1, suname, Sayu)
                    Next
            End Select


            ' The names used up to the final offset are cleared after display.
            For iu As Integer = 0 To rows
                suname(iu) = Nothing
            Next
            rows = 0
        Else
            ' With no waiting rows, nullA clears slot 0 and the rotation flags keep the values set
            ' above.
            Select Case ss
                Case 0
                    nullA()
            End Select
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Styles title slot countNum for the doctor at _pageIndex + countNum and returns that doctor's
    ''' JDQuery table. The last character of the status picks the styling: "A" or empty shows the
    ''' name, while "B" and "C" show fixed text on black.
    ''' </summary>
    Private Function RefreshSlot(jCount() As String, cCount() As String, countNum As Integer, Optional jjs() As String = Nothing)
        Dim yymmd = Format(Date.Now, "yyyyMMdd")
        Dim _dQuery As DataTable

        If Microsoft.VisualBasic.Right(jjs(_pageIndex * 1 + countNum), 1) <> "" Then
            Dim _sch = Microsoft.VisualBasic.Right(jjs(_pageIndex * 1 + countNum), 1)
            Select Case _sch
                Case "A"
                    GetTitleLabels("TN")(countNum).Text = cCount(_pageIndex * 1 + countNum)
                    GetTitleLabels("TN")(countNum).ForeColor = Color.White
                    GetTitleLabels("TN")(countNum).BackColor = Color.Transparent
                Case "B"
                    GetTitleLabels("TN")(countNum).Text = "휴진"
                    GetTitleLabels("TN")(countNum).BackColor = Color.Black
                    GetTitleLabels("TN")(countNum).ForeColor = Color.Yellow
                Case "C"
                    GetTitleLabels("TN")(countNum).Text = "수술중"
                    GetTitleLabels("TN")(countNum).BackColor = Color.Black
                    GetTitleLabels("TN")(countNum).ForeColor = Color.FromArgb(52, 255, 162)
            End Select
        Else
            GetTitleLabels("TN")(countNum).Text = cCount(_pageIndex * 1 + countNum)
            GetTitleLabels("TN")(countNum).ForeColor = Color.White
            GetTitleLabels("TN")(countNum).BackColor = Color.Transparent
        End If


        ' The "T" label receives the doctor code, and the query uses the same page index and slot
        ' as the title.
        GetTitleLabels("T")(countNum).Text = jCount(_pageIndex * 1 + countNum)
        If DIR.ophHospital = "1" Then
            _dQuery = QueueQuery.JDQuery(EnumInfo.안과, _pageIndex, DIR.Boryu, 1, jCount, cCount, countNum, jjs)
        Else
            _dQuery = QueueQuery.JDQuery(EnumInfo.일반, _pageIndex, DIR.Boryu, 1, jCount, cCount, countNum, jjs)
        End If
        Return _dQuery
    End Function

    ''' <summary>
    ''' Only one title slot exists. "TN" and "T" each return a one-element array, so index 0 is the
    ''' only valid index, and any other key returns Nothing.
    ''' </summary>
    Private Function GetTitleLabels(Gubun As String) As LabelX()
        Select Case Gubun
            Case "TN"
                Dim labels() As LabelX = {lblJinTitleNum1}
                Return labels
            Case "T"
                Dim labels() As LabelX = {lblJinTitle1}
                Return labels
            Case Else
                Return Nothing
        End Select
    End Function

End Class
