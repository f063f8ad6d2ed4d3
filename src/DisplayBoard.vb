Imports DevComponents.DotNetBar

''' <summary>
''' What the display boards of layouts 21-32 share: the notice marquee, clearing a group of slots,
''' and the basic (DIR.dfontSize) or custom (DIR.dfont*) font sizes of the slots and titles.
''' </summary>
Friend Module DisplayBoard
    ''' <summary>
    ''' Puts the close button at the top right of the display's monitor, sets Timer2 (the room
    ''' change) from DIR.Dspeed and runs the notice marquee (dinfoment, in DIR's notice font, colour
    ''' and speed) until ended gives True.
    ''' </summary>
    Sub InfoMentSetting(DIR As DinfoRecord, screens As Screen(), txtInfo As Control, Timer2 As Timer, btnclose As Control, ended As Func(Of Boolean))
        Dim bounds = If(screens.Length >= 2 AndAlso DIR.dpway = "1", screens(1), screens(0)).Bounds
        btnclose.Location = New Point(bounds.Width - 30, 3)
        Timer2.Interval = DIR.Dspeed
        txtInfo.Text = New clsMent().InfoMent(DIR.computer)
        txtInfo.ForeColor = Color.FromArgb(DIR.Red, DIR.Green, DIR.Blue)
        txtInfo.Font = New Font(DIR.AnefontFamily, DIR.AnefontSize, If(DIR.AnefontBold, FontStyle.Bold, FontStyle.Regular))
        txtInfo.Width = Len(txtInfo.Text) * (DIR.AnefontSize + 30)
        txtInfo.Left = bounds.Width
        Dim pause = New Dictionary(Of Integer, Integer) From {{0, 100}, {20, 50}, {40, 30}, {60, 15}, {80, 10}, {100, 5}}
        Do
            Application.DoEvents()
            txtInfo.Left -= 3
            If pause.ContainsKey(DIR.AneSpeed) Then Threading.Thread.Sleep(pause(DIR.AneSpeed))
            If txtInfo.Left < -(DIR.AnefontSize + 5) * Len(txtInfo.Text) Then txtInfo.Left = bounds.Width
        Loop Until ended()
    End Sub

    ''' <summary>The clock of a board (its Timer1).</summary>
    Sub ShowClock(lblTime As Control, lblDate As Control)
        lblTime.Text = FormatDateTime(DateTime.Now, DateFormat.LongTime)
        lblDate.Text = Format(DateTime.Now, "yyyy-MM-dd")
    End Sub

    ''' <summary>Empties a group of slots and sets its waiting count to 0.</summary>
    Sub ClearSlots(count As LabelX, names As IList(Of LabelX), nums As IList(Of LabelX), reasons As IList(Of LabelX), badges As IList(Of PanelEx))
        count.Text = 0
        For i = 0 To names.Count - 1
            names(i).Text = ""
            badges(i).Visible = False
            nums(i).Text = ""
            reasons(i).Text = ""
        Next
    End Sub

    ''' <summary>Fonts of a group of slots: basic sizes from DIR.dfontSize, or the custom sizes.</summary>
    Sub SizeSlots(DIR As DinfoRecord, custom As Boolean, names As IList(Of LabelX), nums As IList(Of LabelX), reasons As IList(Of LabelX), badges As IList(Of LabelX))
        For i = 0 To names.Count - 1
            Dim badgeSize = If(custom, CInt(DIR.dfontjining), 15)
            badges(i).Font = New Font(DIR.dfont, If(Len(badges(i).Text) >= 4, badgeSize - 3, badgeSize), FontStyle.Bold)
            nums(i).Font = New Font(DIR.dfont, If(custom, CInt(DIR.dfontdnum), 33), FontStyle.Bold)
            If custom Then
                names(i).Font = New Font(DIR.dfont, CInt(DIR.dfontdname) - If(DIR.Sayu = "1", 5, 0), FontStyle.Bold)
            Else
                names(i).Font = New Font(DIR.dfont, If(DIR.Sayu <> "1", 30, If(DIR.dfontSize >= 15, 20, 25)) + CInt(DIR.dfontSize), FontStyle.Bold)
            End If
            If DIR.Sayu = "1" Then reasons(i).Font = New Font(DIR.dfont, If(custom, CInt(DIR.dfontsayu), 10), FontStyle.Bold)
        Next
    End Sub

    ''' <summary>Fonts of the hospital name, room titles and numbers, and the waiting counts.</summary>
    Sub SizeTitles(DIR As DinfoRecord, custom As Boolean, hpName As Control, titles As Control(), titleNums As Control(), countTexts As Control(), counts As Control())
        hpName.Font = New Font("맑은 고딕", If(custom, CInt(DIR.dfonthpname), 40))
        For Each title In titles
            Dim size = If(Len(title.Text) = 8, 30, If(Len(title.Text) > 9, 28, 35)) + CInt(DIR.dfontSize)
            title.Font = New Font(DIR.dfont, If(custom, CInt(DIR.dfontjintitle), size), FontStyle.Bold)
        Next
        For Each num In titleNums
            num.Font = New Font(DIR.dfont, If(custom, CInt(DIR.dfontjinnum), If(IsNumeric(num.Text), 35, 25)), FontStyle.Bold)
        Next
        For Each label In countTexts
            label.Font = New Font(DIR.dfont, If(custom, CInt(DIR.dfontdaegitext), 25), FontStyle.Bold)
        Next
        For Each count In counts
            count.Font = New Font(DIR.dfont, If(custom, CInt(DIR.dfontdaegimyung), 25), FontStyle.Bold)
        Next
    End Sub
End Module
