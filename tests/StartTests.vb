''' <summary>Program start and opening a display from the settings screen (frmInfoMain).</summary>
Public Class StartTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with the rooms seeded and no
    ''' saved display settings for this machine. The delete is guarded because the displayset table
    ''' may not exist yet on a fresh database.
    ''' </summary>
    Public Sub New()
        Db.Open()
        Seed.Rooms()
        If modInfo.TableExist(myCon, "", WSREC.DBDir, "displayset") Then Db.Exec("DELETE FROM displayset WHERE ds_computer = @Machine", New With {Seed.Machine})
    End Sub

    <Fact>
    Public Sub StartShowsThisComputerWithDefaultsWhenNothingIsSaved()
        ' With no replies given, every message box is answered OK. The texts of the boxes are
        ' gathered into Ui.Messages by the watcher timer.
        Dim f = Ui.Settings()
        Try
            Assert.Equal(Seed.Machine, f.cmbComputer.Text)
            Assert.Contains(Ui.Messages, Function(m) m.StartsWith("저장된 설정값이 없습니다"))
            Assert.True(f.sprJinRyoList.Sheets(0).RowCount >= 2)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>A layout of each family opens with btnOpen, locks the settings, and btndpend gives them back.</summary>
    <Theory>
    <InlineData(3, False, GetType(frmDpLayout03))>
    <InlineData(6, False, GetType(frmDpLayout06))>
    <InlineData(1, True, GetType(frmDpLayoutB01))>
    <InlineData(10, False, GetType(frmDpLayout10))>
    <InlineData(12, False, GetType(frmDpLayout12))>
    <InlineData(21, False, GetType(DayLengthAdForm))>
    <InlineData(29, False, GetType(frmDpLengthWithOutAD01))>
    <InlineData(32, False, GetType(frmDpLengthWithOutAD04))>
    <InlineData(27, False, GetType(frmDpLengthWithAD07))>
    Public Sub OpenShowsTheSavedLayoutAndEndGivesTheSettingsBack(layout As Integer, maxTen As Boolean, form As Type)
        ' Boxes whose text holds this question are answered Yes, so btnSave goes through with the
        ' save without waiting for a person.
        Dim f = Ui.Settings("저장하시겠습니까")
        Try
            ' maxTen picks between the two name-count options. In the data above, only the B01
            ' layout uses the second option.
            If maxTen Then f.chkdgNum2.Checked = True Else f.chkdgNum1.Checked = True
            f.chkUseTV.Checked = True
            ' The layout check box is found by its field name, because the layout number comes
            ' from the test data.
            LayoutBox(f, layout).Checked = True
            With f.sprJinRyoList.Sheets(0)
                .Cells(0, 0).Value = True
                .Cells(0, .Columns("상태").Index).Value = "진료중"
            End With
            f.btnSave.PerformClick()
            Dim shown As Form = Nothing
            ' btnOpen may not return while the layout form runs its loop. The check therefore runs
            ' 1500 ms later from inside that loop, and it must press btndpend to end the loop. If
            ' an assert fails, WhileBlocked closes the open display forms and rethrows the
            ' failure.
            Ui.WhileBlocked(1500, Sub()
                                      shown = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.GetType() Is form AndAlso Not x.IsDisposed)
                                      ' The failure text lists every message box seen, which shows
                                      ' why the layout did not open.
                                      Assert.True(shown IsNot Nothing, String.Join(" | ", Ui.Messages))
                                      Assert.False(f.btnOpen.Visible)
                                      Assert.False(f.pnlDPconfig.Enabled)
                                      Assert.True(f.btndpend.Enabled)
                                      f.btndpend.PerformClick()
                                  End Sub, Sub() f.btnOpen.PerformClick())
            ' Gives the closing layout and the settings screen time to handle their pending
            ' messages before their state is checked.
            Ui.Pump(300)
            Assert.True(shown.IsDisposed)
            Assert.True(f.btnOpen.Visible)
            Assert.True(f.pnlDPconfig.Enabled)
            Dim saved = My_SELECT(myCon, "SELECT ds_dpconfig, ds_etc1 FROM displayset WHERE ds_computer = '" & Seed.Machine & "'", WSREC.DBDir)
            ' The layout is stored as plain text without padding. For example, layout 3 must read
            ' back as "3", not "03".
            Assert.Equal(CStr(layout), saved.Rows(0)("ds_dpconfig"))
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>화면 띄움 of a board (21-32) on 기타 영상 with no saved video is refused and goes back to editing.</summary>
    <Fact>
    Public Sub OpenWithoutAVideoIsRefusedAndGoesBackToEditing()
        Dim f = Ui.Settings("저장하시겠습니까")
        Try
            Save(f, 29, f.chkUseGita)
            f.btnOpen.PerformClick()
            Assert.Contains(Ui.Messages, Function(m) m.StartsWith("저장된 영상경로가 존재하지 않습니다"))
            ' The arrays are compared element by element. After the refusal, the screen must be
            ' editable again and show tab index 3.
            Assert.Equal({True, True, True, 3}, {f.btnOpen.Visible, f.pnlDPconfig.Enabled, f.btnSave.Enabled, f.TabSet.SelectedTabIndex})
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' 종료 pressed while a display (03, 32) runs its notice loop ends the settings screen shown as
    ''' Sub Main shows it (ShowDialog), so the program ends.
    ''' </summary>
    <Theory>
    <InlineData(3)>
    <InlineData(32)>
    Public Sub ExitWithADisplayOpenEndsTheProgram(layout As Integer)
        Dim f = Ui.Settings("저장하시겠습니까")
        Try
            ' This form only saves the settings and is closed. The dialog below starts from the
            ' saved row, reusing the same user and connection.
            Save(f, layout, f.chkUseTV)
        Finally
            f.Close()
        End Try
        Dim main As New frmInfoMain With {.CurrentUser = f.CurrentUser, .Connection = myCon}
        ' ending is started before btnOpen is clicked, because the click blocks in the display's
        ' loop. btnExit is then clicked from inside that loop 1500 ms later.
        Dim opening As New Timer With {.Interval = 500}, ending As New Timer With {.Interval = 1500}
        AddHandler opening.Tick, Sub()
                                     opening.Stop()
                                     ending.Start()
                                     main.btnOpen.PerformClick()
                                 End Sub
        AddHandler ending.Tick, Sub()
                                    ending.Stop()
                                    main.btnExit.PerformClick()
                                End Sub
        ' Without an end the dialog would wait for ever: the run stops and says so.
        Using watchdog As New Threading.Timer(Sub()
                                                  Console.WriteLine("종료 with a display open did not end the settings screen")
                                                  Environment.Exit(1)
                                              End Sub, Nothing, 30000, Threading.Timeout.Infinite)
            opening.Start()
            ' ShowDialog returns only once main has closed, which is what the assert below depends
            ' on.
            main.ShowDialog()
        End Using
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub TvVolumeGoesToTheOpenLayout()
        Dim f = Ui.Settings("저장하시겠습니까")
        Try
            f.chkdgNum1.Checked = True
            f.chkUseTV.Checked = True
            f.chkDpLayout07.Checked = True
            f.sprJinRyoList.Sheets(0).Cells(0, 0).Value = True
            f.sprJinRyoList.Sheets(0).Cells(0, f.sprJinRyoList.Sheets(0).Columns("상태").Index).Value = "진료중"
            f.btnSave.PerformClick()
            Ui.WhileBlocked(1500, Sub()
                                      ' The button is used only after its tab is selected, as a
                                      ' person would have to do.
                                      Ui.ShowTabOf(f, f.btnTVvol)
                                      f.sld_tv.Value = 50
                                      f.btnTVvol.PerformClick()
                                      ' The slider's 50 is expected to become 50 × 655.35 =
                                      ' 32767.5. With precision 0, both values are rounded to
                                      ' whole numbers before the comparison.
                                      Assert.Equal(50 * 655.35, CDbl(Ui.OpenForm(Of frmDpLayout07)().VideoGrabber1.AudioVolume), 0)
                                      f.btndpend.PerformClick()
                                  End Sub, Sub() f.btnOpen.PerformClick())
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>Saves layout (up to ten names), the display use and the first room ticked (진료중).</summary>
    Private Sub Save(f As frmInfoMain, layout As Integer, use As DevComponents.DotNetBar.Controls.CheckBoxX)
        ' Always selects the first name-count option, so the layouts used with Save must accept
        ' it.
        f.chkdgNum1.Checked = True
        use.Checked = True
        LayoutBox(f, layout).Checked = True
        f.sprJinRyoList.Sheets(0).Cells(0, 0).Value = True
        f.sprJinRyoList.Sheets(0).Cells(0, f.sprJinRyoList.Sheets(0).Columns("상태").Index).Value = "진료중"
        f.btnSave.PerformClick()
    End Sub

    Private Function LayoutBox(f As frmInfoMain, layout As Integer) As DevComponents.DotNetBar.Controls.CheckBoxX
        ' The VB backing field of a WithEvents control is read by name. For example, layout 3
        ' gives "_chkDpLayout03". A number without such a field makes GetField return Nothing, and
        ' the call then fails.
        Return CType(f.GetType().GetField("_chkDpLayout" & layout.ToString("00"), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), DevComponents.DotNetBar.Controls.CheckBoxX)
    End Function
End Class
