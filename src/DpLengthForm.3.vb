' Drives a waiting-room display form: on load it chooses a video panel by DIR.dpuse, then draws
' one doctor's queue page at a time from today's doctor rows. Pages rotate through the shared
' _rotationCycle field and the moredaegi, nowRotaion and daegirotations arrays. JDpopupchk polls
' the jd table for rows with jd_check '3', raises a PopupJinryo notice, and stamps the row with
' jd_etc5 '1' so the same row is not picked up again. IsJinryoClosed reads the jinryoclose table
' to flip a doctor's status letter, and every query goes through the mycon connection exposed by
' IConfigurableForm.myCon.
Imports DevComponents.DotNetBar
Imports MySql.Data.MySqlClient
Imports pelnodexModCommon

Partial Public Class DpLengthForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

#Region "Properties Of Form"


    ''' <summary>
    ''' Wraps the _JDQuery field; showDaegiDisplay calls UpdateQueueLabels through it for every page
    ''' it draws.
    ''' </summary>
    Private Property JdQueries As JdQuery
        Get
            Return _JDQuery
        End Get
        Set(value As JdQuery)
            _JDQuery = value
        End Set
    End Property


#End Region

#Region "Loading Functions"

    ''' <summary>
    ''' The queue board is drawn and Timer3 started before the dpuse check, so the board exists even
    ''' when dpuse 1 returns early.
    ''' </summary>
    Private Sub frmDpLengthWithAD06_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim allScreens As Screen() = Screen.AllScreens

        showDaegiDisplay()
        Timer3.Start()

        frmInfoMain = Me.Owner

        Select Case DIR.dpuse
            ' dpuse 1 only shows the message and returns, so InfoMentSetting is not run for that
            ' layout.
            Case 1
                MsgBox("세로형은 기타영상 및 이미지광고만 가능합니다.")
                Return
            Case 2

                pnl_video1.Visible = True
                pnl_video1.Dock = DockStyle.Fill
                ' The Visible check always passes because Visible was set just above, so the
                ' player always loses its built-in controls in layout 2.
                If pnl_video1.Visible = True Then
                    AxWindowsMediaPlayer1.uiMode = "none"
                End If
            Case 3
                pnl_video2.Visible = True
                pnl_video2.Dock = DockStyle.Fill

        End Select

        InfoMentSetting(allScreens)
    End Sub
    Private Sub frmDpLengthWithAD06_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the player here releases its media when the form goes away.
        AxWindowsMediaPlayer1.close()
    End Sub

    ''' <summary>
    ''' Resets the 20 slots of group "A", loads today's doctors, and draws the page chosen by
    ''' _rotationCycle. Repeated calls move through doctors one page at a time.
    ''' </summary>
    Private Sub showDaegiDisplay()

        ' Slot text is set to the dark background colour and the back panels are hidden, so stale
        ' entries vanish before the new page is drawn.
        For i = 0 To 19
            lblDname("A")(i).ForeColor = Color.FromArgb(45, 45, 48)
            lblSayu("A")(i).ForeColor = Color.FromArgb(45, 45, 48)
            pnljiningback("A")(i).Visible = False
        Next
        ' Only when DIR.Sayu is "1" are the reason panels shown, and their text is cleared here.
        If DIR.Sayu = "1" Then
            For i = 0 To 19
                pnl("A")(i).Visible = True
                lblSayu("A")(i).Text = ""
            Next
        Else
            For i = 0 To 19
                pnl("A")(i).Visible = False
            Next
        End If
        Dim curYmd As String = Format(Date.Now(), "yyyyMMdd")

        Dim doctorCodeList As String() = Nothing
        Dim isDoctorList As Boolean
        ' DoctorSQstr fills doctorCodeList and isDoctorList through its ByRef arguments, and
        ' DoctorQuery then uses that code list.
        Dim doctorList As String() = DataQuery.DoctorSQstr(WSREC.Kiosk, DIR.computer, doctorCodeList, isDoctorList)
        Dim dt As DataTable = DataQuery.DoctorQuery(curYmd, doctorCodeList)

        Const itemCnt As Integer = 1
        ' ReDim Preserve keeps the rotation counters between calls while making sure index 0
        ' exists. Only index 0 is used below.
        ReDim Preserve moredaegi(3)
        ReDim Preserve nowRotaion(3)
        ReDim Preserve daegirotations(3)
        Dim reDayList As Integer
        Dim pname As String()
        Dim pday As String()
        Dim doctorName() As String
        Dim doctorCode() As String
        Dim docname As String
        Dim doccode As String
        Dim infoList As String()
        Dim dtx As DataTable
        Dim spinDegi As Integer
        Dim spinDoc As Integer

        ' With no doctors the board stays cleared and Timer2 is not restarted.
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        ' With one item per page, a equals the row count and b is zero. For example, 3 doctors
        ' give a = 3 and b = 0.
        Dim a As Integer = dt.Rows.Count \ 1
        Dim b As Integer = dt.Rows.Count Mod 1

        ReDim Preserve doctorName(dt.Rows.Count)
        ReDim Preserve doctorCode(dt.Rows.Count)
        ReDim Preserve infoList(dt.Rows.Count - 1)


        Dim l As Integer = 0
        For Each r As DataRow In dt.Rows
            ' Despite the local names, doctorCode gets doctor_code and doctorName gets
            ' doctor_myung.
            docname = r("doctor_code")
            doccode = r("doctor_myung")
            doctorCode(l) = docname
            doctorName(l) = doccode

            ' infoList is filled only when isDoctorList is set. Otherwise its entries stay Nothing
            ' for UpdateQueueLabels.
            If isDoctorList Then
                If WSREC.Kiosk Then
                    infoList(l) = doctorList(l)

                Else

                    ' A status of "A" is downgraded to "B" while the doctor's closing entry for
                    ' today is active.
                    If doctorList(l) = "A" Then
                        If IsJinryoClosed(doctorCode(l)) = True Then
                            infoList(l) = "B"
                        Else
                            infoList(l) = doctorList(l)
                        End If
                    ElseIf doctorList(l) = "B" Then


                        ' A "B" is raised to "A" only when CIcorpName is set and the doctor is not
                        ' closed. Otherwise the letter passes through unchanged.
                        If BaseListR.실손보험청구.CIcorpName <> "" Then

                            If IsJinryoClosed(doctorCode(l)) = False Then
                                infoList(l) = "A"
                            Else
                                infoList(l) = doctorList(l)
                            End If
                        Else
                            infoList(l) = doctorList(l)
                        End If
                    Else
                        infoList(l) = doctorList(l)
                    End If
                End If

            End If

            l += 1
        Next

        If a = 0 Then
            For ix As Integer = 0 To b - 1
                dtx = JdQueries.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), itemCnt, _rotationCycle, If(DIR.ophHospital = "1", EnumInfo.안과, EnumInfo.일반), DIR.boryu, doctorName, doctorCode, ix, infoList)
                DpZone(ix, dtx, pname, pday, l, reDayList, doctorName, doctorCode, infoList)
            Next

            If DIR.dfontsizechg = "0" Then
                sizeChange()
            Else
                sizeChangeCustom()
            End If
            If moredaegi(0) Then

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
                _rotationCycle = 0

            End If
            Timer2.Start()
        ElseIf (a) >= 1 Then
            ' _rotationCycle equal to a means every doctor page has been shown. moredaegi(0) is
            ' cleared, so the Else below resets the cycle to 0 and, with b = 0, jumps to redraw
            ' page 0.
            If _rotationCycle = a Then
                For i = 0 To 0
                    moredaegi(i) = False

                Next

                For ix As Integer = 0 To b - 1
                    dtx = JdQueries.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), itemCnt, _rotationCycle, If(DIR.ophHospital = "1", EnumInfo.안과, EnumInfo.일반), DIR.boryu, doctorName, doctorCode, ix, infoList)
                    DpZone(ix, dtx, pname, pday, l, reDayList, doctorName, doctorCode, infoList)
                Next

                If DIR.dfontsizechg = "0" Then
                    sizeChange()
                Else
                    sizeChangeCustom()
                End If
                If moredaegi(0) Then
                    For i = 0 To 0
                        If nowRotaion(i) > daegirotations(i) Then
                            daegirotations(i) += 1

                        Else
                            daegirotations(i) = 0

                            ' spinDegi is a local that starts at 0, so a value of 1 means the
                            ' waiting-list sub-rotation wrapped during this call.
                            spinDegi += 1

                        End If

                    Next

                Else
                    For i = 0 To 0
                        daegirotations(i) = 0

                    Next
                    _rotationCycle = 0
                    If b = 0 Then
                        GoTo jump

                    End If
                    Exit Sub
                End If
                If spinDegi = 1 Then
                    _rotationCycle = 0

                End If
                Timer2.Start()

            Else
