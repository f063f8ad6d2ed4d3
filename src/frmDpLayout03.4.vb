' Fills a display of today's doctors, laid out as two groups (A and B) of five slots each, and
' sets two title slots. showDaegiDisplay clears the slots, loads the doctor rows through
' DataSource, picks a group letter for each row, and passes one page of up to two doctors to
' DpZone. The form-level _pageTick holds the current page. The form-level daegirotation splits a
' page into two passes whenever any moredaegi flag is raised after drawing. UpdateJinStatus uses
' the same _pageTick to choose the entry for one title slot, styles it through GetJinTitleLabels,
' and returns the JDQuery result for that slot.
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread
Imports pelnodexModels
Imports pelnodexModCommon
Imports FarPoint.CalcEngine
Imports FarPoint.Win.Spread.CellType
Imports VB.Math
Imports System.Data.OleDb
Imports pelnodexControls.clsControls
Imports MySql.Data.MySqlClient
Imports DevComponents.DotNetBar.Controls
Imports System.Text.Encoding
Imports AxWMPLib

Partial Public Class frmDpLayout03
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Each form instance creates its own query helpers once, and every call reuses them.
    ''' </summary>
    Private Property JDQuery As New JdQuery
    Private Property DataSource As New DataQuery

    Private Sub showDaegiDisplay()


        Dim jjs() As String

        Dim jjm() As String
        Dim dACCcount As Integer
        Dim dark, dname As String
        Dim dnames(), daekiCODE() As String
        Dim NewNames() As String
        Dim DataTableDL As DataTable
        Dim jcount As Integer
        ' The Tag values number the five slots 0 to 4 in each group, so a label can be matched to
        ' its position.
        lblDnameA01.Tag = 0
        lblDnameA02.Tag = 1
        lblDnameA03.Tag = 2
        lblDnameA04.Tag = 3
        lblDnameA05.Tag = 4

        lblDnameB01.Tag = 0
        lblDnameB02.Tag = 1
        lblDnameB03.Tag = 2
        lblDnameB04.Tag = 3
        lblDnameB05.Tag = 4

        ' All ten slots start each call dark and with their background panels hidden, so nothing
        ' from the previous page stays visible.
        For ix = 0 To 4
            lblDname("A")(ix).ForeColor = Color.FromArgb(45, 45, 48)
            lblDname("B")(ix).ForeColor = Color.FromArgb(45, 45, 48)
            lblSayu("A")(ix).ForeColor = Color.FromArgb(45, 45, 48)
            lblSayu("B")(ix).ForeColor = Color.FromArgb(45, 45, 48)

            pnljiningback("A")(ix).Visible = False
            pnljiningback("B")(ix).Visible = False
        Next
        ' The reason panels are shown with empty text only when DIR.Sayu is "1"; any other value
        ' hides them.
        If DIR.Sayu = "1" Then
            For ixl = 0 To 4
                pnl("A")(ixl).Visible = True
                pnl("B")(ixl).Visible = True
                lblSayu("A")(ixl).Text = ""
                lblSayu("B")(ixl).Text = ""
            Next
        Else
            For ixll = 0 To 4
                pnl("A")(ixll).Visible = False
                pnl("B")(ixll).Visible = False
            Next
        End If
        Dim jDate As String = Format(Date.Now, "yyyyMMdd")
        Dim sqstrs() As String = Nothing
        Dim ztCHKS As Boolean

        ' Names is indexed by row position in the loop below, so it must hold at least as many
        ' entries as the query returns rows.
        Dim Names() As String = DataSource.DoctorSQstr(WSREC.Kiosk, DIR.computer, sqstrs, ztCHKS)


        Dim DIs As DataTable = DataSource.DoctorQuery(jDate, sqstrs)
        Dim dCount As Integer = DIs.Rows.Count

        ' Preserve keeps the four existing flags, and the resize runs before the early exit so the
        ' array exists even when no rows come back.
        ReDim Preserve moredaegi(3)
        If DIs.Rows.Count = 0 Then Exit Sub

        ' fjumin counts full pairs and jumin is 1 when one row is left over. For example, 5 rows
        ' give fjumin 2 and jumin 1, and 4 rows give fjumin 2 and jumin 0.
        Dim fjumin As Integer = DIs.Rows.Count \ 2
        Dim jumin As Integer = DIs.Rows.Count Mod 2
        ReDim Preserve dnames(DIs.Rows.Count)
        ReDim Preserve daekiCODE(DIs.Rows.Count)
        ReDim Preserve NewNames(DIs.Rows.Count - 1)
        ' dACCcount is both the array slot and the running row count, so after the loop it equals
        ' the number of rows.
        For Each DR As DataRow In DIs.Rows
            dark = DR.Item("doctor_code")
            dname = DR.Item("doctor_myung")

            daekiCODE(dACCcount) = dark
            dnames(dACCcount) = dname

            ' When ztCHKS is False, NewNames is left unfilled. On a kiosk the letters are copied
            ' unchanged.
            If ztCHKS = True Then
                If WSREC.Kiosk = True Then
                    NewNames(dACCcount) = Names(dACCcount)
                Else
                    ' A doctor marked A moves to B when IsJinryoClosed reports the code closed. A
                    ' doctor marked B moves to A only when CIcorpName is non-empty and the code is
                    ' not closed. Any other letter is kept.
                    If Names(dACCcount) = "A" Then
                        If IsJinryoClosed(daekiCODE(dACCcount)) = True Then
                            NewNames(dACCcount) = "B"
                        Else
                            NewNames(dACCcount) = Names(dACCcount)
                        End If
                    ElseIf Names(dACCcount) = "B" Then
                        If BaseListR.실손보험청구.CIcorpName <> "" Then
                            If IsJinryoClosed(daekiCODE(dACCcount)) = False Then
                                NewNames(dACCcount) = "A"
                            Else
                                NewNames(dACCcount) = Names(dACCcount)
                            End If
                        Else
                            NewNames(dACCcount) = Names(dACCcount)
                        End If

                    Else
                        NewNames(dACCcount) = Names(dACCcount)
                    End If

                End If
            End If


            dACCcount = dACCcount + 1
        Next


        '진료의
        If fjumin = 0 Then
            ' The first pass calls DpZone with True. If it or the resize raised any moredaegi
            ' flag, daegirotation becomes 1 so the next call draws the second pass with False.
            If daegirotation = 0 Then
                For irs = 0 To 3
                    moredaegi(irs) = False
                Next


                Select Case jumin - 1
                    Case 0
                        DpZone(True, 0, DataTableDL, jjs, jjm, dACCcount, jcount, dnames, daekiCODE, NewNames)
                    Case 1
                        DpZone(True, 1, DataTableDL, jjs, jjm, dACCcount, jcount, dnames, daekiCODE, NewNames)
                End Select

                If DIR.dfontsizechg = "0" Then
                    sizeChange()
                Else
                    sizeChangeCustom()
                End If

                If moredaegi(0) = True Or moredaegi(1) = True Or moredaegi(2) = True Or moredaegi(3) = True Then
                    daegirotation = 1
                Else
                    daegirotation = 0
                    _pageTick = 0
                End If


                Timer2.Start()
            ElseIf daegirotation = 1 Then
                For irs As Integer = 0 To 3
                    moredaegi(irs) = False
                Next

                Select Case jumin - 1
                    Case 0
                        DpZone(False, 0, DataTableDL, jjs, jjm, dACCcount, jcount, dnames, daekiCODE, NewNames)
                    Case 1
                        DpZone(False, 1, DataTableDL, jjs, jjm, dACCcount, jcount, dnames, daekiCODE, NewNames)
                End Select

                If DIR.dfontsizechg = "0" Then
                    sizeChange()
                Else
                    sizeChangeCustom()
                End If

                daegirotation = 0
                Timer2.Start()
            End If
        ElseIf fjumin >= 1 Then
            ' Reaching _pageTick = fjumin means every full pair has been shown. With an odd count
            ' this page holds the last single row. With an even count jumin - 1 is -1, so no case
            ' matches, the flags stay False, and _pageTick resets to 0 before the code falls
            ' through to redraw the first pair.
            If _pageTick = fjumin Then
                If daegirotation = 0 Then
                    For irs As Integer = 0 To 3
                        moredaegi(irs) = False
                    Next


                    Select Case jumin - 1
                        Case 0
                            DpZone(True, 0, DataTableDL, jjs, jjm, dACCcount, jcount, dnames, daekiCODE, NewNames)
                            If DIR.dfontsizechg = "0" Then
                                sizeChange()
                            Else
                                sizeChangeCustom()
                            End If
                            ' If the single row needs a second pass, _pageTick is left at fjumin
                            ' so the next call enters the daegirotation = 1 branch below.
                            ' Otherwise the display wraps to page 0 and returns.
                            If moredaegi(0) = True Or moredaegi(1) = True Or moredaegi(2) = True Or moredaegi(3) = True Then
                                daegirotation = 1
                                Timer2.Start()
                            Else
                                daegirotation = 0
                                _pageTick = 0
                                Exit Sub
                            End If
                        Case 1
                            DpZone(True, 1, DataTableDL, jjs, jjm, dACCcount, jcount, dnames, daekiCODE, NewNames)
                            If DIR.dfontsizechg = "0" Then
                                sizeChange()
                            Else
                                sizeChangeCustom()
                            End If
                            If moredaegi(0) = True Or moredaegi(1) = True Or moredaegi(2) = True Or moredaegi(3) = True Then
                                daegirotation = 1
                                Timer2.Start()
                            Else
                                daegirotation = 0
                                _pageTick = 0
                                Exit Sub
                            End If
                    End Select

                    If DIR.dfontsizechg = "0" Then
                        sizeChange()
                    Else
                        sizeChangeCustom()
                    End If

                    If moredaegi(0) = True Or moredaegi(1) = True Or moredaegi(2) = True Or moredaegi(3) = True Then
                        daegirotation = 1
                        Timer2.Start()
                        Exit Sub
                    Else
                        daegirotation = 0
                        _pageTick = 0
                    End If
                ElseIf daegirotation = 1 Then
                    For irs As Integer = 0 To 3
                        moredaegi(irs) = False
                    Next


                    Select Case jumin - 1
                        Case 0
                            DpZone(False, 0, DataTableDL, jjs, jjm, dACCcount, jcount, dnames, daekiCODE, NewNames)
                        Case 1
                            DpZone(False, 1, DataTableDL, jjs, jjm, dACCcount, jcount, dnames, daekiCODE, NewNames)
                    End Select

                    If DIR.dfontsizechg = "0" Then
                        sizeChange()
                    Else
                        sizeChangeCustom()
                    End If
                    daegirotation = 0
                    _pageTick = 0
                    Timer2.Start()
                    Exit Sub
                End If
            End If

            ' A full pair is drawn with 1 as the second argument, while the leftover single row
            ' uses 0. _pageTick advances only after the page's last pass, so a two-pass page stays
            ' on the same index for two calls.
            If daegirotation = 0 Then
                For irs As Integer = 0 To 3
                    moredaegi(irs) = False
                Next

                DpZone(True, 1, DataTableDL, jjs, jjm, dACCcount, jcount, dnames, daekiCODE, NewNames)

                If DIR.dfontsizechg = "0" Then
                    sizeChange()
                Else
                    sizeChangeCustom()
                End If

                If moredaegi(0) = True Or moredaegi(1) = True Or moredaegi(2) = True Or moredaegi(3) = True Then
                    daegirotation = 1
                Else
                    daegirotation = 0
                    _pageTick += 1
                End If

                Timer2.Start()

            ElseIf daegirotation = 1 Then
                For irs As Integer = 0 To 3
                    moredaegi(irs) = False
                Next

                DpZone(False, 1, DataTableDL, jjs, jjm, dACCcount, jcount, dnames, daekiCODE, NewNames)

                If DIR.dfontsizechg = "0" Then
                    sizeChange()
                Else
                    sizeChangeCustom()
                End If
                daegirotation = 0
                Timer2.Start()
                _pageTick += 1
            End If
        End If

    End Sub
    ''' <summary>
    ''' The entry index is _pageTick * 2 + countNum; for example, page 1, slot 1 reads entry 3. jjs
    ''' must be supplied and long enough, because it is indexed even though it is optional. The
    ''' result is returned untyped as the JDQuery table.
    ''' </summary>
    Private Function UpdateJinStatus(jCount() As String, cCount() As String, countNum As Integer, Optional jjs() As String = Nothing)

        Dim jDate As String = Format(Date.Now, "yyyyMMdd")
        Dim jdNDIs As DataTable
        ' The last character of the entry selects the style. A or empty shows the cCount value in
        ' white. B jumps to 이동 and C jumps to 수술. Any other letter leaves the number label
        ' unchanged.
        If Strings.Right(jjs((_pageTick * 2) + countNum), 1) <> "" Then
            Select Case Strings.Right(jjs((_pageTick * 2) + countNum), 1)
                Case "A"
                    GetJinTitleLabels("TN")(countNum).Text = cCount((_pageTick * 2) + countNum)
                    GetJinTitleLabels("TN")(countNum).ForeColor = Color.White
                    GetJinTitleLabels("TN")(countNum).BackColor = Color.Transparent
                Case "B"
                    GoTo 이동
                Case "C"
                    GoTo 수술
            End Select
        Else
            GetJinTitleLabels("TN")(countNum).Text = cCount((_pageTick * 2) + countNum)
            GetJinTitleLabels("TN")(countNum).ForeColor = Color.White
            GetJinTitleLabels("TN")(countNum).BackColor = Color.Transparent

        End If
        ' After the A or empty styling, the jump skips both special styles and goes to the shared
        ' title and query step.
        GoTo 크로니오스
