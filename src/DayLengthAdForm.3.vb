' Runs a waiting-room display for one doctor zone. It loads today's active doctors and derives a
' status letter for each one. It then shows one doctor per page and that doctor's waiting queue
' ten names per screen. showDaegiDisplay keeps its position across calls in the form-level
' CurrentPage, moredaegi, nowRotaion and daegirotations, and restarts Timer2 after each step.
' JDpopupchk looks for patients whose jd_check is '3', shows a PopupJinryo, refreshes the display
' and flags the jd row so the same call is not raised twice.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports DevComponents.DotNetBar
Imports pelnodexModels
Imports pelnodexModels.Cs2002

Imports pelnodexModCommon.modCommon
Imports pelnodexModCommon.modCommon.Base
Imports pelnodexModCommon.modCommon.BaseList
Partial Public Class DayLengthAdForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    ''' <summary>
    ''' Each call draws one screen and then advances the state: either the next ten-name screen of
    ''' the same doctor's queue or the next doctor page, wrapping to page 0 after the last doctor.
    ''' </summary>
    Private Sub showDaegiDisplay()
        Dim su, jc, jcord, q, r As Integer
        Dim jcode, jmyung As String
        Dim jcodes() As String = Nothing
        Dim jcode2s() As String = Nothing
        Dim jmyung2s() As String = Nothing
        Dim jjs() As String = Nothing
        Dim suP As Integer
        Dim dT1 As DataTable
        Dim nowymd, myCodes(), jcode3s(), jjsekyungs() As String
        Dim useJinStatus As Boolean
        Dim dT5 As DataTable

        ' Clears any highlight left from the previous screen before the ten name slots of zone "A"
        ' are redrawn.
        For JinIx As Integer = 0 To 9
            lblDname("A")(JinIx).ForeColor = Color.FromArgb(45, 45, 48)
            lblSayu("A")(JinIx).ForeColor = Color.FromArgb(45, 45, 48)
            pnljiningback("A")(JinIx).Visible = False
        Next

        ' With DIR.Sayu = "1" the reason panels are shown and their old text is blanked; otherwise
        ' they are hidden.
        If DIR.Sayu = "1" Then
            For JinIx = 0 To 9
                pnl("A")(JinIx).Visible = True
                lblSayu("A")(JinIx).Text = ""
            Next
        Else
            For JinIx = 0 To 9
                pnl("A")(JinIx).Visible = False
            Next
        End If

        nowymd = Format(Date.Now, "yyyyMMdd")
        myCodes = Nothing
        ' jjsekyungs is read by the same index su as the doctor rows below, so its order must
        ' match the rows of dT5.
        jjsekyungs = DataQuery.DoctorSQstr(WSREC.Kiosk, DIR.computer, myCodes, useJinStatus)
        dT5 = DataQuery.DoctorQuery(nowymd, myCodes)

        ' Preserve keeps the rotation counters from the previous call; without it the multi-screen
        ' paging would restart on every refresh. Only index 0 is used here.
        ReDim Preserve moredaegi(3), nowRotaion(3), daegirotations(3)

        If dT5.Rows.Count = 0 Then
            Exit Sub
        Else

            ' Integer division by 1 makes q equal the doctor count and r zero. For example, 4
            ' doctors give q = 4 and r = 0, so CurrentPage runs over doctor indexes 0 to 3.
            q = dT5.Rows.Count \ 1
            r = dT5.Rows.Count Mod 1

            ' jcode3s gets exactly one slot per row (0 to Count-1); jcodes and jcode2s get one
            ' spare slot.
            ReDim Preserve jcodes(dT5.Rows.Count)
            ReDim Preserve jcode2s(dT5.Rows.Count)
            ReDim Preserve jcode3s(dT5.Rows.Count - 1)

            For Each row1 As DataRow In dT5.Rows
                jcode = row1!doctor_code
                jmyung = row1!doctor_myung
                jcodes(su) = jcode
                jcode2s(su) = jmyung
                ' When no status is used, jcode3s keeps Nothing entries. On a kiosk the status is
                ' copied as is. Otherwise an open "A" becomes "B" if a jinryoclose entry covers
                ' the current time, and a "B" reopens to "A" only when BaseListR.실손보험청구.CIcorpName
                ' is non-empty and no closure applies.
                If useJinStatus Then
                    If WSREC.Kiosk Then
                        jcode3s(su) = jjsekyungs(su)
                    Else
                        If jjsekyungs(su) = "A" Then
                            If IsJinryoClosed(jcodes(su)) Then
                                jcode3s(su) = "B"
                            Else
                                jcode3s(su) = jjsekyungs(su)
                            End If

                        ElseIf jjsekyungs(su) = "B" Then
                            If BaseListR.실손보험청구.CIcorpName <> "" Then
                                If IsJinryoClosed(jcodes(su)) = False Then
                                    jcode3s(su) = "A"
                                Else
                                    jcode3s(su) = jjsekyungs(su)
                                End If
                            Else
                                jcode3s(su) = jjsekyungs(su)
                            End If

                        Else
                            jcode3s(su) = jjsekyungs(su)
                        End If

                    End If
                End If
                su = su + 1

            Next

            If q = 0 Then
                For j = 0 To r - 1
                    If DIR.ophHospital = "1" Then
                        dT1 = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, CurrentPage, EnumInfo.안과, DIR.boryu, jcode2s, jcodes, j, jcode3s)
                    Else
                        dT1 = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, CurrentPage, EnumInfo.일반, DIR.boryu, jcode2s, jcodes, j, jcode3s)
                    End If
                    Call DpZone(j, dT1, jjs, jmyung2s, su, suP, jcode2s, jcodes, jcode3s)
                Next

                If DIR.dfontsizechg = "0" Then
                    Call sizeChange()
                Else
                    Call sizeChangeCustom()
                End If

                If moredaegi(0) Then
                    For jinIx = 0 To 0
                        If nowRotaion(jinIx) > daegirotations(jinIx) Then
                            daegirotations(jinIx) += 1
                        Else
                            daegirotations(jinIx) = 0
                        End If
                    Next
                Else
                    For jinIx = 0 To 0
                        daegirotations(jinIx) = 0
                    Next
                    CurrentPage = 0

                End If

                Timer2.Start()

                Exit Sub

            ElseIf q >= 1 Then

                ' CurrentPage equal to q means the previous call stepped past the last doctor. The
                ' page resets to 0, and because r is 0 the code jumps to Daegirepeat and draws
                ' page 0 in this same call.
                If CurrentPage = q Then
                    For jinIx = 0 To 0
                        moredaegi(jinIx) = False
                    Next

                    For j = 0 To r - 1
                        If DIR.ophHospital = "1" Then
                            dT1 = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, CurrentPage, EnumInfo.안과, DIR.boryu, jcode2s, jcodes, j, jcode3s)
                        Else
                            dT1 = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, CurrentPage, EnumInfo.일반, DIR.boryu, jcode2s, jcodes, j, jcode3s)
                        End If

                        Call DpZone(j, dT1, jjs, jmyung2s, su, suP, jcode2s, jcodes, jcode3s)
                    Next

                    If DIR.dfontsizechg = "0" Then
                        Call sizeChange()
                    Else
                        Call sizeChangeCustom()
                    End If

                    If moredaegi(0) Then
                        For jinIx = 0 To 0
                            If nowRotaion(jinIx) > daegirotations(jinIx) Then
                                daegirotations(jinIx) += 1

                            Else
                                daegirotations(jinIx) = 0
                                jc = jc + 1
                            End If
                        Next
                    Else
                        For jinIx = 0 To 0
                            daegirotations(jinIx) = 0
                        Next

                        CurrentPage = 0
                        If r Then
                            Exit Sub
                        Else
                            GoTo Daegirepeat
                        End If

                    End If

                    ' jc counts the times the rotation wrapped in this call; one wrap sends the
                    ' page back to 0.
                    If jc = 1 Then CurrentPage = 0
                    Timer2.Start()
                    Exit Sub
                End If
