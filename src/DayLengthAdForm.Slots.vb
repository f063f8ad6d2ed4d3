Imports DevComponents.DotNetBar

Partial Public Class DayLengthAdForm
    ' The slots of the board (shared/slots.txt): group "A", slot n at index n - 1.
    Private Function lblDname(Gubun As String) As IList(Of LabelX)
        ' Group "A" is the only case; anything else returns Nothing, which the Count read in
        ' ClearSlots or SizeSlots cannot take.
        Select Case Gubun
            Case "A"
                Return {lblDnameA01, lblDnameA02, lblDnameA03, lblDnameA04, lblDnameA05,
                lblDnameA06, lblDnameA07, lblDnameA08, lblDnameA09, lblDnameA10}
        End Select
        Return Nothing
    End Function

    Private Function lblDnum(Gubun As String) As IList(Of LabelX)
        Select Case Gubun
            Case "A"
                ' The first five entries carry other names, yet each still has to sit at the same
                ' index as its row in lblDname, since the helpers walk all lists with one index.
                Return {NumberLabel01, NumberLabel02, NumberLabel03, NumberLabel04, NumberLabel05,
                lblDnumA06, lblDnumA07, lblDnumA08, lblDnumA09, lblDnumA10}
        End Select
        Return Nothing
    End Function

    Private Function lblSayu(Gubun As String) As IList(Of LabelX)
        Select Case Gubun
            Case "A"
                Return {LeftTextLabel01, LeftTextLabel02, LeftTextLabel03, LeftTextLabel04, LeftTextLabel05,
                lblSayuA06, lblSayuA07, lblSayuA08, lblSayuA09, lblSayuA10}
        End Select
        Return Nothing
    End Function

    Private Function pnl(Gubun As String) As IList(Of Panel)
        Select Case Gubun
            Case "A"
                Return {AdPanel01, AdPanel02, AdPanel03, AdPanel04, AdPanel05,
                pnlA06, pnlA07, pnlA08, pnlA09, pnlA10}
        End Select
        Return Nothing
    End Function

    Private Function pnljiningback(Gubun As String) As IList(Of PanelEx)
        Select Case Gubun
            Case "A"
                ' Ten badge panels, one per row; ClearSlots only hides them and leaves the
                ' lbljinIng texts unchanged.
                Return {pnljiningbackA1, pnljiningbackA2, pnljiningbackA3, pnljiningbackA4, pnljiningbackA5,
                pnljiningbackA6, pnljiningbackA7, pnljiningbackA8, pnljiningbackA9, pnljiningbackA10}
        End Select
        Return Nothing
    End Function

    Private Function lbljinIng(Gubun As String) As IList(Of LabelX)
        Select Case Gubun
            Case "A"
                Return {lbljinIngA1, lbljinIngA2, lbljinIngA3, lbljinIngA4, lbljinIngA5,
                lbljinIngA6, lbljinIngA7, lbljinIngA8, lbljinIngA9, lbljinIngA10}
        End Select
        Return Nothing
    End Function

    Private Function lbldaegi(ss As Integer) As IList(Of LabelX)
        Select Case ss
            Case 0
                ' Index 0 is the one waiting-count label; nullA writes 0 into it.
                Return {DaegiLabel}
        End Select
        Return Nothing
    End Function

    Private Sub nullA()
        ClearSlots(lbldaegi(0)(0), lblDname("A"), lblDnum("A"), lblSayu("A"), pnljiningback("A"))
    End Sub

    Private Sub sizeChange()
        For Each g In {"A"}
            ' With custom False the fonts are fixed: a number is 33 pt, a reason 10 pt when
            ' DIR.Sayu = "1", and a name 30 + DIR.dfontSize when Sayu is not "1", for example 30 +
            ' 5 = 35 pt.
            SizeSlots(DIR, False, lblDname(g), lblDnum(g), lblSayu(g), lbljinIng(g))
        Next
        SizeTitles(DIR, False, lblHpName, {lblJinTitle1}, {lblJinTitleNum1}, {lbldaegitext1}, {lbldaegi(0)(0)})
    End Sub

    Private Sub sizeChangeCustom()
        For Each g In {"A"}
            ' The custom path takes each size from DIR (dfontjining, dfontdnum, dfontdname,
            ' dfontsayu), and with Sayu = "1" the name is 5 pt under dfontdname.
            SizeSlots(DIR, True, lblDname(g), lblDnum(g), lblSayu(g), lbljinIng(g))
        Next
        ' A title of exactly eight characters would get 30 + dfontSize in the basic path, but the
        ' custom path ignores the text and uses DIR.dfontjintitle.
        SizeTitles(DIR, True, lblHpName, {lblJinTitle1}, {lblJinTitleNum1}, {lbldaegitext1}, {lbldaegi(0)(0)})
    End Sub

    Private Sub InfoMentSetting(screens As Screen())
        ' The close button and the marquee start are placed from screens(1) only when DIR.dpway =
        ' "1" and at least two monitors exist; otherwise from screens(0).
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
