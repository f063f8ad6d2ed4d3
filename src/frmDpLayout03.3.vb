' Places this form on a chosen screen, builds one scrolling announcement line from the dinfoment
' table and then keeps it moving in a loop inside Load until escExit becomes True. JDpopupchk
' reads today's jd rows, clears or sets jd_etc5 flags and, for the latest jd_check '3' row, fills
' a PopupJinryo window and may show it. DpZone chooses by NumGubun whether zone A alone or zones A
' and B are filled, and by dzFirst whether DisplayZones or DisplayZonesPlus fills them. Both fetch
' rows through JDQuery.UpdateQueueLabels, copy names and jd_sayu into arrays and pass five slots
' to pyosi, or blank the zone through nullA or nullB when no rows return. IsJinryoClosed answers
' from the jinryoclose table whether a code is closed right now.
Option Explicit On
Imports pelnodexModels.modInfo
Imports pelnodexModels.modConstant
Imports pelnodexModCommon.modCommon
Imports pelnodexModCom.ModCommon2
Imports pelnodexModCommon.modSocket
Imports pelnodexModCom.modCom
Imports pelnodexModCom.ScanComm

Partial Public Class frmDpLayout03
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Load never returns on its own: after setup it runs the scrolling loop below, so every later
    ''' event of this form is handled only through the DoEvents call inside that loop.
    ''' </summary>
    Private Sub frmDpLayout03_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Dim screens = System.Windows.Forms.Screen.AllScreens

        ' With two or more screens, dpway "1" picks the second screen and "0" the first; any other
        ' dpway value leaves screenWidth, screenheight and the close button untouched.
        If screens.Length >= 2 Then
            If DIR.dpway = "1" Then
                screenWidth = screens(1).Bounds.Width
                screenheight = screens(1).Bounds.Height
                ' The close button sits 30 pixels from the right edge of the chosen screen, e.g. X
                ' = 1890 on a 1920-wide screen.
                btnclose.Location = New Point(screens(1).Bounds.Width - 30, 3)
            ElseIf DIR.dpway = "0" Then
                screenWidth = screens(0).Bounds.Width
                screenheight = screens(0).Bounds.Height
                btnclose.Location = New Point(screens(0).Bounds.Width - 30, 3)
            End If
        Else
            screenWidth = screens(0).Bounds.Width
            screenheight = screens(0).Bounds.Height
            btnclose.Location = New Point(screens(0).Bounds.Width - 30, 3)
        End If

        showDaegiDisplay()

        Timer3.Start()

        ' DirectCast throws InvalidCastException if the owner is a different form type; an owner
        ' of Nothing just yields Nothing.
        frmInfoMain = DirectCast(Me.Owner, frmInfoMain)
        ArrangeLabels()

        Dim dSql As String
        Dim dF As String = ""
        Dim di As DataTable

        Dim fs05 As FontStyle
        If DIR.AnefontBold = True Then
            fs05 = FontStyle.Bold
        Else
            fs05 = FontStyle.Regular
        End If

        ' Single quotes in the computer name are doubled so the value stays inside the SQL string
        ' literal.
        dSql = " SELECT * FROM dinfoment where dif_computer = '" & Replace(DIR.computer, "'", "''") & "' ORDER BY dif_code "
        di = My_SELECT(mycon, dSql, WSREC.DBDir)

        Dim dShow() As String
        ReDim dShow(0)
        Dim idx As Integer
        Dim Loc As System.Drawing.Point

        ' Each dif_value2, in dif_code order, is followed by five spaces, so rows "A" and "B" give
        ' "A     B     "; with no rows the fixed Korean prompt text is shown instead.
        If di.Rows.Count <> 0 Then
            For Each dirr As DataRow In di.Rows
                ReDim Preserve dShow(idx)
                dShow(idx) = dirr("dif_value2") & "     "
                idx += 1
            Next
            For i As Integer = 0 To idx - 1
                dF = dF & dShow(i)
            Next
        Else
            dF = "안내멘트를 설정해주세요!!"
        End If

        Timer2.Interval = DIR.Dspeed

        txtInfo.Text = dF
        txtInfo.ForeColor = Color.FromArgb(DIR.Red, DIR.Green, DIR.Blue)
        txtInfo.Font = New Font(DIR.AnefontFamily, DIR.AnefontSize, fs05)
        ' Width grows with text length and font size: 50 characters at size 20 give 50 * (20 + 30)
        ' = 2500 pixels, enough that the text is not clipped while it scrolls.
        txtInfo.Width = Len(txtInfo.Text) * (DIR.AnefontSize + 30)

        CheckForIllegalCrossThreadCalls = False
        ' Loc keeps the label's original Y; the loop assigns Loc back to the label on each step,
        ' which restores that Y after the resets below move it.
        Loc.Y = txtInfo.Location.Y
        Loc.X = txtInfo.Location.X

        If screens.Length >= 2 Then
            If DIR.dpway = "1" Then
                screenWidth = screens(1).Bounds.Width
                screenheight = screens(1).Bounds.Height
                ' New Point(Integer) packs X into the low 16 bits and Y into the high 16 bits, so
                ' a width of 1920 places the label at X = 1920, Y = 0, just past the right edge.
                txtInfo.Location = New Point(screenWidth)
            ElseIf DIR.dpway = "0" Then
                screenWidth = screens(0).Bounds.Width
                screenheight = screens(0).Bounds.Height
                txtInfo.Location = New Point(screenWidth)
            End If
        Else
            screenWidth = screens(0).Bounds.Width
            screenheight = screens(0).Bounds.Height
            txtInfo.Location = New Point(screenWidth)
        End If
        ' Each pass moves the text 3 pixels left and pauses by AneSpeed: 0 sleeps 100 ms and 100
        ' sleeps 5 ms, while any value other than 0, 20, 40, 60, 80 or 100 gives no pause at all.
        Do
            Loc.X = txtInfo.Location.X - 3
            ' DoEvents lets timers, clicks and the escExit change be processed while this loop
            ' holds the UI thread; without it the loop could never end.
            Application.DoEvents()
            txtInfo.Location = Loc
            Select Case DIR.AneSpeed
                Case 0
                    System.Threading.Thread.Sleep(100)
                Case 20
                    System.Threading.Thread.Sleep(50)
                Case 40
                    System.Threading.Thread.Sleep(30)
                Case 60
                    System.Threading.Thread.Sleep(15)
                Case 80
                    System.Threading.Thread.Sleep(10)
                Case 100
                    System.Threading.Thread.Sleep(5)
            End Select
            ' Once the text has moved fully off the left side, it restarts at the right edge; with
            ' size 20 and 50 characters the limit is X < -(25 * 50) = -1250.
            If Loc.X < 0 - (DIR.AnefontSize + 5) * Len(txtInfo.Text) Then
                If screens.Length >= 2 Then
                    If DIR.dpway = "1" Then
                        screenWidth = screens(1).Bounds.Width
                        screenheight = screens(1).Bounds.Height
                        txtInfo.Location = New Point(screenWidth)
                    ElseIf DIR.dpway = "0" Then
                        screenWidth = screens(0).Bounds.Width
                        screenheight = screens(0).Bounds.Height
                        txtInfo.Location = New Point(screenWidth)
                    End If
                Else
                    screenWidth = screens(0).Bounds.Width
                    screenheight = screens(0).Bounds.Height
                    txtInfo.Location = New Point(screenWidth)
                End If
            End If
        Loop Until escExit = True

    End Sub

    ''' <summary>
    ''' Two passes over today's jd rows: the first clears jd_etc5 on rows with jd_check '0' or '2'
    ''' whenever any such row carries jd_etc5 '1', and the second handles rows with jd_check '3'
    ''' that are not yet marked '1'.
    ''' </summary>
    Private Sub JDpopupchk()
        Dim dC As String

        Dim ymd As String = Format(Date.Now, "yyyyMMdd")

        dC = "  SELECT jd_jinchal AS jinchal, jd_chart AS chart, jd_suname AS suname, "
        dC = dC & " jd_time AS jdtime, jd_check AS jdcheck, jd_boryu, jd_xray, jd_lab, jd_pt, jd_etc5"
        dC = dC & " FROM jd WHERE jd_ymd = '" & ymd & "' "
        dC = dC & " AND (jd_check = '0' or jd_check = '2') AND jd_etc5 = '1' "
        dC = dC & " ORDER BY jdtime "
        If My_SELECT(mycon, dC, WSREC.DBDir).Rows.Count <> 0 Then
            Dim uSql As String = " UPDATE jd SET jd_etc5 = null "
            ' The clear covers every today row with jd_check '0' or '2', not only those that held
            ' '1', and the display is then redrawn.
            uSql &= String.Format(" WHERE (jd_check = '2' or jd_check = '0') AND jd_ymd = '{0}' ", ymd)
            My_EXECUTE(mycon, uSql, WSREC.DBDir)
            showDaegiDisplay()
        End If

        Dim dT As DataTable
        Dim dS As String

        Dim anfs As String = ""


        dS = "  SELECT jd_jinchal AS jinchal, jd_chart AS chart, jd_suname AS suname, "
        dS = dS & " jd_time AS jdtime, jd_check AS jdcheck, jd_boryu, jd_xray, jd_lab, jd_pt, jd_etc5 "
        dS = dS & " FROM jd WHERE jd_ymd = '" & ymd & "' "
        dS = dS & " AND jd_check = '3' "
        ' Rows with jd_etc5 'A' are picked again, and 'A' forces the popup to show even when
        ' dgCallUp is not 1.
        dS = dS & " AND (jd_etc5 is null or jd_etc5 = '' or jd_etc5 = 'A') "
        dS = dS & " order by jdtime "
        dT = My_SELECT(mycon, dS, WSREC.DBDir)

        ' The loop keeps overwriting, so DIR.chart, DIR.jdTime and anfs end up holding the last
        ' row, the one with the latest jd_time.
        For Each dTR As DataRow In dT.Rows
            DIR.chart = dTR("chart")
            DIR.jdTime = dTR("jdtime")
            anfs = Trim(dTR("jd_etc5") & "")
        Next dTR

        If dT.Rows.Count <> 0 Then

            Dim fm2 As New PopupJinryo

            With fm2
                .BringToFront()
                .TopMost = True

                fm2.di.popLocation = DIR.popLocation
                fm2.di.dgSound = DIR.dgsound
                fm2.di.computer = DIR.computer
                fm2.myCon = mycon


                Dim sSql As String
                ' Keeps a doctor record that is in effect today: doctor_ymd is on or before today
                ' and jungji is empty or not yet passed; doctor_etc3 '1' rows are left out.
                sSql = " SELECT doctor_code, doctor_myung, doctor_jungji FROM doctor"
                sSql = sSql & " WHERE (( doctor_jungji = '' AND doctor_ymd <= '" & ymd & "' ) "
                sSql = sSql & " OR ( doctor_jungji <> '' AND doctor_ymd <= '" & ymd & "' "
                sSql = sSql & " AND doctor_jungji >= '" & ymd & "' ))"
                sSql = sSql & " AND doctor_etc3 <> '1' "
                sSql = sSql & " AND doctor_code = '" & Replace(dT.Rows(dT.Rows.Count - 1)("jinchal") & "", "'", "''") & "' "
                ' Sorting doctor_ymd descending within a code puts the most recent effective
                ' record first, which Rows(0) takes below.
                sSql = sSql & " ORDER BY doctor_code ASC, doctor_ymd DESC "
                Dim dt1 As DataTable
                dt1 = My_SELECT(mycon, sSql, WSREC.DBDir)

                ' The room name is set only when a matching doctor row exists.
                If dt1.Rows.Count <> 0 Then
                    .di.Jinryo = dt1.Rows(0)("doctor_myung")
                End If


                ' With nameprotect 1 the shown name keeps the first character, then a star, then
                ' everything from the third character: "ABC" becomes "A☆C" and a two-letter name
                ' "AB" becomes "A☆"; realName always keeps the full name.
                If DIR.nameprotect = 0 Then
                    .di.Name = dT.Rows(dT.Rows.Count - 1)("suname")
                    .di.realName = dT.Rows(dT.Rows.Count - 1)("suname")
                ElseIf DIR.nameprotect = 1 Then
                    .di.realName = dT.Rows(dT.Rows.Count - 1)("suname")
                    .di.Name = Strings.Left(dT.Rows(dT.Rows.Count - 1)("suName"), 1) & "☆" & Mid(dT.Rows(dT.Rows.Count - 1)("suName"), 3)
                End If
            End With

            ' The popup is filled in every case but shown only when dgCallUp trims to 1 or the
            ' last row's jd_etc5 was 'A'.
            If Trim(DIR.dgCallUp & "") = 1 Or anfs = "A" Then
                fm2.Show()
            End If
            showDaegiDisplay()

            ' Setting jd_etc5 to '1' keeps the second query from picking this chart again; the
            ' WHERE matches the chart alone, so rows of that chart on any jd_ymd are marked.
            Dim uSql As String = " UPDATE jd set jd_etc5 = '1' "
            uSql = uSql & " WHERE jd_chart = '" & Replace(DIR.chart, "'", "''") & "' "
            My_EXECUTE(mycon, uSql, WSREC.DBDir)

        End If

    End Sub

    ''' <summary>
    ''' Only the first jinryoclose row for the code and today is read, and times compare as HHmm
    ''' numbers through Val.
    ''' </summary>
    Private Function IsJinryoClosed(jinCode As String) As Boolean
        Dim ymd As String
        Dim hhnn As String
        Dim xSql As String
        ymd = Date.Now.ToString("yyyyMMdd")
        hhnn = Date.Now.ToString("HHmm")
        xSql = String.Format(" SELECT * from jinryoclose WHERE jc_code = '{0}' and jc_ymd = '{1}' ", Replace(jinCode, "'", "''"), ymd)
        Dim dt As DataTable = My_SELECT(mycon, xSql, WSREC.DBDir)

        If dt.Rows.Count <> 0 Then
            ' "당일" closes the whole day; "오전" counts as closed up to and including jc_amtimesend
            ' (11:30 gives 1130 <= 1200, so True); "오후" counts as closed from jc_pmtimestart on;
            ' any other value returns False.
            If dt.Rows(0)("jc_timegubun") = "당일" Then
                Return True
            ElseIf dt.Rows(0)("jc_timegubun") = "오전" Then

                If Val(hhnn) <= Val(dt.Rows(0)("jc_amtimesend")) Then
                    Return True
                End If
            ElseIf dt.Rows(0)("jc_timegubun") = "오후" Then
                If Val(hhnn) >= Val(dt.Rows(0)("jc_pmtimestart")) Then
                    Return True
                End If
            End If
        End If
        Return False
    End Function


    ''' <summary>
    ''' The parameters are ByVal, so ReDim Preserve below binds a new array to the local name and
    ''' the caller's suname and Sayu arrays keep their old size and contents; dT1, row and rows
    ''' changes also stay local.
    ''' </summary>
    Private Sub DisplayZonesPlus(NumGubun As Integer, Pgubun As String, dT1 As DataTable, suname() As String, Sayu() As String, row As Integer, rows As Integer, jCount() As String, cCount() As String, jjs() As String)

        If DIR.ophHospital = "1" Then
            dT1 = JDQuery.UpdateQueueLabels(GetJinTitleLabels("TN"), GetJinTitleLabels("T"), 2, _pageTick, EnumInfo.안과, DIR.boryu, jCount, cCount, NumGubun, jjs)
        Else
            dT1 = JDQuery.UpdateQueueLabels(GetJinTitleLabels("TN"), GetJinTitleLabels("T"), 2, _pageTick, EnumInfo.일반, DIR.boryu, jCount, cCount, NumGubun, jjs)
        End If

        ' With more than five rows the arrays get at least ten slots (index 9), so the names of
        ' rows 6 to 10 exist for pyosi.
        If dT1.Rows.Count > 5 Then
            If dT1.Rows.Count < 9 Then
                ReDim Preserve suname(9)
                ReDim Preserve Sayu(9)
            Else
                ReDim Preserve suname(dT1.Rows.Count)
                ReDim Preserve Sayu(dT1.Rows.Count)
            End If
            lbldaegi(NumGubun + 1).Text = dT1.Rows.Count

            row = 0
            For Each dTR As DataRow In dT1.Rows
                If DIR.nameprotect = 0 Then
                    suname(row) = dTR("suName")
                ElseIf DIR.nameprotect = 1 Then
                    suname(row) = Strings.Left(dTR("suName"), 1) & "☆" & Mid(dTR("suName"), 3)
                End If

                Sayu(row) = dTR("jd_sayu")
                row = row + 1
            Next dTR

            ' Starting rows at 5 makes pyosi receive positions 6 to 10 for slots 0 to 4, one past
            ' rows after each increment.
            rows = 5
            pyosi(Pgubun, 0, rows + 1, dT1, suname, Sayu)

            For si As Integer = 1 To 4
                rows = rows + 1
                pyosi(Pgubun, si, rows + 1, dT1, suname, Sayu)
            Next
            ' rows ends at 9, so names 0 to 9 are cleared after drawing.
            For i As Integer = 0 To rows
                suname(i) = Nothing
            Next
            rows = 0

        ElseIf dT1.Rows.Count <> 0 Then
            ' Between one and five rows the arrays reach index 5 and 4, so slots up to row 5 can
            ' be read without going out of range.
            If dT1.Rows.Count < 5 Then
                ReDim Preserve suname(5)
                ReDim Preserve Sayu(4)
            Else
                ReDim Preserve suname(dT1.Rows.Count)
                ReDim Preserve Sayu(dT1.Rows.Count)
            End If

            lbldaegi(NumGubun + 1).Text = dT1.Rows.Count

            row = 0
            For Each dTR As DataRow In dT1.Rows
                If DIR.nameprotect = 0 Then
                    suname(row) = dTR("suName")
                ElseIf DIR.nameprotect = 1 Then
                    Dim fm2 As New PopupJinryo

                    suname(row) = Strings.Left(dTR("suName"), 1) & "☆" & Mid(dTR("suName"), 3)

                End If

                Sayu(row) = dTR("jd_sayu")
                row = row + 1
            Next dTR

            rows = 0
            ' Here positions 1 to 5 go to pyosi for slots 0 to 4, and afterward names 0 to 4 are
            ' cleared.
            pyosi(Pgubun, 0, rows + 1, dT1, suname, Sayu)

            For i As Integer = 1 To 4
                rows = rows + 1
                pyosi(Pgubun, i, rows + 1, dT1, suname, Sayu)
            Next
            For i As Integer = 0 To rows
                suname(i) = Nothing
            Next
            rows = 0

        ElseIf dT1.Rows.Count = 0 Then

            ' An empty result blanks only zone A or B; any other Pgubun value leaves the zone as
            ' it was.
            Select Case Pgubun
                Case "A"
                    nullA()
                Case "B"
                    nullB()
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Draws positions 1 to 5 for one zone and records in moredaegi(NumGubun) whether more than
    ''' five rows exist, which DisplayZonesPlus would need for positions 6 to 10.
    ''' </summary>
    Private Sub DisplayZones(NumGubun As Integer, Pgubun As String, dT1 As DataTable, suname() As String, Sayu() As String, row As Integer, rows As Integer, jCount() As String, cCount() As String, jjs() As String)
        If DIR.ophHospital = "1" Then
            dT1 = JDQuery.UpdateQueueLabels(GetJinTitleLabels("TN"), GetJinTitleLabels("T"), 2, _pageTick, EnumInfo.안과, DIR.boryu, jCount, cCount, NumGubun, jjs)
        Else
            dT1 = JDQuery.UpdateQueueLabels(GetJinTitleLabels("TN"), GetJinTitleLabels("T"), 2, _pageTick, EnumInfo.일반, DIR.boryu, jCount, cCount, NumGubun, jjs)
        End If

        If dT1.Rows.Count > 5 Then
            moredaegi(NumGubun) = True
        Else
            moredaegi(NumGubun) = False
        End If

        If dT1.Rows.Count <> 0 Then
            ' Arrays get at least five slots (index 4) so all five pyosi slots can be read even
            ' when fewer rows came back.
            If dT1.Rows.Count < 4 Then
                ReDim Preserve suname(4)
                ReDim Preserve Sayu(4)
            Else
                ReDim Preserve suname(dT1.Rows.Count)
                ReDim Preserve Sayu(dT1.Rows.Count)
            End If
            lbldaegi(NumGubun + 1).Text = dT1.Rows.Count
            row = 0
            For Each dTR As DataRow In dT1.Rows
                If DIR.nameprotect = 0 Then
                    suname(row) = dTR("suName")
                ElseIf DIR.nameprotect = 1 Then
                    suname(row) = Strings.Left(dTR("suName"), 1) & "☆" & Mid(dTR("suName"), 3)
                End If

                Sayu(row) = dTR("jd_sayu")
                row = row + 1
            Next dTR

            rows = 0
            pyosi(Pgubun, 0, rows + 1, dT1, suname, Sayu)
            For si As Integer = 1 To 4
                rows = rows + 1
                pyosi(Pgubun, si, rows + 1, dT1, suname, Sayu)
            Next
            For i As Integer = 0 To rows
                suname(i) = Nothing
            Next
            rows = 0

        ElseIf dT1.Rows.Count = 0 Then
            Select Case Pgubun
                Case "A"
                    nullA()
                Case "B"
                    nullB()
            End Select
        End If

    End Sub

    ''' <summary>
    ''' For i = NumGubun To NumGubun runs once with i = NumGubun; 0 fills zone A and blanks zone B's
    ''' title, number and rows, 1 fills both zones, and any other value draws nothing.
    ''' </summary>
    Private Sub DpZone(dzFirst As Boolean, NumGubun As Integer, dT1 As DataTable, suname() As String, Sayu() As String, row As Integer, rows As Integer, jCount() As String, cCount() As String, jjs() As String)
        Dim i As Integer

        ' dzFirst True sends both zones through DisplayZones (positions 1 to 5); False sends them
        ' through DisplayZonesPlus, which draws positions 6 to 10 when a zone has more than five
        ' rows.
        If dzFirst = True Then

            For i = NumGubun To NumGubun

                Select Case i
                    Case 0
                        DisplayZones(0, "A", dT1, suname, Sayu, row, rows, jCount, cCount, jjs)
                        lblJinTitle2.Text = ""
                        lblJinTitleNum2.Text = ""
                        lblJinTitleNum2.BackColor = Color.Transparent
                        nullB()
                    Case 1
                        DisplayZones(0, "A", dT1, suname, Sayu, row, rows, jCount, cCount, jjs)
                        DisplayZones(1, "B", dT1, suname, Sayu, row, rows, jCount, cCount, jjs)
                End Select
            Next

        Else

            For i = NumGubun To NumGubun

                Select Case i
                    Case 0
                        DisplayZonesPlus(0, "A", dT1, suname, Sayu, row, rows, jCount, cCount, jjs)
                        lblJinTitle2.Text = ""
                        lblJinTitleNum2.Text = ""
                        lblJinTitleNum2.BackColor = Color.Transparent
                        nullB()
                    Case 1
                        DisplayZonesPlus(0, "A", dT1, suname, Sayu, row, rows, jCount, cCount, jjs)
                        DisplayZonesPlus(1, "B", dT1, suname, Sayu, row, rows, jCount, cCount, jjs)
                End Select
            Next
        End If

    End Sub

End Class
