' Drives the waiting-patient board on this form. Each pass of showDaegiDisplay picks one doctor by
' _pageIndex and settles that doctor's status code, using IsJinryoClosed to switch between "A" and
' "B". It then loads the queue through JDQuery.UpdateQueueLabels and lets DpZone paint ten
' patients at a time, and every drawing path ends by restarting Timer2. The fields moredaegi,
' nowRotaion and daegirotations are shared by DpZone and showDaegiDisplay, so a doctor with more
' than ten waiting patients stays on screen for extra passes before _pageIndex advances.
' JDpopupchk polls the jd table for newly called patients, shows a PopupJinryo for the latest one,
' flags it as shown and refreshes the board.
Imports clsInfo.modInfo
Imports pelnodexModels.Cs2002
Imports pelnodexModels.Cs2005
Imports pelnodexModels.Cs
Imports pelnodexModCommon.modCommon
Imports pelnodexModels
Imports pelnodexControls
Imports pelnodexControls.clsControls
Partial Public Class AdDisplayForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    ''' <summary>
    ''' Renders one page of the waiting board per call, where a page is one doctor; a doctor with a
    ''' long queue spans several consecutive calls. When the doctor query returns no rows, nothing
    ''' is drawn and Timer2 is not restarted here.
    ''' </summary>
    Private Sub showDaegiDisplay()

        Dim nowrotac As Integer
        Dim rotates As Integer


        For dr As Integer = 0 To 9

            ' Resets all ten name and reason labels of zone A to the dark base color and hides
            ' their pnljiningback panels, so marks from the previous page do not carry over.
            lblDname("A")(dr).ForeColor = Color.FromArgb(45, 45, 48)
            lblSayu("A")(dr).ForeColor = Color.FromArgb(45, 45, 48)
            pnljiningback("A")(dr).Visible = False
        Next

        ' The reason column (pnl panels) is shown and cleared only when DIR.Sayu is "1"; otherwise
        ' it stays hidden for every row.
        If DIR.Sayu = "1" Then
            For a As Integer = 0 To 9
                pnl("A")(a).Visible = True
                lblSayu("A")(a).Text = ""
            Next
        Else
            For a As Integer = 0 To 9
                pnl("A")(a).Visible = False
            Next
        End If


        Dim dt11 As DataTable
        Dim i As Integer
        Dim jcount As String
        Dim ccount As String

        Dim daegiRows As Integer
        Dim daegiCol As Integer
        Dim daegiStartRow As Integer
        Dim daegiStartCol As Integer
        Dim dtdaegi As DataTable

        Dim jcounts As String()
        Dim ccounts As String()
        Dim totring As String()
        Dim suname As String()
        Dim Sayu As String()

        Dim checkComboSort As Boolean
        Dim comboSort As String(), 진료일자 As String

        Dim tSort As String()

        진료일자 = Format(DateTime.Now, "yyyyMMdd")

        comboSort = Nothing

        ' comboSort is cleared first and handed to DoctorSQstr together with checkComboSort; tSort
        ' is then read by the same index as the doctor rows in the loop below.
        tSort = DataQuery.DoctorSQstr(WSREC.Kiosk, DIR.computer, comboSort,
                               checkComboSort)

        dtdaegi = DataQuery.DoctorQuery(진료일자, comboSort)

        Dim vNum As Integer = dtdaegi.Rows.Count

        ' Preserve keeps the four slots (0 to 3) of each rotation array from one call to the next,
        ' which is how the current rotation of zone 0 survives between passes.
        ReDim Preserve moredaegi(3)

        ReDim Preserve nowRotaion(3)

        ReDim Preserve daegirotations(3)

        If dtdaegi.Rows.Count Then

            ' Dividing by 1 makes daegiRows the doctor count and daegiCol always 0; with 4
            ' doctors, daegiRows is 4 and pages 0 to 3 each show one doctor.
            daegiRows = dtdaegi.Rows.Count \ 1
            daegiCol = dtdaegi.Rows.Count Mod 1

            ' ccounts and jcounts get one spare slot beyond the row count, while totring has
            ' exactly one slot per doctor; daegiStartRow is the shared write index for all three.
            ReDim Preserve ccounts(dtdaegi.Rows.Count)
            ReDim Preserve jcounts(dtdaegi.Rows.Count)
            ReDim Preserve totring(dtdaegi.Rows.Count - 1)


            For Each row As DataRow In dtdaegi.Rows

                ' jcounts receives the doctor code and ccounts the doctor name; both are passed on
                ' in the order ccounts, jcounts.
                jcount = CStr(row("doctor_code"))
                ccount = CStr(row("doctor_myung"))


                jcounts(daegiStartRow) = jcount
                ccounts(daegiStartRow) = ccount

                ' Status codes are set only when checkComboSort is true; otherwise totring keeps
                ' Nothing entries. On a kiosk the sorted code is used unchanged. Elsewhere, an "A"
                ' doctor who is closed now becomes "B", and a "B" doctor who is open becomes "A"
                ' only when CIcorpName is non-empty. UpdateJinryoSlot shows "B" with the closed
                ' caption.
                If checkComboSort Then
                    If WSREC.Kiosk Then
                        totring(daegiStartRow) = tSort(daegiStartRow)
                    Else
                        If tSort(daegiStartRow) = "A" Then
                            If IsJinryoClosed(jcounts(daegiStartRow)) = True Then
                                totring(daegiStartRow) = "B"
                            Else
                                totring(daegiStartRow) = tSort(daegiStartRow)
                            End If
                        ElseIf tSort(daegiStartRow) = "B" Then
                            If BaseListR.실손보험청구.CIcorpName <> "" Then
                                If IsJinryoClosed(jcounts(daegiStartRow)) = False Then
                                    totring(daegiStartRow) = "A"
                                Else
                                    totring(daegiStartRow) = tSort(daegiStartRow)
                                End If
                            Else
                                totring(daegiStartRow) = tSort(daegiStartRow)
                            End If
                        Else
                            totring(daegiStartRow) = tSort(daegiStartRow)
                        End If
                    End If

                End If
                daegiStartRow += 1
            Next

            If daegiRows = 0 Then
                For daegiI As Integer = 0 To daegiCol - 1

                    If DIR.ophHospital = "1" Then
                        dt11 = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, _pageIndex, EnumInfo.안과, DIR.boryu, ccounts, jcounts, daegiI, totring)
                    Else
                        dt11 = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, _pageIndex, EnumInfo.일반, DIR.boryu, ccounts, jcounts, daegiI, totring)
                    End If
                    DpZone(daegiI, dt11, suname, Sayu, daegiStartRow, daegiStartCol, ccounts, jcounts, totring)

                Next

                If DIR.dfontsizechg = "0" Then
                    sizeChange()
                Else
                    sizeChangeCustom()
                End If

                If moredaegi(0) = True Then
                    For x As Integer = 0 To 0
                        If nowRotaion(x) > daegirotations(x) Then
                            daegirotations(x) += 1
                        Else
                            daegirotations(x) = 0
                        End If
                    Next
                Else
                    For i = 0 To 0
                        daegirotations(i) = 0
                    Next
                    _pageIndex = 0
                End If
                Timer2.Start()
                Exit Sub
            ElseIf daegiRows >= 1 Then

                ' When _pageIndex equals the doctor count, moredaegi(0) is cleared, and with
                ' daegiCol at 0 no zone is drawn here. The else branch then sets _pageIndex back
                ' to 0 and jumps to 다음, which draws the first doctor in the same pass.
                If _pageIndex = daegiRows Then

                    For i = 0 To 0
                        moredaegi(i) = False
                    Next


                    For i = 0 To daegiCol - 1

                        If DIR.ophHospital = "1" Then
                            dt11 = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, _pageIndex, EnumInfo.안과, DIR.boryu, ccounts, jcounts, i, totring)
                        Else
                            dt11 = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, _pageIndex, EnumInfo.일반, DIR.boryu, ccounts, jcounts, i, totring)
                        End If
                        DpZone(i, dt11, suname, Sayu, daegiStartRow, daegiStartCol, ccounts, jcounts, totring)
                    Next
                    If DIR.dfontsizechg = "0" Then
                        sizeChange()
                    Else
                        sizeChangeCustom()
                    End If

                    If moredaegi(0) = True Then
                        For x As Integer = 0 To 0
                            If nowRotaion(x) > daegirotations(x) Then
                                daegirotations(x) += 1
                            Else
                                daegirotations(x) = 0
                                nowrotac += 1
                            End If
                        Next
                    Else
                        For i = 0 To 0
                            daegirotations(i) = 0
                        Next
                        _pageIndex = 0

                        If daegiCol Then
                            Exit Sub
                        Else
                            GoTo 다음
                        End If
                    End If
                    If nowrotac = 1 Then
                        _pageIndex = 0

                    End If
                    Timer2.Start()
                    Exit Sub
                Else
                End If

다음:

                ' Draws the doctor at _pageIndex into zone 0; DpZone reads daegirotations(0) to
                ' pick the block of ten patients and updates moredaegi(0) and nowRotaion(0) from
                ' the queue size.
                For i = 0 To 0


                    If DIR.ophHospital = "1" Then
                        dt11 = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, _pageIndex, EnumInfo.안과, DIR.boryu, ccounts, jcounts, i, totring)
                    Else
                        dt11 = JDQuery.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), 1, _pageIndex, EnumInfo.일반, DIR.boryu, ccounts, jcounts, i, totring)
                    End If
                    DpZone(i, dt11, suname, Sayu, daegiStartRow, daegiStartCol, ccounts, jcounts, totring)
                Next

                If DIR.dfontsizechg = "0" Then
                    sizeChange()
                Else
                    sizeChangeCustom()
                End If

                ' Advances after drawing. With 25 waiting patients, nowRotaion(0) is 2, so passes
                ' show patients 1-10, 11-20 and 21-25 while daegirotations(0) goes 0, 1, 2. On the
                ' third pass it returns to 0, rotates becomes 1 and _pageIndex moves to the next
                ' doctor. With ten or fewer patients the page advances at once.
                If moredaegi(0) = True Then
                    For x As Integer = 0 To 0
                        If nowRotaion(x) > daegirotations(x) Then
                            daegirotations(x) += 1
                        Else
                            daegirotations(x) = 0
                            rotates += 1
                        End If
                    Next
                Else
                    For i = 0 To 0
                        daegirotations(i) = 0
                    Next
                    _pageIndex += 1
                End If

                If rotates = 1 Then
                    _pageIndex += 1
                End If
                Timer2.Start()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Polls today's jd rows for called patients not yet popped up, shows a PopupJinryo for the
    ''' latest of them and stamps that row. isOpenForm blocks re-entry while the popup is being
    ''' prepared and is reset at the end.
    ''' </summary>
    Private Sub JDpopupchk()
        Dim popupChk As Boolean
        Dim dRS As IEnumerable(Of Jd)
        Dim nowDate As String
        Dim sqlStr As String
        Dim chart As String = String.Empty
        Dim time As String = String.Empty
        Dim jinChal As String = String.Empty
        Dim suName As String = String.Empty
        Dim popChk As String = String.Empty
        If isOpenForm = True Then Exit Sub

        nowDate = Format(DateTime.Now, "yyyyMMdd")

        sqlStr = " SELECT 1 FROM jd WHERE jd_ymd = @Ymd" &
                 "             AND (jd_check = '0' or jd_check = '2') AND jd_etc5 = '1' ORDER BY jd_time "

        popupChk =
            DpQueryFirst(Of Boolean)(mycon, sqlStr, New With {.Ymd = nowDate}, "cs2002")

        ' Rows that are back at jd_check '0' or '2' but still carry the shown flag '1' get it
        ' cleared, so if such a patient reaches jd_check '3' again, the selection below picks them
        ' up once more.
        If popupChk Then
            sqlStr = " UPDATE jd SET jd_etc5 = NULL" &
                     "               WHERE jd_etc5 = '1' " &
                     "               AND (jd_check = '2' or jd_check = '0') " &
                     "               AND jd_ymd = @Ymd "

            DpExecute(mycon,
                      sqlStr,
                      New With {.Ymd = nowDate}, "cs2002")

        End If


        ' Only jd_check '3' rows whose jd_etc5 is NULL, empty or 'A' qualify; an 'A' also forces
        ' the popup further down, whatever DIR.dgCallUp holds.
        sqlStr = " SELECT jd_jinchal, jd_chart, jd_suname, jd_time, jd_check, jd_boryu, jd_etc5" & vbCrLf &
                 "               FROM jd WHERE jd_ymd = @Ymd " & vbCrLf &
                 "               AND jd_check = '3'" & vbCrLf &
                 "               AND (jd_etc5 IS NULL OR jd_etc5 = '' OR jd_etc5 = 'A')" & vbCrLf &
                 "               ORDER BY jd_time "

        dRS =
            DpQuery(Of Jd)(mycon, sqlStr, New With {.Ymd = nowDate}, "cs2002")
        Dim DRR As Jd

        ' Because the rows are ordered by jd_time, the loop ends holding the latest qualifying
        ' row; only that patient is shown and flagged, and earlier ones stay eligible for later
        ' polls.
        For Each DRR In dRS
            chart = DRR.Chart
            time = DRR.Time
            suName = DRR.Suname
            jinChal = DRR.Jinchal
            popChk = DRR.Etc5
        Next

        If dRS.Count() > 0 Then
            If isOpenForm = True Then Exit Sub
            isOpenForm = True
            Dim quDP As New PopupJinryo
            With quDP
                .BringToFront()
                .TopMost = True
                .di.popLocation = DIR.popLocation    '상담실 좌표읽기 조건
                .di.dgSound = DIR.dgsound
                .di.computer = DIR.computer
                .myCon = mycon
            End With

            ' The doctor must be active today: either no stop date (doctor_jungji empty) with a
            ' start date on or before today, or a stop date on or after today; rows with
            ' doctor_etc3 '1' are excluded.
            sqlStr = " SELECT doctor_code, doctor_myung, doctor_jungji FROM doctor" & vbCrLf &
                     "                   WHERE (( doctor_jungji = '' AND doctor_ymd <= @Ymd )" & vbCrLf &
                     "                   OR ( doctor_jungji <> '' AND doctor_ymd <= @Ymd " & vbCrLf &
                     "                   AND doctor_jungji >= @Ymd )) " & vbCrLf &
                     "                   AND doctor_etc3 <> '1'" & vbCrLf &
                     "                   AND doctor_code = @Jinchal " & vbCrLf &
                     "                   ORDER BY doctor_code ASC, doctor_ymd DESC "

            Dim dRS2 As IEnumerable(Of Doctor) =
                    DpQuery(Of Doctor)(mycon, sqlStr, New With {.Ymd = nowDate, .Jinchal = jinChal}, "cs2002")
            Dim DRR2 As Doctor
            For Each DRR2 In dRS2
                quDP.di.Jinryo = DRR2.Myung
                ' With DIR.nameprotect 1, the displayed name keeps the first character, replaces
                ' the second with a star and keeps the rest, so a three-character name becomes
                ' first + ☆ + third; realName always gets the full name.
                If CDbl(DIR.nameprotect) = 0 Then
                    quDP.di.Name = suName
                    quDP.di.realName = suName
                ElseIf CDbl(DIR.nameprotect) = 1 Then
                    quDP.di.Name = Strings.Left(suName, 1) & "☆" & Mid(suName, 3)
                    quDP.di.realName = suName
                End If
            Next


            Dim str As String
            str = DIR.dpuse
            ' DIR.dpuse "2" mutes the media player while the popup is shown and unmutes it
            ' afterwards; "3" shows it without touching the player. With any other value, both the
            ' popup and the board refresh are skipped, but the row is still flagged below.
            Select Case str
                Case CType(2, String)
                    AxWindowsMediaPlayer1.settings.mute = True
                    '1:제일 먼저 호출 된 사람
                    If Trim(DIR.dgCallUp & "") = 1 Or popChk = "A" Then
                        quDP.Show()
                    End If
                    AxWindowsMediaPlayer1.settings.mute = False

                    showDaegiDisplay()
                Case CType(3, String)

                    '1:제일 먼저 호출 된 사람
                    If Trim(DIR.dgCallUp & "") = 1 Or popChk = "A" Then
                        quDP.Show()
                    End If
                    showDaegiDisplay()
            End Select

            ' Flags the shown row with jd_etc5 '1', identified by chart and call time, so it no
            ' longer matches the selection above.
            sqlStr = " UPDATE jd SET jd_etc5 = '1' " & vbCrLf &
                     "               WHERE jd_chart = @Chart" & vbCrLf &
                     "               AND jd_time = @jdTime "

            DpExecute(mycon,
                      sqlStr,
                      New With {.Chart = chart, .jdTime = time}, "cs2002")

        End If
        isOpenForm = False
    End Sub

    ''' <summary>
    ''' Reports whether the doctor with this code is closed now, going by today's first jinryoclose
    ''' row: "당일" means closed all day, "오전" closed up to and including jc_amtimesend, and "오후"
    ''' closed from jc_pmtimestart on. With no row, or any other value, it returns False.
    ''' </summary>
    Private Function IsJinryoClosed(ByVal jinCode As String) As Boolean

        Dim ymd As String = DateTime.Now.ToString("yyyyMMdd")
        Dim timee As String = DateTime.Now.ToString("HHmm")

        ' Nothing becomes an empty string and the code is escaped before it is placed into the
        ' query text.
        Dim sqlStrss As String = String.Format(" SELECT * from jinryoclose WHERE jc_code = '{0}' and jc_ymd = '{1}' ", MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(jinCode, "")), ymd)
        Dim dT2 As DataTable = My_SELECT(mycon, sqlStrss, WSREC.DBDir)

        If dT2.Rows.Count Then
            If dT2.Rows(0)("jc_timegubun") = "당일" Then
                Return True
            ElseIf dT2.Rows(0)("jc_timegubun") = "오전" Then
                ' Times compare as HHmm numbers: at 11:30, Val gives 1130, which counts as closed
                ' when jc_amtimesend is 1200.
                If Val(timee) <= Val(dT2.Rows(0)("jc_amtimesend")) Then
                    Return True
                End If
            ElseIf dT2.Rows(0)("jc_timegubun") = "오후" Then
                If Val(timee) >= Val(dT2.Rows(0)("jc_pmtimestart")) Then
                    Return True
                End If
            End If

        End If
        Return False

    End Function


    ''' <summary>
    ''' Paints one zone from the queue table dT1, and only ss 0 draws anything. It records how many
    ''' extra ten-patient pages the queue needs, copies names and reasons into arrays and hands ten
    ''' consecutive positions to pyosi. row and rows are reused as counters, and suname and Sayu are
    ''' resized locally because they are passed ByVal.
    ''' </summary>
    Private Sub DpZone(ByVal ss As Integer, ByVal dT1 As DataTable,
                      ByVal suname() As String, ByVal Sayu() As String,
                   ByVal row As Integer, ByVal rows As Integer, ByVal jCount() As String, ByVal cCount() As String, ByVal jjs() As String)

        '하나의 존을 즉, 진료실 1개를 뿌리는 테그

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

        If dT1.Rows.Count Then


            ' Arrays are padded to the next block boundary so pyosi can read past the last
            ' patient: 15 rows give 20 slots (0 to 19).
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
            lbldaegi(ss)(0).Text = CStr(dT1.Rows.Count)

            row = 0
            For Each row2 As DataRow In dT1.Rows()
                If CDbl(DIR.nameprotect) = 0 Then
                    suname(row) = CStr(row2("suName"))
                ElseIf CDbl(DIR.nameprotect) = 1 Then
                    suname(row) = Strings.Left(CStr(row2("suName")), 1) & "☆" & Mid(CStr(row2("suName")), 3)
                End If
                Sayu(row) = row2("jd_sayu")
                row += 1

            Next
            ' The start offset is daegirotations(ss) times ten. Rotation 2 starts at 20, so labels
            ' 0 to 9 receive positions 21 to 30, because pyosi takes 1-based positions. Queues of
            ' nine or fewer always start at 0.
            If dT1.Rows.Count > 9 Then
                rows = daegirotations(ss) * 9 + daegirotations(ss)
            Else
                rows = 0
            End If

            Select Case ss

                Case 0
                    pyosi("A", 0, rows + 1, dT1, suname, Sayu)
                    For ii As Integer = 1 To 9
                        rows = rows + 1
                        pyosi("A", ii, rows + 1, dT1, suname, Sayu)
                    Next
            End Select

            ' After drawing, rows ends at the last offset used (29 in the example above), and
            ' names up to that index are cleared.
            For i As Integer = 0 To rows
                suname(i) = Nothing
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
    ''' Paints the title pair for slot countNum of the current page. The last character of the
    ''' status at index _pageIndex + countNum picks the caption: "A" gives the name from cCount, "B"
    ''' gives "휴진", "C" gives "수술중", and anything else leaves the caption unchanged. The other label
    ''' gets jCount at the same index, and the result of JDQuery.JDQuery for the hospital type is
    ''' returned.
    ''' </summary>
    Private Function UpdateJinryoSlot(ByVal jCount() As String, ByVal cCount() As String,
                            ByVal countNum As Integer,
                            Optional ByVal jjs() As String = Nothing)
        Dim nowDate As String
        nowDate = Format(DateTime.Now, "yyyyMMdd")

        Select Case Strings.Right(jjs(_pageIndex * 1 + countNum), 1)
            Case "A"
                GetJinLabels("TN")(countNum).Text = cCount(_pageIndex * 1 + countNum)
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
            Case Else
        End Select
        GetJinLabels("T")(countNum).Text = jCount(_pageIndex * 1 + countNum)
        If DIR.ophHospital = "1" Then

            UpdateJinryoSlot = JDQuery.JDQuery(EnumInfo.안과, _pageIndex, DIR.boryu, 1, jCount, cCount, countNum, jjs)
        Else

            UpdateJinryoSlot = JDQuery.JDQuery(EnumInfo.일반, _pageIndex, DIR.boryu, 1, jCount, cCount, countNum, jjs)
        End If
    End Function

    ''' <summary>
    ''' Returns the one-element label arrays of the single zone: "TN" gives the title-number label,
    ''' "T" the title label, and anything else gives Nothing; callers index them by slot, so only
    ''' slot 0 exists.
    ''' </summary>
    Private Function GetJinLabels(ByVal Gubun As String) As DevComponents.DotNetBar.LabelX()

        Select Case Gubun
            Case CType("TN", String)
                Return {lblJinTitleNum1}

            Case CType("T", String)
                Return {lblJinTitle1}
            Case Else
                Return Nothing
        End Select
    End Function

End Class
