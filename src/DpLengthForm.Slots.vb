Imports DevComponents.DotNetBar

Partial Public Class DpLengthForm
    ' The slots of the board (shared/slots.txt): group "A", slot n at index n - 1.
    Private Function lblDname(Gubun As String) As IList(Of LabelX)
        ' Twenty rows in group "A"; any other group returns Nothing and would break the Count read
        ' in ClearSlots and SizeSlots.
        Select Case Gubun
            Case "A"
                Return {lblDnameA01, lblDnameA02, lblDnameA03, lblDnameA04, lblDnameA05,
                lblDnameA06, lblDnameA07, lblDnameA08, lblDnameA09, lblDnameA10,
                lblDnameA11, lblDnameA12, lblDnameA13, lblDnameA14, lblDnameA15,
                lblDnameA16, lblDnameA17, lblDnameA18, lblDnameA19, lblDnameA20}
        End Select
        Return Nothing
    End Function

    Private Function lblDnum(Gubun As String) As IList(Of LabelX)
        Select Case Gubun
            Case "A"
                ' Mixed control names are fine, but the order is not: entry i must belong to the
                ' row of lblDname entry i, as every list is walked up to the name list's count, so
                ' all four lists must hold twenty.
                Return {NumberLabel01, lblDnumA02, NumLabel03, NumLabel04, NumLabel05,
                NumLabel06, NumLabel07, NumLabel08, NumLabel09, NumberLabel10,
                NumberLabel11, NumberLabel12, NumberLabel13, NumberLabel14, NumberLabel15,
                lblDnumA16, lblDnumA17, lblDnumA18, lblDnumA19, lblDnumA20}
        End Select
        Return Nothing
    End Function

    Private Function lblSayu(Gubun As String) As IList(Of LabelX)
        Select Case Gubun
            Case "A"
                ' These are the reason labels of each row whatever their names; SizeSlots only
                ' sets their font when DIR.Sayu = "1".
                Return {TitleLabel01, SayuLabel02, SayuLabel03, SayuLabel04, SayuLabel05,
                SayuLabel06, SayuLabel07, SayuLabel08, SayuLabel09, TitleLabel10,
                TitleLabel11, TitleLabel12, TitleLabel13, TitleLabel14, TitleLabel15,
                lblSayuA16, lblSayuA17, lblSayuA18, lblSayuA19, lblSayuA20}
        End Select
        Return Nothing
    End Function

    Private Function pnl(Gubun As String) As IList(Of Panel)
        Select Case Gubun
            Case "A"
                Return {ValuePanel01, RowPanel02, RowPanel03, RowPanel04, RowPanel05,
                RowPanel06, RowPanel07, RowPanel08, RowPanel09, ValuePanel10,
                ValuePanel11, ValuePanel12, ValuePanel13, ValuePanel14, ValuePanel15,
                pnlA16, pnlA17, pnlA18, pnlA19, pnlA20}
        End Select
        Return Nothing
    End Function

    Private Function pnljiningback(Gubun As String) As IList(Of PanelEx)
        Select Case Gubun
            Case "A"
                ' ClearSlots hides each of these twenty panels, indexing them with the same i as
                ' the names.
                Return {pnljiningbackA1, pnljiningbackA2, pnljiningbackA3, pnljiningbackA4, pnljiningbackA5,
                pnljiningbackA6, pnljiningbackA7, pnljiningbackA8, pnljiningbackA9, pnljiningbackA10,
                pnljiningbackA11, pnljiningbackA12, pnljiningbackA13, pnljiningbackA14, pnljiningbackA15,
                pnljiningbackA16, pnljiningbackA17, pnljiningbackA18, pnljiningbackA19, pnljiningbackA20}
        End Select
        Return Nothing
    End Function

    Private Function lbljinIng(Gubun As String) As IList(Of LabelX)
        Select Case Gubun
            Case "A"
                Return {lbljinIngA1, lbljinIngA2, lbljinIngA3, lbljinIngA4, lbljinIngA5,
                lbljinIngA6, lbljinIngA7, lbljinIngA8, lbljinIngA9, lbljinIngA10,
                lbljinIngA11, lbljinIngA12, lbljinIngA13, lbljinIngA14, lbljinIngA15,
                lbljinIngA16, lbljinIngA17, lbljinIngA18, lbljinIngA19, lbljinIngA20}
        End Select
        Return Nothing
    End Function

    Private Function lbldaegi(ss As Integer) As IList(Of LabelX)
        Select Case ss
            Case 0
                ' The only waiting-count label, read as lbldaegi(0)(0) by nullA and both sizing
                ' methods.
                Return {lbldaegi1}
        End Select
        Return Nothing
    End Function

    Private Sub nullA()
        ' Empties the names, numbers and reasons of all twenty rows and sets the count to 0; the
        ' lbljinIng badge texts stay.
        ClearSlots(lbldaegi(0)(0), lblDname("A"), lblDnum("A"), lblSayu("A"), pnljiningback("A"))
    End Sub

    Private Sub sizeChange()
        For Each g In {"A"}
            ' Basic path: DIR.Sayu = "1" with DIR.dfontSize 15 gives names 20 + 15 = 35 pt, and
            ' with dfontSize 12 gives 25 + 12 = 37 pt; badges of four or more characters go from
            ' 15 to 12 pt.
            SizeSlots(DIR, False, lblDname(g), lblDnum(g), lblSayu(g), lbljinIng(g))
        Next
        ' The hospital name is 40 pt in "맑은 고딕"; a numeric room number gets 35 pt and any other 25
        ' pt, judged from the text at this moment.
        SizeTitles(DIR, False, lblHpName, {lblJinTitle1}, {lblJinTitleNum1}, {lbldaegitext1}, {lbldaegi(0)(0)})
    End Sub

    Private Sub sizeChangeCustom()
        For Each g In {"A"}
            SizeSlots(DIR, True, lblDname(g), lblDnum(g), lblSayu(g), lbljinIng(g))
        Next
        SizeTitles(DIR, True, lblHpName, {lblJinTitle1}, {lblJinTitleNum1}, {lbldaegitext1}, {lbldaegi(0)(0)})
    End Sub

    Private Sub InfoMentSetting(screens As Screen())
        ' Blocks in a DoEvents loop that moves the marquee 3 px per step; DIR.AneSpeed 40 sleeps
        ' 30 ms per step, and a value outside 0, 20, 40, 60, 80, 100 does not sleep at all.
        DisplayBoard.InfoMentSetting(DIR, screens, txtInfo, Timer2, btnclose, Function() escExit)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ShowClock(lblTime, lblDate)
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        showDaegiDisplay()
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        JDpopupchk()
    End Sub

    Private Sub Timer_img1_Tick(sender As Object, e As EventArgs) Handles Timer_img1.Tick
        imgTimechk += 1
        pb_adimgtime()
    End Sub
End Class