이동:
        GetJinTitleLabels("TN")(countNum).Text = "휴진"
        GetJinTitleLabels("TN")(countNum).BackColor = Color.Black
        GetJinTitleLabels("TN")(countNum).ForeColor = Color.Yellow
        GoTo 크로니오스
수술:
        GetJinTitleLabels("TN")(countNum).Text = "수술중"
        GetJinTitleLabels("TN")(countNum).BackColor = Color.Black
        GetJinTitleLabels("TN")(countNum).ForeColor = Color.FromArgb(52, 255, 162)
크로니오스:
        GetJinTitleLabels("T")(countNum).Text = jCount((_pageTick * 2) + countNum)
        ' The query variant depends only on DIR.ophHospital being "1". Both calls pass the same
        ' page, slot and arrays.
        If DIR.ophHospital = "1" Then
            jdNDIs = JDQuery.JDQuery(EnumInfo.안과, _pageTick, DIR.boryu, 2, jCount, cCount, countNum, jjs)
        Else

            jdNDIs = JDQuery.JDQuery(EnumInfo.일반, _pageTick, DIR.boryu, 2, jCount, cCount, countNum, jjs)
        End If
        Return jdNDIs

    End Function

    ''' <summary>
    ''' Each call builds a new two-element array, so index 0 and 1 map to the two title slots. An
    ''' unknown code returns Nothing, and indexing that result would throw.
    ''' </summary>
    Private Function GetJinTitleLabels(Gubun As String) As DevComponents.DotNetBar.LabelX()
        Select Case Gubun
            Case "TN"
                Return New DevComponents.DotNetBar.LabelX() {lblJinTitleNum1, lblJinTitleNum2}
            Case "T"
                Return New DevComponents.DotNetBar.LabelX() {lblJinTitle1, lblJinTitle2}
            Case Else
                Return Nothing
        End Select

    End Function

End Class
