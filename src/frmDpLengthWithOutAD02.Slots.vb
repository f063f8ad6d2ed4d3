Imports DevComponents.DotNetBar

Partial Public Class frmDpLengthWithOutAD02
    ' The slots of the board (shared/slots.txt): group "A", slot n at index n - 1.
    Private Function lblDname(Gubun As String) As IList(Of LabelX)
        ' This board has a single group of forty slots. Any Gubun other than "A" returns Nothing,
        ' and indexing that result throws.
        Select Case Gubun
            Case "A"
                Return {lblDnameA01, lblDnameA02, lblDnameA03, lblDnameA04, lblDnameA05,
                lblDnameA06, lblDnameA07, lblDnameA08, lblDnameA09, lblDnameA10,
                lblDnameA11, lblDnameA12, lblDnameA13, lblDnameA14, lblDnameA15,
                lblDnameA16, lblDnameA17, lblDnameA18, lblDnameA19, lblDnameA20,
                lblDnameA21, lblDnameA22, lblDnameA23, lblDnameA24, lblDnameA25,
                lblDnameA26, lblDnameA27, lblDnameA28, lblDnameA29, lblDnameA30,
                lblDnameA31, lblDnameA32, lblDnameA33, lblDnameA34, lblDnameA35,
                lblDnameA36, lblDnameA37, lblDnameA38, lblDnameA39, lblDnameA40}
        End Select
        Return Nothing
    End Function

    Private Function lblDnum(Gubun As String) As IList(Of LabelX)
        Select Case Gubun
            Case "A"
                ' The names change along the list, but the position alone fixes the slot. Index 13
                ' is CountLabel14, which is slot 14, and index 28 is NumberLabelA29, which is slot
                ' 29. The list must stay exactly forty long and in order to match lblDname.
                Return {lblDnumA01, DnumLabel02, DnumLabel03, DnumLabel04, DnumLabel05,
                lblDnumA06, lblDnumA07, lblDnumA08, lblDnumA09, lblDnumA10,
                DnumLabel11, DnumLabel12, DnumLabel13, CountLabel14, CountLabel15,
                CountLabel16, CountLabel17, CountLabel18, CountLabel19, CountLabel20,
                NumberLabel21, NumberLabel22, NumberLabel23, NumberLabel24, NumberLabel25,
                NumberLabel26, NumberLabel27, NumberLabel28, NumberLabelA29, NumberLabelA30,
                NumberLabelA31, NumberLabelA32, NumberLabelA33, NumberLabelA34, NumberLabelA35,
                NumberLabel36, NumberLabel37, NumberLabel38, NumberLabel39, NumberLabel40}
        End Select
        Return Nothing
    End Function

    Private Function lblSayu(Gubun As String) As IList(Of LabelX)
        Select Case Gubun
            Case "A"
                ' This list is parallel to lblDnum, but its naming runs differently. At index 20
                ' this list holds DetailLabel21 while lblDnum holds NumberLabel21, and both are
                ' slot 21. Reordering one list without the others would pair a reason with the
                ' wrong name.
                Return {lblSayuA01, SayuLabel02, SayuLabel03, SayuLabel04, SayuLabel05,
                lblSayuA06, lblSayuA07, lblSayuA08, lblSayuA09, lblSayuA10,
                SayuLabel11, SayuLabel12, SayuLabel13, DetailLabel14, DetailLabel15,
                DetailLabel16, DetailLabel17, DetailLabel18, DetailLabel19, DetailLabel20,
                DetailLabel21, SayuLabel22, SayuLabel23, SayuLabel24, SayuLabel25,
                SayuLabel26, SayuLabel27, SayuLabel28, SayuLabelA29, SayuLabelA30,
                SayuLabelA31, SayuLabelA32, SayuLabelA33, SayuLabelA34, SayuLabelA35,
                ReasonLabel36, ReasonLabel37, ReasonLabel38, ReasonLabel39, ReasonLabel40}
        End Select
        Return Nothing
    End Function

    Private Function pnl(Gubun As String) As IList(Of Panel)
        Select Case Gubun
            Case "A"
                ' These panels follow the same slot order: index 13 is RowPanel14, and index 35 is
                ' SectionPanel36.
                Return {pnlA01, ItemPanel02, ItemPanel03, ItemPanel04, ItemPanel05,
                pnlA06, pnlA07, pnlA08, pnlA09, pnlA10,
                ItemPanel11, ItemPanel12, ItemPanel13, RowPanel14, RowPanel15,
                RowPanel16, RowPanel17, RowPanel18, RowPanel19, RowPanel20,
                RowPanel21, RowPanel22, RowPanel23, RowPanel24, RowPanel25,
                RowPanel26, RowPanel27, RowPanel28, ContentPanelA29, ContentPanelA30,
                ContentPanelA31, ContentPanelA32, ContentPanelA33, ContentPanelA34, ContentPanelA35,
                SectionPanel36, SectionPanel37, SectionPanel38, SectionPanel39, SectionPanel40}
        End Select
        Return Nothing
    End Function

    Private Function pnljiningback(Gubun As String) As IList(Of PanelEx)
        Select Case Gubun
            Case "A"
                ' pnljiningbackA1 through A40 run in plain numeric order, so slot n is
                ' pnljiningbackA(n) at index n - 1.
                Return {pnljiningbackA1, pnljiningbackA2, pnljiningbackA3, pnljiningbackA4, pnljiningbackA5,
                pnljiningbackA6, pnljiningbackA7, pnljiningbackA8, pnljiningbackA9, pnljiningbackA10,
                pnljiningbackA11, pnljiningbackA12, pnljiningbackA13, pnljiningbackA14, pnljiningbackA15,
                pnljiningbackA16, pnljiningbackA17, pnljiningbackA18, pnljiningbackA19, pnljiningbackA20,
                pnljiningbackA21, pnljiningbackA22, pnljiningbackA23, pnljiningbackA24, pnljiningbackA25,
                pnljiningbackA26, pnljiningbackA27, pnljiningbackA28, pnljiningbackA29, pnljiningbackA30,
                pnljiningbackA31, pnljiningbackA32, pnljiningbackA33, pnljiningbackA34, pnljiningbackA35,
                pnljiningbackA36, pnljiningbackA37, pnljiningbackA38, pnljiningbackA39, pnljiningbackA40}
        End Select
        Return Nothing
    End Function

    Private Function lbljinIng(Gubun As String) As IList(Of LabelX)
        Select Case Gubun
            Case "A"
                ' lbljinIng likewise holds slot n at index n - 1, forty entries long.
                Return {lbljinIngA1, lbljinIngA2, lbljinIngA3, lbljinIngA4, lbljinIngA5,
                lbljinIngA6, lbljinIngA7, lbljinIngA8, lbljinIngA9, lbljinIngA10,
                lbljinIngA11, lbljinIngA12, lbljinIngA13, lbljinIngA14, lbljinIngA15,
                lbljinIngA16, lbljinIngA17, lbljinIngA18, lbljinIngA19, lbljinIngA20,
                lbljinIngA21, lbljinIngA22, lbljinIngA23, lbljinIngA24, lbljinIngA25,
                lbljinIngA26, lbljinIngA27, lbljinIngA28, lbljinIngA29, lbljinIngA30,
                lbljinIngA31, lbljinIngA32, lbljinIngA33, lbljinIngA34, lbljinIngA35,
                lbljinIngA36, lbljinIngA37, lbljinIngA38, lbljinIngA39, lbljinIngA40}
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Only 0 is handled, giving the one-element list {DaegiLabel}. The callers below always take
    ''' element 0 of it.
    ''' </summary>
    Private Function lbldaegi(ss As Integer) As IList(Of LabelX)
        Select Case ss
            Case 0
                Return {DaegiLabel}
        End Select
        Return Nothing
    End Function

    Private Sub nullA()
        ' The waiting label of index 0 is paired with group "A"'s name, number and reason lists
        ' and its pnljiningback panels, forty slots each.
        ClearSlots(lbldaegi(0)(0), lblDname("A"), lblDnum("A"), lblSayu("A"), pnljiningback("A"))
    End Sub

    Private Sub sizeChangeCustom()
        ' The single group "A" means one SizeSlots call covering all forty slots, with the same
        ' True flag as the title sizing below.
        For Each g In {"A"}
            SizeSlots(DIR, True, lblDname(g), lblDnum(g), lblSayu(g), lbljinIng(g))
        Next
        ' Each title array has one entry because there is one group. The waiting label is taken
        ' from lbldaegi(0) and wrapped to match the other arrays.
        SizeTitles(DIR, True, lblHpName, {lblJinTitle1}, {lblJinTitleNum1}, {lbldaegitext1}, {lbldaegi(0)(0)})
    End Sub

    Private Sub InfoMentSetting(screens As Screen())
        ' Function() escExit is evaluated only when DisplayBoard.InfoMentSetting calls it, so it
        ' reflects escExit at that moment, not at setup.
        DisplayBoard.InfoMentSetting(DIR, screens, txtInfo, Timer2, btnclose, Function() escExit)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' On each Timer1 tick, the clock and date labels are refreshed.
        ShowClock(lblTime, lblDate)
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Timer2 is also passed to InfoMentSetting. Each of its ticks redraws the waiting display.
        showDaegiDisplay()
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        JDpopupchk()
    End Sub
End Class
