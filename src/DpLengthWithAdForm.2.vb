' Runs a waiting-room display form that shows today's doctors and their patient queues on a video
' layout, and pops up a notice when a patient is called. On load, the form picks its panel layout
' from DIR.dpuse, renders the queue through showDaegiDisplay and starts Timer3. showDaegiDisplay
' fills the labels one page at a time and restarts Timer2; _displayPassCount and the rotation
' arrays carry the paging position from one call to the next. JDpopupchk finds jd rows with check
' '3', shows a PopupJinryo for the latest one and stamps jd_etc5 = '1' so that call is not shown
' again. IsJinryoClosed reads the jinryoclose table, and showDaegiDisplay uses it to swap a
' doctor's kiosk group.
Imports pelnodexModels
Imports pelnodexModels.Cs2002
Imports pelnodexModCommon


Partial Public Class DpLengthWithAdForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm


#Region "DailyQuery"
#End Region


    ''' <summary>
    ''' Takes the form's Owner during Load.
    ''' </summary>
    Private frmInfoMain As frmInfoMain

    ''' <summary>
    ''' Set as a side effect of rendering, since nothing in this file sets it to True. Only index 0
    ''' is read here; when it is True, the rotation counters advance instead of being reset.
    ''' </summary>
    Private moredaegi() As Boolean

    ''' <summary>
    ''' The connection object passed to every query in this file and handed on to the popup form.
    ''' </summary>
    Public mycon As Object
    ''' <summary>
    ''' Rotation limit for each zone, read at index 0. It is compared against daegirotations to
    ''' decide when the page advances.
    ''' </summary>
    Private nowRotaion() As Integer
    ''' <summary>
    ''' Counts the refresh calls since the last page advance. It resets to 0 once it has reached
    ''' nowRotaion.
    ''' </summary>
    Private daegirotations() As Integer
    ''' <summary>
    ''' Display settings record; dpuse, Sayu, nameprotect, dgCallUp, ophHospital and the font-size
    ''' mode all come from here.
    ''' </summary>
    Friend DIR As modInfo.DinfoRecord

    Public Event NotifyFormEnded As IConfigurableForm.NotifyFormEndedEventHandler Implements IConfigurableForm.NotifyFormEnded

    ''' <summary>
    ''' Exposes mycon through the interface's myCon member, so callers can assign the connection
    ''' before the form loads.
    ''' </summary>
    Public Property DbConnection As Object Implements IConfigurableForm.myCon
        Get
            DbConnection = mycon
        End Get
        Set(value As Object)
            mycon = value
        End Set
    End Property

    ''' <summary>
    ''' The queue is rendered before the layout switch. As a result, the dpuse 1 path has already
    ''' drawn the labels and started Timer3 when it shows its message and exits, and it skips
    ''' InfoMentSetting.
    ''' </summary>
    Private Sub frmDpLengthWithAD02_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim screens() As Screen = Screen.AllScreens

        showDaegiDisplay()
        Timer3.Start()

        frmInfoMain = Owner

        Select Case DIR.dpuse
            Case 1
                modCommon.Msg("세로형은 기타영상 및 이미지광고만 가능합니다.", MessageBoxButtons.OK, 1, "")
                Exit Sub

            Case 2
                pnl_video1.Visible = True
                pnl_video1.Dock = DockStyle.Fill

                If pnl_video1.Visible = True Then
                    AxWindowsMediaPlayer1.uiMode = "none"
                End If

            Case 3
                pnl_video2.Visible = True
                pnl_video2.Dock = DockStyle.Fill

        End Select

        InfoMentSetting(screens)
    End Sub

    Private Sub frmDpLengthWithAD02_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the media player when the form closes.
        AxWindowsMediaPlayer1.close()
    End Sub

    Private Sub showDaegiDisplay()

        Dim i As Integer
        Dim iScreen As Integer
        Dim iDaegi As Integer
        Dim iDaegi1 As Integer

        ' Clears all 20 display rows to the dark background colour and hides their highlight
        ' panels, so rows left over from an earlier, longer list do not stay visible.
        For iLine As Integer = 0 To 19
            lblDname("A")(iLine).ForeColor = Color.FromArgb(45, 45, 48)
            lblSayu("A")(iLine).ForeColor = Color.FromArgb(45, 45, 48)

            pnljiningback("A")(iLine).Visible = False
        Next

        ' When Sayu is "1", the reason panels are shown with empty text for DpZone to fill;
        ' otherwise they are hidden.
        If DIR.Sayu = "1" Then
            For iLine As Integer = 0 To 19
                pnl("A")(iLine).Visible = True
                lblSayu("A")(iLine).Text = ""
            Next
        Else
            For iLine As Integer = 0 To 19
                pnl("A")(iLine).Visible = False
            Next
        End If

        Dim iDx As Integer

        Dim ComQry As String
        Dim sKiosk() As String
        Dim sKioskGubun() As String
        Dim bKiosk As Boolean

        '대기자 조회
        ComQry = Format(Date.Now, "yyyyMMdd")
        sKiosk = Nothing
        ' DoctorSQstr also fills sKiosk and bKiosk through its arguments. The returned array gives
        ' one kiosk group per doctor, in the same row order that DoctorQuery uses.
        sKioskGubun = Calculator.DoctorSQstr(WSREC.Kiosk, DIR.computer, sKiosk, bKiosk)

        Dim RS As DataTable
        RS = Calculator.DoctorQuery(ComQry, sKiosk)
        Dim iCount = RS.Rows.Count

        ' Preserve keeps the counters' values between timer-driven calls, which the paging logic
        ' depends on. The first call creates four zeroed entries.
        ReDim Preserve moredaegi(3)
        ReDim Preserve nowRotaion(3)
        ReDim Preserve daegirotations(3)

        If RS.Rows.Count = 0 Then
            Exit Sub
        ElseIf RS.Rows.Count >= 1 Then

            Dim itotcnt As Integer
            Dim iMod As Integer
            ' Dividing by 1 makes itotcnt equal to the row count and iMod equal to 0. For example,
            ' 5 rows give itotcnt 5 and iMod 0, so the itotcnt >= 1 path is taken.
            itotcnt = RS.Rows.Count \ 1
            iMod = RS.Rows.Count Mod 1


            Dim SjinCode() As String
            Dim sDoctorCode() As String
            Dim sDrs() As String
            Dim sDpName() As String
            Dim sDpCode() As String

            ' sDoctorCode and SjinCode get one slot more than the row count, while sDrs gets
            ' exactly one slot per row.
            ReDim Preserve sDoctorCode(RS.Rows.Count)
            ReDim Preserve SjinCode(RS.Rows.Count)
            ReDim Preserve sDrs(RS.Rows.Count - 1)

            ' i is the shared index for all three arrays. After the loop it equals the row count
            ' and is passed to DpZone.
            For Each dr As DataRow In RS.Rows '글로벌 작업시 num이 중간에 빠진경우에도 나오게
                Dim jinCode As String
                Dim DoctorCode As String

                jinCode = dr("doctor_code")
                DoctorCode = dr("doctor_myung")


                SjinCode(i) = jinCode
                sDoctorCode(i) = DoctorCode

                ' When bKiosk is False, sDrs entries are left as Nothing.
                If bKiosk Then
                    If WSREC.Kiosk Then

                        sDrs(i) = sKioskGubun(i)

                    ElseIf sKioskGubun(i) = "A" Then
                        ' A doctor in group A who is closed right now is shown in group B instead.
                        If IsJinryoClosed(SjinCode(i)) Then
                            sDrs(i) = "B"
                        Else
                            sDrs(i) = sKioskGubun(i)
                        End If

                    ElseIf sKioskGubun(i) = "B" Then

                        ' A group B doctor moves to group A only when CIcorpName is set and the
                        ' doctor is open; otherwise B is kept.
                        If Not BaseListR.실손보험청구.CIcorpName = "" Then
                            If IsJinryoClosed(SjinCode(i)) Then
                                sDrs(i) = sKioskGubun(i)
                            Else
                                sDrs(i) = "A"
                            End If
                        Else
                            sDrs(i) = sKioskGubun(i)
                        End If
                    Else
                        sDrs(i) = sKioskGubun(i)
                    End If
                End If

                i += 1
            Next

            If itotcnt = 0 Then

                For iDx = 0 To iMod - 1
                    Dim JdList3 As DataTable
                    If DIR.ophHospital = "1" Then
                        JdList3 = JDQuery.UpdateQueueLabels(lblJinT("TN"), lblJinT("T"), 1, _displayPassCount, EnumInfo.안과, DIR.boryu, sDoctorCode, SjinCode, iDx, sDrs)
                    Else
                        JdList3 = JDQuery.UpdateQueueLabels(lblJinT("TN"), lblJinT("T"), 1, _displayPassCount, EnumInfo.일반, DIR.boryu, sDoctorCode, SjinCode, iDx, sDrs)
                    End If
                    DpZone(iDx, JdList3, sDpName, sDpCode, i, iScreen, sDoctorCode, SjinCode, sDrs)
                Next
                If DIR.dfontsizechg = "0" Then
                    sizeChange()
                Else
                    sizeChangeCustom()
                End If

                If moredaegi(0) = True Then

                    For iDx = 0 To 0
                        If nowRotaion(iDx) > daegirotations(iDx) Then
                            daegirotations(iDx) += 1
                        Else
                            daegirotations(iDx) = 0
                        End If

                    Next
                Else
                    For iDx = 0 To 0
                        daegirotations(iDx) = 0
                    Next
                    _displayPassCount = 0
                End If

                Timer2.Start()
                Exit Sub

            ElseIf itotcnt >= 1 Then

                ' Once the pass count reaches itotcnt, the page position wraps. Because iMod is 0
                ' here, the inner loop does no work, moredaegi(0) stays False, and the pass count
                ' returns to 0 before the normal render below.
                If _displayPassCount = itotcnt Then

                    For iDx = 0 To 0
                        moredaegi(iDx) = False
                    Next

                    For iDx = 0 To iMod - 1

                        Dim JdList3 As DataTable
                        If DIR.ophHospital = "1" Then
                            JdList3 = JDQuery.UpdateQueueLabels(lblJinT("TN"), lblJinT("T"), 1, _displayPassCount, EnumInfo.안과, DIR.boryu, sDoctorCode, SjinCode, iDx, sDrs)
                        Else
                            JdList3 = JDQuery.UpdateQueueLabels(lblJinT("TN"), lblJinT("T"), 1, _displayPassCount, EnumInfo.일반, DIR.boryu, sDoctorCode, SjinCode, iDx, sDrs)
                        End If
                        DpZone(iDx, JdList3, sDpName, sDpCode, i, iScreen, sDoctorCode, SjinCode, sDrs)
                    Next

                    If DIR.dfontsizechg = "0" Then
                        sizeChange()
                    Else
                        sizeChangeCustom()
                    End If
                    If moredaegi(0) = True Then

                        For iDx = 0 To 0
                            If nowRotaion(iDx) > daegirotations(iDx) Then
                                daegirotations(iDx) += 1
                            Else
                                daegirotations(iDx) = 0
                                iDaegi += 1
                            End If
                        Next

                        If iDaegi = 1 Then
                            _displayPassCount = 0
                        End If

                        Timer2.Start()
                        Exit Sub
                    Else
                        For iDx = 0 To 0
                            daegirotations(iDx) = 0
                        Next
                        _displayPassCount = 0
                        If iMod <> 0 Then Exit Sub
                    End If
                End If

                ' The normal render draws zone 0 using the page selected by _displayPassCount,
                ' then applies the default or custom font sizing.
                For iDx = 0 To 0

                    Dim JdList3 As DataTable
                    If DIR.ophHospital = "1" Then
                        JdList3 = JDQuery.UpdateQueueLabels(lblJinT("TN"), lblJinT("T"), 1, _displayPassCount, EnumInfo.안과, DIR.boryu, sDoctorCode, SjinCode, iDx, sDrs)
                    Else
                        JdList3 = JDQuery.UpdateQueueLabels(lblJinT("TN"), lblJinT("T"), 1, _displayPassCount, EnumInfo.일반, DIR.boryu, sDoctorCode, SjinCode, iDx, sDrs)
                    End If
                    DpZone(iDx, JdList3, sDpName, sDpCode, i, iScreen, sDoctorCode, SjinCode, sDrs)
                Next

                If DIR.dfontsizechg = "0" Then
                    sizeChange()
                Else
                    sizeChangeCustom()
                End If
                ' While more entries remain, the page advances once every nowRotaion + 1 calls.
                ' With nowRotaion(0) = 2, daegirotations(0) goes 0 to 1 to 2, and the third call
                ' resets it to 0 and bumps iDaegi1.
                If moredaegi(0) = True Then
                    For iDx = 0 To 0
                        If nowRotaion(iDx) > daegirotations(iDx) Then
                            daegirotations(iDx) += 1
                        Else
                            daegirotations(iDx) = 0
                            iDaegi1 += 1
                        End If
                    Next
                Else
                    For iDx = 0 To 0
                        daegirotations(iDx) = 0
                    Next
                    ' With nothing more to show, the pass count advances anyway; the wrap check
                    ' above brings it back to 0 once it reaches itotcnt.
                    _displayPassCount += 1
                End If

                If iDaegi1 = 1 Then
                    _displayPassCount += 1
                End If

                ' Restarts Timer2 after each render.
                Timer2.Start()
                Exit Sub

            End If

        End If
    End Sub


    ''' <summary>
    ''' Shows a call popup for the most recent jd row that is flagged as called, then marks that row
    ''' so later calls skip it.
    ''' </summary>
    Private Sub JDpopupchk()

        Dim ElapsedTime As String = ""

        Dim SQL1 As String

        Dim pjinCode As String = ""
        Dim pName As String = ""
        Dim pTime As String = ""
        Dim pChart As String = ""


        Dim jdItems As IEnumerable(Of pelnodexModels.Cs2002.Jd)

        ' isOpenForm guards against re-entry while a popup is being prepared. It is set before the
        ' popup is built and cleared at the end.
        If isOpenForm Then Exit Sub

        Dim pYmd As String = Format(Date.Now, "yyyyMMdd")

        SQL1 = " SELECT 1 FROM jd WHERE jd_ymd = @Ymd
             AND (jd_check = '0' or jd_check = '2') AND jd_etc5 = '1' ORDER BY jd_time "

        ' Rows that were stamped '1' but whose check has returned to '0' or '2' have the stamp
        ' cleared, so they can be called again when they next reach check '3'.
        If modCommon.DpQueryFirst(Of Boolean)(mycon, SQL1, New With {.Ymd = pYmd}, "cs2002") Then

            SQL1 = " UPDATE jd SET jd_etc5 = NULL
               WHERE jd_etc5 = '1'
               AND (jd_check = '2' or jd_check = '0') 
               AND jd_ymd = @Ymd "

            modCommon.DpExecute(mycon, SQL1, New With {.Ymd = pYmd}, "cs2002")

        End If

        ' Picks up the called patients (check '3') who are not yet stamped, plus rows whose etc5
        ' is 'A'.
        SQL1 = " SELECT jd_jinchal, jd_chart, jd_suname, jd_time, jd_check, jd_boryu, jd_etc5
               FROM jd WHERE jd_ymd = @Ymd 
               AND jd_check = '3'
               AND (jd_etc5 IS NULL OR jd_etc5 = '' OR jd_etc5 = 'A')
               ORDER BY jd_time "

        jdItems = modCommon.DpQuery(Of Cs2002.Jd)(mycon, SQL1, New With {.Ymd = pYmd}, "cs2002")

        ' Each iteration overwrites the p variables, so the last row in jd_time order supplies the
        ' popup data.
        For Each jdItem In jdItems
            pChart = jdItem.Chart
            pTime = jdItem.Time
            pName = jdItem.Suname
            pjinCode = jdItem.Jinchal
            ElapsedTime = jdItem.Etc5
        Next

        '자동호출
        If jdItems.Count > 0 Then
            If isOpenForm Then Exit Sub

            isOpenForm = True

            Dim frmP As New PopupJinryo
            With frmP
                .BringToFront()
                .TopMost = True

                .di.popLocation = DIR.popLocation
                .di.dgSound = DIR.dgsound
                .di.computer = DIR.computer

                .myCon = mycon

                ' Selects doctor records that are active today: either with no stop date, or with
                ' a stop date on or after today. Records with doctor_etc3 = '1' are excluded.
                SQL1 = " SELECT doctor_code, doctor_myung, doctor_jungji FROM doctor
                   WHERE (( doctor_jungji = '' AND doctor_ymd <= @Ymd )
                   OR ( doctor_jungji <> '' AND doctor_ymd <= @Ymd 
                   AND doctor_jungji >= @Ymd )) 
                   AND doctor_etc3 <> '1'
                   AND doctor_code = @Jinchal 
                   ORDER BY doctor_code ASC, doctor_ymd DESC "

                Dim pyItems As IEnumerable(Of Cs2002.Doctor) = modCommon.DpQuery(Of Cs2002.Doctor)(mycon, SQL1, New With {.Ymd = pYmd, .Jinchal = pjinCode}, "cs2002")

                For Each pyItem In pyItems
                    .di.Jinryo = pyItem.Myung
                    If DIR.nameprotect = 0 Then
                        .di.Name = pName
                        .di.realName = pName
                    ElseIf DIR.nameprotect = 1 Then
                        ' With nameprotect 1, the second character is masked, so a three-letter
                        ' name "ABC" becomes "A☆C". realName always keeps the full name.
                        .di.Name = Strings.Left(pName, 1) & "☆" & Mid(pName, 3)
                        .di.realName = pName
                    End If

                Next

            End With

            ' When dpuse is 1 the popup is never shown, but the row is still stamped below.
            Select Case DIR.dpuse
                Case 2
                    ' The video is muted around the Show call and unmuted straight after it.
                    AxWindowsMediaPlayer1.settings.mute = True

                    ' The popup opens when call-up is enabled in settings, or when the row's etc5
                    ' was 'A'.
                    If Trim(DIR.dgCallUp) = 1 Or ElapsedTime = "A" Then
                        frmP.Show

                    End If
                    AxWindowsMediaPlayer1.settings.mute = False

                    showDaegiDisplay()

                Case 3
                    If Trim(DIR.dgCallUp) = 1 Or ElapsedTime = "A" Then
                        frmP.Show

                    End If

                    showDaegiDisplay()

            End Select

            ' Stamping etc5 = '1' keeps this row out of the selection above on later runs.
            SQL1 = " UPDATE jd SET jd_etc5 = '1' 
               WHERE jd_chart = @Chart
               AND jd_time = @jdTime "

            modCommon.DpExecute(mycon, SQL1, New With {.Chart = pChart, .jdTime = pTime}, "cs2002")

        End If

        ' Cleared on the no-row path as well.
        isOpenForm = False

    End Sub

    ''' <summary>
    ''' Returns True when today's jinryoclose entry for the code covers the current time, and False
    ''' when there is no entry or the time type is not recognised.
    ''' </summary>
    Private Function IsJinryoClosed(jinCode As String) As Boolean

        Dim queryToday As String, result1 As DataTable
        Dim ChartDate As String = Date.Now.ToString("yyyyMMdd")
        Dim ChartTime As String = Date.Now.ToString("HHmm")

        '당일휴진
        queryToday = String.Format(" SELECT * from jinryoclose WHERE jc_code = '{0}' and jc_ymd = '{1}' ",
                               MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(jinCode, "")), ChartDate)

        result1 = modInfo.My_SELECT(mycon, queryToday, WSREC.DBDir)
        'if no result 체크중단
        Dim a As Integer = result1.Rows.Count
        ' No close entry for today means the doctor is open.
        If a = 0 Then
            IsJinryoClosed = False
            Exit Function
        End If
        ' Only the first matching row is checked. "당일" closes the whole day, "오전" closes until the
        ' morning end time, and "오후" closes from the afternoon start time.
        If result1.Rows(0).Item("jc_timegubun") = "당일" Then
            IsJinryoClosed = True
        ElseIf result1.Rows(0).Item("jc_timegubun") = "오전" Then
            ' Times are compared as HHmm numbers. At 10:30 with jc_amtimesend "1200", 1030 <= 1200
            ' holds, so the doctor is closed.
            If Val(ChartTime) <= Val(result1.Rows(0).Item("jc_amtimesend")) Then
                IsJinryoClosed = True
            Else
                IsJinryoClosed = False
            End If
        ElseIf result1.Rows(0).Item("jc_timegubun") = "오후" Then
            ' At 14:00 with jc_pmtimestart "1330", 1400 >= 1330 holds, so the doctor is closed.
            If Val(ChartTime) >= Val(result1.Rows(0).Item("jc_pmtimestart")) Then
                IsJinryoClosed = True
            Else
                IsJinryoClosed = False
            End If
        Else
            IsJinryoClosed = False
        End If

        Exit Function


    End Function


End Class
