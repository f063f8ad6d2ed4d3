Partial Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfoMain))
        Dim CheckBoxCellType3 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim ComboBoxCellType3 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Me.btnTVvol.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnTVvol.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnTVvol.Enabled = False
        Me.btnTVvol.Location = New System.Drawing.Point(512, 57)
        Me.btnTVvol.Name = "btnTVvol"
        Me.btnTVvol.Size = New System.Drawing.Size(61, 21)
        Me.btnTVvol.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnTVvol.TabIndex = 50
        Me.btnTVvol.Text = "적용"
        Me.btnTVvol.TextColor = System.Drawing.Color.White
        '
        'LabelX31
        '
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Location = New System.Drawing.Point(18, 56)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(90, 23)
        Me.LabelX31.TabIndex = 33
        Me.LabelX31.Text = "TV  볼륨"
        Me.LabelX31.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'sld_tv
        '
        Me.sld_tv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sld_tv.Location = New System.Drawing.Point(79, 56)
        Me.sld_tv.Name = "sld_tv"
        Me.sld_tv.Size = New System.Drawing.Size(419, 23)
        Me.sld_tv.Step = 10
        Me.sld_tv.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sld_tv.TabIndex = 49
        Me.sld_tv.Value = 50
        '
        'pnlVideo
        '
        Me.pnlVideo.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlVideo.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlVideo.Controls.Add(Me.LabelControl1)
        Me.pnlVideo.Controls.Add(Me.txtVideoFile2)
        Me.pnlVideo.Controls.Add(Me.addPlaylist2)
        Me.pnlVideo.Controls.Add(Me.LabelX41)
        Me.pnlVideo.Controls.Add(Me.txtVideok2)
        Me.pnlVideo.Controls.Add(Me.LabelX42)
        Me.pnlVideo.Controls.Add(Me.btnVideoVol)
        Me.pnlVideo.Controls.Add(Me.LabelX27)
        Me.pnlVideo.Controls.Add(Me.sldVideoVol)
        Me.pnlVideo.Controls.Add(Me.txtVideoFile)
        Me.pnlVideo.Controls.Add(Me.addPlaylist)
        Me.pnlVideo.Controls.Add(Me.LabelX24)
        Me.pnlVideo.Controls.Add(Me.txtVideok)
        Me.pnlVideo.Controls.Add(Me.LabelX26)
        Me.pnlVideo.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlVideo.Location = New System.Drawing.Point(12, 166)
        Me.pnlVideo.Name = "pnlVideo"
        Me.pnlVideo.Size = New System.Drawing.Size(587, 148)
        Me.pnlVideo.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlVideo.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlVideo.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlVideo.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlVideo.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlVideo.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlVideo.Style.GradientAngle = 90
        Me.pnlVideo.TabIndex = 45
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Tomato
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(327, 102)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(218, 12)
        Me.LabelControl1.TabIndex = 62
        Me.LabelControl1.Text = "※ 2개의 영상을 연속으로 재생하기 위함"
        '
        'txtVideoFile2
        '
        Me.txtVideoFile2.Border.Class = "TextBoxBorder"
        Me.txtVideoFile2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVideoFile2.Location = New System.Drawing.Point(122, 95)
        Me.txtVideoFile2.Name = "txtVideoFile2"
        Me.txtVideoFile2.PreventEnterBeep = True
        Me.txtVideoFile2.Size = New System.Drawing.Size(198, 21)
        Me.txtVideoFile2.TabIndex = 61
        '
        'addPlaylist2
        '
        Me.addPlaylist2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.addPlaylist2.BackColor = System.Drawing.Color.DodgerBlue
        Me.addPlaylist2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.addPlaylist2.Location = New System.Drawing.Point(504, 70)
        Me.addPlaylist2.Name = "addPlaylist2"
        Me.addPlaylist2.Size = New System.Drawing.Size(44, 21)
        Me.addPlaylist2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.addPlaylist2.TabIndex = 60
        Me.addPlaylist2.Text = "경로"
        Me.addPlaylist2.TextColor = System.Drawing.Color.White
        '
        'LabelX41
        '
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Location = New System.Drawing.Point(3, 96)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(106, 23)
        Me.LabelX41.TabIndex = 59
        Me.LabelX41.Text = "실행파일명2"
        Me.LabelX41.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtVideok2
        '
        Me.txtVideok2.Border.Class = "TextBoxBorder"
        Me.txtVideok2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVideok2.Location = New System.Drawing.Point(122, 70)
        Me.txtVideok2.Name = "txtVideok2"
        Me.txtVideok2.PreventEnterBeep = True
        Me.txtVideok2.Size = New System.Drawing.Size(376, 21)
        Me.txtVideok2.TabIndex = 58
        '
        'LabelX42
        '
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Location = New System.Drawing.Point(3, 70)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(106, 23)
        Me.LabelX42.TabIndex = 57
        Me.LabelX42.Text = "영상 파일 경로2"
        Me.LabelX42.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnVideoVol
        '
        Me.btnVideoVol.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVideoVol.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVideoVol.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnVideoVol.Enabled = False
        Me.btnVideoVol.Location = New System.Drawing.Point(512, 122)
        Me.btnVideoVol.Name = "btnVideoVol"
        Me.btnVideoVol.Size = New System.Drawing.Size(61, 21)
        Me.btnVideoVol.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnVideoVol.TabIndex = 51
        Me.btnVideoVol.Text = "적용"
        Me.btnVideoVol.TextColor = System.Drawing.Color.White
        '
        'LabelX27
        '
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Location = New System.Drawing.Point(18, 123)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(90, 23)
        Me.LabelX27.TabIndex = 49
        Me.LabelX27.Text = "영상 볼륨"
        Me.LabelX27.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'sldVideoVol
        '
        Me.sldVideoVol.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sldVideoVol.Location = New System.Drawing.Point(79, 122)
        Me.sldVideoVol.Name = "sldVideoVol"
        Me.sldVideoVol.Size = New System.Drawing.Size(419, 23)
        Me.sldVideoVol.Step = 10
        Me.sldVideoVol.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sldVideoVol.TabIndex = 48
        Me.sldVideoVol.Value = 50
        '
        'txtVideoFile
        '
        Me.txtVideoFile.Border.Class = "TextBoxBorder"
        Me.txtVideoFile.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVideoFile.Location = New System.Drawing.Point(122, 45)
        Me.txtVideoFile.Name = "txtVideoFile"
        Me.txtVideoFile.PreventEnterBeep = True
        Me.txtVideoFile.Size = New System.Drawing.Size(198, 21)
        Me.txtVideoFile.TabIndex = 46
        '
        'addPlaylist
        '
        Me.addPlaylist.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.addPlaylist.BackColor = System.Drawing.Color.DodgerBlue
        Me.addPlaylist.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.addPlaylist.Location = New System.Drawing.Point(504, 19)
        Me.addPlaylist.Name = "addPlaylist"
        Me.addPlaylist.Size = New System.Drawing.Size(44, 21)
        Me.addPlaylist.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.addPlaylist.TabIndex = 41
        Me.addPlaylist.Text = "경로"
        Me.addPlaylist.TextColor = System.Drawing.Color.White
        '
        'LabelX24
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Location = New System.Drawing.Point(19, 46)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(90, 23)
        Me.LabelX24.TabIndex = 37
        Me.LabelX24.Text = "실행파일명1"
        Me.LabelX24.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtVideok
        '
        Me.txtVideok.Border.Class = "TextBoxBorder"
        Me.txtVideok.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVideok.Location = New System.Drawing.Point(122, 19)
        Me.txtVideok.Name = "txtVideok"
        Me.txtVideok.PreventEnterBeep = True
        Me.txtVideok.Size = New System.Drawing.Size(376, 21)
        Me.txtVideok.TabIndex = 36
        '
        'LabelX26
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Location = New System.Drawing.Point(3, 19)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(106, 23)
        Me.LabelX26.TabIndex = 33
        Me.LabelX26.Text = "영상 파일 경로1"
        Me.LabelX26.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'tbSet03
        '
        Me.tbSet03.AttachedControl = Me.TabControlPanel3
        Me.tbSet03.Name = "tbSet03"
        Me.tbSet03.Text = "영상 관련"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.Label8)
        Me.TabControlPanel2.Controls.Add(Me.PanelEx7)
        Me.TabControlPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(610, 531)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 5
        Me.TabControlPanel2.TabItem = Me.tbSet02
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label8.Location = New System.Drawing.Point(9, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 28)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "안내멘트 설정"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx7.Controls.Add(Me.cmbFontFam)
        Me.PanelEx7.Controls.Add(Me.chkFontBold)
        Me.PanelEx7.Controls.Add(Me.cmbFontSize)
        Me.PanelEx7.Controls.Add(Me.LabelX22)
        Me.PanelEx7.Controls.Add(Me.chkam)
        Me.PanelEx7.Controls.Add(Me.LabelX19)
        Me.PanelEx7.Controls.Add(Me.LabelX18)
        Me.PanelEx7.Controls.Add(Me.cpbColor)
        Me.PanelEx7.Controls.Add(Me.btnMentDel)
        Me.PanelEx7.Controls.Add(Me.LabelX17)
        Me.PanelEx7.Controls.Add(Me.sprAneList)
        Me.PanelEx7.Controls.Add(Me.btnMentSave)
        Me.PanelEx7.Controls.Add(Me.LabelX14)
        Me.PanelEx7.Controls.Add(Me.txtAneCode)
        Me.PanelEx7.Controls.Add(Me.txtAneMent)
        Me.PanelEx7.Controls.Add(Me.LabelX15)
        Me.PanelEx7.Controls.Add(Me.LabelX16)
        Me.PanelEx7.Controls.Add(Me.sldAne)
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Location = New System.Drawing.Point(12, 39)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(587, 476)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx7.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 40
        '
        'cmbFontFam
        '
        Me.cmbFontFam.DisplayMember = "Text"
        Me.cmbFontFam.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbFontFam.FormattingEnabled = True
        Me.cmbFontFam.ItemHeight = 15
        Me.cmbFontFam.Location = New System.Drawing.Point(460, 56)
        Me.cmbFontFam.Name = "cmbFontFam"
        Me.cmbFontFam.Size = New System.Drawing.Size(113, 21)
        Me.cmbFontFam.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbFontFam.TabIndex = 54
        '
        'chkFontBold
        '
        Me.chkFontBold.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkFontBold.Checked = True
        Me.chkFontBold.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFontBold.CheckValue = "Y"
        Me.chkFontBold.Location = New System.Drawing.Point(172, 56)
        Me.chkFontBold.Name = "chkFontBold"
        Me.chkFontBold.Size = New System.Drawing.Size(80, 23)
        Me.chkFontBold.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkFontBold.TabIndex = 53
        Me.chkFontBold.Text = "폰트 굵게"
        '
        'cmbFontSize
        '
        Me.cmbFontSize.DisplayMember = "Text"
        Me.cmbFontSize.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbFontSize.FormattingEnabled = True
        Me.cmbFontSize.ItemHeight = 15
        Me.cmbFontSize.Location = New System.Drawing.Point(326, 56)
        Me.cmbFontSize.Name = "cmbFontSize"
        Me.cmbFontSize.Size = New System.Drawing.Size(55, 21)
        Me.cmbFontSize.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbFontSize.TabIndex = 52
        '
        'LabelX22
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(254, 57)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(66, 23)
        Me.LabelX22.TabIndex = 51
        Me.LabelX22.Text = "폰트 크기"
        Me.LabelX22.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'chkam
        '
        Me.chkam.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkam.Location = New System.Drawing.Point(443, 89)
        Me.chkam.Name = "chkam"
        Me.chkam.Size = New System.Drawing.Size(105, 23)
        Me.chkam.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkam.TabIndex = 37
        Me.chkam.Text = "안내멘트 설정"
        Me.chkam.Visible = False
        '
        'LabelX19
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(387, 57)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(66, 23)
        Me.LabelX19.TabIndex = 48
        Me.LabelX19.Text = "폰트 지정"
        Me.LabelX19.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX18
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(26, 57)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(90, 23)
        Me.LabelX18.TabIndex = 47
        Me.LabelX18.Text = "폰트 컬러"
        Me.LabelX18.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cpbColor
        '
        Me.cpbColor.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cpbColor.Image = CType(resources.GetObject("cpbColor.Image"), System.Drawing.Image)
        Me.cpbColor.Location = New System.Drawing.Point(122, 56)
        Me.cpbColor.Name = "cpbColor"
        Me.cpbColor.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.cpbColor.Size = New System.Drawing.Size(37, 23)
        Me.cpbColor.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cpbColor.TabIndex = 46
        '
        'btnMentDel
        '
        Me.btnMentDel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnMentDel.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnMentDel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnMentDel.Location = New System.Drawing.Point(280, 91)
        Me.btnMentDel.Name = "btnMentDel"
        Me.btnMentDel.Size = New System.Drawing.Size(44, 21)
        Me.btnMentDel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnMentDel.TabIndex = 45
        Me.btnMentDel.Text = "삭제"
        Me.btnMentDel.TextColor = System.Drawing.Color.White
        '
        'LabelX17
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(18, 156)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(100, 23)
        Me.LabelX17.TabIndex = 44
        Me.LabelX17.Text = "안내멘트 리스트"
        Me.LabelX17.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'sprAneList
        '
        Me.sprAneList.AccessibleDescription = "sprAneList, Sheet1, Row 0, Column 0, "
        Me.sprAneList.ContextMenuStrip = Me.ContextMenuStrip1
        Me.sprAneList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprAneList.Location = New System.Drawing.Point(122, 156)
        Me.sprAneList.Name = "sprAneList"
        Me.sprAneList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprAneList_Sheet1})
        Me.sprAneList.Size = New System.Drawing.Size(451, 299)
        Me.sprAneList.TabIndex = 43
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.삭제ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(99, 26)
        '
        '삭제ToolStripMenuItem
        '
        Me.삭제ToolStripMenuItem.Name = "삭제ToolStripMenuItem"
        Me.삭제ToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.삭제ToolStripMenuItem.Text = "삭제"
        '
        'sprAneList_Sheet1
        '
        Me.sprAneList_Sheet1.Reset()
        Me.sprAneList_Sheet1.SheetName = "Sheet1"
        Me.sprAneList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        '
        'sprAneList_Sheet1
        '
        Me.sprAneList_Sheet1.ColumnCount = 3
        Me.sprAneList_Sheet1.RowCount = 1
        Me.sprAneList_Sheet1.RowHeader.ColumnCount = 0
        Me.sprAneList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprAneList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprAneList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "선택"
        Me.sprAneList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "코드"
        Me.sprAneList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "안내멘트"
        Me.sprAneList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprAneList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprAneList_Sheet1.Columns.Get(0).Label = "선택"
        Me.sprAneList_Sheet1.Columns.Get(0).Visible = False
        Me.sprAneList_Sheet1.Columns.Get(0).Width = 38.0!
        Me.sprAneList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprAneList_Sheet1.Columns.Get(1).Label = "코드"
        Me.sprAneList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprAneList_Sheet1.Columns.Get(1).Width = 54.0!
        Me.sprAneList_Sheet1.Columns.Get(2).Label = "안내멘트"
        Me.sprAneList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprAneList_Sheet1.Columns.Get(2).Width = 371.0!
        Me.sprAneList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.DefaultStyle.Locked = False
        Me.sprAneList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprAneList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprAneList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.SingleSelect
        Me.sprAneList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprAneList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprAneList_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.Single
        Me.sprAneList_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprAneList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAneList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprAneList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprAneList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'btnMentSave
        '
        Me.btnMentSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnMentSave.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnMentSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnMentSave.Location = New System.Drawing.Point(230, 91)
        Me.btnMentSave.Name = "btnMentSave"
        Me.btnMentSave.Size = New System.Drawing.Size(44, 21)
        Me.btnMentSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnMentSave.TabIndex = 41
        Me.btnMentSave.Text = "저장"
        Me.btnMentSave.TextColor = System.Drawing.Color.White
        '
        'LabelX14
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(19, 90)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(90, 23)
        Me.LabelX14.TabIndex = 37
        Me.LabelX14.Text = "코드 등록"
        Me.LabelX14.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtAneCode
        '
        Me.txtAneCode.Border.Class = "TextBoxBorder"
        Me.txtAneCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAneCode.Location = New System.Drawing.Point(122, 91)
        Me.txtAneCode.MaxLength = 5
        Me.txtAneCode.Name = "txtAneCode"
        Me.txtAneCode.PreventEnterBeep = True
        Me.txtAneCode.Size = New System.Drawing.Size(100, 21)
        Me.txtAneCode.TabIndex = 36
        '
        'txtAneMent
        '
        Me.txtAneMent.Border.Class = "TextBoxBorder"
        Me.txtAneMent.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAneMent.Location = New System.Drawing.Point(122, 122)
        Me.txtAneMent.Multiline = True
        Me.txtAneMent.Name = "txtAneMent"
        Me.txtAneMent.PreventEnterBeep = True
        Me.txtAneMent.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtAneMent.Size = New System.Drawing.Size(451, 22)
        Me.txtAneMent.TabIndex = 38
        '
        'LabelX15
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(19, 121)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(90, 23)
        Me.LabelX15.TabIndex = 34
        Me.LabelX15.Text = "안내멘트 입력"
        Me.LabelX15.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Location = New System.Drawing.Point(19, 20)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(90, 23)
        Me.LabelX16.TabIndex = 33
        Me.LabelX16.Text = "안내문 속도"
        Me.LabelX16.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'sldAne
        '
        Me.sldAne.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sldAne.LabelVisible = False
        Me.sldAne.Location = New System.Drawing.Point(122, 18)
        Me.sldAne.Name = "sldAne"
        Me.sldAne.Size = New System.Drawing.Size(440, 23)
        Me.sldAne.Step = 20
        Me.sldAne.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sldAne.TabIndex = 0
        Me.sldAne.Text = "Slider2"
        Me.sldAne.Value = 0
        '
        'tbSet02
        '
        Me.tbSet02.AttachedControl = Me.TabControlPanel2
        Me.tbSet02.Name = "tbSet02"
        Me.tbSet02.Text = "멘트 설정"
        '
        'TabControlPanel4
        '
        Me.TabControlPanel4.Controls.Add(Me.JcLabel)
        Me.TabControlPanel4.Controls.Add(Me.btnJRreset)
        Me.TabControlPanel4.Controls.Add(Me.JcButton)
        Me.TabControlPanel4.Controls.Add(Me.Label11)
        Me.TabControlPanel4.Controls.Add(Me.pnlJinHOrg)
        Me.TabControlPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel4.Size = New System.Drawing.Size(610, 531)
        Me.TabControlPanel4.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel4.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel4.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel4.Style.GradientAngle = 90
        Me.TabControlPanel4.TabIndex = 13
        Me.TabControlPanel4.TabItem = Me.tbSet04
        '
        'JcLabel
        '
        Me.JcLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.JcLabel.ForeColor = System.Drawing.Color.Fuchsia
        Me.JcLabel.Location = New System.Drawing.Point(133, 10)
        Me.JcLabel.Name = "JcLabel"
        Me.JcLabel.Size = New System.Drawing.Size(264, 23)
        Me.JcLabel.TabIndex = 97
        Me.JcLabel.Text = "※ 휴진등록을 한 이후에는 리셋을 눌러주세요!"
        '
        'btnJRreset
        '
        Me.btnJRreset.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnJRreset.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnJRreset.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnJRreset.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnJRreset.ImageTextSpacing = -4
        Me.btnJRreset.Location = New System.Drawing.Point(400, 7)
        Me.btnJRreset.Name = "btnJRreset"
        Me.btnJRreset.Size = New System.Drawing.Size(98, 28)
        Me.btnJRreset.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.btnJRreset.SubItemsExpandWidth = 4
        Me.btnJRreset.Symbol = ChrW(&HF021)
        Me.btnJRreset.SymbolSize = 13.0!
        Me.btnJRreset.TabIndex = 93
        Me.btnJRreset.Text = "리셋"
        Me.btnJRreset.TextColor = System.Drawing.SystemColors.Menu
        '
        'JcButton
        '
        Me.JcButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.JcButton.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.JcButton.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.JcButton.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.JcButton.ImageTextSpacing = -4
        Me.JcButton.Location = New System.Drawing.Point(501, 7)
        Me.JcButton.Name = "JcButton"
        Me.JcButton.Size = New System.Drawing.Size(98, 28)
        Me.JcButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.JcButton.SubItemsExpandWidth = 4
        Me.JcButton.Symbol = ChrW(&HF073)
        Me.JcButton.SymbolSize = 13.0!
        Me.JcButton.TabIndex = 2
        Me.JcButton.Text = "휴진등록"
        Me.JcButton.TextColor = System.Drawing.Color.Yellow
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label11.Location = New System.Drawing.Point(9, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(111, 28)
        Me.Label11.TabIndex = 89
        Me.Label11.Text = "진료실 현황"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlJinHOrg
        '
        Me.pnlJinHOrg.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlJinHOrg.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlJinHOrg.Controls.Add(Me.LabelX39)
        Me.pnlJinHOrg.Controls.Add(Me.sprJinRyoList)
        Me.pnlJinHOrg.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlJinHOrg.Location = New System.Drawing.Point(12, 39)
        Me.pnlJinHOrg.Name = "pnlJinHOrg"
        Me.pnlJinHOrg.Size = New System.Drawing.Size(587, 476)
        Me.pnlJinHOrg.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlJinHOrg.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlJinHOrg.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlJinHOrg.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlJinHOrg.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlJinHOrg.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlJinHOrg.Style.GradientAngle = 90
        Me.pnlJinHOrg.TabIndex = 50
        '
        'LabelX39
        '
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.ForeColor = System.Drawing.Color.Red
        Me.LabelX39.Location = New System.Drawing.Point(79, 27)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(302, 23)
        Me.LabelX39.TabIndex = 1
        Me.LabelX39.Text = "체크 후 저장된 진료실만 디스플레이에 나타납니다."
        '
        'sprJinRyoList
        '
        Me.sprJinRyoList.AccessibleDescription = "sprJinRyoList, Sheet1, Row 0, Column 0, "
        Me.sprJinRyoList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprJinRyoList.Location = New System.Drawing.Point(80, 56)
        Me.sprJinRyoList.Name = "sprJinRyoList"
        Me.sprJinRyoList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprJinRyoList_Sheet1})
        Me.sprJinRyoList.Size = New System.Drawing.Size(423, 387)
        Me.sprJinRyoList.TabIndex = 0
        '
        'sprJinRyoList_Sheet1
        '
        Me.sprJinRyoList_Sheet1.Reset()
        Me.sprJinRyoList_Sheet1.SheetName = "Sheet1"
        Me.sprJinRyoList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        '
        'sprJinRyoList_Sheet1
        '
        Me.sprJinRyoList_Sheet1.ColumnCount = 6
        Me.sprJinRyoList_Sheet1.RowCount = 1
        Me.sprJinRyoList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprJinRyoList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprJinRyoList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "C"
        Me.sprJinRyoList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "진료"
        Me.sprJinRyoList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "진료실명칭"
        Me.sprJinRyoList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "의사명"
        Me.sprJinRyoList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "상태"
        Me.sprJinRyoList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "순서"
        Me.sprJinRyoList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        CheckBoxCellType3.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprJinRyoList_Sheet1.Columns.Get(0).CellType = CheckBoxCellType3
        Me.sprJinRyoList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprJinRyoList_Sheet1.Columns.Get(0).Label = "C"
        Me.sprJinRyoList_Sheet1.Columns.Get(0).Tag = "C"
        Me.sprJinRyoList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJinRyoList_Sheet1.Columns.Get(0).Width = 18.0!
        Me.sprJinRyoList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprJinRyoList_Sheet1.Columns.Get(1).Label = "진료"
        Me.sprJinRyoList_Sheet1.Columns.Get(1).Tag = "진료"
        Me.sprJinRyoList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJinRyoList_Sheet1.Columns.Get(1).Width = 44.0!
        Me.sprJinRyoList_Sheet1.Columns.Get(2).Label = "진료실명칭"
        Me.sprJinRyoList_Sheet1.Columns.Get(2).Tag = "진료실명칭"
        Me.sprJinRyoList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJinRyoList_Sheet1.Columns.Get(2).Width = 111.0!
        Me.sprJinRyoList_Sheet1.Columns.Get(3).Label = "의사명"
        Me.sprJinRyoList_Sheet1.Columns.Get(3).Tag = "의사명"
        Me.sprJinRyoList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJinRyoList_Sheet1.Columns.Get(3).Width = 85.0!
        ComboBoxCellType3.AllowEditorVerticalAlign = True
        ComboBoxCellType3.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType3.Items = New String() {"진료중", "휴진", "수술중"}
        Me.sprJinRyoList_Sheet1.Columns.Get(4).CellType = ComboBoxCellType3
        Me.sprJinRyoList_Sheet1.Columns.Get(4).Label = "상태"
        Me.sprJinRyoList_Sheet1.Columns.Get(4).Tag = "상태"
        Me.sprJinRyoList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJinRyoList_Sheet1.Columns.Get(4).Width = 97.0!
        Me.sprJinRyoList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprJinRyoList_Sheet1.Columns.Get(5).Label = "순서"
        Me.sprJinRyoList_Sheet1.Columns.Get(5).Tag = "순서"
        Me.sprJinRyoList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJinRyoList_Sheet1.Columns.Get(5).Width = 40.0!
        Me.sprJinRyoList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.DefaultStyle.Locked = False
        Me.sprJinRyoList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprJinRyoList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprJinRyoList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprJinRyoList_Sheet1.RowHeader.Columns.Get(0).Width = 31.0!
        Me.sprJinRyoList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprJinRyoList_Sheet1.RowHeader.Visible = False
        Me.sprJinRyoList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJinRyoList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprJinRyoList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJinRyoList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'tbSet04
        '
        Me.tbSet04.AttachedControl = Me.TabControlPanel4
        Me.tbSet04.Name = "tbSet04"
        Me.tbSet04.Text = "진료실 현황"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "*.*"
        Me.OpenFileDialog2.Title = "Add Playlist"
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.FileName = "OpenFileDialog3"
        '
        'OpenFileDialog4
        '
        Me.OpenFileDialog4.FileName = "OpenFileDialog4"
        '
        'frmInfoMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 614)
        Me.Controls.Add(Me.TabSet)
        Me.Controls.Add(Me.PanelEx1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInfoMain"
        Me.Text = "대기자 디스플레이"
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.PnlDpUse.ResumeLayout(False)
        CType(Me.TabSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSet.ResumeLayout(False)
        Me.TabControlPanel5.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.pnlDPconfig.ResumeLayout(False)
        Me.pnlDaegi.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx4.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.TabControlPanel1.PerformLayout()
        Me.PanelEx6.ResumeLayout(False)
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx5.ResumeLayout(False)
        Me.TabControlPanel3.ResumeLayout(False)
        Me.AdPanel.ResumeLayout(False)
        CType(Me.pb_adimg5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TvPanel.ResumeLayout(False)
        Me.pnlVideo.ResumeLayout(False)
        Me.pnlVideo.PerformLayout()
        Me.TabControlPanel2.ResumeLayout(False)
        Me.PanelEx7.ResumeLayout(False)
        CType(Me.sprAneList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.sprAneList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel4.ResumeLayout(False)
        Me.pnlJinHOrg.ResumeLayout(False)
        CType(Me.sprJinRyoList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprJinRyoList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
