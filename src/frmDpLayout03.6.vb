' Sizes the fonts of this form's labels to fit their text, puts the date and time labels on top of
' background picture boxes, and updates them from timers. sizeChange reads DIR.dfont for the
' typeface and DIR.dfontSize as a point offset for the title and name labels. DIR.Sayu decides
' whether the name labels shrink to make room for the lblSayu labels. Timer1 refreshes the clock,
' Timer3 calls JDpopupchk on each tick, and btnclose sets escExit before disposing the form.
Imports pelnodexControls.ctlControl
Imports DevComponents.DotNetBar

Partial Public Class frmDpLayout03
    Inherits DevComponents.DotNetBar.OfficeForm

#Region " sizeChange(), ArrangeLabels() "

    Private Sub sizeChange()
        '병원명 
        lblHpName.Font = New System.Drawing.Font("맑은 고딕", 40)

        ''진료과
        For i = 0 To 4
            ' Groups "A" and "B" must each hold at least five labels, indices 0 to 4. Text of four
            ' or more characters gets 12 pt, shorter text gets 15 pt. For example, a
            ' five-character name gets 12 pt.
            If Len(lbljinIng("A").Item(i).Text) >= 4 Then
                lbljinIng("A").Item(i).Font = New System.Drawing.Font(DIR.dfont, 12, FontStyle.Bold)
            Else : lbljinIng("A").Item(i).Font = New System.Drawing.Font(DIR.dfont, 15, FontStyle.Bold)
            End If

            If Len(lbljinIng("B").Item(i).Text) >= 4 Then
                lbljinIng("B").Item(i).Font = New System.Drawing.Font(DIR.dfont, 12, FontStyle.Bold)
            Else : lbljinIng("B").Item(i).Font = New System.Drawing.Font(DIR.dfont, 15, FontStyle.Bold)
            End If
        Next

        'Jin번호
        lblJinTitleNum1.Font = New System.Drawing.Font(DIR.dfont, 45, FontStyle.Bold)
        lblJinTitleNum2.Font = New System.Drawing.Font(DIR.dfont, 45, FontStyle.Bold)

        ' Length 6 to 8 gets 35 plus the offset, and 9 or more gets 32 plus the offset. Anything
        ' shorter, including empty text, gets 45 plus the offset. For example, 7 characters with
        ' DIR.dfontSize "2" gives 37 pt. CInt must be able to convert DIR.dfontSize, or this line
        ' throws.
        If Len(Me.lblJinTitle1.Text) >= 6 And Len(Me.lblJinTitle1.Text) < 9 Then
            lblJinTitle1.Font = New System.Drawing.Font(DIR.dfont, 35 + CInt(DIR.dfontSize), FontStyle.Bold)
        ElseIf Len(lblJinTitle1.Text) >= 9 And Len(lblJinTitle1.Text) <> 0 Then
            lblJinTitle1.Font = New System.Drawing.Font(DIR.dfont, 32 + CInt(DIR.dfontSize), FontStyle.Bold)
        Else : lblJinTitle1.Font = New System.Drawing.Font(DIR.dfont, 45 + CInt(DIR.dfontSize), FontStyle.Bold)
        End If

        ' Uses the same length tiers as lblJinTitle1.
        If Len(Me.lblJinTitle2.Text) >= 6 And Len(Me.lblJinTitle2.Text) < 9 Then
            lblJinTitle2.Font = New System.Drawing.Font(DIR.dfont, 35 + CInt(DIR.dfontSize), FontStyle.Bold)
        ElseIf Len(lblJinTitle2.Text) >= 9 And Len(lblJinTitle2.Text) <> 0 Then
            lblJinTitle2.Font = New System.Drawing.Font(DIR.dfont, 32 + CInt(DIR.dfontSize), FontStyle.Bold)
        Else : lblJinTitle2.Font = New System.Drawing.Font(DIR.dfont, 45 + CInt(DIR.dfontSize), FontStyle.Bold)
        End If

        ''의료진 번호
        For i = 0 To 4
            lblDnum("A").Item(i).Font = New System.Drawing.Font(DIR.dfont, 40, FontStyle.Bold)
            lblDnum("B").Item(i).Font = New System.Drawing.Font(DIR.dfont, 40, FontStyle.Bold)
        Next

        '의료진 이름
        If DIR.Sayu = "1" Then
            ' With Sayu "1", names drop to 35 plus the offset so the 15 pt lblSayu labels fit
            ' beside them.
            For i = 0 To 4
                lblDname("A").Item(i).Font = New System.Drawing.Font(DIR.dfont, 35 + CInt(DIR.dfontSize), FontStyle.Bold)
                lblDname("B").Item(i).Font = New System.Drawing.Font(DIR.dfont, 35 + CInt(DIR.dfontSize), FontStyle.Bold)
                lblSayu("A").Item(i).Font = New System.Drawing.Font(DIR.dfont, 15, FontStyle.Bold)
                lblSayu("B").Item(i).Font = New System.Drawing.Font(DIR.dfont, 15, FontStyle.Bold)

            Next
        Else
            ' With any other Sayu value, names use 40 plus the offset and the lblSayu fonts are
            ' left unchanged.
            For i = 0 To 4
                lblDname("A").Item(i).Font = New System.Drawing.Font(DIR.dfont, 40 + CInt(DIR.dfontSize), FontStyle.Bold)
                lblDname("B").Item(i).Font = New System.Drawing.Font(DIR.dfont, 40 + CInt(DIR.dfontSize), FontStyle.Bold)
            Next

        End If

        '소아, 부재
        lbldaegitext1.Font = New System.Drawing.Font(DIR.dfont, 35, FontStyle.Bold)
        Me.lbldaegitext2.Font = New System.Drawing.Font(DIR.dfont, 35, FontStyle.Bold)
        Me.DaegiLabel1.Font = New System.Drawing.Font(DIR.dfont, 35, FontStyle.Bold)
        Me.DaegiLabel2.Font = New System.Drawing.Font(DIR.dfont, 35, FontStyle.Bold)
    End Sub


    Private Sub ArrangeLabels()

        ' Reparenting to the picture box lets the Transparent back colour show the picture rather
        ' than the form.
        lblDate.Parent = pbBack
        lblDate.BackColor = Drawing.Color.Transparent
        lblTime.Parent = pbBack2
        lblTime.BackColor = Drawing.Color.Transparent

        ' After reparenting, Location still holds the old coordinates, so the picture box offset
        ' is subtracted. For example, a label at (500,30) over pbBack at (400,10) moves to
        ' (100,20) inside pbBack and keeps its place on screen.
        lblDate.Location = New System.Drawing.Point((lblDate.Left - pbBack.Left), (lblDate.Top - pbBack.Top))
        lblTime.Location = New System.Drawing.Point((lblTime.Left - pbBack2.Left), (lblTime.Top - pbBack2.Top))

    End Sub
#End Region

#Region "timer Event Methods"
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick rewrites the time in the long format and the date as yyyy-MM-dd.
        lblTime.Text = FormatDateTime(DateTime.Now, DateFormat.LongTime)
        lblDate.Text = Format(DateTime.Now, "yyyy-MM-dd")
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        JDpopupchk()
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        ' escExit is set before Dispose so it is already True while the form is torn down.
        escExit = True
        Me.Dispose()
    End Sub


#End Region

End Class
