Imports System.Drawing.Imaging

''' <summary>The jobs of the settings screen (frmInfoMain), used as a person does from the program's start.</summary>
Public Class SettingsTests
    Private Shared ReadOnly Today As String = Format(Date.Now, "yyyyMMdd")

    Public Sub New()
        Db.Open()
        Seed.Rooms()
        Call New clsInfo(myCon).JcCreatr(WSREC.DBDir, "jinryoclose")
        Db.Exec("DELETE FROM doctor WHERE doctor_code = '03'")
        Db.Exec("UPDATE doctor SET doctor_etc11 = ''")
        Db.Exec("DELETE FROM baselist WHERE bl_gubun = '실손보험청구'")
        Db.Exec("DELETE FROM setup WHERE su_kwamok = '00' AND su_no = '221'")
        Db.Exec("DELETE FROM jinryoclose WHERE jc_ymd = @Today", New With {Today})
        If Not modInfo.TableExist(myCon, "", WSREC.DBDir, "dinfoment") Then modInfo.dinfomentCreate(myCon)
        Db.Exec("DELETE FROM dinfoment WHERE dif_computer IN (@Machine, 'PC-OTHER')", New With {Seed.Machine})
        If modInfo.TableExist(myCon, "", WSREC.DBDir, "displayset") Then Db.Exec("DELETE FROM displayset WHERE ds_computer IN (@Machine, 'PC-OTHER', '')", New With {Seed.Machine})
    End Sub

    ''' <summary>A new or an older displayset is made whole at start, defaults are shown, and the first save writes its row.</summary>
    <Theory, InlineData(False), InlineData(True)>
    Public Sub StartMakesTheTablesShowsDefaultsAndTheFirstSaveWorks(olderTable As Boolean)
        Db.Exec("DROP TABLE IF EXISTS displayset, dinfoment, displayskinset")
        If olderTable Then
            modInfo.displaysetCreat(myCon)
            Db.Exec("ALTER TABLE displayset MODIFY ds_computer VARCHAR(50) NOT NULL, DROP ds_videofpath2, DROP ds_videofile2, DROP ds_etc6, DROP ds_etc7, DROP ds_etc8, DROP ds_etc9, DROP ds_etc10,
                     DROP ds_dfontsizechg, DROP ds_dfonthpname, DROP ds_dfontjinnum, DROP ds_dfontjintitle, DROP ds_dfontdnum, DROP ds_dfontdname, DROP ds_dfontsayu, DROP ds_dfontjining, DROP ds_dfontdaegitext, DROP ds_dfontdaegimyung")
        End If
        Dim f = Ui.Settings("저장하시겠습니까")
        Try
            Assert.Contains(Ui.Messages, Function(m) m.StartsWith("저장된 설정값이 없습니다"))
            Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("변경하시겠습니까"))
            Assert.Equal(Seed.Machine, f.cmbComputer.Text)
            Assert.Contains("PC-OTHER", f.cmbComputer.Items.Cast(Of Object)().Select(Function(i) CStr(i)))
            Assert.True(f.chkDpLayout01.Checked AndAlso f.chkdgNum1.Checked AndAlso f.chkUseTV.Checked AndAlso f.chkSingle.Checked)
            Assert.Equal("01", f.cmbSkin.Text)
            Assert.False(f.btnOpen.Enabled)
            Assert.Equal(5, My_SELECT(myCon, "SELECT * FROM displayskinset", WSREC.DBDir).Rows.Count)
            Assert.Equal("varchar(100)", My_SELECT(myCon, "SELECT COLUMN_TYPE FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_SCHEMA = '" & WSREC.DBDir & "' AND TABLE_NAME = 'displayset' AND COLUMN_NAME = 'ds_computer'", WSREC.DBDir).Rows(0)(0))
            Tick(f, 0)
            f.btnSave.PerformClick()
            Assert.Contains(Ui.Messages, Function(m) m.StartsWith("대기자 디스플레이 설정이 저장되었습니다"))
            Dim row = Saved()
            Assert.Equal({"1", "01  ", "01,A/02,D", "0", ""}, {row("ds_dpconfig"), row("ds_etc1"), row("ds_etc5"), row("ds_etc6"), row("ds_videofile2")})
            Assert.True(f.btnOpen.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>btnSave writes every setting and the room order; the next start shows them all again.</summary>
    <Fact>
    Public Sub SaveWritesTheWholeRowAndTheNextStartShowsIt()
        Dim sound = IO.File.Exists("/proc/asound/cards") AndAlso IO.File.ReadAllText("/proc/asound/cards").Contains("[")
        Dim fonts As String() = Nothing
        Dim f = Ui.Settings("저장하시겠습니까")
        Try
            f.chkDpLayout07.Checked = True : f.chkdgNum2.Checked = True : f.chkDual.Checked = True : f.chkUseGita.Checked = True
            f.sldDaegi.Value = 30 : f.sldAne.Value = 40 : f.sld_tv.Value = 70 : f.sldVideoVol.Value = 30
            f.cpbColor.SelectedColor = Color.FromArgb(10, 20, 30) : f.cmbSkin.SelectedItem = "03" : f.cmbDfontSize.SelectedItem = "5"
            f.OphChkBox.Checked = True : f.chkSayu.Checked = True : f.chkBR.Checked = False : f.chkNameProtect.Checked = False
            f.chkFontBold.Checked = True : f.chkDaeGi.Checked = True : f.chkdgSound.Checked = True
            f.cmbFontSize.SelectedItem = 33 : f.cmbFontFam.SelectedIndex = 1 : f.cmbDFontFam.SelectedIndex = 2
            f.chkdFontCustom.Checked = True
            For Each box In "ABCDEFGHI"
                Ctl(Of TextBox)(f, "txtDfontCus_" & box).Text = CStr(AscW(box))
            Next
            Tick(f, 0, 1)
            f.sprJinRyoList.Sheets(0).Cells(1, 4).Value = "휴진"
            f.btnSave.PerformClick()
            Assert.Equal({"1", "2"}, Order())
            Assert.Equal(Not sound, Ui.Messages.Contains("이 컴퓨터에는 사운드 장치가 없습니다!!"))
            Assert.Equal(sound, f.chkdgSound.Checked)
            Dim row = Saved()
            Dim cols = {"ds_dpconfig", "ds_daeginum", "ds_dpway", "ds_dpuse", "ds_dspeed", "ds_dskin", "ds_infospeed", "ds_infofcolorR", "ds_infofcolorG", "ds_infofcolorB",
                        "ds_infofbold", "ds_infofsize", "ds_boryu", "ds_nameprotect", "ds_dgsound", "ds_tvVol", "ds_videovolume", "ds_etc1", "ds_etc2", "ds_etc3", "ds_etc4", "ds_etc5", "ds_etc6", "ds_etc7",
                        "ds_dfontsizechg", "ds_dfonthpname", "ds_dfontjinnum", "ds_dfontjintitle", "ds_dfontdnum", "ds_dfontdname", "ds_dfontsayu", "ds_dfontjining", "ds_dfontdaegitext", "ds_dfontdaegimyung"}
            Assert.Equal({"7", "1", "1", "2", "3000", "3", "40", "10", "20", "30", "1", "33", "0", "0", If(sound, "1", "0"), "70", "30", "01 02 ", "1", "1", "5", "01,A/02,B", "1", "",
                          "1", "65", "66", "67", "68", "69", "70", "71", "72", "73"}, cols.Select(Function(c) CStr(row(c))))
            Assert.Equal({f.cmbFontFam.Text, f.cmbDFontFam.Text}, {row("ds_infofont"), row("ds_dfont")})
            fonts = {f.cmbFontFam.Text, f.cmbDFontFam.Text}
            With f.sprJinRyoList.Sheets(0)
                .Cells(0, 5).Value = "2"
                .Cells(1, 5).Value = "1"
            End With
            f.btnSave.PerformClick()
            Assert.Equal({"2", "1"}, Order())
        Finally
            f.Close()
        End Try
        f = Ui.Settings()
        Try
            Assert.DoesNotContain(Ui.Messages, Function(m) m.StartsWith("저장된 설정값이 없습니다"))
            Assert.True(f.btnOpen.Enabled)
            Assert.True(f.chkDpLayout07.Checked AndAlso f.chkdgNum2.Checked AndAlso f.chkDual.Checked AndAlso f.chkUseGita.Checked)
            Assert.Equal({30, 40, 70, 30}, {f.sldDaegi.Value, f.sldAne.Value, f.sld_tv.Value, f.sldVideoVol.Value})
            Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb(), f.cpbColor.SelectedColor.ToArgb())
            Assert.Equal({"03", "5", "33"}, {f.cmbSkin.Text, f.cmbDfontSize.Text, f.cmbFontSize.Text})
            Assert.Equal(fonts, {f.cmbFontFam.Text, f.cmbDFontFam.Text})
            Assert.True(f.chkdFontCustom.Checked)
            Assert.Equal("65,66,67,68,69,70,71,72,73", String.Join(",", "ABCDEFGHI".Select(Function(c) Ctl(Of TextBox)(f, "txtDfontCus_" & c).Text)))
            Assert.Equal({True, True, False, False, True, True, sound}, {f.OphChkBox.Checked, f.chkSayu.Checked, f.chkBR.Checked, f.chkNameProtect.Checked, f.chkFontBold.Checked, f.chkDaeGi.Checked, f.chkdgSound.Checked})
            With f.sprJinRyoList.Sheets(0)
                Assert.Equal({True, True}, {CBool(.Cells(0, 0).Value), CBool(.Cells(1, 0).Value)})
                Assert.Equal({"진료중", "휴진", "2", "1"}, {.Cells(0, 4).Value, .Cells(1, 4).Value, .Cells(0, 5).Value, .Cells(1, 5).Value})
            End With
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>btnSave refuses without a computer, a ticked room, a status for a ticked room (kiosk mode needs none) or all custom sizes.</summary>
    <Theory>
    <InlineData("computer", "등록된 컴퓨터가 없습니다.!! 컴퓨터를 등록하세요.!!")>
    <InlineData("room", "디스플레이를 노출할 진료실을 선택해주세요!!")>
    <InlineData("status", "진료상태를 선택하여 저장을 한 후 화면띄움을 눌러주세요!!")>
    <InlineData("kiosk", Nothing)>
    <InlineData("custom", "커스텀 숫자는 전부 넣으셔야 합니다.!!")>
    Public Sub SaveRefusesWhatIsMissing(missing As String, refusal As String)
        If missing = "computer" Then Db.Exec("DELETE FROM computer")
        If missing = "kiosk" Then Db.Exec("INSERT INTO setup (su_kwamok, su_no, su_value) VALUES ('00', '221', 'Y')")
        Dim f = Ui.Settings("저장하시겠습니까")
        Try
            Select Case missing
                Case "computer"
                    Assert.Contains("등록된 컴퓨터가 없습니다.!! 컴퓨터를 등록하세요!", Ui.Messages)
                    Assert.Equal("", f.cmbComputer.Text)
                Case "status", "kiosk"
                    f.sprJinRyoList.Sheets(0).Cells(0, 0).Value = True
                Case "custom"
                    Tick(f, 0)
                    f.chkdFontCustom.Checked = True
                    For Each box In "ABCDEFGH"
                        Ctl(Of TextBox)(f, "txtDfontCus_" & box).Text = "30"
                    Next
            End Select
            Ui.ShowTabOf(f, f.btnSave)
            f.btnSave.PerformClick()
            If refusal Is Nothing Then
                Assert.Equal("01,D/02,D", Saved()("ds_etc5"))
            Else
                Assert.Contains(refusal, Ui.Messages)
                Assert.DoesNotContain(Ui.Messages, Function(m) m.StartsWith("대기자 디스플레이 설정이 저장되었습니다"))
                Assert.Null(Saved(f.cmbComputer.Text))
                If missing = "status" Then Assert.Equal(4, f.TabSet.SelectedTabIndex)
            End If
        Finally
            f.Close()
            WSREC.Kiosk = False
            Db.Exec("DELETE FROM setup WHERE su_kwamok = '00' AND su_no = '221'")
            Seed.Rooms()
        End Try
    End Sub

    ''' <summary>
    ''' Picking another computer (saved with a TV device this machine lacks and the basic sizes) while
    ''' custom sizes are chosen: Yes loads all its settings, No keeps the screen and takes only its
    ''' video and adverts.
    ''' </summary>
    <Theory, InlineData(True), InlineData(False)>
    Public Sub PickingAnotherComputerAsksWhetherToLoadItsSettings(yes As Boolean)
        Dim f = Ui.Settings("저장하시겠습니까")
        Try
            f.chkDpLayout07.Checked = True
            f.txtVideok.Text = "/tmp/other.mp4"
            f.txtVideoFile.Text = "other.mp4"
            Tick(f, 0)
            f.btnSave.PerformClick()
        Finally
            f.Close()
        End Try
        Db.Exec("UPDATE displayset SET ds_computer = 'PC-OTHER', ds_tvDevice = '99' WHERE ds_computer = @Machine", New With {Seed.Machine})
        f = Ui.Settings()
        Try
            f.chkdFontCustom.Checked = True
            Ui.Reply("컴퓨터 설정으로 변경하시겠습니까", If(yes, DialogResult.Yes, DialogResult.No))
            f.cmbComputer.SelectedItem = "PC-OTHER"
            Ui.Pump(200)
            Assert.Contains(Ui.Messages, Function(m) m.StartsWith("PC-OTHER 컴퓨터 설정으로 변경하시겠습니까?"))
            Assert.Equal(Not yes, Ui.Messages.Contains("영상과 광고 이미지는 파일 경로를 재저장 해야 합니다."))
            Assert.Equal("PC-OTHER", f.cmbComputer.Text)
            Assert.Equal({"other.mp4", -1}, {f.txtVideoFile.Text, f.cmbVideodevice.SelectedIndex})
            Assert.True(f.btnOpen.Enabled)
            Assert.Equal(yes, f.chkDpLayout07.Checked)
            Assert.Equal(Not yes, f.chkDpLayout01.Checked)
            Assert.Equal(yes, f.chkdFontBasic.Checked)
            Assert.Equal(yes, CBool(f.sprJinRyoList.Sheets(0).Cells(0, 0).Value))
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>Tab 멘트 lists this computer's notices; codes are padded on Enter and on leaving the box; 'am' flags one.</summary>
    <Fact>
    Public Sub NoticesAreListedAddedWithPaddedCodesAndFlagged()
        Db.Exec("INSERT INTO dinfoment VALUES (@Machine, '00001', 1, 'old'), ('PC-OTHER', '00009', 0, 'other')", New With {Seed.Machine})
        Dim f = NoticeTab()
        Try
            Assert.Equal({"00001"}, Listed(f))
            f.txtAneCode.Text = "7"
            Ui.Press(f.txtAneCode, Keys.Return)
            Assert.Equal("00007", f.txtAneCode.Text)
            f.txtAneMent.Text = "first"
            f.chkam.Checked = True
            f.btnMentSave.PerformClick()
            f.txtAneCode.Text = "42"
            Ui.Fire(f.txtAneCode, "OnLeave", EventArgs.Empty)
            Assert.Equal("00042", f.txtAneCode.Text)
            f.txtAneMent.Text = "second"
            f.chkam.Checked = False
            f.btnMentSave.PerformClick()
            Assert.Equal({"00001", "00007", "00042"}, Listed(f))
            Assert.Equal({"00001 0 old", "00007 1 first", "00042 0 second"}, Notices())
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>A double-click puts a notice in the boxes; saving its code again asks, and only Yes changes it.</summary>
    <Theory, InlineData(True), InlineData(False)>
    Public Sub EditingANoticeAsksBeforeReplacingTheSameCode(yes As Boolean)
        Db.Exec("INSERT INTO dinfoment VALUES (@Machine, '00003', 0, 'before')", New With {Seed.Machine})
        Dim f = NoticeTab()
        Try
            Ui.Reply("같은 코드가 존재합니다", If(yes, DialogResult.Yes, DialogResult.No))
            Ui.ClickCell(f.sprAneList, 0, 2, 2)
            Assert.Equal({"00003", "before"}, {f.txtAneCode.Text, f.txtAneMent.Text})
            f.txtAneMent.Text = "after"
            f.btnMentSave.PerformClick()
            Assert.Contains("같은 코드가 존재합니다. 수정하시겠습니까?", Ui.Messages)
            Assert.Equal({"00003 0 " & If(yes, "after", "before")}, Notices())
        Finally
            f.Close()
        End Try
    End Sub

    <Theory, InlineData(True), InlineData(False)>
    Public Sub ANoticeIsDeletedByButtonOrByMenu(byMenu As Boolean)
        Db.Exec("INSERT INTO dinfoment VALUES (@Machine, '00001', 0, 'a'), (@Machine, '00002', 0, 'b')", New With {Seed.Machine})
        Dim f = NoticeTab()
        Try
            If byMenu Then
                Ui.ClickCell(f.sprAneList, 1, 2)
                f.삭제ToolStripMenuItem.PerformClick()
            Else
                Ui.ClickCell(f.sprAneList, 1, 2, 2)
                f.btnMentDel.PerformClick()
            End If
            Assert.Contains("해당 문구가 삭제되었습니다!!", Ui.Messages)
            Assert.Equal({"00001 0 a"}, Notices())
            Assert.Equal({"00001"}, Listed(f))
        Finally
            f.Close()
        End Try
    End Sub

    <Theory, InlineData("", "notice", "코드를 입력하세요!!"), InlineData("5", "", "저장할 안내 문구를 입력하세요!!")>
    Public Sub ANoticeNeedsACodeAndAMessage(code As String, text As String, refusal As String)
        Dim f = NoticeTab()
        Try
            f.txtAneCode.Text = code
            f.txtAneMent.Text = text
            f.btnMentSave.PerformClick()
            Assert.Contains(refusal, Ui.Messages)
            Assert.Empty(Notices())
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>An advert image picked in slot 1-5 is stored as PNG on save, shown at the next start, and its delete empties the column at once.</summary>
    <Theory, InlineData(1), InlineData(2), InlineData(3), InlineData(4), InlineData(5)>
    Public Sub AdvertImageIsStoredAsPngShownAgainAndDeleted(slot As Integer)
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "settings-advert" & slot & ".bmp")
        Using b As New Bitmap(6, 4)
            b.SetPixel(2, 1, Color.Red)
            b.Save(file, ImageFormat.Bmp)
        End Using
        Dim f = Ui.Settings("저장하시겠습니까", "이미지를 변경하시겠습니까")
        Try
            Tick(f, 0)
            f.btnSave.PerformClick()
            Dim pick = Ctl(Of Button)(f, "btnVimgPath" & slot)
            Ui.ShowTabOf(f, pick)
            Ui.PickFile(file)
            pick.PerformClick()
            Assert.Equal(file, Ctl(Of TextBox)(f, "txtVimgpath" & slot).Text)
            f.btnSave.PerformClick()
            Dim stored = CType(Saved()("ds_vimg" & slot), Byte())
            Assert.Equal(New Byte() {&H89, &H50, &H4E, &H47}, stored.Take(4))
            Assert.Equal("5", Saved()("ds_cmbadimg"))
        Finally
            f.Close()
        End Try
        f = Ui.Settings()
        Try
            Dim shown = Ctl(Of PictureBox)(f, "pb_adimg" & slot)
            Assert.Equal(New Size(6, 4), shown.Image.Size)
            Assert.Equal(Color.Red.ToArgb(), CType(shown.Image, Bitmap).GetPixel(2, 1).ToArgb())
            Dim delete = Ctl(Of Button)(f, "btnVimgDel" & slot)
            Ui.ShowTabOf(f, delete)
            delete.PerformClick()
            Assert.Null(shown.Image)
            Assert.Empty(CType(Saved()("ds_vimg" & slot), Byte()))
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>Video files 1 and 2 come from their dialogs and are saved with the TV device chosen.</summary>
    <Fact>
    Public Sub VideoFilesAndTheTvDeviceAreSaved()
        Dim files = {1, 2}.Select(Function(n) IO.Path.Combine(IO.Path.GetTempPath(), "settings-video" & n & ".mp4")).ToArray()
        For Each v In files
            IO.File.WriteAllBytes(v, New Byte(15) {})
        Next
        Dim f = Ui.Settings("저장하시겠습니까")
        Try
            Tick(f, 0)
            Ui.ShowTabOf(f, f.addPlaylist)
            Ui.PickFile(files(0))
            f.addPlaylist.PerformClick()
            Ui.PickFile(files(1))
            f.addPlaylist2.PerformClick()
            Assert.Equal({files(0), "settings-video1.mp4", files(1), "settings-video2.mp4"}, {f.txtVideok.Text, f.txtVideoFile.Text, f.txtVideok2.Text, f.txtVideoFile2.Text})
            f.btnSave.PerformClick()
        Finally
            f.Close()
        End Try
        f = Ui.Settings("저장하시겠습니까")
        Try
            Assert.Equal({files(0), "settings-video1.mp4", files(1), "settings-video2.mp4"}, {f.txtVideok.Text, f.txtVideoFile.Text, f.txtVideok2.Text, f.txtVideoFile2.Text})
            Dim device = f.cmbVideodevice.Items.Count - 1
            f.cmbVideodevice.SelectedIndex = device
            Assert.Equal(device, f.VideoGrabber.VideoDevice)
            f.btnSave.PerformClick()
            Dim row = Saved()
            Assert.Equal({files(0), "settings-video1.mp4", files(1), "settings-video2.mp4", CStr(device)},
                         {row("ds_videofpath"), row("ds_videofile"), row("ds_videofpath2"), row("ds_videofile2"), row("ds_tvDevice")})
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>Ticking a room sets 진료중 and unlocks its status, unticking clears it; the header ticks and unticks all.</summary>
    <Fact>
    Public Sub TickingARoomSetsItsStatusAndTheHeaderTicksAll()
        Dim f = Ui.Settings()
        Try
            Dim sheet = f.sprJinRyoList.Sheets(0)
            Tick(f, 0)
            Assert.Equal({True, "진료중", False}, {sheet.Cells(0, 0).Value, sheet.Cells(0, 4).Value, sheet.Cells(0, 4).Locked})
            Tick(f, 0)
            Assert.Equal({False, Nothing, True}, {sheet.Cells(0, 0).Value, sheet.Cells(0, 4).Value, sheet.Cells(0, 4).Locked})
            Ui.ClickCell(f.sprJinRyoList, -1, 0)
            Assert.All(Enumerable.Range(0, sheet.RowCount), Sub(r) Assert.Equal({True, "진료중"}, {sheet.Cells(r, 0).Value, sheet.Cells(r, 4).Value}))
            Ui.ClickCell(f.sprJinRyoList, -1, 0)
            Assert.All(Enumerable.Range(0, sheet.RowCount), Sub(r) Assert.Equal({False, Nothing}, {sheet.Cells(r, 0).Value, sheet.Cells(r, 4).Value}))
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>진료실 초기화 rebuilds the grid from doctor, today's closures and the saved rooms and statuses.</summary>
    <Fact>
    Public Sub RoomResetRebuildsTheGridFromDoctorsClosuresAndTheSavedRooms()
        Db.Exec("INSERT INTO baselist (bl_gubun, bl_item, bl_value) VALUES ('실손보험청구', 'CIcorpName', 'x')")
        Dim f = Ui.Settings("저장하시겠습니까")
        Try
            Tick(f, 0, 1)
            f.sprJinRyoList.Sheets(0).Cells(1, 4).Value = "수술중"
            f.btnSave.PerformClick()
            Db.Exec("INSERT INTO doctor (doctor_code, doctor_ymd, doctor_myung, doctor_name) VALUES ('03', '20200101', '안과', '박의사')")
            Db.Exec("INSERT INTO jinryoclose VALUES ('02', '외과', '이의사', @Today, '', '당일', '', '', '', '', '', '', '', '', '', '', '', '')", New With {Today})
            Tick(f, 0)
            Ui.ShowTabOf(f, f.btnJRreset)
            f.btnJRreset.PerformClick()
            With f.sprJinRyoList.Sheets(0)
                Assert.Equal(3, .RowCount)
                Assert.Equal({"01", "02", "03"}, {.Cells(0, 1).Value, .Cells(1, 1).Value, .Cells(2, 1).Value})
                Assert.Equal({True, True, False}, {CBool(.Cells(0, 0).Value), CBool(.Cells(1, 0).Value), CBool(.Cells(2, 0).Value)})
                Assert.Equal({"진료중", "휴진"}, {.Cells(0, 4).Value, .Cells(1, 4).Value})
                Assert.True(.Cells(1, 4).Locked)
            End With
        Finally
            f.Close()
            Db.Exec("DELETE FROM baselist WHERE bl_gubun = '실손보험청구'")
        End Try
    End Sub

    ''' <summary>What a layout or option box turns on or off on the screen.</summary>
    <Theory>
    <InlineData("layouts 21-32 turn off the waiting mode")>
    <InlineData("layout 00 is portrait with max 10")>
    <InlineData("layouts 11 and 12 turn off hospital info")>
    <InlineData("max 5 and max 10 presets")>
    <InlineData("basic or custom sizes")>
    <InlineData("unticking the call turns the sound off")>
    Public Sub OptionRules(rule As String)
        Dim f = Ui.Settings()
        Try
            Dim presets = Function(prefix As String) String.Join(",", "ABCDEFGHI".Select(Function(c) Ctl(Of TextBox)(f, prefix & c).Text))
            Select Case rule
                Case "layouts 21-32 turn off the waiting mode"
                    f.chkDpLayout21.Checked = True
                    Assert.Equal({False, False, False}, {f.pnlDaegi.Enabled, f.chkdgNum1.Checked, f.chkdgNum2.Checked})
                    f.chkDpLayout03.Checked = True
                    Assert.Equal({True, True, False}, {f.pnlDaegi.Enabled, f.chkdgNum2.Checked, f.PnlDpUse.Enabled})
                Case "layout 00 is portrait with max 10"
                    f.chkDpLayout00.Checked = True
                    Assert.Equal({True, True, True, False, False}, {f.chkVertical.Checked, f.chkdgNum2.Checked, f.chkdFontCustom.Checked, f.chkdgNum1.Enabled, f.PnlDpUse.Enabled})
                    Assert.Equal("40,55,55,50,50,10,35,25,30", presets("txtDfontCus_"))
                    f.chkDpLayout04.Checked = True
                    Assert.Equal({False, False, True, True, True}, {f.chkVertical.Checked, f.chkVertical.Enabled, f.chkdFontBasic.Checked, f.chkdgNum1.Enabled, f.PnlDpUse.Enabled})
                    Assert.Equal(",,,,,,,,", presets("txtDfontCus_"))
                Case "layouts 11 and 12 turn off hospital info"
                    f.chkDpLayout12.Checked = True
                    Assert.False(f.chkUseHpInfo.Enabled)
                    f.chkDpLayout04.Checked = True
                    Assert.True(f.chkUseHpInfo.Enabled)
                Case "max 5 and max 10 presets"
                    f.chkDpLayout05.Checked = True
                    f.chkdgNum2.Checked = True
                    Assert.Equal("40,35,30,33,25,10,15,25,25", presets("txtDfontB_"))
                    Assert.Equal({False, False, True}, {f.chkDpLayout05.Enabled, f.chkDpLayout08.Enabled, f.chkDpLayout01.Checked})
                    f.chkdgNum1.Checked = True
                    Assert.Equal("40,45,35,40,40,15,15,35,35", presets("txtDfontB_"))
                    Assert.Equal({True, True}, {f.chkDpLayout05.Enabled, f.chkDpLayout08.Enabled})
                Case "basic or custom sizes"
                    f.chkdFontCustom.Checked = True
                    Assert.Equal({True, False}, {f.txtDfontCus_A.Enabled AndAlso f.txtDfontCus_I.Enabled, f.cmbDfontSize.Enabled})
                    f.chkdFontBasic.Checked = True
                    Assert.Equal({False, True}, {f.txtDfontCus_A.Enabled OrElse f.txtDfontCus_I.Enabled, f.cmbDfontSize.Enabled})
                Case "unticking the call turns the sound off"
                    f.chkDaeGi.Checked = True
                    f.chkdgSound.Checked = True
                    f.chkDaeGi.Checked = False
                    Assert.False(f.chkdgSound.Checked)
            End Select
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>Rooms ticked in the grid as a person clicks their boxes on tab 진료실 현황.</summary>
    Private Shared Sub Tick(f As frmInfoMain, ParamArray rows As Integer())
        Ui.ShowTabOf(f, f.sprJinRyoList)
        For Each r In rows
            Ui.ClickCell(f.sprJinRyoList, r, 0)
        Next
    End Sub

    ''' <summary>The screen on tab 멘트 as a person picks it.</summary>
    Private Shared Function NoticeTab() As frmInfoMain
        Dim f = Ui.Settings()
        Ui.ShowTabOf(f, f.sprAneList)
        Ui.Fire(f.tbSet02, "PerformClick")
        Return f
    End Function

    Private Shared Function Listed(f As frmInfoMain) As String()
        With f.sprAneList.Sheets(0)
            Return Enumerable.Range(0, .RowCount).Select(Function(r) CStr(.Cells(r, 1).Value)).ToArray()
        End With
    End Function

    Private Shared Function Notices() As String()
        Return My_SELECT(myCon, "SELECT CONCAT(dif_code, ' ', dif_value1, ' ', dif_value2) FROM dinfoment WHERE dif_computer = '" & Seed.Machine & "' ORDER BY dif_code", WSREC.DBDir).
            Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray()
    End Function

    Private Shared Function Saved(Optional computer As String = Nothing) As DataRow
        Dim t = My_SELECT(myCon, "SELECT * FROM displayset WHERE ds_computer = '" & If(computer, Seed.Machine) & "'", WSREC.DBDir)
        Return t.Rows.Cast(Of DataRow)().FirstOrDefault()
    End Function

    Private Shared Function Order() As String()
        Return My_SELECT(myCon, "SELECT doctor_etc11 FROM doctor ORDER BY doctor_code", WSREC.DBDir).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray()
    End Function

    Private Shared Function Ctl(Of T As Control)(f As Form, name As String) As T
        Return CType(f.Controls.Find(name, True).First(), T)
    End Function
End Class
