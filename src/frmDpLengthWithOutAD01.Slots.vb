Imports DevComponents.DotNetBar

Partial Public Class frmDpLengthWithOutAD01
    ' The slots of the board (shared/slots.txt): group "A", slot n at index n - 1.
    Private Function lblDname(Gubun As String) As IList(Of LabelX)
        ' Only group "A" exists on this board. Any other Gubun falls through to Nothing, so a
        ' caller that indexes the result would throw a NullReferenceException.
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
                ' Index i here points at the same slot as index i in lblDname, lblSayu, pnl,
                ' pnljiningback and lbljinIng, whatever each control is called. For example,
                ' Row2NumberLabel sits at index 1, which is slot 2, and DnumLabelA15 sits at index
                ' 14, which is slot 15.
                Return {lblDnumA01, Row2NumberLabel, Row3NumberLabel, Row4NumberLabel, Row5NumberLabel,
                Row6NumberLabel, Row7NumberLabel, Row8NumberLabel, lblDnumA09, lblDnumA10,
                lblDnumA11, lblDnumA12, lblDnumA13, lblDnumA14, DnumLabelA15,
                DnumLabelA16, DnumLabelA17, DnumLabelA18, DnumLabelA19, DnumLabelA20}
        End Select
        Return Nothing
    End Function

    Private Function lblSayu(Gubun As String) As IList(Of LabelX)
        Select Case Gubun
            Case "A"
                Return {lblSayuA01, Row2SayuLabel, Row3SayuLabel, Row4SayuLabel, Row5SayuLabel,
                Row6SayuLabel, Row7SayuLabel, Row8SayuLabel, lblSayuA09, lblSayuA10,
                lblSayuA11, lblSayuA12, lblSayuA13, lblSayuA14, SayuLabelA15,
                SayuLabelA16, SayuLabelA17, SayuLabelA18, SayuLabelA19, SayuLabelA20}
        End Select
        Return Nothing
    End Function

    Private Function pnl(Gubun As String) As IList(Of Panel)
        Select Case Gubun
            Case "A"
                Return {pnlA01, Row2Panel, Row3Panel, Row4Panel, Row5Panel,
                Row6Panel, Row7Panel, Row8Panel, pnlA09, pnlA10,
                pnlA11, pnlA12, pnlA13, pnlA14, ItemPanelA15,
                ItemPanelA16, ItemPanelA17, ItemPanelA18, ItemPanelA19, ItemPanelA20}
        End Select
        Return Nothing
    End Function

    Private Function pnljiningback(Gubun As String) As IList(Of PanelEx)
        Select Case Gubun
            Case "A"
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

    ''' <summary>
    ''' The waiting labels are keyed by an Integer, not a group letter. Only 0 is handled: it gives
    ''' a one-element list whose element 0 is DaegiLabel, and any other value yields Nothing.
    ''' </summary>
    Private Function lbldaegi(ss As Integer) As IList(Of LabelX)
        Select Case ss
            Case 0
                Return {DaegiLabel}
        End Select
        Return Nothing
    End Function

    Private Sub NullA()
        ' The group's waiting label goes first, followed by its name, number and reason lists and
        ' its pnljiningback panels, all indexed alike by slot.
        ClearSlots(lbldaegi(0)(0), lblDname("A"), lblDnum("A"), lblSayu("A"), pnljiningback("A"))
    End Sub

    Private Sub sizeChangeCustom()
        ' There is one pass per group, so the single entry "A" sizes the twenty slots once. The
        ' True passed with DIR is the same flag that SizeTitles receives below.
        For Each g In {"A"}
            SizeSlots(DIR, True, lblDname(g), lblDnum(g), lblSayu(g), lbljinIng(g))
        Next
        ' Each title array holds one control because there is one group. lbldaegi(0)(0) is wrapped
        ' in a new one-element array so it lines up with the other arrays.
        SizeTitles(DIR, True, lblHpName, {lblJinTitle1}, {lblJinTitleNum1}, {lbldaegitext1}, {lbldaegi(0)(0)})
    End Sub

    Private Sub InfoMentSetting(screens As Screen())
        ' The lambda reads escExit each time it is invoked, not once here, so a later change to
        ' escExit is seen after setup. Timer2 is handed over along with the text box and close
        ' button.
        DisplayBoard.InfoMentSetting(DIR, screens, txtInfo, Timer2, btnclose, Function() escExit)
    End Sub

    ' Closing the board disposes its timers with it.
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            ' components is disposed only on an explicit Dispose (disposing True), not from a
            ' finalizer, and only if it was created.
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            ' This sits in Finally so the base form is still disposed even if disposing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each Timer1 tick redraws the time and date labels.
        ShowClock(lblTime, lblDate)
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Timer2 is the same timer given to InfoMentSetting above, and each of its ticks refreshes
        ' the waiting display.
        showDaegiDisplay()
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        JDpopupchk()
    End Sub
End Class
