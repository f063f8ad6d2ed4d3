Imports DevComponents.DotNetBar

Partial Public Class DpLengthWithAdForm
    ' The slots of the board (shared/slots.txt): group "A", slot n at index n - 1.
    Private Function lblDname(Gubun As String) As IList(Of LabelX)
        ' Only "A" is handled; other groups give Nothing, which ClearSlots and SizeSlots cannot
        ' count.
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
                ' Order decides the row: the SectionNumber, NumberLabel and lblDnum entries must
                ' each match the lblDname entry at the same index, and the list must stay at
                ' twenty items because the helpers loop to the name list's count.
                Return {lblDnumA01, SectionNumberLabel02, SectionNumberLabel03, SectionNumberLabel04, SectionNumberLabel05,
                SectionNumberLabel06, SectionNumberLabel07, lblDnumA08, lblDnumA09, lblDnumA10,
                lblDnumA11, NumberLabel12, NumberLabel13, NumberLabel14, NumberLabel15,
                NumberLabel16, NumberLabel17, NumberLabel18, NumberLabel19, SectionNumberLabel20}
        End Select
        Return Nothing
    End Function

    Private Function lblSayu(Gubun As String) As IList(Of LabelX)
        Select Case Gubun
            Case "A"
                ' Reason labels by position; SizeSlots sets their font only when DIR.Sayu = "1".
                Return {lblSayuA01, SectionTextLabel02, SectionTextLabel03, SectionTextLabel04, SectionTextLabel05,
                SectionTextLabel06, SectionTextLabel07, lblSayuA08, lblSayuA09, lblSayuA10,
                lblSayuA11, ReasonLabel12, ReasonLabel13, ReasonLabel14, ReasonLabel15,
                ReasonLabel16, ReasonLabel17, ReasonLabel18, ReasonLabel19, SectionTextLabel20}
        End Select
        Return Nothing
    End Function

    Private Function pnl(Gubun As String) As IList(Of Panel)
        Select Case Gubun
            Case "A"
                ' SectionPanel20B stands at index 19, so it is the panel of row 20.
                Return {pnlA01, SectionPanel02, SectionPanel03, SectionPanel04, SectionPanel05,
                SectionPanel06, SectionPanel07, pnlA08, pnlA09, pnlA10,
                pnlA11, ValuePanel12, ValuePanel13, ValuePanel14, ValuePanel15,
                ValuePanel16, ValuePanel17, ValuePanel18, ValuePanel19, SectionPanel20B}
        End Select
        Return Nothing
    End Function

    Private Function pnljiningback(Gubun As String) As IList(Of PanelEx)
        Select Case Gubun
            Case "A"
                ' The badge panels that ClearSlots hides, one for each of the twenty rows.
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
                ' Index 0 only; nullA and the sizing methods read this label as lbldaegi(0)(0).
                Return {DaegiLabel1}
        End Select
        Return Nothing
    End Function

    Private Sub nullA()
        ' Resets the whole group in one pass: text of names, numbers and reasons cleared, badge
        ' panels hidden, and the waiting count set to 0.
        ClearSlots(lbldaegi(0)(0), lblDname("A"), lblDnum("A"), lblSayu("A"), pnljiningback("A"))
    End Sub

    Private Sub sizeChange()
        For Each g In {"A"}
            SizeSlots(DIR, False, lblDname(g), lblDnum(g), lblSayu(g), lbljinIng(g))
        Next
        ' The basic title size comes from the title text: eight characters give 30, more than nine
        ' give 28, otherwise 35, plus DIR.dfontSize; for example, a ten-character title with
        ' dfontSize 5 gets 33 pt.
        SizeTitles(DIR, False, lblHpName, {lblJinTitle1}, {lblJinTitleNum1}, {lbldaegitext1}, {lbldaegi(0)(0)})
    End Sub

    Private Sub sizeChangeCustom()
        For Each g In {"A"}
            ' Custom sizes are read with CInt from DIR, so each dfont field must hold a number;
            ' with Sayu = "1" names are 5 pt under DIR.dfontdname.
            SizeSlots(DIR, True, lblDname(g), lblDnum(g), lblSayu(g), lbljinIng(g))
        Next
        SizeTitles(DIR, True, lblHpName, {lblJinTitle1}, {lblJinTitleNum1}, {lbldaegitext1}, {lbldaegi(0)(0)})
    End Sub

    Private Sub InfoMentSetting(screens As Screen())
        ' escExit is read through the lambda on each loop pass, which is how a later change to it
        ' ends the marquee.
        DisplayBoard.InfoMentSetting(DIR, screens, txtInfo, Timer2, btnclose, Function() escExit)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Writes the long time and the date as yyyy-MM-dd on every tick.
        ShowClock(lblTime, lblDate)
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        showDaegiDisplay()
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        JDpopupchk()
    End Sub

    Private Sub Timer_img1_Tick(sender As Object, e As EventArgs) Handles Timer_img1.Tick
        ' Counting before pb_adimgtime lets that call see this tick.
        imgTimechk += 1
        pb_adimgtime()
    End Sub
End Class