' Draws the doctor page at index _rotationCycle. For 3 doctors the pages go 0, 1, 2, then the
' branch above wraps back to 0.
jump:
                For i = 0 To 0
                    dtx = JdQueries.UpdateQueueLabels(GetJinLabels("TN"), GetJinLabels("T"), itemCnt, _rotationCycle, If(DIR.ophHospital = "1", EnumInfo.안과, EnumInfo.일반), DIR.boryu, doctorName, doctorCode, i, infoList)
                    DpZone(i, dtx, pname, pday, l, reDayList, doctorName, doctorCode, infoList)
                Next

                If DIR.dfontsizechg = "0" Then
                    sizeChange()
                Else
                    sizeChangeCustom()
                End If
                If moredaegi(0) Then
                    For i = 0 To 0
                        ' Extra waiting pages for the same doctor are stepped through first. Once
                        ' daegirotations(0) no longer trails nowRotaion(0), it resets and spinDoc
                        ' marks the wrap.
                        If nowRotaion(i) > daegirotations(i) Then
                            daegirotations(i) += 1

                        Else
                            daegirotations(i) = 0
                            spinDoc += 1

                        End If

                    Next

                Else
                    For i = 0 To 0
                        daegirotations(i) = 0

                    Next
                    ' With no overflow pages, the cycle moves straight to the next doctor.
                    _rotationCycle += 1
                End If
                ' After the doctor's extra pages have wrapped, the cycle moves on to the next
                ' doctor.
                If spinDoc = 1 Then
                    _rotationCycle += 1

                End If
                ' Timer2 is restarted after each page is drawn.
                Timer2.Start()

            End If
        End If
    End Sub

    Private Sub JDpopupchk()
        Dim jdPChk As String = ""
        Dim jdPJinchal As String = ""
        Dim jdPname As String = ""
        Dim jdPChart As String = ""
        Dim jdPTime As String = ""

        ' isOpenForm keeps a second call from opening another popup while one is being built.
        If isOpenForm = True Then Return
        Dim curYmd As String = Format(Date.Now(), "yyyyMMdd")

        Dim sql As String = " SELECT 1 FROM jd WHERE jd_ymd = @Ymd
             AND (jd_check = '0' or jd_check = '2') AND jd_etc5 = '1' ORDER BY jd_time "

        ' The SELECT 1 comes back true when any of today's rows with check '0' or '2' still
        ' carries etc5 '1'. Those flags are cleared so the rows can be notified again later.
        If modCommon.DpQueryFirst(Of Boolean)(mycon, sql, New With {.Ymd = curYmd}, "cs2002") = True Then
            sql = " UPDATE jd SET jd_etc5 = NULL
               WHERE jd_etc5 = '1'
               AND (jd_check = '2' or jd_check = '0') 
               AND jd_ymd = @Ymd "

            modCommon.DpExecute(mycon,
                                sql,
                                New With {.Ymd = curYmd},
                                "cs2002")
        End If

        '접수후 중지 구현A
        sql = " SELECT jd_jinchal, jd_chart, jd_suname, jd_time, jd_check, jd_boryu, jd_etc5
               FROM jd WHERE jd_ymd = @Ymd 
               AND jd_check = '3'
               AND (jd_etc5 IS NULL OR jd_etc5 = '' OR jd_etc5 = 'A')
               ORDER BY jd_time "

        Dim lists = modCommon.DpQuery(Of pelnodexModels.Cs2002.Jd)(mycon,
                                                sql,
                                                New With {.Ymd = curYmd},
                                                "cs2002")
        ' Each pass overwrites the variables, so the last row by jd_time, the latest one, is the
        ' one announced.
        For Each item In lists
            jdPChart = item.Chart
            jdPTime = item.Time
            jdPname = item.Suname
            jdPJinchal = item.Jinchal
            jdPChk = item.Etc5
        Next

        If lists.Count > 0 Then
            ' isOpenForm is set before the popup is built and cleared at the end of the method.
            If isOpenForm = True Then Return
            isOpenForm = True

            With New PopupJinryo

                .BringToFront()
                .TopMost = True
                .di.popLocation = DIR.popLocation
                .di.dgSound = DIR.dgsound
                .di.computer = DIR.computer
                .myCon = mycon

                sql = " SELECT doctor_code, doctor_myung, doctor_jungji FROM doctor
                   WHERE (( doctor_jungji = '' AND doctor_ymd <= @Ymd )
                   OR ( doctor_jungji <> '' AND doctor_ymd <= @Ymd 
                   AND doctor_jungji >= @Ymd )) 
                   AND doctor_etc3 <> '1'
                   AND doctor_code = @Jinchal 
                   ORDER BY doctor_code ASC, doctor_ymd DESC "

                ' The doctor query keeps only entries active on today's date and not excluded by
                ' doctor_etc3. Each match overwrites .di.Jinryo, so the last row wins.
                Dim doctorLists = modCommon.DpQuery(Of pelnodexModels.Cs2002.Doctor)(mycon,
                                                                             sql,
                                                                             New With {.Ymd = curYmd, .Jinchal = jdPJinchal},
                                                                             "cs2002")
                Dim doctor As pelnodexModels.Cs2002.Doctor
                For Each doctor In doctorLists
                    .di.Jinryo = doctor.Myung
                    If DIR.nameprotect = 0 Then
                        .di.Name = jdPname
                        .di.realName = jdPname
                    ElseIf DIR.nameprotect = 1 Then
                        ' With nameprotect 1 the second character is replaced by a star. For
                        ' example, a three-letter name "ABC" is shown as "A☆C", while realName
                        ' keeps the full name.
                        .di.Name = Microsoft.VisualBasic.Left(jdPname, 1) & "☆" & Microsoft.VisualBasic.Mid(jdPname, 3)
                        .di.realName = jdPname
                    End If
                Next

                Select Case DIR.dpuse
                    Case 2

                        ' The video is muted around Show so the popup's call sound is not drowned
                        ' out.
                        AxWindowsMediaPlayer1.settings.mute = True
                        ' The popup appears only when dgCallUp is "1" or the row's etc5 is "A".
                        ' The board is redrawn either way.
                        If Trim(DIR.dgCallUp & "") = "1" Or jdPChk = "A" Then
                            .Show()
                        End If
                        AxWindowsMediaPlayer1.settings.mute = False
                        showDaegiDisplay()
                    Case 3
                        If Trim(DIR.dgCallUp & "") = "1" Or jdPChk = "A" Then
                            .Show()
                        End If
                        showDaegiDisplay()
                End Select
            End With

            ' The row is matched by chart and time and stamped '1' so the next poll skips it.
            sql = " UPDATE jd SET jd_etc5 = '1' 
               WHERE jd_chart = @Chart
               AND jd_time = @jdTime "
            modCommon.DpExecute(mycon,
                      sql,
                      New With {.Chart = jdPChart, .jdTime = jdPTime},
                      "cs2002")
        End If

        isOpenForm = False
    End Sub

    ''' <summary>
    ''' Returns True when the doctor has a jinryoclose entry for today that covers the current time.
    ''' </summary>
    Private Function IsJinryoClosed(ByVal jinCode As String) As Boolean
        Dim nowYmd As String = DateTime.Now.ToString("yyyyMMdd")
        Dim nowTime As String = DateTime.Now.ToString("HHmm")
        ' Backslashes and single quotes are escaped because the code is placed directly inside the
        ' SQL text.
        Dim strSql As String = String.Format(" SELECT * from jinryoclose WHERE jc_code = '{0}' and jc_ymd = '{1}' ",
                                   Replace(Replace(jinCode, "\", "\\"), "'", "''"),
                                   nowYmd)
        Dim dt As DataTable = modInfo.My_SELECT(mycon, strSql, WSREC.DBDir)
        If dt.Rows.Count = 0 Then
            Return False
        End If

        ' Only the first row is checked. "당일" closes for the whole day.
        If dt.Rows(0)("jc_timegubun") = "당일" Then
            Return True
        ElseIf dt.Rows(0)("jc_timegubun") = "오전" Then
            ' For "오전", times are compared as HHmm numbers. For example, at 1130 with
            ' jc_amtimesend 1200, 1130 <= 1200 holds, so the doctor counts as closed.
            If Val(nowTime) <= Val(dt.Rows(0)("jc_amtimesend")) Then
                Return True
            End If
        ElseIf dt.Rows(0)("jc_timegubun") = "오후" Then
            ' For "오후", the doctor counts as closed from jc_pmtimestart onward. Any other value
            ' falls through to False.
            If Val(nowTime) >= Val(dt.Rows(0)("jc_pmtimestart")) Then
                Return True
            End If
        End If
        Return False
    End Function

#End Region

    ''' <summary>
    ''' Lets the owner hand in the shared connection through IConfigurableForm before loading. Every
    ''' query in this form uses it.
    ''' </summary>
    Public Property myCon1 As Object Implements IConfigurableForm.myCon
        Get
            Return mycon
        End Get
        Set(value As Object)
            mycon = value
        End Set
    End Property

End Class
