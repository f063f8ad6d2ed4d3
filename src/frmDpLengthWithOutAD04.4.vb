' Runs a two-column waiting-room board: each call to showDaegiDisplay loads the doctor list and
' today's waiting patients, works out each room's status code, and fills column A and column B
' with up to 20 waiting names each. Paging and rotation state lives in PageIndex, moredaegi,
' nowRotaion and daegirotations, so successive calls move either to the next screen of a long
' queue or to the next pair of rooms, and each drawing path restarts Timer2. JDpopupchk polls the
' jd table for patients whose jd_check is '3', shows a PopupJinryo call notice for the latest one,
' redraws the board and flags that row so it is not announced again. IsJinryoClosed turns today's
' jinryoclose entry into an open or closed decision used for status codes.
Imports pelnodexModCommon
Imports MySql.Data.MySqlClient

Partial Public Class frmDpLengthWithOutAD04
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm



    ''' <summary>
    ''' Exposes the form's mycon through IConfigurableForm; every query here, and the popup opened
    ''' by JDpopupchk, uses this connection, so it has to be set before the form loads.
    ''' </summary>
    Private Property IConfigurableForm_myCon As Object Implements IConfigurableForm.myCon
        Get
            Return Me.mycon
        End Get
        Set(value As Object)
            Me.mycon = value
        End Set
    End Property

    ''' <summary>
    ''' The board is drawn once before Timer3 starts, and frmInfoMain is taken from Owner, so the
    ''' form has to be shown with an owner set.
    ''' </summary>
    Private Sub frmDpLengthWithOutAD04_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim myScreen = Screen.AllScreens

        showDaegiDisplay()

        Timer3.Start()
        frmInfoMain = Me.Owner
        '' 안내멘트 세팅
        InfoMentSetting(myScreen)

    End Sub

    Private Sub showDaegiDisplay()

        Dim daegiCountnomore As Boolean
        Dim codearray As String()
        Dim cntArray As String()
        Dim i As Integer
        Dim j As Integer
        Dim rotationDoneCount As Integer
        Dim nextRotationDoneCount As Integer

        ' Greys the name and reason labels and hides the background panels on all 20 rows of both
        ' columns, so nothing from the previous screen stays lit when a column now has fewer
        ' entries.
        For k As Integer = 0 To 19
            lblDname("A")(k).ForeColor = Color.FromArgb(45, 45, 48)
            lblDname("B")(k).ForeColor = Color.FromArgb(45, 45, 48)
            lblSayu("A")(k).ForeColor = Color.FromArgb(45, 45, 48)
            lblSayu("B")(k).ForeColor = Color.FromArgb(45, 45, 48)
            pnljiningback("A")(k).Visible = False
            pnljiningback("B")(k).Visible = False
        Next

        ' When DIR.Sayu is "1" the reason panels are shown and their text is cleared, to be
        ' refilled row by row; otherwise they are hidden.
        If DIR.Sayu = "1" Then
            For k As Integer = 0 To 19
                pnl("A")(k).Visible = True '' 진료사유 or 진료형태 A면
                pnl("B")(k).Visible = True
                lblSayu("A")(k).Text = ""
                lblSayu("B")(k).Text = ""
            Next
        Else
            For k As Integer = 0 To 19
                pnl("A")(k).Visible = False '' 진료사유 or 진료형태 A면
                pnl("B")(k).Visible = False
            Next
        End If

        Dim ToDay As String = Format(DateTime.Now, "yyyyMMdd")
        '접수번호 정렬추가 2022.12.02
        Dim mysuno As String()
        ' Jinchal holds one status code per doctor, in the same order as the rows of DT1, and
        ' daegiCountnomore decides below whether those codes are copied into jinNum.
        Dim Jinchal = DoctorQuery.DoctorSQstr(modCommon.WSREC.Kiosk, DIR.computer, mysuno, daegiCountnomore)


        ''진찰실 없다면???
        ''대기자 있는지 확인
        Dim DT1 = DoctorQuery.DoctorQuery(ToDay, mysuno)
        Dim totalTakeCount As Integer = DT1.Rows.Count

        Dim suname As String()
        Dim jinCount As String()
        Dim jinNum As String()

        ' Each page shows two rooms, so for example 5 doctors give pagenum 2 and chkpage 1,
        ' meaning two full pages and a last page holding one room.
        Dim pagenum As Integer = DT1.Rows.Count \ 2  ''페이지 계산
        Dim chkpage = DT1.Rows.Count Mod 2  ''나머지 = 잔여인원
        ' ReDim Preserve keeps the existing rotation counters, so the rotation position of each
        ' column survives from one call to the next.
        ReDim Preserve moredaegi(3)
        ReDim Preserve nowRotaion(3)
        ReDim Preserve daegirotations(3)
        ''대기자 있음 페이지수 계산
        If DT1.Rows.Count <> 0 Then
            ReDim Preserve suname(DT1.Rows.Count)
            ReDim Preserve jinCount(DT1.Rows.Count)
            ReDim Preserve jinNum(DT1.Rows.Count - 1)


            ' i is the shared row index; it starts at 0 on each call and ends equal to the number
            ' of doctors.
            For Each row As DataRow In DT1.Rows
                ''5월 1일 추가
                Dim jinCode As String = row("doctor_code")
                Dim jinName As String = row("doctor_myung")
                jinCount(i) = jinCode
                suname(i) = jinName
                ''접수번호 정렬추가 2022.12.02 0812-0916
                If daegiCountnomore Then
                    If modCommon.WSREC.Kiosk Then
                        jinNum(i) = Jinchal(i)
                    Else
                        If Jinchal(i) = "A" Then
                            If IsJinryoClosed(jinCount(i)) Then
                                jinNum(i) = "B"
                            Else
                                jinNum(i) = Jinchal(i)
                            End If
                        ElseIf Jinchal(i) = "B" Then
                            If modCommon.BaseListR.실손보험청구.CIcorpName <> "" Then
                                If IsJinryoClosed(jinCount(i)) = False Then
                                    jinNum(i) = "A"
                                Else
                                    jinNum(i) = Jinchal(i)
                                End If
                            Else
                                jinNum(i) = Jinchal(i)
                            End If
                        Else
                            jinNum(i) = Jinchal(i)
                        End If
                    End If
                End If
                i += 1
            Next

            ' pagenum 0 means a single doctor, so chkpage is 1, only column A is drawn, and the
            ' test below clears column B.
            If pagenum = 0 Then
                For k As Integer = 0 To chkpage - 1
                    If DIR.ophHospital = "1" Then
                        DT1 = JDQuery.UpdateQueueLabels(GetJinTitleLabels("TN"), GetJinTitleLabels("T"), 2, PageIndex, EnumInfo.안과, DIR.boryu, suname, jinCount, k, jinNum)
                    Else
                        DT1 = JDQuery.UpdateQueueLabels(GetJinTitleLabels("TN"), GetJinTitleLabels("T"), 2, PageIndex, EnumInfo.일반, DIR.boryu, suname, jinCount, k, jinNum)
                    End If
                    ' codearray and cntArray reach DpZone as its name and reason buffers, and
                    ' DpZone grows them itself with ReDim Preserve.
                    DpZone(k, DT1, codearray, cntArray, i, j, suname, jinCount, jinNum)
                Next
                If chkpage - 1 = 0 Then
                    lblJinTitle2.Text = ""
                    lblJinTitleNum2.Text = ""
                    lblJinTitleNum2.BackColor = Color.Transparent
                    nullB()
                End If

                ' DIR.dfontsizechg "0" selects the default font sizing; any other value selects
                ' the custom sizing.
                If DIR.dfontsizechg = "0" Then
                    sizeChange()
                Else
                    sizeChangeCustom()
                End If

                ' While a column has more than 20 waiting, its daegirotations value steps up to
                ' nowRotaion and then wraps to 0. For example, 45 waiting give nowRotaion 2, so
                ' the screens cycle through 0, 1, 2 and back to 0.
                If moredaegi(0) = True Or moredaegi(1) = True Then
                    For z As Integer = 0 To 1
                        If nowRotaion(z) > daegirotations(z) Then
                            daegirotations(z) += 1
                        Else
                            daegirotations(z) = 0
                        End If
                    Next
                Else
                    For z As Integer = 0 To 1
                        daegirotations(z) = 0
                    Next
                    PageIndex = 0
                End If

                Timer2.Start()
            ElseIf pagenum >= 1 Then
                ' PageIndex equal to pagenum means the pairs are used up and only the odd
                ' remainder is left. With an even count chkpage is 0, nothing is drawn here, and
                ' the path falls through to NextPage so that page 0 is drawn straight away.
                If PageIndex = pagenum Then
                    For z As Integer = 0 To 1
                        moredaegi(z) = False
                    Next

                    For t As Integer = 0 To chkpage - 1
                        If DIR.ophHospital = "1" Then
                            DT1 = JDQuery.UpdateQueueLabels(GetJinTitleLabels("TN"), GetJinTitleLabels("T"), 2, PageIndex, EnumInfo.안과, DIR.boryu, suname, jinCount, t, jinNum)
                        Else
                            DT1 = JDQuery.UpdateQueueLabels(GetJinTitleLabels("TN"), GetJinTitleLabels("T"), 2, PageIndex, EnumInfo.일반, DIR.boryu, suname, jinCount, t, jinNum)
                        End If
                        DpZone(t, DT1, codearray, cntArray, i, j, suname, jinCount, jinNum)
                    Next
                    If chkpage - 1 = 0 Then
                        lblJinTitle2.Text = ""
                        lblJinTitleNum2.Text = ""
                        lblJinTitleNum2.BackColor = Color.Transparent
                        nullB()
                    End If

                    If DIR.dfontsizechg = "0" Then
                        sizeChange()
                    Else
                        sizeChangeCustom()
                    End If

                    If moredaegi(0) = True Or moredaegi(1) = True Then
                        For z As Integer = 0 To 1
                            If nowRotaion(z) > daegirotations(z) Then
                                daegirotations(z) += 1
                            Else
                                daegirotations(z) = 0
                                ' Counts columns whose rotation wrapped this time; when both have
                                ' wrapped, the board goes back to the first page of rooms.
                                rotationDoneCount += 1
                            End If
                        Next
                    Else
                        For z As Integer = 0 To 1
                            daegirotations(z) = 0
                        Next
                        ' With no overflow the page index resets. An even count jumps to NextPage
                        ' to draw page 0 now; an odd count leaves the call here without restarting
                        ' Timer2.
                        PageIndex = 0
                        If chkpage = 0 Then
                            GoTo NextPage
                        End If
                        Exit Sub
                    End If

                    If rotationDoneCount = 2 Then
                        PageIndex = 0
                    End If
                    Timer2.Start()
                    '' 다른페이지로 BYE
                    Exit Sub


                    ''다음페이지로