' Main path: draws the doctor at CurrentPage. DpZone sets moredaegi(0) and nowRotaion(0) from that
' doctor's queue length before they are tested below.
Daegirepeat:
                For jinIx = 0 To 0

                    If DIR.ophHospital = "1" Then
                        dT1 = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, CurrentPage, EnumInfo.안과, DIR.boryu, jcode2s, jcodes, jinIx, jcode3s)
                    Else
                        dT1 = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, CurrentPage, EnumInfo.일반, DIR.boryu, jcode2s, jcodes, jinIx, jcode3s)
                    End If

                    Call DpZone(jinIx, dT1, jjs, jmyung2s, su, suP, jcode2s, jcodes, jcode3s)
                Next

                If DIR.dfontsizechg = "0" Then
                    Call sizeChange()
                Else
                    Call sizeChangeCustom()
                End If

                ' The same page is kept while there are more ten-name screens. With 25 waiting,
                ' nowRotaion is 2, so daegirotations goes 0→1→2 over the calls, then wraps to 0
                ' and CurrentPage advances. That gives three screens per doctor.
                If moredaegi(0) Then
                    For jinIx = 0 To 0
                        If nowRotaion(jinIx) > daegirotations(jinIx) Then
                            daegirotations(jinIx) += 1
                        Else
                            daegirotations(jinIx) = 0
                            jcord = jcord + 1
                        End If
                    Next
                Else
                    For jinIx = 0 To 0
                        daegirotations(jinIx) = 0
                    Next
                    CurrentPage += 1

                End If

                If jcord = 1 Then CurrentPage += 1
                Timer2.Start()

            End If

        End If
    End Sub

    ''' <summary>
    ''' isOpenForm keeps the check from running again while a popup is being prepared.
    ''' </summary>
    Private Sub JDpopupchk()
        Dim sql As String
        Dim nowymd As String
        Dim ChartNO As String = ""
        Dim myTime As String = ""
        Dim gubun As String = ""
        Dim suname As String = ""
        Dim jinchal As String = ""

        If isOpenForm = False Then
            nowymd = Format(Date.Now, "yyyyMMdd")
            sql = " SELECT 1 FROM jd WHERE jd_ymd = @Ymd
             AND (jd_check = '0' or jd_check = '2') AND jd_etc5 = '1' ORDER BY jd_time "
            ' A jd_etc5 value of '1' marks a row that was already announced. Rows that have gone
            ' back to jd_check '0' or '2' lose that mark, so the next time they reach '3' the
            ' popup can be raised again.
            If DpQueryFirst(Of Boolean)(mycon, sql, New With {.Ymd = nowymd}, "cs2002") Then
                sql = " UPDATE jd SET jd_etc5 = NULL
               WHERE jd_etc5 = '1'
               AND (jd_check = '2' or jd_check = '0') 
               AND jd_ymd = @Ymd "
                DpExecute(mycon, sql, New With {.Ymd = nowymd}, "cs2002")
            End If

            ' Only unannounced called rows qualify (jd_etc5 empty, NULL or 'A'). Because of the
            ' jd_time ordering, the loop leaves the values of the latest row in the local
            ' variables.
            sql = " SELECT jd_jinchal, jd_chart, jd_suname, jd_time, jd_check, jd_boryu, jd_etc5
               FROM jd WHERE jd_ymd = @Ymd 
               AND jd_check = '3'
               AND (jd_etc5 IS NULL OR jd_etc5 = '' OR jd_etc5 = 'A')
               ORDER BY jd_time "
            Dim query = DpQuery(Of Jd)(mycon, sql, New With {.Ymd = nowymd}, "cs2002")
            For Each row In query
                ChartNO = row.Chart
                myTime = row.Time
                suname = row.Suname
                jinchal = row.Jinchal
                gubun = row.Etc5
            Next

            If query.Count > 0 Then
                If isOpenForm Then Exit Sub
                isOpenForm = True
                Dim jinUp As PopupJinryo = New PopupJinryo()
                With jinUp
                    .BringToFront()
                    .TopMost = True
                    .di.popLocation = DIR.popLocation
                    .di.dgSound = DIR.dgsound
                    .di.computer = DIR.computer
                    .myCon = mycon


                    ' The doctor row must be active today: either it has no stop date
                    ' (doctor_jungji), or its stop date is today or later. If nothing matches, the
                    ' popup keeps its default Jinryo and Name.
                    sql = " SELECT doctor_code, doctor_myung, doctor_jungji FROM doctor
                   WHERE (( doctor_jungji = '' AND doctor_ymd <= @Ymd )
                   OR ( doctor_jungji <> '' AND doctor_ymd <= @Ymd 
                   AND doctor_jungji >= @Ymd )) 
                   AND doctor_etc3 <> '1'
                   AND doctor_code = @Jinchal 
                   ORDER BY doctor_code ASC, doctor_ymd DESC "
                    Dim jinquery = DpQuery(Of Doctor)(mycon, sql, New With {.Ymd = nowymd, .Jinchal = jinchal}, "cs2002")
                    For Each r In jinquery
                        .di.Jinryo = r.Myung
                        If DIR.nameprotect = 0 Then
                            .di.Name = suname
                            .di.realName = suname
                        ElseIf DIR.nameprotect = 1 Then
                            ' With name protection on, the second character is replaced by a star.
                            ' For example, "ABC" becomes "A☆C" and a two-character name "AB"
                            ' becomes "A☆". realName still keeps the full name.
                            .di.Name = Microsoft.VisualBasic.Left(suname, 1) & "☆" & Mid(suname, 3)
                            .di.realName = suname
                        End If

                    Next

                End With

                ' The popup appears only when DIR.dgCallUp is 1 or the row's jd_etc5 was 'A'. Mode
                ' 2 mutes AxWindowsMediaPlayer1 while the popup opens. Both modes then redraw the
                ' queue display.
                Select Case DIR.dpuse
                    Case 2
                        AxWindowsMediaPlayer1.settings.mute = True
                        If Trim(DIR.dgCallUp) = 1 Or gubun = "A" Then
                            jinUp.Show()
                        End If
                        AxWindowsMediaPlayer1.settings.mute = False
                        Call showDaegiDisplay()
                    Case 3
                        If Trim(DIR.dgCallUp) = 1 Or gubun = "A" Then
                            jinUp.Show()
                        End If
                        Call showDaegiDisplay()
                End Select

                jinUp = Nothing

                ' The row is identified by chart number plus time. Setting jd_etc5 = '1' stops the
                ' query above from selecting it again.
                sql = " UPDATE jd SET jd_etc5 = '1' 
               WHERE jd_chart = @Chart
               AND jd_time = @jdTime "
                DpExecute(mycon, sql, New With {.Chart = ChartNO, .jdTime = myTime}, "cs2002")
            End If
            isOpenForm = False
        End If
    End Sub

    ''' <summary>
    ''' Only the first jinryoclose row for the doctor and today's date is used. "당일" closes the
    ''' whole day. "오전" counts as closed until jc_amtimesend, inclusive. "오후" counts as closed from
    ''' jc_pmtimestart, inclusive. Times are compared as HHmm numbers, so with an end of 1230, 1100
    ''' is closed and 1231 is open.
    ''' </summary>
    Private Function IsJinryoClosed(ByVal jinCode As String) As Boolean
        Dim sql As String
        Dim dT As DataTable
        Dim JCnow As String = Date.Now().ToString("yyyyMMdd")
        Dim HSnow As String = Date.Now().ToString("HHmm")

        sql = String.Format(" SELECT * from jinryoclose WHERE jc_code = '{0}' and jc_ymd = '{1}' ", MySqlHelper.EscapeString(If(jinCode, "")), JCnow)
        dT = My_SELECT(mycon, sql, WSREC.DBDir)

        ' Any non-zero row count converts to True.
        If dT.Rows.Count Then
            If dT.Rows(0)("jc_timegubun") = "당일" Then
                Return True
            End If

            If dT.Rows(0)("jc_timegubun") = "오전" Then
                If Val(HSnow) <= Val(dT.Rows(0)("jc_amtimesend")) Then
                    Return True
                End If
            ElseIf dT.Rows(0)("jc_timegubun") = "오후" Then
                If Val(HSnow) >= Val(dT.Rows(0)("jc_pmtimestart")) Then
                    Return True
                End If
            End If
        End If

        Return False

    End Function

    ''' <summary>
    ''' Fills the ten name and reason slots of zone ss from dT1, one row per waiting patient. It
    ''' also records how many extra ten-name screens the queue needs.
    ''' </summary>
    Private Sub DpZone(ByVal ss As Integer, ByVal dT1 As DataTable, ByVal suname() As String, ByVal Sayu() As String, ByVal row As Integer, ByVal rows As Integer, ByVal jCount() As String, ByVal cCount() As String, ByVal jjs() As String)

        ' Screen count from the queue size: 11–20 rows need one extra screen, 21–30 need two, and
        ' more than 30 are capped at three. For example, 35 waiting people show only the first 40
        ' slots.
        If dT1.Rows.Count > 10 And dT1.Rows.Count <= 20 Then
            moredaegi(ss) = True
            nowRotaion(ss) = 1
        ElseIf dT1.Rows.Count > 20 And dT1.Rows.Count <= 30 Then
            moredaegi(ss) = True
            nowRotaion(ss) = 2
        ElseIf dT1.Rows.Count > 30 Then
            moredaegi(ss) = True
            nowRotaion(ss) = 3
        ElseIf dT1.Rows.Count <= 10 Then
            moredaegi(ss) = False
            nowRotaion(ss) = 0
        End If

        ' An empty queue clears zone 0 through nullA and skips the rest.
        If dT1.Rows.Count = 0 Then
            Select Case ss

                Case 0
                    Call nullA()

            End Select
            Exit Sub
        Else
            ' The name and reason arrays are grown to whole ten-slot pages up to 39 rows, so reads
            ' past the last row on the final screen stay in range. For example, 25 rows give
            ' indexes 0 to 29.
            If dT1.Rows.Count < 9 Then
                ReDim Preserve suname(9)
                ReDim Preserve Sayu(9)
            ElseIf dT1.Rows.Count < 19 Then
                ReDim Preserve suname(19)
                ReDim Preserve Sayu(19)
            ElseIf dT1.Rows.Count < 29 Then
                ReDim Preserve suname(29)
                ReDim Preserve Sayu(29)
            ElseIf dT1.Rows.Count < 39 Then
                ReDim Preserve suname(39)
                ReDim Preserve Sayu(39)
            Else
                ReDim Preserve suname(dT1.Rows.Count)
                ReDim Preserve Sayu(dT1.Rows.Count)
            End If


            ' The first daegi label of the zone shows the total number of people waiting, not just
            ' the count on screen.
            lbldaegi(ss)(0).Text = dT1.Rows.Count
            row = 0
            For Each row1 As DataRow In dT1.Rows
                If DIR.nameprotect = 0 Then '성명보호
                    suname(row) = row1!suName
                ElseIf DIR.nameprotect = 1 Then
                    suname(row) = Microsoft.VisualBasic.Left(row1!suName, 1) & "☆" & Mid(row1!suName, 3)
                End If

                Sayu(row) = row1!jd_sayu

                row += 1
            Next

            ' The start offset is daegirotations × 10. Rotation 1 therefore feeds pyosi the
            ' positions 11 to 20 for the slots 0 to 9.
            If dT1.Rows.Count > 9 Then
                rows = daegirotations(ss) * 9 + daegirotations(ss)
            Else
                rows = 0
            End If
            Select Case ss
                Case 0
                    pyosi("A", 0, rows + 1, dT1, suname, Sayu)
                    For dix = 1 To 9
                        rows += 1
                        pyosi("A", dix, rows + 1, dT1, suname, Sayu)
                    Next

            End Select

            ' After the loop, rows points at the last displayed index. Names up to there are
            ' cleared, and the reasons are left in place.
            For i = 0 To rows
                suname(i) = Nothing
            Next
            rows = 0

        End If

    End Sub

    ''' <summary>
    ''' Sets the zone title labels for the doctor at index CurrentPage + countNum and returns that
    ''' doctor's queue from JDQuery.
    ''' </summary>
    Private Function jdNchk(ByVal jCount() As String, cCount() As String, ByVal countNum As Integer, Optional ByVal jjs() As String = Nothing) As Object
        Dim dT1 As DataTable

        ' The status is the last character of the doctor's jjs entry. An empty status shows the
        ' normal title. "B" shows "휴진" and "C" shows "수술중", both on black. Any other letter leaves
        ' the number label unchanged.
        If Microsoft.VisualBasic.Right(jjs((CurrentPage * 1) + countNum), 1) <> "" Then

            Select Case Microsoft.VisualBasic.Right(jjs((CurrentPage * 1) + countNum), 1)

                Case "A"
                    GetJinLabels("TN")(countNum).Text = cCount((CurrentPage * 1) + countNum)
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
            GetJinLabels("TN")(countNum).Text = cCount((CurrentPage * 1) + countNum)
            GetJinLabels("TN")(countNum).ForeColor = Color.White
            GetJinLabels("TN")(countNum).BackColor = Color.Transparent
        End If
        ' The second title label always shows the jCount entry, whatever the status.
        GetJinLabels("T")(countNum).Text = jCount((CurrentPage * 1) + countNum)

        ' DIR.ophHospital = "1" selects the 안과 query type; every other value uses 일반.
        If DIR.ophHospital = "1" Then
            dT1 = JDQuery.JDQuery(EnumInfo.안과, CurrentPage, DIR.boryu, 1, jCount, cCount, countNum, jjs)
        Else
            dT1 = JDQuery.JDQuery(EnumInfo.일반, CurrentPage, DIR.boryu, 1, jCount, cCount, countNum, jjs)
        End If
        Return dT1
    End Function

    ''' <summary>
    ''' Only one label per key exists, matching the single zone. A key other than "TN" or "T"
    ''' returns Nothing.
    ''' </summary>
    Private Function GetJinLabels(ByVal Gubun As String) As DevComponents.DotNetBar.LabelX()
        Select Case Gubun
            Case "TN"
                GetJinLabels = {lblJinTitleNum1}

            Case "T"
                GetJinLabels = {lblJinTitle1}

        End Select
    End Function
End Class
