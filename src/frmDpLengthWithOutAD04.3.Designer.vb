Partial Class frmDpLengthWithOutAD04
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        lblDnameA17.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Row17Panel.Controls.Add(Me.Row17TextLabel)
        Me.Row17Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Row17Panel.Location = New System.Drawing.Point(0, 54)
        Me.Row17Panel.Name = "pnlA17"
        Me.Row17Panel.Size = New System.Drawing.Size(283, 12)
        Me.Row17Panel.TabIndex = 1
        '
        'Row17TextLabel
        '
        Me.lblSayuB07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row17TextLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row17TextLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Row17TextLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row17TextLabel.Location = New System.Drawing.Point(0, 0)
        Me.Row17TextLabel.Name = "lblSayuA17"
        Me.Row17TextLabel.Size = New System.Drawing.Size(283, 12)
        Me.Row17TextLabel.TabIndex = 5
        Me.Row17TextLabel.Tag = "0"
        Me.Row17TextLabel.Text = "내원사유"
        '
        'Row17NumberLabel
        '
        Me.lblDnumB07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row17NumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row17NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Row17NumberLabel.FontBold = True
        Me.Row17NumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row17NumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.Row17NumberLabel.Name = "lblDnumA17"
        Me.Row17NumberLabel.Size = New System.Drawing.Size(125, 66)
        Me.Row17NumberLabel.TabIndex = 0
        Me.Row17NumberLabel.Text = "17"
        Me.Row17NumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA17
        '
        Me.pnljiningbackA17.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA17.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnljiningbackA17.Controls.Add(Me.lbljinIngA17)
        Me.pnljiningbackA17.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA17.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA17.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA17.Name = "pnljiningbackA17"
        Me.pnljiningbackA17.Size = New System.Drawing.Size(100, 60)
        Me.pnljiningbackA17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA17.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA17.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA17.Style.CornerDiameter = 10
        Me.pnljiningbackA17.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA17.Style.GradientAngle = 90
        Me.pnljiningbackA17.TabIndex = 2
        '
        'lbljinIngA17
        '
        Me.lbljinIngA17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA17.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA17.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA17.Name = "lbljinIngA17"
        Me.lbljinIngA17.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA17.TabIndex = 0
        Me.lbljinIngA17.Text = "진료중"
        Me.lbljinIngA17.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx51
        '
        Me.PanelEx51.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx51.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx51.Controls.Add(Me.SlotTablePanel18)
        Me.PanelEx51.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx51.Location = New System.Drawing.Point(3, 1414)
        Me.PanelEx51.Name = "PanelEx51"
        Me.PanelEx51.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx51.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx51.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx51.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx51.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx51.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx51.Style.GradientAngle = 90
        Me.PanelEx51.TabIndex = 48
        '
        'SlotTablePanel18
        '
        Me.SlotTablePanel18.ColumnCount = 3
        Me.SlotTablePanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SlotTablePanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SlotTablePanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SlotTablePanel18.Controls.Add(Me.LeftSlotPanel08, 0, 0)
        Me.SlotTablePanel18.Controls.Add(Me.Row18NumberLabel, 0, 0)
        Me.SlotTablePanel18.Controls.Add(Me.pnljiningbackA18, 2, 0)
        Me.SlotTablePanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SlotTablePanel18.Location = New System.Drawing.Point(0, 0)
        Me.SlotTablePanel18.Name = "TLP_P18"
        Me.SlotTablePanel18.RowCount = 1
        Me.SlotTablePanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SlotTablePanel18.Size = New System.Drawing.Size(526, 72)
        Me.SlotTablePanel18.TabIndex = 1
        '
        'LeftSlotPanel08
        '
        Me.LeftSlotPanel08.Controls.Add(Me.RightSlotPanel08)
        Me.LeftSlotPanel08.Controls.Add(Me.Row18Panel)
        Me.LeftSlotPanel08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftSlotPanel08.Location = New System.Drawing.Point(134, 3)
        Me.LeftSlotPanel08.Name = "pnlNSb08"
        Me.LeftSlotPanel08.Size = New System.Drawing.Size(283, 66)
        Me.LeftSlotPanel08.TabIndex = 35
        '
        'RightSlotPanel08
        '
        Me.RightSlotPanel08.Controls.Add(Me.lblDnameA18)
        Me.RightSlotPanel08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightSlotPanel08.Location = New System.Drawing.Point(0, 0)
        Me.RightSlotPanel08.Name = "pnlBB08"
        Me.RightSlotPanel08.Size = New System.Drawing.Size(283, 54)
        Me.RightSlotPanel08.TabIndex = 0
        '
        'lblDnameA18
        '
        Me.lblDnameB08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA18.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA18.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA18.Name = "lblDnameA18"
        Me.lblDnameA18.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA18.TabIndex = 4
        Me.lblDnameA18.Tag = "0"
        Me.lblDnameA18.Text = "홍길동"
        Me.lblDnameA18.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Row18Panel
        '
        Me.Row18Panel.Controls.Add(Me.Row18TextLabel)
        Me.Row18Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Row18Panel.Location = New System.Drawing.Point(0, 54)
        Me.Row18Panel.Name = "pnlA18"
        Me.Row18Panel.Size = New System.Drawing.Size(283, 12)
        Me.Row18Panel.TabIndex = 1
        '
        'Row18TextLabel
        '
        Me.lblSayuB08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row18TextLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row18TextLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Row18TextLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row18TextLabel.Location = New System.Drawing.Point(0, 0)
        Me.Row18TextLabel.Name = "lblSayuA18"
        Me.Row18TextLabel.Size = New System.Drawing.Size(283, 12)
        Me.Row18TextLabel.TabIndex = 5
        Me.Row18TextLabel.Tag = "0"
        Me.Row18TextLabel.Text = "내원사유"
        '
        'Row18NumberLabel
        '
        Me.lblDnumB08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row18NumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row18NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Row18NumberLabel.FontBold = True
        Me.Row18NumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row18NumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.Row18NumberLabel.Name = "lblDnumA18"
        Me.Row18NumberLabel.Size = New System.Drawing.Size(125, 66)
        Me.Row18NumberLabel.TabIndex = 0
        Me.Row18NumberLabel.Text = "18"
        Me.Row18NumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA18
        '
        Me.pnljiningbackA18.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA18.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnljiningbackA18.Controls.Add(Me.lbljinIngA18)
        Me.pnljiningbackA18.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA18.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA18.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA18.Name = "pnljiningbackA18"
        Me.pnljiningbackA18.Size = New System.Drawing.Size(100, 60)
        Me.pnljiningbackA18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA18.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA18.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA18.Style.CornerDiameter = 10
        Me.pnljiningbackA18.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA18.Style.GradientAngle = 90
        Me.pnljiningbackA18.TabIndex = 2
        '
        'lbljinIngA18
        '
        Me.lbljinIngA18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA18.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA18.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA18.Name = "lbljinIngA18"
        Me.lbljinIngA18.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA18.TabIndex = 0
        Me.lbljinIngA18.Text = "진료중"
        Me.lbljinIngA18.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx53
        '
        Me.PanelEx53.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx53.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx53.Controls.Add(Me.SlotTablePanel19)
        Me.PanelEx53.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx53.Location = New System.Drawing.Point(3, 1492)
        Me.PanelEx53.Name = "PanelEx53"
        Me.PanelEx53.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx53.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx53.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx53.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx53.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx53.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx53.Style.GradientAngle = 90
        Me.PanelEx53.TabIndex = 52
        '
        'SlotTablePanel19
        '
        Me.SlotTablePanel19.BackColor = System.Drawing.SystemColors.Control
        Me.SlotTablePanel19.ColumnCount = 3
        Me.SlotTablePanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SlotTablePanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SlotTablePanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SlotTablePanel19.Controls.Add(Me.LeftSlotPanel09, 0, 0)
        Me.SlotTablePanel19.Controls.Add(Me.Row19NumberLabel, 0, 0)
        Me.SlotTablePanel19.Controls.Add(Me.pnljiningbackA19, 2, 0)
        Me.SlotTablePanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SlotTablePanel19.Location = New System.Drawing.Point(0, 0)
        Me.SlotTablePanel19.Name = "TLP_P19"
        Me.SlotTablePanel19.RowCount = 1
        Me.SlotTablePanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SlotTablePanel19.Size = New System.Drawing.Size(526, 72)
        Me.SlotTablePanel19.TabIndex = 1
        '
        'LeftSlotPanel09
        '
        Me.LeftSlotPanel09.Controls.Add(Me.RightSlotPanel09)
        Me.LeftSlotPanel09.Controls.Add(Me.Row19Panel)
        Me.LeftSlotPanel09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftSlotPanel09.Location = New System.Drawing.Point(134, 3)
        Me.LeftSlotPanel09.Name = "pnlNSb09"
        Me.LeftSlotPanel09.Size = New System.Drawing.Size(283, 66)
        Me.LeftSlotPanel09.TabIndex = 36
        '
        'RightSlotPanel09
        '
        Me.RightSlotPanel09.Controls.Add(Me.lblDnameA19)
        Me.RightSlotPanel09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightSlotPanel09.Location = New System.Drawing.Point(0, 0)
        Me.RightSlotPanel09.Name = "pnlBB09"
        Me.RightSlotPanel09.Size = New System.Drawing.Size(283, 54)
        Me.RightSlotPanel09.TabIndex = 0
        '
        'lblDnameA19
        '
        Me.lblDnameB09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA19.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA19.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA19.Name = "lblDnameA19"
        Me.lblDnameA19.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA19.TabIndex = 4
        Me.lblDnameA19.Tag = "0"
        Me.lblDnameA19.Text = "홍길동"
        Me.lblDnameA19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Row19Panel
        '
        Me.Row19Panel.Controls.Add(Me.Row19TextLabel)
        Me.Row19Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Row19Panel.Location = New System.Drawing.Point(0, 54)
        Me.Row19Panel.Name = "pnlA19"
        Me.Row19Panel.Size = New System.Drawing.Size(283, 12)
        Me.Row19Panel.TabIndex = 1
        '
        'Row19TextLabel
        '
        Me.lblSayuB09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row19TextLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row19TextLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Row19TextLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row19TextLabel.Location = New System.Drawing.Point(0, 0)
        Me.Row19TextLabel.Name = "lblSayuA19"
        Me.Row19TextLabel.Size = New System.Drawing.Size(283, 12)
        Me.Row19TextLabel.TabIndex = 5
        Me.Row19TextLabel.Tag = "0"
        Me.Row19TextLabel.Text = "내원사유"
        '
        'Row19NumberLabel
        '
        Me.lblDnumB09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row19NumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row19NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Row19NumberLabel.FontBold = True
        Me.Row19NumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row19NumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.Row19NumberLabel.Name = "lblDnumA19"
        Me.Row19NumberLabel.Size = New System.Drawing.Size(125, 66)
        Me.Row19NumberLabel.TabIndex = 0
        Me.Row19NumberLabel.Text = "19"
        Me.Row19NumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA19
        '
        Me.pnljiningbackA19.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA19.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnljiningbackA19.Controls.Add(Me.lbljinIngA19)
        Me.pnljiningbackA19.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA19.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA19.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA19.Name = "pnljiningbackA19"
        Me.pnljiningbackA19.Size = New System.Drawing.Size(100, 60)
        Me.pnljiningbackA19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA19.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA19.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA19.Style.CornerDiameter = 10
        Me.pnljiningbackA19.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA19.Style.GradientAngle = 90
        Me.pnljiningbackA19.TabIndex = 2
        '
        'lbljinIngA19
        '
        Me.lbljinIngA19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA19.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA19.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA19.Name = "lbljinIngA19"
        Me.lbljinIngA19.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA19.TabIndex = 0
        Me.lbljinIngA19.Text = "진료중"
        Me.lbljinIngA19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx55
        '
        Me.PanelEx55.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx55.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx55.Controls.Add(Me.SlotTablePanel20)
        Me.PanelEx55.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx55.Location = New System.Drawing.Point(3, 1570)
        Me.PanelEx55.Name = "PanelEx55"
        Me.PanelEx55.Size = New System.Drawing.Size(526, 76)
        Me.PanelEx55.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx55.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx55.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx55.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx55.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx55.Style.GradientAngle = 90
        Me.PanelEx55.TabIndex = 56
        '
        'SlotTablePanel20
        '
        Me.SlotTablePanel20.ColumnCount = 3
        Me.SlotTablePanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SlotTablePanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SlotTablePanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SlotTablePanel20.Controls.Add(Me.LeftSlotPanel10, 0, 0)
        Me.SlotTablePanel20.Controls.Add(Me.Row20NumberLabel, 0, 0)
        Me.SlotTablePanel20.Controls.Add(Me.pnljiningbackA20, 2, 0)
        Me.SlotTablePanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SlotTablePanel20.Location = New System.Drawing.Point(0, 0)
        Me.SlotTablePanel20.Name = "TLP_P20"
        Me.SlotTablePanel20.RowCount = 1
        Me.SlotTablePanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SlotTablePanel20.Size = New System.Drawing.Size(526, 76)
        Me.SlotTablePanel20.TabIndex = 1
        '
        'LeftSlotPanel10
        '
        Me.LeftSlotPanel10.Controls.Add(Me.RightSlotPanel10)
        Me.LeftSlotPanel10.Controls.Add(Me.Row20Panel)
        Me.LeftSlotPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftSlotPanel10.Location = New System.Drawing.Point(134, 3)
        Me.LeftSlotPanel10.Name = "pnlNSb10"
        Me.LeftSlotPanel10.Size = New System.Drawing.Size(283, 70)
        Me.LeftSlotPanel10.TabIndex = 37
        '
        'RightSlotPanel10
        '
        Me.RightSlotPanel10.Controls.Add(Me.lblDnameA20)
        Me.RightSlotPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightSlotPanel10.Location = New System.Drawing.Point(0, 0)
        Me.RightSlotPanel10.Name = "pnlBB10"
        Me.RightSlotPanel10.Size = New System.Drawing.Size(283, 58)
        Me.RightSlotPanel10.TabIndex = 0
        '
        'lblDnameA20
        '
        Me.lblDnameB10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA20.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA20.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA20.Name = "lblDnameA20"
        Me.lblDnameA20.Size = New System.Drawing.Size(283, 58)
        Me.lblDnameA20.TabIndex = 4
        Me.lblDnameA20.Tag = "0"
        Me.lblDnameA20.Text = "홍길동"
        Me.lblDnameA20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Row20Panel
        '
        Me.Row20Panel.Controls.Add(Me.Row20TextLabel)
        Me.Row20Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Row20Panel.Location = New System.Drawing.Point(0, 58)
        Me.Row20Panel.Name = "pnlA20"
        Me.Row20Panel.Size = New System.Drawing.Size(283, 12)
        Me.Row20Panel.TabIndex = 1
        '
        'Row20TextLabel
        '
        Me.lblSayuB10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row20TextLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row20TextLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Row20TextLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row20TextLabel.Location = New System.Drawing.Point(0, 0)
        Me.Row20TextLabel.Name = "lblSayuA20"
        Me.Row20TextLabel.Size = New System.Drawing.Size(283, 12)
        Me.Row20TextLabel.TabIndex = 5
        Me.Row20TextLabel.Tag = "0"
        Me.Row20TextLabel.Text = "내원사유"
        '
        'Row20NumberLabel
        '
        Me.lblDnumB10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row20NumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row20NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Row20NumberLabel.FontBold = True
        Me.Row20NumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row20NumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.Row20NumberLabel.Name = "lblDnumA20"
        Me.Row20NumberLabel.Size = New System.Drawing.Size(125, 70)
        Me.Row20NumberLabel.TabIndex = 0
        Me.Row20NumberLabel.Text = "20"
        Me.Row20NumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA20
        '
        Me.pnljiningbackA20.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA20.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnljiningbackA20.Controls.Add(Me.lbljinIngA20)
        Me.pnljiningbackA20.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA20.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA20.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA20.Name = "pnljiningbackA20"
        Me.pnljiningbackA20.Size = New System.Drawing.Size(100, 64)
        Me.pnljiningbackA20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA20.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA20.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA20.Style.CornerDiameter = 10
        Me.pnljiningbackA20.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA20.Style.GradientAngle = 90
        Me.pnljiningbackA20.TabIndex = 2
        '
        'lbljinIngA20
        '
        Me.lbljinIngB10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA20.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA20.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA20.Name = "lbljinIngA20"
        Me.lbljinIngA20.Size = New System.Drawing.Size(100, 64)
        Me.lbljinIngA20.TabIndex = 0
        Me.lbljinIngA20.Text = "진료중"
        Me.lbljinIngA20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.7156!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.2844!))
        Me.TableLayoutPanel9.Controls.Add(Me.lbldaegitext2, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.DetailLabel2, 1, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 1649)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(533, 62)
        Me.TableLayoutPanel9.TabIndex = 28
        '
        'lbldaegitext2
        '
        Me.lbldaegitext2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbldaegitext2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldaegitext2.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbldaegitext2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lbldaegitext2.Location = New System.Drawing.Point(3, 3)
        Me.lbldaegitext2.Name = "lbldaegitext2"
        Me.lbldaegitext2.Size = New System.Drawing.Size(306, 56)
        Me.lbldaegitext2.TabIndex = 0
        Me.lbldaegitext2.Text = "대기환자"
        Me.lbldaegitext2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'DetailLabel2
        '
        Me.DetailLabel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DetailLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailLabel2.Font = New System.Drawing.Font("굴림", 24.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.DetailLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DetailLabel2.Location = New System.Drawing.Point(315, 3)
        Me.DetailLabel2.Name = "lbldaegi2"
        Me.DetailLabel2.Size = New System.Drawing.Size(215, 56)
        Me.DetailLabel2.TabIndex = 1
        Me.DetailLabel2.Text = "10"
        Me.DetailLabel2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx10
        '
        Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx10.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx10.Controls.Add(Me.TLPLeft)
        Me.PanelEx10.Controls.Add(Me.TableLayoutPanel4)
        Me.PanelEx10.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx10.Location = New System.Drawing.Point(4, 4)
        Me.PanelEx10.Name = "PanelEx10"
        Me.PanelEx10.Size = New System.Drawing.Size(532, 1711)
        Me.PanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx10.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx10.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx10.Style.GradientAngle = 90
        Me.PanelEx10.TabIndex = 4
        '
        'TLPLeft
        '
        Me.TLPLeft.ColumnCount = 1
        Me.TLPLeft.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPLeft.Controls.Add(Me.PanelEx2, 0, 13)
        Me.TLPLeft.Controls.Add(Me.PanelEx55, 0, 20)
        Me.TLPLeft.Controls.Add(Me.PanelEx53, 0, 19)
        Me.TLPLeft.Controls.Add(Me.PanelEx51, 0, 18)
        Me.TLPLeft.Controls.Add(Me.PanelEx49, 0, 17)
        Me.TLPLeft.Controls.Add(Me.PanelEx47, 0, 16)
        Me.TLPLeft.Controls.Add(Me.PanelEx45, 0, 15)
        Me.TLPLeft.Controls.Add(Me.PanelEx43, 0, 14)
        Me.TLPLeft.Controls.Add(Me.PanelEx11, 0, 3)
        Me.TLPLeft.Controls.Add(Me.PanelEx14, 0, 12)
        Me.TLPLeft.Controls.Add(Me.PanelEx5, 0, 2)
        Me.TLPLeft.Controls.Add(Me.pnlJinTitle1, 0, 0)
        Me.TLPLeft.Controls.Add(Me.PanelEx17, 0, 11)
        Me.TLPLeft.Controls.Add(Me.PanelEx3, 0, 1)
        Me.TLPLeft.Controls.Add(Me.PanelEx18, 0, 4)
        Me.TLPLeft.Controls.Add(Me.PanelEx24, 0, 5)
        Me.TLPLeft.Controls.Add(Me.PanelEx30, 0, 6)
        Me.TLPLeft.Controls.Add(Me.PanelEx31, 0, 7)
        Me.TLPLeft.Controls.Add(Me.PanelEx32, 0, 8)
        Me.TLPLeft.Controls.Add(Me.PanelEx33, 0, 9)
        Me.TLPLeft.Controls.Add(Me.PanelEx34, 0, 10)
        Me.TLPLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLPLeft.Location = New System.Drawing.Point(0, 0)
        Me.TLPLeft.Name = "TLPLeft"
        Me.TLPLeft.RowCount = 21
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.209481!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.739527!))
        Me.TLPLeft.Size = New System.Drawing.Size(532, 1649)
        Me.TLPLeft.TabIndex = 28
        '
        'PanelEx11
        '
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx11.Controls.Add(Me.SlotTablePanel03)
        Me.PanelEx11.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx11.Location = New System.Drawing.Point(3, 244)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx11.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx11.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx11.Style.GradientAngle = 90
        Me.PanelEx11.TabIndex = 16
        '
        'SlotTablePanel03
        '
        Me.SlotTablePanel03.BackColor = System.Drawing.SystemColors.Control
        Me.SlotTablePanel03.ColumnCount = 3
        Me.SlotTablePanel03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SlotTablePanel03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SlotTablePanel03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SlotTablePanel03.Controls.Add(Me.LeftSlotPanel03, 0, 0)
        Me.SlotTablePanel03.Controls.Add(Me.Row03NumberLabel, 0, 0)
        Me.SlotTablePanel03.Controls.Add(Me.pnljiningbackA3, 2, 0)
        Me.SlotTablePanel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SlotTablePanel03.Location = New System.Drawing.Point(0, 0)
        Me.SlotTablePanel03.Name = "TLP_P03"
        Me.SlotTablePanel03.RowCount = 1
        Me.SlotTablePanel03.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SlotTablePanel03.Size = New System.Drawing.Size(526, 72)
        Me.SlotTablePanel03.TabIndex = 1
        '
        'LeftSlotPanel03
        '
        Me.LeftSlotPanel03.Controls.Add(Me.RightSlotPanel03)
        Me.LeftSlotPanel03.Controls.Add(Me.Row03Panel)
        Me.LeftSlotPanel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftSlotPanel03.Location = New System.Drawing.Point(134, 3)
        Me.LeftSlotPanel03.Name = "pnlNSa03"
        Me.LeftSlotPanel03.Size = New System.Drawing.Size(283, 66)
        Me.LeftSlotPanel03.TabIndex = 10
        '
        'RightSlotPanel03
        '
        Me.RightSlotPanel03.Controls.Add(Me.lblDnameA03)
        Me.RightSlotPanel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightSlotPanel03.Location = New System.Drawing.Point(0, 0)
        Me.RightSlotPanel03.Name = "pnlAA03"
        Me.RightSlotPanel03.Size = New System.Drawing.Size(283, 54)
        Me.RightSlotPanel03.TabIndex = 0
        '
        'lblDnameA03
        '
        Me.lblDnameA03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA03.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA03.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA03.Name = "lblDnameA03"
        Me.lblDnameA03.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA03.TabIndex = 4
        Me.lblDnameA03.Tag = "0"
        Me.lblDnameA03.Text = "홍길동"
        Me.lblDnameA03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Row03Panel
        '
        Me.Row03Panel.Controls.Add(Me.Row03TextLabel)
        Me.Row03Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Row03Panel.Location = New System.Drawing.Point(0, 54)
        Me.Row03Panel.Name = "pnlA03"
        Me.Row03Panel.Size = New System.Drawing.Size(283, 12)
        Me.Row03Panel.TabIndex = 1
        '
        'Row03TextLabel
        '
        Me.Row03TextLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row03TextLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row03TextLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Row03TextLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row03TextLabel.Location = New System.Drawing.Point(0, 0)
        Me.Row03TextLabel.Name = "lblSayuA03"
        Me.Row03TextLabel.Size = New System.Drawing.Size(283, 12)
        Me.Row03TextLabel.TabIndex = 5
        Me.Row03TextLabel.Tag = "0"
        Me.Row03TextLabel.Text = "내원사유"
        '
        'Row03NumberLabel
        '
        Me.Row03NumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row03NumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row03NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Row03NumberLabel.FontBold = True
        Me.Row03NumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row03NumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.Row03NumberLabel.Name = "lblDnumA03"
        Me.Row03NumberLabel.Size = New System.Drawing.Size(125, 66)
        Me.Row03NumberLabel.TabIndex = 0
        Me.Row03NumberLabel.Text = "3"
        Me.Row03NumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA3
        '
        Me.pnljiningbackA3.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA3.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnljiningbackA3.Controls.Add(Me.lbljinIngA3)
        Me.pnljiningbackA3.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA3.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA3.Name = "pnljiningbackA3"
        Me.pnljiningbackA3.Size = New System.Drawing.Size(100, 60)
        Me.pnljiningbackA3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA3.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA3.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA3.Style.CornerDiameter = 10
        Me.pnljiningbackA3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA3.Style.GradientAngle = 90
        Me.pnljiningbackA3.TabIndex = 2
        '
        'lbljinIngA3
        '
        Me.lbljinIngA3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA3.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA3.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA3.Name = "lbljinIngA3"
        Me.lbljinIngA3.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA3.TabIndex = 0
        Me.lbljinIngA3.Text = "진료중"
        Me.lbljinIngA3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx5.Controls.Add(Me.SlotTablePanel02)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx5.Location = New System.Drawing.Point(3, 166)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx5.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 12
        '
        'SlotTablePanel02
        '
        Me.SlotTablePanel02.ColumnCount = 3
        Me.SlotTablePanel02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SlotTablePanel02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SlotTablePanel02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SlotTablePanel02.Controls.Add(Me.LeftSlotPanel02, 0, 0)
        Me.SlotTablePanel02.Controls.Add(Me.Row02NumberLabel, 0, 0)
        Me.SlotTablePanel02.Controls.Add(Me.pnljiningbackA2, 2, 0)
        Me.SlotTablePanel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SlotTablePanel02.Location = New System.Drawing.Point(0, 0)
        Me.SlotTablePanel02.Name = "TLP_P02"
        Me.SlotTablePanel02.RowCount = 1
        Me.SlotTablePanel02.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SlotTablePanel02.Size = New System.Drawing.Size(526, 72)
        Me.SlotTablePanel02.TabIndex = 1
        '
        'LeftSlotPanel02
        '
        Me.LeftSlotPanel02.Controls.Add(Me.RightSlotPanel02)
        Me.LeftSlotPanel02.Controls.Add(Me.Row02Panel)
        Me.LeftSlotPanel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftSlotPanel02.Location = New System.Drawing.Point(134, 3)
        Me.LeftSlotPanel02.Name = "pnlNSa02"
        Me.LeftSlotPanel02.Size = New System.Drawing.Size(283, 66)
        Me.LeftSlotPanel02.TabIndex = 9
        '
        'RightSlotPanel02
        '
        Me.RightSlotPanel02.Controls.Add(Me.lblDnameA02)
        Me.RightSlotPanel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightSlotPanel02.Location = New System.Drawing.Point(0, 0)
        Me.RightSlotPanel02.Name = "pnlAA02"
        Me.RightSlotPanel02.Size = New System.Drawing.Size(283, 54)
        Me.RightSlotPanel02.TabIndex = 0
        '
        'lblDnameA02
        '
        Me.lblDnameA02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA02.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA02.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA02.Name = "lblDnameA02"
        Me.lblDnameA02.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA02.TabIndex = 4
        Me.lblDnameA02.Tag = "0"
        Me.lblDnameA02.Text = "홍길동"
        Me.lblDnameA02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Row02Panel
        '
        Me.Row02Panel.Controls.Add(Me.Row02TextLabel)
        Me.Row02Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Row02Panel.Location = New System.Drawing.Point(0, 54)
        Me.Row02Panel.Name = "pnlA02"
        Me.Row02Panel.Size = New System.Drawing.Size(283, 12)
        Me.Row02Panel.TabIndex = 1
        '
        'Row02TextLabel
        '
        Me.Row02TextLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row02TextLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row02TextLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Row02TextLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row02TextLabel.Location = New System.Drawing.Point(0, 0)
        Me.Row02TextLabel.Name = "lblSayuA02"
        Me.Row02TextLabel.Size = New System.Drawing.Size(283, 12)
        Me.Row02TextLabel.TabIndex = 5
        Me.Row02TextLabel.Tag = "0"
        Me.Row02TextLabel.Text = "내원사유"
        '
        'Row02NumberLabel
        '
        Me.Row02NumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row02NumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row02NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Row02NumberLabel.FontBold = True
        Me.Row02NumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row02NumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.Row02NumberLabel.Name = "lblDnumA02"
        Me.Row02NumberLabel.Size = New System.Drawing.Size(125, 66)
        Me.Row02NumberLabel.TabIndex = 0
        Me.Row02NumberLabel.Text = "2"
        Me.Row02NumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA2
        '
        Me.pnljiningbackA2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA2.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnljiningbackA2.Controls.Add(Me.lbljinIngA2)
        Me.pnljiningbackA2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA2.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA2.Name = "pnljiningbackA2"
        Me.pnljiningbackA2.Size = New System.Drawing.Size(100, 60)
        Me.pnljiningbackA2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA2.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA2.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA2.Style.CornerDiameter = 10
        Me.pnljiningbackA2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA2.Style.GradientAngle = 90
        Me.pnljiningbackA2.TabIndex = 2
        '
        'lbljinIngA2
        '
        Me.lbljinIngA2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA2.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA2.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA2.Name = "lbljinIngA2"
        Me.lbljinIngA2.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA2.TabIndex = 0
        Me.lbljinIngA2.Text = "진료중"
        Me.lbljinIngA2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlJinTitle1
        '
        Me.pnlJinTitle1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlJinTitle1.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlJinTitle1.Controls.Add(Me.TableLayoutPanel35)
        Me.pnlJinTitle1.DisabledBackColor = System.Drawing.Color.Empty
    End Sub

End Class