NextPage:
                End If
                ''    ''그다음페이지
                For k As Integer = 0 To 1
                    ' Draws both columns for the current PageIndex, with k selecting column A (0)
                    ' or column B (1).
                    If DIR.ophHospital = "1" Then
                        DT1 = JDQuery.UpdateQueueLabels(GetJinTitleLabels("TN"), GetJinTitleLabels("T"), 2, PageIndex, EnumInfo.안과, DIR.boryu, suname, jinCount, k, jinNum)
                    Else
                        DT1 = JDQuery.UpdateQueueLabels(GetJinTitleLabels("TN"), GetJinTitleLabels("T"), 2, PageIndex, EnumInfo.일반, DIR.boryu, suname, jinCount, k, jinNum)
                    End If
                    DpZone(k, DT1, codearray, cntArray, i, j, suname, jinCount, jinNum)
                Next
                If DIR.dfontsizechg = "0" Then
                    sizeChange()
                Else
                    sizeChangeCustom()
                End If

                If moredaegi(0) = True Or moredaegi(1) = True Then
                    For z As Integer = 0 To 1
                        If nowRotaion(z) > daegirotations(z) Then
                            daegirotations(z) += 1
                        Else
                            daegirotations(z) = 0
                            nextRotationDoneCount += 1
                        End If
                    Next
                Else
                    For z As Integer = 0 To 1
                        daegirotations(z) = 0
                    Next
                    ' Without overflow the board moves on to the next page at once; with overflow
                    ' it moves on only after both columns have wrapped their rotation
                    ' (nextRotationDoneCount reaching 2).
                    PageIndex += 1
                End If

                If nextRotationDoneCount = 2 Then
                    PageIndex += 1
                End If


                Timer2.Start()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns at once while a popup pass is already running; isOpenForm guards against re-entry
    ''' and is cleared again at the end.
    ''' </summary>
    Private Sub JDpopupchk()
        ''진입 이후 jd_etc5='1'로 셋팅해야 함..
        ''진Chk -> 불러와서
        '' 대기자 수만큼 for로 처리한다
        Dim isPopup As Boolean
        Dim Jinchal As String = ""
        Dim SuName As String = ""

        Dim jdChart As String = ""
        Dim jdTime As String = ""
        Dim Ymd As String
        If isOpenForm = True Then
            Exit Sub
        End If

        Ymd = Format(DateTime.Now, "yyyyMMdd")

        '' OPD인지 따질필요가 전혀 없다..???
        '' 안과가 해당 소스 사용안함..

        Dim SqlA As String = ""
        ' If any of today's rows with jd_check '0' or '2' still carry jd_etc5 '1', that flag is
        ' cleared, so a patient who goes back to one of those states can be announced again once
        ' they reach jd_check '3'.
        SqlA = " SELECT 1 FROM jd WHERE jd_ymd = @Ymd
             AND (jd_check = '0' or jd_check = '2') AND jd_etc5 = '1' ORDER BY jd_time "
        isPopup = DpQueryFirst(Of Boolean)(mycon, SqlA, New With {.Ymd = Ymd}, "cs2002")


        If isPopup Then
            SqlA = " UPDATE jd SET jd_etc5 = NULL
               WHERE jd_etc5 = '1'
               AND (jd_check = '2' or jd_check = '0') 
               AND jd_ymd = @Ymd "
            DpExecute(mycon, SqlA, New With {.Ymd = Ymd}, "cs2002")
        End If
        '' 입실처리(안과 or oph) 에서 처리 했기 때문에 제외
        ' oph면 ???

        SqlA = " SELECT jd_jinchal, jd_chart, jd_suname, jd_time, jd_check, jd_boryu, jd_etc5
               FROM jd WHERE jd_ymd = @Ymd 
               AND jd_check = '3'
               AND (jd_etc5 IS NULL OR jd_etc5 = '' OR jd_etc5 = 'A')
               ORDER BY jd_time "
        ' The rows come back ordered by jd_time, and the loop keeps only the values of the last
        ' one, so only the latest waiting call is announced on this pass.
        Dim rtns = DpQuery(Of pelnodexModels.Cs2002.Jd)(mycon, SqlA, New With {.Ymd = Ymd}, "cs2002")
        For Each rst In rtns
            jdChart = rst.Chart
            jdTime = rst.Time
            SuName = rst.Suname
            Jinchal = rst.Jinchal
            Dim jdEtc5 = rst.Etc5
        Next
        ' The popup is built only when at least one unannounced row exists, and it takes the
        ' display settings and connection from DIR and this form.
        If rtns.Count > 0 Then
            If isOpenForm = True Then Exit Sub
            isOpenForm = True
            Dim posF As New PopupJinryo
            posF.BringToFront()
            posF.TopMost = True

            posF.di.popLocation = DIR.popLocation
            posF.di.dgSound = DIR.dgsound
            posF.di.computer = DIR.computer
            posF.myCon = Me.mycon

            SqlA = " SELECT doctor_code, doctor_myung, doctor_jungji FROM doctor
                   WHERE (( doctor_jungji = '' AND doctor_ymd <= @Ymd )
                   OR ( doctor_jungji <> '' AND doctor_ymd <= @Ymd 
                   AND doctor_jungji >= @Ymd )) 
                   AND doctor_etc3 <> '1'
                   AND doctor_code = @Jinchal 
                   ORDER BY doctor_code ASC, doctor_ymd DESC "
            ' Keeps only doctor rows valid today (no stop date and started on or before today, or
            ' a stop date not before today) and not marked doctor_etc3 '1'. Each row overwrites
            ' the popup fields, so with doctor_ymd DESC the oldest matching row wins.
            Dim drtns = DpQuery(Of pelnodexModels.Cs2002.Doctor)(mycon, SqlA, New With {.Ymd = Ymd, .Jinchal = Jinchal}, "cs2002")
            For Each drtn In drtns
                posF.di.Jinryo = drtn.Myung
                ''중복없음
                If DIR.nameprotect = 0 Then
                    posF.di.Name = SuName
                    posF.di.realName = SuName
                ElseIf DIR.nameprotect = 1 Then
                    ' Masks the name by keeping the first character, replacing the second with ☆
                    ' and keeping the rest, so a three-character name ABC becomes A☆C. realName
                    ' still holds the full name.
                    posF.di.Name = Strings.Left(SuName, 1) & "☆" & Mid(SuName, 3)
                    posF.di.realName = SuName
                End If
            Next

            ' The popup is shown only when dgCallUp is "1" or the latest row's jd_etc5 is "A".
            ' Either way the board is redrawn, and that row is set to '1' so the query above
            ' leaves it out next time.
            If Trim(DIR.dgCallUp & "") = "1" Or rtns.Last().Etc5 = "A" Then posF.Show()
            showDaegiDisplay()
            SqlA = " UPDATE jd SET jd_etc5 = '1' 
               WHERE jd_chart = @Chart
               AND jd_time = @jdTime "
            DpExecute(mycon, SqlA, New With {.Chart = jdChart, .jdTime = jdTime}, "cs2002")
        End If
        isOpenForm = False
    End Sub

    ''' <summary>
    ''' Reads only the first jinryoclose row for this code and today. "당일" means closed all day.
    ''' "오전" means closed while the current HHmm is at or before jc_amtimesend, so 1145 against 1230
    ''' gives True and 1300 gives False. "오후" means closed from jc_pmtimestart onward. No row, or
    ''' any other value, gives False. The code is escaped before it is formatted into the SQL text.
    ''' </summary>
    Private Function IsJinryoClosed(jinCode As String) As Boolean
        Dim NowDateTime As String
        Dim NowTime As String
        Dim sql As String
        Dim DT As DataTable

        NowDateTime = DateTime.Now.ToString("yyyyMMdd")
        NowTime = DateTime.Now.ToString("HHmm")
        sql = String.Format(" SELECT * from jinryoclose WHERE jc_code = '{0}' and jc_ymd = '{1}' ", MySqlHelper.EscapeString(If(jinCode, "")), NowDateTime)
        DT = My_SELECT(mycon, sql, modCommon.WSREC.DBDir)

        If DT.Rows.Count <> 0 Then
            If DT.Rows(0)("jc_timegubun") = "당일" Then
                Return True
            ElseIf DT.Rows(0)("jc_timegubun") = "오전" Then
                If Val(NowTime) <= Val(DT.Rows(0)("jc_amtimesend")) Then
                    Return True
                Else
                    Return False
                End If
            ElseIf DT.Rows(0)("jc_timegubun") = "오후" Then
                If Val(NowTime) >= Val(DT.Rows(0)("jc_pmtimestart")) Then
                    Return True
                Else
                    Return False
                End If
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' ss picks the column (0 is A, 1 is B). The row count sets how many extra 20-name screens
    ''' exist: 21–40 gives 1, 41–60 gives 2, and anything above 60 is capped at 3, so rotation never
    ''' goes past entries 61–80.
    ''' </summary>
    Private Sub DpZone(ss As Integer, dT1 As DataTable, suname() As String, Sayu() As String, row As Integer, rows As Integer, jCount() As String, cCount() As String, jjs() As String)
        If dT1.Rows.Count > 20 And dT1.Rows.Count <= 40 Then '' 1페이지 더 있음 moredaegi true
            moredaegi(ss) = True
            nowRotaion(ss) = 1
        ElseIf dT1.Rows.Count > 40 And dT1.Rows.Count <= 60 Then '' 2페이지 더 있음 moredaegi true
            moredaegi(ss) = True
            nowRotaion(ss) = 2
        ElseIf dT1.Rows.Count > 60 Then '' 3페이지 더 있음 moredaegi true
            moredaegi(ss) = True
            nowRotaion(ss) = 3
        ElseIf dT1.Rows.Count <= 20 Then '' 없음 moredaegi false
            moredaegi(ss) = False
            nowRotaion(ss) = 0
        End If

        ' Grows the buffers to at least 20, 40, 60 or 80 slots, so pyosi can read all 20 positions
        ' of the current screen even past the end of the list; the unused slots stay Nothing.
        If dT1.Rows.Count <> 0 Then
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

            ' Shows the total waiting count for this column, whichever screen of names is being
            ' displayed.
            lbldaegi(ss)(0).Text = dT1.Rows.Count
            row = 0
            For Each r As DataRow In dT1.Rows
                If DIR.nameprotect = 0 Then
                    suname(row) = r("suName")
                ElseIf DIR.nameprotect = 1 Then
                    ' Uses the same first-character ☆ masking as the popup when DIR.nameprotect is
                    ' 1.
                    suname(row) = (Strings.Left(r("suName"), 1) & "☆" & Mid(r("suName"), 3))
                End If
                Sayu(row) = r("jd_sayu")
                row += 1
            Next

            If dT1.Rows.Count > 20 Then
                ' The start offset is rotation × 20, so rotation 2 gives rows 40, and pyosi
                ' receives 1-based positions 41 to 60 for the 20 label rows.
                rows = daegirotations(ss) * 19 + daegirotations(ss)
            Else
                rows = 0
            End If

            ''무조건 20명
            Select Case ss
                Case 0
                    pyosi("A", 0, rows + 1, dT1, suname, Sayu)
                    For i = 1 To 19
                        rows = rows + 1
                        pyosi("A", i, rows + 1, dT1, suname, Sayu)
                    Next
                Case 1
                    pyosi("B", 0, rows + 1, dT1, suname, Sayu)
                    For i = 1 To 19
                        rows = rows + 1
                        pyosi("B", i, rows + 1, dT1, suname, Sayu)
                    Next
            End Select

            ''From To i
            For w As Integer = 0 To rows
                ' Clears the name buffer up to the last displayed position, so a later shorter
                ' list cannot show names left over from this screen.
                suname(w) = Nothing
            Next
            rows = 0
        Else

            ' An empty list blanks the whole column through nullA or nullB.
            Select Case ss
                Case 0
                    nullA()
                Case 1
                    nullB()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Looks up the room at index PageIndex + countNum and switches on the last character of its
    ''' status code. "A", or an empty code, shows the cCount value in white; "B" shows "휴진" in
    ''' yellow on black; "C" shows "수술중" in green on black. jjs has to be supplied, because it is
    ''' indexed before any check. Returns the queue table from JDQuery.
    ''' </summary>
    Private Function UpdateJinLabels(jCount() As String, cCount() As String,
                            countNum As Integer,
                            Optional jjs() As String = Nothing)

        Dim Ymd As String
        Ymd = Format(DateTime.Now, "yyyyMMdd")
        If Strings.Right(jjs(Me.PageIndex * 1 + countNum), 1) <> "" Then
            Select Case Strings.Right(jjs(PageIndex * 1 + countNum), 1)
                Case "A"
                    GetJinTitleLabels("TN")(countNum).Text = cCount(PageIndex * 1 + countNum)
                    GetJinTitleLabels("TN")(countNum).ForeColor = Color.White
                    GetJinTitleLabels("TN")(countNum).BackColor = Color.Transparent
                Case "B"
                    GetJinTitleLabels("TN")(countNum).Text = "휴진"
                    GetJinTitleLabels("TN")(countNum).BackColor = Color.Black
                    GetJinTitleLabels("TN")(countNum).ForeColor = Color.Yellow
                Case "C"
                    GetJinTitleLabels("TN")(countNum).Text = "수술중"
                    GetJinTitleLabels("TN")(countNum).BackColor = Color.Black
                    GetJinTitleLabels("TN")(countNum).ForeColor = Color.FromArgb(52, 255, 162)
            End Select
        Else
            GetJinTitleLabels("TN")(countNum).Text = cCount(PageIndex * 1 + countNum)
            GetJinTitleLabels("TN")(countNum).ForeColor = Color.White
            GetJinTitleLabels("TN")(countNum).BackColor = Color.Transparent
        End If

        GetJinTitleLabels("T")(countNum).Text = jCount(PageIndex * 1 + countNum)
        If DIR.ophHospital = "1" Then
            Return JDQuery.JDQuery(EnumInfo.안과, PageIndex, DIR.boryu, 1, jCount, cCount, countNum, jjs)
        Else
            Return JDQuery.JDQuery(EnumInfo.일반, PageIndex, DIR.boryu, 1, jCount, cCount, countNum, jjs)
        End If

    End Function

    ''' <summary>
    ''' Builds a new two-element array on each call, with column A's label at index 0 and column B's
    ''' at index 1; "TN" gives the number labels, "T" gives the title labels, and any other key
    ''' gives Nothing.
    ''' </summary>
    Private Function GetJinTitleLabels(Gubun As String) As DevComponents.DotNetBar.LabelX()
        Select Case Gubun
            Case "TN"
                Return New DevComponents.DotNetBar.LabelX() {lblJinTitleNum1, lblJinTitleNum2}
            Case "T"
                Return New DevComponents.DotNetBar.LabelX() {lblJinTitle1, lblJinTitle2}
        End Select
        Return Nothing
    End Function




End Class
