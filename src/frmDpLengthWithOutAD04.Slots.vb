Imports DevComponents.DotNetBar

Partial Public Class frmDpLengthWithOutAD04
    ' The slots of the board (shared/slots.txt): group "A" and "B", slot n at index n - 1.
    Private Function lblDname(Gubun As String) As IList(Of LabelX)
        ' There are two groups of twenty slots. "A" and "B" each return their own list, and any
        ' other Gubun returns Nothing.
        Select Case Gubun
            Case "A"
                Return {lblDnameA01, lblDnameA02, lblDnameA03, lblDnameA04, lblDnameA05,
                lblDnameA06, lblDnameA07, lblDnameA08, lblDnameA09, lblDnameA10,
                lblDnameA11, lblDnameA12, lblDnameA13, lblDnameA14, lblDnameA15,
                lblDnameA16, lblDnameA17, lblDnameA18, lblDnameA19, lblDnameA20}
            ' Group "B" keeps the same slot order as "A": lblDnameB01 through B20 at indexes 0
            ' through 19.
            Case "B"
                Return {lblDnameB01, lblDnameB02, lblDnameB03, lblDnameB04, lblDnameB05,
                lblDnameB06, lblDnameB07, lblDnameB08, lblDnameB09, lblDnameB10,
                lblDnameB11, lblDnameB12, lblDnameB13, lblDnameB14, lblDnameB15,
                lblDnameB16, lblDnameB17, lblDnameB18, lblDnameB19, lblDnameB20}
        End Select
        Return Nothing
    End Function

    Private Function lblDnum(Gubun As String) As IList(Of LabelX)
        Select Case Gubun
            Case "A"
                ' Position alone ties these number labels to slots. SectionNumberLabel1 is slot 1,
                ' Row02NumberLabel is slot 2, and NumberLabelA10 is slot 10. The order must match
                ' lblDname("A") index for index.
                Return {SectionNumberLabel1, Row02NumberLabel, Row03NumberLabel, SectionNumberLabel4, SectionNumberLabel5,
                SectionNumberLabel6, SectionNumberLabel7, SectionNumberLabel8, SectionNumberLabel9, NumberLabelA10,
                lblDnumA11, lblDnumA12, lblDnumA13, lblDnumA14, lblDnumA15,
                Row16NumberLabel, Row17NumberLabel, Row18NumberLabel, Row19NumberLabel, Row20NumberLabel}
            ' In group "B", index 12 is Block13NumLabel (slot 13) and index 19 is NumberLabelB20
            ' (slot 20). The list must be exactly twenty long to line up with the B name labels.
            Case "B"
                Return {NumberLabelB01, NumberLabelB02, NumberLabelB03, NumberLabelB04, NumberLabelB05,
                lblDnumB06, lblDnumB07, lblDnumB08, lblDnumB09, lblDnumB10,
                lblDnumB11, lblDnumB12, Block13NumLabel, Block14NumLabel, Block15NumLabel,
                Block16NumLabel, Block17NumLabel, Block18NumLabel, Block19NumLabel, NumberLabelB20}
        End Select
        Return Nothing
    End Function

    Private Function lblSayu(Gubun As String) As IList(Of LabelX)
        Select Case Gubun
            Case "A"
                ' This list is parallel to lblDnum("A"): index 3 is SectionNoteLabel4 here and
                ' SectionNumberLabel4 there, both slot 4.
                Return {SectionNoteLabel1, Row02TextLabel, Row03TextLabel, SectionNoteLabel4, SectionNoteLabel5,
                SectionNoteLabel6, SectionNoteLabel7, SectionNoteLabel8, SectionNoteLabel9, DescriptionLabelA10,
                lblSayuA11, lblSayuA12, lblSayuA13, lblSayuA14, lblSayuA15,
                Row16TextLabel, Row17TextLabel, Row18TextLabel, Row19TextLabel, Row20TextLabel}
            Case "B"
                ' Group "B" reasons follow the number labels position for position, from
                ' DescriptionLabelB01 at index 0 to DescriptionLabelB20 at index 19.
                Return {DescriptionLabelB01, DescriptionLabelB02, DescriptionLabelB03, DescriptionLabelB04, DescriptionLabelB05,
                lblSayuB06, lblSayuB07, lblSayuB08, lblSayuB09, lblSayuB10,
                lblSayuB11, lblSayuB12, Block13SayuLabel, Block14SayuLabel, Block15SayuLabel,
                Block16SayuLabel, Block17SayuLabel, Block18SayuLabel, Block19SayuLabel, DescriptionLabelB20}
        End Select
        Return Nothing
    End Function

    Private Function pnl(Gubun As String) As IList(Of Panel)
        Select Case Gubun
            Case "A"
                ' Group "A" panels, in slot order. Index 15 is pnlA16 and index 16 is Row17Panel,
                ' so slot 16 and slot 17.
                Return {SectionPanel1, Row02Panel, Row03Panel, SectionPanel4, SectionPanel5,
                SectionPanel6, SectionPanel7, SectionPanel8, SectionPanel9, ContentPanelA10,
                pnlA11, pnlA12, pnlA13, pnlA14, pnlA15,
                pnlA16, Row17Panel, Row18Panel, Row19Panel, Row20Panel}
            Case "B"
                ' Group "B" panels: index 12 is Block13Panel (slot 13), and the list ends with
                ' ContentPanelB20.
                Return {ContentPanelB01, ContentPanelB02, ContentPanelB03, ContentPanelB04, ContentPanelB05,
                pnlB06, pnlB07, pnlB08, pnlB09, pnlB10,
                pnlB11, pnlB12, Block13Panel, Block14Panel, Block15Panel,
                Block16Panel, Block17Panel, Block18Panel, Block19Panel, ContentPanelB20}
        End Select
        Return Nothing
    End Function

    Private Function pnljiningback(Gubun As String) As IList(Of PanelEx)
        Select Case Gubun
            Case "A"
                ' Group "A" uses unpadded names (A1 to A20), while group "B" uses padded ones (B01
                ' to B20). Both still place slot n at index n - 1.
                Return {pnljiningbackA1, pnljiningbackA2, pnljiningbackA3, pnljiningbackA4, pnljiningbackA5,
                pnljiningbackA6, pnljiningbackA7, pnljiningbackA8, pnljiningbackA9, pnljiningbackA10,
                pnljiningbackA11, pnljiningbackA12, pnljiningbackA13, pnljiningbackA14, pnljiningbackA15,
                pnljiningbackA16, pnljiningbackA17, pnljiningbackA18, pnljiningbackA19, pnljiningbackA20}
            Case "B"
                Return {pnljiningbackB01, pnljiningbackB02, pnljiningbackB03, pnljiningbackB04, pnljiningbackB05,
                pnljiningbackB06, pnljiningbackB07, pnljiningbackB08, pnljiningbackB09, pnljiningbackB10,
                pnljiningbackB11, pnljiningbackB12, pnljiningbackB13, pnljiningbackB14, pnljiningbackB15,
                pnljiningbackB16, pnljiningbackB17, pnljiningbackB18, pnljiningbackB19, pnljiningbackB20}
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
            Case "B"
                Return {lbljinIngB01, lbljinIngB02, lbljinIngB03, lbljinIngB04, lbljinIngB05,
                lbljinIngB06, lbljinIngB07, lbljinIngB08, lbljinIngB09, lbljinIngB10,
                lbljinIngB11, lbljinIngB12, lbljinIngB13, lbljinIngB14, lbljinIngB15,
                lbljinIngB16, lbljinIngB17, lbljinIngB18, lbljinIngB19, lbljinIngB20}
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Each group has its own waiting label. 0 gives {DaegiLabel} for group "A", 1 gives
    ''' {DetailLabel2} for group "B", and any other number gives Nothing.
    ''' </summary>
    Private Function lbldaegi(ss As Integer) As IList(Of LabelX)
        Select Case ss
            Case 0
                Return {DaegiLabel}
            Case 1
                Return {DetailLabel2}
        End Select
        Return Nothing
    End Function

    Private Sub nullA()
        ' Group "A" is paired with waiting label 0.
        ClearSlots(lbldaegi(0)(0), lblDname("A"), lblDnum("A"), lblSayu("A"), pnljiningback("A"))
    End Sub

    Private Sub nullB()
        ' Group "B" is paired with waiting label 1. Mixing the numbers would clear one group's
        ' slots against the other group's waiting label.
        ClearSlots(lbldaegi(1)(0), lblDname("B"), lblDnum("B"), lblSayu("B"), pnljiningback("B"))
    End Sub

    ''' <summary>
    ''' sizeChange and sizeChangeCustom make the same calls. They differ only in the Boolean passed
    ''' with DIR: False here, True in sizeChangeCustom.
    ''' </summary>
    Private Sub sizeChange()
        For Each g In {"A", "B"}
            ' One SizeSlots call per group, first "A" and then "B".
            SizeSlots(DIR, False, lblDname(g), lblDnum(g), lblSayu(g), lbljinIng(g))
        Next
        ' Each title array lists group "A"'s control first and group "B"'s second, matching the
        ' order of the loop above and of the lbldaegi numbers 0 and 1.
        SizeTitles(DIR, False, lblHpName, {lblJinTitle1, lblJinTitle2}, {lblJinTitleNum1, lblJinTitleNum2}, {lbldaegitext1, lbldaegitext2}, {lbldaegi(0)(0), lbldaegi(1)(0)})
    End Sub

    Private Sub sizeChangeCustom()
        For Each g In {"A", "B"}
            SizeSlots(DIR, True, lblDname(g), lblDnum(g), lblSayu(g), lbljinIng(g))
        Next
        ' These are the same two-entry arrays as in sizeChange, here with the flag True.
        SizeTitles(DIR, True, lblHpName, {lblJinTitle1, lblJinTitle2}, {lblJinTitleNum1, lblJinTitleNum2}, {lbldaegitext1, lbldaegitext2}, {lbldaegi(0)(0), lbldaegi(1)(0)})
    End Sub

    Private Sub InfoMentSetting(screens As Screen())
        ' escExit is read through the lambda each time it is called, so the value is current at
        ' the moment of use.
        DisplayBoard.InfoMentSetting(DIR, screens, txtInfo, Timer2, btnclose, Function() escExit)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each Timer1 tick redraws the time and date labels.
        ShowClock(lblTime, lblDate)
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Timer2, which is also given to InfoMentSetting, refreshes the waiting display on each
        ' tick.
        showDaegiDisplay()
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        JDpopupchk()
    End Sub
End Class
