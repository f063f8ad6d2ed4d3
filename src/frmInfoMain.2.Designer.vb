Partial Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfoMain))
        Me.chkDpLayout01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout01.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout01.Checked = True
        Me.chkDpLayout01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDpLayout01.CheckValue = "Y"
        Me.chkDpLayout01.Location = New System.Drawing.Point(7, 71)
        Me.chkDpLayout01.Name = "chkDpLayout01"
        Me.chkDpLayout01.Size = New System.Drawing.Size(100, 21)
        Me.chkDpLayout01.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpLayout01.TabIndex = 99
        Me.chkDpLayout01.Tag = ""
        Me.chkDpLayout01.Text = "대기자 4분할"
        '
        'chkDpLayout06
        '
        Me.chkDpLayout06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout06.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout06.Location = New System.Drawing.Point(331, 98)
        Me.chkDpLayout06.Name = "chkDpLayout06"
        Me.chkDpLayout06.Size = New System.Drawing.Size(107, 21)
        Me.chkDpLayout06.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpLayout06.TabIndex = 106
        Me.chkDpLayout06.Text = "화면 + 대기자"
        '
        'chkDpLayout09
        '
        Me.chkDpLayout09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout09.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout09.Location = New System.Drawing.Point(331, 124)
        Me.chkDpLayout09.Name = "chkDpLayout09"
        Me.chkDpLayout09.Size = New System.Drawing.Size(107, 21)
        Me.chkDpLayout09.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpLayout09.TabIndex = 107
        Me.chkDpLayout09.Text = "대기자 + 화면"
        '
        'chkDpLayout03
        '
        Me.chkDpLayout03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout03.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout03.Location = New System.Drawing.Point(331, 71)
        Me.chkDpLayout03.Name = "chkDpLayout03"
        Me.chkDpLayout03.Size = New System.Drawing.Size(100, 21)
        Me.chkDpLayout03.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpLayout03.TabIndex = 100
        Me.chkDpLayout03.Text = "대기자 2분할"
        '
        'pnlDaegi
        '
        Me.pnlDaegi.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlDaegi.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlDaegi.Controls.Add(Me.chkdgNum1)
        Me.pnlDaegi.Controls.Add(Me.chkdgNum2)
        Me.pnlDaegi.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlDaegi.Location = New System.Drawing.Point(457, 81)
        Me.pnlDaegi.Name = "pnlDaegi"
        Me.pnlDaegi.Size = New System.Drawing.Size(110, 69)
        '
        '
        '
        Me.pnlDaegi.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlDaegi.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlDaegi.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlDaegi.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlDaegi.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlDaegi.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlDaegi.Style.GradientAngle = 90
        Me.pnlDaegi.TabIndex = 111
        '
        'chkdgNum1
        '
        Me.chkdgNum1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkdgNum1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkdgNum1.Location = New System.Drawing.Point(7, 23)
        Me.chkdgNum1.Name = "chkdgNum1"
        Me.chkdgNum1.Size = New System.Drawing.Size(82, 21)
        Me.chkdgNum1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkdgNum1.TabIndex = 39
        Me.chkdgNum1.Text = "최대 5명"
        '
        'chkdgNum2
        '
        Me.chkdgNum2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkdgNum2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkdgNum2.Location = New System.Drawing.Point(7, 45)
        Me.chkdgNum2.Name = "chkdgNum2"
        Me.chkdgNum2.Size = New System.Drawing.Size(82, 21)
        Me.chkdgNum2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkdgNum2.TabIndex = 38
        Me.chkdgNum2.Text = "최대 10명"
        '
        'chkDpLayout10
        '
        Me.chkDpLayout10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout10.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout10.Location = New System.Drawing.Point(7, 151)
        Me.chkDpLayout10.Name = "chkDpLayout10"
        Me.chkDpLayout10.Size = New System.Drawing.Size(129, 21)
        Me.chkDpLayout10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpLayout10.TabIndex = 108
        Me.chkDpLayout10.Text = "전체화면1(영상)"
        '
        'chkDpLayout00
        '
        Me.chkDpLayout00.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout00.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout00.Location = New System.Drawing.Point(7, 45)
        Me.chkDpLayout00.Name = "chkDpLayout00"
        Me.chkDpLayout00.Size = New System.Drawing.Size(146, 21)
        Me.chkDpLayout00.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpLayout00.TabIndex = 114
        Me.chkDpLayout00.Tag = ""
        Me.chkDpLayout00.Text = "진료실 1개 대기자 ( "
        '
        'chkDpLayout08
        '
        Me.chkDpLayout08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout08.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout08.Enabled = False
        Me.chkDpLayout08.Location = New System.Drawing.Point(164, 124)
        Me.chkDpLayout08.Name = "chkDpLayout08"
        Me.chkDpLayout08.Size = New System.Drawing.Size(145, 21)
        Me.chkDpLayout08.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpLayout08.TabIndex = 105
        Me.chkDpLayout08.Text = "2분할(가로) + 화면"
        '
        'chkDpLayout04
        '
        Me.chkDpLayout04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout04.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout04.Location = New System.Drawing.Point(7, 97)
        Me.chkDpLayout04.Name = "chkDpLayout04"
        Me.chkDpLayout04.Size = New System.Drawing.Size(144, 21)
        Me.chkDpLayout04.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpLayout04.TabIndex = 102
        Me.chkDpLayout04.Text = "화면 + 2분할(세로)"
        '
        'chkDpLayout11
        '
        Me.chkDpLayout11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout11.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout11.Location = New System.Drawing.Point(164, 151)
        Me.chkDpLayout11.Name = "chkDpLayout11"
        Me.chkDpLayout11.Size = New System.Drawing.Size(129, 21)
        Me.chkDpLayout11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpLayout11.TabIndex = 109
        Me.chkDpLayout11.Text = "영상 + 병원정보"
        '
        'chkDpLayout05
        '
        Me.chkDpLayout05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout05.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout05.Enabled = False
        Me.chkDpLayout05.Location = New System.Drawing.Point(164, 99)
        Me.chkDpLayout05.Name = "chkDpLayout05"
        Me.chkDpLayout05.Size = New System.Drawing.Size(145, 21)
        Me.chkDpLayout05.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpLayout05.TabIndex = 103
        Me.chkDpLayout05.Text = "화면 + 2분할(가로)"
        '
        'chkDpLayout02
        '
        Me.chkDpLayout02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout02.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout02.Location = New System.Drawing.Point(164, 72)
        Me.chkDpLayout02.Name = "chkDpLayout02"
        Me.chkDpLayout02.Size = New System.Drawing.Size(100, 21)
        Me.chkDpLayout02.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpLayout02.TabIndex = 101
        Me.chkDpLayout02.Tag = ""
        Me.chkDpLayout02.Text = "대기자 3분할"
        '
        'chkDpLayout07
        '
        Me.chkDpLayout07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout07.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout07.Location = New System.Drawing.Point(7, 124)
        Me.chkDpLayout07.Name = "chkDpLayout07"
        Me.chkDpLayout07.Size = New System.Drawing.Size(144, 21)
        Me.chkDpLayout07.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpLayout07.TabIndex = 104
        Me.chkDpLayout07.Text = "2분할(세로) + 화면"
        '
        'chkDpLayout12
        '
        Me.chkDpLayout12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout12.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout12.Location = New System.Drawing.Point(331, 151)
        Me.chkDpLayout12.Name = "chkDpLayout12"
        Me.chkDpLayout12.Size = New System.Drawing.Size(120, 21)
        Me.chkDpLayout12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpLayout12.TabIndex = 110
        Me.chkDpLayout12.Text = "병원정보 + 영상"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.PageClient.BackColor = System.Drawing.Color.Black
        Me.XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage2.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(583, 463)
        Me.XtraTabPage2.Text = "화면폰트 설정"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.PanelEx2)
        Me.PanelControl1.Controls.Add(Me.LabelX29)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(583, 463)
        Me.PanelControl1.TabIndex = 0
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.cmbDfontSize)
        Me.PanelEx2.Controls.Add(Me.LabelX40)
        Me.PanelEx2.Controls.Add(Me.LabelX32)
        Me.PanelEx2.Controls.Add(Me.PictureBox1)
        Me.PanelEx2.Controls.Add(Me.PanelEx4)
        Me.PanelEx2.Controls.Add(Me.cmbDFontFam)
        Me.PanelEx2.Controls.Add(Me.LabelX8)
        Me.PanelEx2.Controls.Add(Me.chkdFontBasic)
        Me.PanelEx2.Controls.Add(Me.chkdFontCustom)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(7, 58)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(570, 358)
        '
        '
        '
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 105
        '
        'cmbDfontSize
        '
        Me.cmbDfontSize.DisplayMember = "Text"
        Me.cmbDfontSize.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDfontSize.FormattingEnabled = True
        Me.cmbDfontSize.ItemHeight = 17
        Me.cmbDfontSize.Location = New System.Drawing.Point(433, 8)
        Me.cmbDfontSize.Name = "cmbDfontSize"
        Me.cmbDfontSize.Size = New System.Drawing.Size(53, 23)
        Me.cmbDfontSize.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbDfontSize.TabIndex = 67
        '
        'LabelX40
        '
        Me.LabelX40.BackColor = System.Drawing.Color.Transparent
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LabelX40.Location = New System.Drawing.Point(255, 316)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.SingleLineColor = System.Drawing.Color.Transparent
        Me.LabelX40.Size = New System.Drawing.Size(315, 23)
        Me.LabelX40.TabIndex = 111
        Me.LabelX40.Text = "(핑크색 텍스트는 변경하지 않는게 좋습니다. )"
        Me.LabelX40.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX32
        '
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Location = New System.Drawing.Point(246, 7)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(90, 23)
        Me.LabelX32.TabIndex = 66
        Me.LabelX32.Text = "폰트 크기 >"
        Me.LabelX32.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(18, 53)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(311, 248)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 62
        Me.PictureBox1.TabStop = False
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.txtDfontCus_I)
        Me.PanelEx4.Controls.Add(Me.txtDfontCus_H)
        Me.PanelEx4.Controls.Add(Me.txtDfontCus_G)
        Me.PanelEx4.Controls.Add(Me.txtDfontCus_F)
        Me.PanelEx4.Controls.Add(Me.txtDfontCus_E)
        Me.PanelEx4.Controls.Add(Me.txtDfontCus_D)
        Me.PanelEx4.Controls.Add(Me.txtDfontCus_C)
        Me.PanelEx4.Controls.Add(Me.txtDfontCus_B)
        Me.PanelEx4.Controls.Add(Me.txtDfontCus_A)
        Me.PanelEx4.Controls.Add(Me.txtDfontB_I)
        Me.PanelEx4.Controls.Add(Me.txtDfontB_H)
        Me.PanelEx4.Controls.Add(Me.txtDfontB_G)
        Me.PanelEx4.Controls.Add(Me.txtDfontB_F)
        Me.PanelEx4.Controls.Add(Me.LabelX13)
        Me.PanelEx4.Controls.Add(Me.LabelX20)
        Me.PanelEx4.Controls.Add(Me.LabelX21)
        Me.PanelEx4.Controls.Add(Me.LabelX28)
        Me.PanelEx4.Controls.Add(Me.txtDfontB_E)
        Me.PanelEx4.Controls.Add(Me.txtDfontB_D)
        Me.PanelEx4.Controls.Add(Me.txtDfontB_C)
        Me.PanelEx4.Controls.Add(Me.txtDfontB_B)
        Me.PanelEx4.Controls.Add(Me.LabelX10)
        Me.PanelEx4.Controls.Add(Me.LabelX6)
        Me.PanelEx4.Controls.Add(Me.LabelX4)
        Me.PanelEx4.Controls.Add(Me.LabelX2)
        Me.PanelEx4.Controls.Add(Me.txtDfontB_A)
        Me.PanelEx4.Controls.Add(Me.LabelX1)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Location = New System.Drawing.Point(343, 40)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(219, 270)
        '
        '
        '
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 58
        '
        'txtDfontCus_I
        '
        '
        '
        '
        Me.txtDfontCus_I.Border.Class = "TextBoxBorder"
        Me.txtDfontCus_I.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontCus_I.Enabled = False
        Me.txtDfontCus_I.Location = New System.Drawing.Point(166, 240)
        Me.txtDfontCus_I.Name = "txtDfontCus_I"
        Me.txtDfontCus_I.PreventEnterBeep = True
        Me.txtDfontCus_I.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontCus_I.TabIndex = 518
        Me.txtDfontCus_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontCus_H
        '
        '
        '
        '
        Me.txtDfontCus_H.Border.Class = "TextBoxBorder"
        Me.txtDfontCus_H.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontCus_H.Enabled = False
        Me.txtDfontCus_H.Location = New System.Drawing.Point(166, 211)
        Me.txtDfontCus_H.Name = "txtDfontCus_H"
        Me.txtDfontCus_H.PreventEnterBeep = True
        Me.txtDfontCus_H.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontCus_H.TabIndex = 517
        Me.txtDfontCus_H.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontCus_G
        '
        '
        '
        '
        Me.txtDfontCus_G.Border.Class = "TextBoxBorder"
        Me.txtDfontCus_G.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontCus_G.Enabled = False
        Me.txtDfontCus_G.Location = New System.Drawing.Point(166, 182)
        Me.txtDfontCus_G.Name = "txtDfontCus_G"
        Me.txtDfontCus_G.PreventEnterBeep = True
        Me.txtDfontCus_G.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontCus_G.TabIndex = 516
        Me.txtDfontCus_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontCus_F
        '
        '
        '
        '
        Me.txtDfontCus_F.Border.Class = "TextBoxBorder"
        Me.txtDfontCus_F.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontCus_F.Enabled = False
        Me.txtDfontCus_F.Location = New System.Drawing.Point(166, 154)
        Me.txtDfontCus_F.Name = "txtDfontCus_F"
        Me.txtDfontCus_F.PreventEnterBeep = True
        Me.txtDfontCus_F.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontCus_F.TabIndex = 515
        Me.txtDfontCus_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontCus_E
        '
        '
        '
        '
        Me.txtDfontCus_E.Border.Class = "TextBoxBorder"
        Me.txtDfontCus_E.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontCus_E.Enabled = False
        Me.txtDfontCus_E.Location = New System.Drawing.Point(165, 124)
        Me.txtDfontCus_E.Name = "txtDfontCus_E"
        Me.txtDfontCus_E.PreventEnterBeep = True
        Me.txtDfontCus_E.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontCus_E.TabIndex = 514
        Me.txtDfontCus_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontCus_D
        '
        '
        '
        '
        Me.txtDfontCus_D.Border.Class = "TextBoxBorder"
        Me.txtDfontCus_D.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontCus_D.Enabled = False
        Me.txtDfontCus_D.Location = New System.Drawing.Point(165, 95)
        Me.txtDfontCus_D.Name = "txtDfontCus_D"
        Me.txtDfontCus_D.PreventEnterBeep = True
        Me.txtDfontCus_D.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontCus_D.TabIndex = 513
        Me.txtDfontCus_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontCus_C
        '
        '
        '
        '
        Me.txtDfontCus_C.Border.Class = "TextBoxBorder"
        Me.txtDfontCus_C.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontCus_C.Enabled = False
        Me.txtDfontCus_C.Location = New System.Drawing.Point(165, 66)
        Me.txtDfontCus_C.Name = "txtDfontCus_C"
        Me.txtDfontCus_C.PreventEnterBeep = True
        Me.txtDfontCus_C.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontCus_C.TabIndex = 512
        Me.txtDfontCus_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontCus_B
        '
        '
        '
        '
        Me.txtDfontCus_B.Border.Class = "TextBoxBorder"
        Me.txtDfontCus_B.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontCus_B.Enabled = False
        Me.txtDfontCus_B.Location = New System.Drawing.Point(165, 38)
        Me.txtDfontCus_B.Name = "txtDfontCus_B"
        Me.txtDfontCus_B.PreventEnterBeep = True
        Me.txtDfontCus_B.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontCus_B.TabIndex = 511
        Me.txtDfontCus_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontCus_A
        '
        '
        '
        '
        Me.txtDfontCus_A.Border.Class = "TextBoxBorder"
        Me.txtDfontCus_A.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontCus_A.Enabled = False
        Me.txtDfontCus_A.Location = New System.Drawing.Point(165, 8)
        Me.txtDfontCus_A.Name = "txtDfontCus_A"
        Me.txtDfontCus_A.PreventEnterBeep = True
        Me.txtDfontCus_A.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontCus_A.TabIndex = 510
        Me.txtDfontCus_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontB_I
        '
        '
        '
        '
        Me.txtDfontB_I.Border.Class = "TextBoxBorder"
        Me.txtDfontB_I.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontB_I.Enabled = False
        Me.txtDfontB_I.Location = New System.Drawing.Point(120, 240)
        Me.txtDfontB_I.Name = "txtDfontB_I"
        Me.txtDfontB_I.PreventEnterBeep = True
        Me.txtDfontB_I.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontB_I.TabIndex = 509
        Me.txtDfontB_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontB_H
        '
        '
        '
        '
        Me.txtDfontB_H.Border.Class = "TextBoxBorder"
        Me.txtDfontB_H.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontB_H.Enabled = False
        Me.txtDfontB_H.Location = New System.Drawing.Point(120, 211)
        Me.txtDfontB_H.Name = "txtDfontB_H"
        Me.txtDfontB_H.PreventEnterBeep = True
        Me.txtDfontB_H.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontB_H.TabIndex = 508
        Me.txtDfontB_H.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontB_G
        '
        '
        '
        '
        Me.txtDfontB_G.Border.Class = "TextBoxBorder"
        Me.txtDfontB_G.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontB_G.Enabled = False
        Me.txtDfontB_G.Location = New System.Drawing.Point(120, 182)
        Me.txtDfontB_G.Name = "txtDfontB_G"
        Me.txtDfontB_G.PreventEnterBeep = True
        Me.txtDfontB_G.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontB_G.TabIndex = 507
        Me.txtDfontB_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontB_F
        '
        '
        '
        '
        Me.txtDfontB_F.Border.Class = "TextBoxBorder"
        Me.txtDfontB_F.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontB_F.Enabled = False
        Me.txtDfontB_F.Location = New System.Drawing.Point(120, 154)
        Me.txtDfontB_F.Name = "txtDfontB_F"
        Me.txtDfontB_F.PreventEnterBeep = True
        Me.txtDfontB_F.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontB_F.TabIndex = 506
        Me.txtDfontB_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX13
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX13.Location = New System.Drawing.Point(17, 240)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(96, 23)
        Me.LabelX13.TabIndex = 51
        Me.LabelX13.Text = "I 대기환자인원"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX20
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX20.ForeColor = System.Drawing.Color.DeepPink
        Me.LabelX20.Location = New System.Drawing.Point(4, 211)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(109, 23)
        Me.LabelX20.TabIndex = 50
        Me.LabelX20.Text = "H 대기환자텍스트"
        Me.LabelX20.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX21
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX21.Location = New System.Drawing.Point(17, 182)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(96, 23)
        Me.LabelX21.TabIndex = 49
        Me.LabelX21.Text = "G 대기상태"
        Me.LabelX21.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX28
        '
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX28.ForeColor = System.Drawing.Color.DeepPink
        Me.LabelX28.Location = New System.Drawing.Point(17, 153)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(96, 23)
        Me.LabelX28.TabIndex = 48
        Me.LabelX28.Text = "F 진료사유"
        Me.LabelX28.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtDfontB_E
        '
        '
        '
        '
        Me.txtDfontB_E.Border.Class = "TextBoxBorder"
        Me.txtDfontB_E.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontB_E.Enabled = False
        Me.txtDfontB_E.Location = New System.Drawing.Point(119, 124)
        Me.txtDfontB_E.Name = "txtDfontB_E"
        Me.txtDfontB_E.PreventEnterBeep = True
        Me.txtDfontB_E.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontB_E.TabIndex = 505
        Me.txtDfontB_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontB_D
        '
        '
        '
        '
        Me.txtDfontB_D.Border.Class = "TextBoxBorder"
        Me.txtDfontB_D.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontB_D.Enabled = False
        Me.txtDfontB_D.Location = New System.Drawing.Point(119, 95)
        Me.txtDfontB_D.Name = "txtDfontB_D"
        Me.txtDfontB_D.PreventEnterBeep = True
        Me.txtDfontB_D.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontB_D.TabIndex = 504
        Me.txtDfontB_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontB_C
        '
        '
        '
        '
        Me.txtDfontB_C.Border.Class = "TextBoxBorder"
        Me.txtDfontB_C.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontB_C.Enabled = False
        Me.txtDfontB_C.Location = New System.Drawing.Point(119, 66)
        Me.txtDfontB_C.Name = "txtDfontB_C"
        Me.txtDfontB_C.PreventEnterBeep = True
        Me.txtDfontB_C.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontB_C.TabIndex = 503
        Me.txtDfontB_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDfontB_B
        '
        '
        '
        '
        Me.txtDfontB_B.Border.Class = "TextBoxBorder"
        Me.txtDfontB_B.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontB_B.Enabled = False
        Me.txtDfontB_B.Location = New System.Drawing.Point(119, 38)
        Me.txtDfontB_B.Name = "txtDfontB_B"
        Me.txtDfontB_B.PreventEnterBeep = True
        Me.txtDfontB_B.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontB_B.TabIndex = 502
        Me.txtDfontB_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX10.Location = New System.Drawing.Point(16, 124)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(96, 23)
        Me.LabelX10.TabIndex = 43
        Me.LabelX10.Text = "E 환자명"
        Me.LabelX10.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX6.Location = New System.Drawing.Point(16, 95)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(96, 23)
        Me.LabelX6.TabIndex = 42
        Me.LabelX6.Text = "D 환자대기번호"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX4.Location = New System.Drawing.Point(16, 66)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(96, 23)
        Me.LabelX4.TabIndex = 41
        Me.LabelX4.Text = "C 진료실 명"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX2.Location = New System.Drawing.Point(16, 37)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(96, 23)
        Me.LabelX2.TabIndex = 40
        Me.LabelX2.Text = "B 진료실번호"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtDfontB_A
        '
        '
        '
        '
        Me.txtDfontB_A.Border.Class = "TextBoxBorder"
        Me.txtDfontB_A.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDfontB_A.Enabled = False
        Me.txtDfontB_A.Location = New System.Drawing.Point(119, 8)
        Me.txtDfontB_A.Name = "txtDfontB_A"
        Me.txtDfontB_A.PreventEnterBeep = True
        Me.txtDfontB_A.Size = New System.Drawing.Size(40, 22)
        Me.txtDfontB_A.TabIndex = 501
        Me.txtDfontB_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.DeepPink
        Me.LabelX1.Location = New System.Drawing.Point(17, 8)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(96, 23)
        Me.LabelX1.TabIndex = 38
        Me.LabelX1.Text = "A 병원명"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cmbDFontFam
        '
        Me.cmbDFontFam.DisplayMember = "Text"
        Me.cmbDFontFam.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDFontFam.FormattingEnabled = True
        Me.cmbDFontFam.ItemHeight = 17
        Me.cmbDFontFam.Location = New System.Drawing.Point(84, 24)
        Me.cmbDFontFam.Name = "cmbDFontFam"
        Me.cmbDFontFam.Size = New System.Drawing.Size(120, 23)
        Me.cmbDFontFam.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbDFontFam.TabIndex = 57
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(18, 24)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(60, 23)
        Me.LabelX8.TabIndex = 56
        Me.LabelX8.Text = "폰트 설정"
        Me.LabelX8.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'chkdFontBasic
        '
        Me.chkdFontBasic.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkdFontBasic.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkdFontBasic.Checked = True
        Me.chkdFontBasic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkdFontBasic.CheckValue = "Y"
        Me.chkdFontBasic.Location = New System.Drawing.Point(343, 8)
        Me.chkdFontBasic.Name = "chkdFontBasic"
        Me.chkdFontBasic.Size = New System.Drawing.Size(94, 21)
        Me.chkdFontBasic.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkdFontBasic.TabIndex = 21
        Me.chkdFontBasic.Text = "사이즈 기본"
        '
        'chkdFontCustom
        '
        Me.chkdFontCustom.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkdFontCustom.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkdFontCustom.Location = New System.Drawing.Point(503, 8)
        Me.chkdFontCustom.Name = "chkdFontCustom"
        Me.chkdFontCustom.Size = New System.Drawing.Size(61, 21)
        Me.chkdFontCustom.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkdFontCustom.TabIndex = 23
        Me.chkdFontCustom.Text = "커스텀"
        '
        'LabelX29
        '
        Me.LabelX29.BackColor = System.Drawing.Color.Transparent
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.ForeColor = System.Drawing.Color.Crimson
        Me.LabelX29.Location = New System.Drawing.Point(4, 23)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(512, 26)
        Me.LabelX29.TabIndex = 107
        Me.LabelX29.Text = "※ 화면구성에 따라 기본 폰트 크기가 다릅니다. 기본크기를 참고하여 커스텀하세요."
        Me.LabelX29.TextAlignment = System.Drawing.StringAlignment.Far
        Me.LabelX29.WordWrap = True
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel5
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "화면설정"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.Label14)
        Me.TabControlPanel1.Controls.Add(Me.Label3)
        Me.TabControlPanel1.Controls.Add(Me.Label5)
        Me.TabControlPanel1.Controls.Add(Me.Label6)
        Me.TabControlPanel1.Controls.Add(Me.Label1)
        Me.TabControlPanel1.Controls.Add(Me.PanelEx6)
        Me.TabControlPanel1.Controls.Add(Me.Label2)
        Me.TabControlPanel1.Controls.Add(Me.PanelEx5)
        Me.TabControlPanel1.Controls.Add(Me.PanelEx3)
        Me.TabControlPanel1.Controls.Add(Me.PnlDpUse)
        Me.TabControlPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(610, 531)
        '
        '
        '
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.tbSet01
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ForeColor = System.Drawing.Color.DarkRed
        Me.Label14.Location = New System.Drawing.Point(290, 176)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(309, 12)
        Me.Label14.TabIndex = 103
        Me.Label14.Text = "※ 3번 모니터는 대기자 1개의 세로모니터만 가능합니다."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(287, 170)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 12)
        Me.Label3.TabIndex = 102
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label5.Location = New System.Drawing.Point(8, 269)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 28)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "대기자 설정"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label6.Location = New System.Drawing.Point(8, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 28)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "화면 사용"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(9, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 28)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "병원등록"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx6.Controls.Add(Me.OphChkBox)
        Me.PanelEx6.Controls.Add(Me.pbLogo)
        Me.PanelEx6.Controls.Add(Me.btnHpLogo)
        Me.PanelEx6.Controls.Add(Me.txtHpLogo)
        Me.PanelEx6.Controls.Add(Me.LabelX12)
        Me.PanelEx6.Controls.Add(Me.txtHpName)
        Me.PanelEx6.Controls.Add(Me.LabelX11)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Location = New System.Drawing.Point(12, 24)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(587, 74)
        '
        '
        '
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx6.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 43
        '
        'OphChkBox
        '
        Me.OphChkBox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OphChkBox.Location = New System.Drawing.Point(119, 6)
        Me.OphChkBox.Name = "chkOphChk"
        Me.OphChkBox.Size = New System.Drawing.Size(84, 23)
        Me.OphChkBox.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.OphChkBox.TabIndex = 63
        Me.OphChkBox.Text = "안과병원"
        '
        'pbLogo
        '
        Me.pbLogo.Location = New System.Drawing.Point(398, 3)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(53, 15)
        Me.pbLogo.TabIndex = 41
        Me.pbLogo.TabStop = False
        Me.pbLogo.Visible = False
        '
        'btnHpLogo
        '
        Me.btnHpLogo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnHpLogo.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnHpLogo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnHpLogo.Location = New System.Drawing.Point(525, 32)
        Me.btnHpLogo.Name = "btnHpLogo"
        Me.btnHpLogo.Size = New System.Drawing.Size(44, 21)
        Me.btnHpLogo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnHpLogo.TabIndex = 40
        Me.btnHpLogo.Text = "조회"
        Me.btnHpLogo.TextColor = System.Drawing.Color.White
        Me.btnHpLogo.Visible = False
        '
        'txtHpLogo
        '
        '
        '
        '
        Me.txtHpLogo.Border.Class = "TextBoxBorder"
        Me.txtHpLogo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtHpLogo.Location = New System.Drawing.Point(457, 0)
        Me.txtHpLogo.Name = "txtHpLogo"
        Me.txtHpLogo.PreventEnterBeep = True
        Me.txtHpLogo.Size = New System.Drawing.Size(122, 21)
        Me.txtHpLogo.TabIndex = 39
        Me.txtHpLogo.Visible = False
        '
        'LabelX12
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    End Sub

End Class
