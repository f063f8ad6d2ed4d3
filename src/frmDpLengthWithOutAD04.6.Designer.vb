Partial Class frmDpLengthWithOutAD04
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        lblDnameB05.Name = "lblDnameB05"
        lblDnameB05.Size = New System.Drawing.Size(283, 54)
        lblDnameB05.TabIndex = 4
        lblDnameB05.Tag = "0"
        lblDnameB05.Text = "윤☆라"
        lblDnameB05.TextAlignment = System.Drawing.StringAlignment.Center
        ContentPanelB05.Controls.Add(DescriptionLabelB05)
        ContentPanelB05.Dock = System.Windows.Forms.DockStyle.Bottom
        ContentPanelB05.Location = New System.Drawing.Point(0, 54)
        ContentPanelB05.Name = "pnlB05"
        ContentPanelB05.Size = New System.Drawing.Size(283, 12)
        ContentPanelB05.TabIndex = 1
        DescriptionLabelB05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DescriptionLabelB05.Dock = System.Windows.Forms.DockStyle.Fill
        DescriptionLabelB05.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        DescriptionLabelB05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        DescriptionLabelB05.Location = New System.Drawing.Point(0, 0)
        DescriptionLabelB05.Name = "lblSayuB05"
        DescriptionLabelB05.Size = New System.Drawing.Size(283, 12)
        DescriptionLabelB05.TabIndex = 5
        DescriptionLabelB05.Tag = "0"
        DescriptionLabelB05.Text = "내원사유"
        NumberLabelB05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        NumberLabelB05.Dock = System.Windows.Forms.DockStyle.Fill
        NumberLabelB05.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        NumberLabelB05.FontBold = True
        NumberLabelB05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        NumberLabelB05.Location = New System.Drawing.Point(3, 3)
        NumberLabelB05.Name = "lblDnumB05"
        NumberLabelB05.Size = New System.Drawing.Size(125, 66)
        NumberLabelB05.TabIndex = 0
        NumberLabelB05.Text = "5"
        NumberLabelB05.TextAlignment = System.Drawing.StringAlignment.Center
        pnljiningbackB05.CanvasColor = System.Drawing.SystemColors.Control
        pnljiningbackB05.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackB05.Controls.Add(lbljinIngB05)
        pnljiningbackB05.DisabledBackColor = System.Drawing.Color.Empty
        pnljiningbackB05.Dock = System.Windows.Forms.DockStyle.Fill
        pnljiningbackB05.Location = New System.Drawing.Point(423, 6)
        pnljiningbackB05.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        pnljiningbackB05.Name = "pnljiningbackB05"
        pnljiningbackB05.Size = New System.Drawing.Size(101, 60)
        pnljiningbackB05.Style.Alignment = System.Drawing.StringAlignment.Center
        pnljiningbackB05.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB05.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB05.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        pnljiningbackB05.Style.CornerDiameter = 10
        pnljiningbackB05.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackB05.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        pnljiningbackB05.Style.GradientAngle = 90
        pnljiningbackB05.TabIndex = 2
        lbljinIngB05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngB05.Dock = System.Windows.Forms.DockStyle.Fill
        lbljinIngB05.ForeColor = System.Drawing.Color.White
        lbljinIngB05.Location = New System.Drawing.Point(0, 0)
        lbljinIngB05.Name = "lbljinIngB05"
        lbljinIngB05.Size = New System.Drawing.Size(101, 60)
        lbljinIngB05.TabIndex = 0
        lbljinIngB05.Text = "진료중"
        lbljinIngB05.TextAlignment = System.Drawing.StringAlignment.Center
        PanelEx20.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx20.Controls.Add(Me.HostLayoutPanel26)
        PanelEx20.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx20.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx20.Location = New System.Drawing.Point(3, 478)
        PanelEx20.Name = "PanelEx20"
        PanelEx20.Size = New System.Drawing.Size(527, 72)
        PanelEx20.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx20.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        PanelEx20.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        PanelEx20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx20.Style.GradientAngle = 90
        PanelEx20.TabIndex = 49
        HostLayoutPanel26.BackColor = System.Drawing.Color.White
        HostLayoutPanel26.ColumnCount = 3
        HostLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        HostLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        HostLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        HostLayoutPanel26.Controls.Add(Panel16, 0, 0)
        HostLayoutPanel26.Controls.Add(lblDnumB06, 0, 0)
        HostLayoutPanel26.Controls.Add(pnljiningbackB06, 2, 0)
        HostLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        HostLayoutPanel26.Location = New System.Drawing.Point(0, 0)
        HostLayoutPanel26.Name = "TLP_P26"
        HostLayoutPanel26.RowCount = 1
        HostLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        HostLayoutPanel26.Size = New System.Drawing.Size(527, 72)
        HostLayoutPanel26.TabIndex = 0
        Panel16.Controls.Add(Panel17)
        Panel16.Controls.Add(pnlB06)
        Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Panel16.Location = New System.Drawing.Point(134, 3)
        Panel16.Name = "Panel16"
        Panel16.Size = New System.Drawing.Size(283, 66)
        Panel16.TabIndex = 13
        Panel17.Controls.Add(lblDnameB06)
        Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Panel17.Location = New System.Drawing.Point(0, 0)
        Panel17.Name = "Panel17"
        Panel17.Size = New System.Drawing.Size(283, 54)
        Panel17.TabIndex = 0
        lblDnameB06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnameB06.Dock = System.Windows.Forms.DockStyle.Fill
        lblDnameB06.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        lblDnameB06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnameB06.Location = New System.Drawing.Point(0, 0)
        lblDnameB06.Name = "lblDnameB06"
        lblDnameB06.Size = New System.Drawing.Size(283, 54)
        lblDnameB06.TabIndex = 4
        lblDnameB06.Tag = "0"
        lblDnameB06.Text = "윤☆라"
        lblDnameB06.TextAlignment = System.Drawing.StringAlignment.Center
        pnlB06.Controls.Add(lblSayuB06)
        pnlB06.Dock = System.Windows.Forms.DockStyle.Bottom
        pnlB06.Location = New System.Drawing.Point(0, 54)
        pnlB06.Name = "pnlB06"
        pnlB06.Size = New System.Drawing.Size(283, 12)
        pnlB06.TabIndex = 1
        lblSayuB06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblSayuB06.Dock = System.Windows.Forms.DockStyle.Fill
        lblSayuB06.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        lblSayuB06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblSayuB06.Location = New System.Drawing.Point(0, 0)
        lblSayuB06.Name = "lblSayuB06"
        lblSayuB06.Size = New System.Drawing.Size(283, 12)
        lblSayuB06.TabIndex = 5
        lblSayuB06.Tag = "0"
        lblSayuB06.Text = "내원사유"
        lblDnumB06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnumB06.Dock = System.Windows.Forms.DockStyle.Fill
        lblDnumB06.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        lblDnumB06.FontBold = True
        lblDnumB06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnumB06.Location = New System.Drawing.Point(3, 3)
        lblDnumB06.Name = "lblDnumB06"
        lblDnumB06.Size = New System.Drawing.Size(125, 66)
        lblDnumB06.TabIndex = 0
        lblDnumB06.Text = "6"
        lblDnumB06.TextAlignment = System.Drawing.StringAlignment.Center
        pnljiningbackB06.CanvasColor = System.Drawing.SystemColors.Control
        pnljiningbackB06.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackB06.Controls.Add(lbljinIngB06)
        pnljiningbackB06.DisabledBackColor = System.Drawing.Color.Empty
        pnljiningbackB06.Dock = System.Windows.Forms.DockStyle.Fill
        pnljiningbackB06.Location = New System.Drawing.Point(423, 6)
        pnljiningbackB06.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        pnljiningbackB06.Name = "pnljiningbackB06"
        pnljiningbackB06.Size = New System.Drawing.Size(101, 60)
        pnljiningbackB06.Style.Alignment = System.Drawing.StringAlignment.Center
        pnljiningbackB06.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB06.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB06.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        pnljiningbackB06.Style.CornerDiameter = 10
        pnljiningbackB06.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackB06.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        pnljiningbackB06.Style.GradientAngle = 90
        pnljiningbackB06.TabIndex = 2
        lbljinIngB06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngB06.Dock = System.Windows.Forms.DockStyle.Fill
        lbljinIngB06.ForeColor = System.Drawing.Color.White
        lbljinIngB06.Location = New System.Drawing.Point(0, 0)
        lbljinIngB06.Name = "lbljinIngB06"
        lbljinIngB06.Size = New System.Drawing.Size(101, 60)
        lbljinIngB06.TabIndex = 0
        lbljinIngB06.Text = "진료중"
        lbljinIngB06.TextAlignment = System.Drawing.StringAlignment.Center
        PanelEx22.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx22.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx22.Controls.Add(Me.TLP_P27)
        PanelEx22.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx22.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx22.Location = New System.Drawing.Point(3, 556)
        PanelEx22.Name = "PanelEx22"
        PanelEx22.Size = New System.Drawing.Size(527, 72)
        PanelEx22.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx22.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        PanelEx22.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        PanelEx22.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx22.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx22.Style.GradientAngle = 90
        PanelEx22.TabIndex = 53
        TLP_P27.BackColor = System.Drawing.SystemColors.Control
        TLP_P27.ColumnCount = 3
        TLP_P27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TLP_P27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        TLP_P27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TLP_P27.Controls.Add(Panel19, 0, 0)
        TLP_P27.Controls.Add(lblDnumB07, 0, 0)
        TLP_P27.Controls.Add(pnljiningbackB07, 2, 0)
        TLP_P27.Dock = System.Windows.Forms.DockStyle.Fill
        TLP_P27.Location = New System.Drawing.Point(0, 0)
        TLP_P27.Name = "TLP_P27"
        TLP_P27.RowCount = 1
        TLP_P27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TLP_P27.Size = New System.Drawing.Size(527, 72)
        TLP_P27.TabIndex = 0
        Panel19.Controls.Add(Panel20)
        Panel19.Controls.Add(pnlB07)
        Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Panel19.Location = New System.Drawing.Point(134, 3)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(283, 66)
        Panel19.TabIndex = 13
        Panel20.Controls.Add(lblDnameB07)
        Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Panel20.Location = New System.Drawing.Point(0, 0)
        Panel20.Name = "Panel20"
        Panel20.Size = New System.Drawing.Size(283, 54)
        Panel20.TabIndex = 0
        lblDnameB07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnameB07.Dock = System.Windows.Forms.DockStyle.Fill
        lblDnameB07.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        lblDnameB07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnameB07.Location = New System.Drawing.Point(0, 0)
        lblDnameB07.Name = "lblDnameB07"
        lblDnameB07.Size = New System.Drawing.Size(283, 54)
        lblDnameB07.TabIndex = 4
        lblDnameB07.Tag = "0"
        lblDnameB07.Text = "윤☆라"
        lblDnameB07.TextAlignment = System.Drawing.StringAlignment.Center
        pnlB07.Controls.Add(lblSayuB07)
        pnlB07.Dock = System.Windows.Forms.DockStyle.Bottom
        pnlB07.Location = New System.Drawing.Point(0, 54)
        pnlB07.Name = "pnlB07"
        pnlB07.Size = New System.Drawing.Size(283, 12)
        pnlB07.TabIndex = 1
        lblSayuB07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblSayuB07.Dock = System.Windows.Forms.DockStyle.Fill
        lblSayuB07.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        lblSayuB07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblSayuB07.Location = New System.Drawing.Point(0, 0)
        lblSayuB07.Name = "lblSayuB07"
        lblSayuB07.Size = New System.Drawing.Size(283, 12)
        lblSayuB07.TabIndex = 5
        lblSayuB07.Tag = "0"
        lblSayuB07.Text = "내원사유"
        lblDnumB07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnumB07.Dock = System.Windows.Forms.DockStyle.Fill
        lblDnumB07.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        lblDnumB07.FontBold = True
        lblDnumB07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnumB07.Location = New System.Drawing.Point(3, 3)
        lblDnumB07.Name = "lblDnumB07"
        lblDnumB07.Size = New System.Drawing.Size(125, 66)
        lblDnumB07.TabIndex = 0
        lblDnumB07.Text = "7"
        lblDnumB07.TextAlignment = System.Drawing.StringAlignment.Center
        pnljiningbackB07.CanvasColor = System.Drawing.SystemColors.Control
        pnljiningbackB07.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackB07.Controls.Add(lbljinIngB07)
        pnljiningbackB07.DisabledBackColor = System.Drawing.Color.Empty
        pnljiningbackB07.Dock = System.Windows.Forms.DockStyle.Fill
        pnljiningbackB07.Location = New System.Drawing.Point(423, 6)
        pnljiningbackB07.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        pnljiningbackB07.Name = "pnljiningbackB07"
        pnljiningbackB07.Size = New System.Drawing.Size(101, 60)
        pnljiningbackB07.Style.Alignment = System.Drawing.StringAlignment.Center
        pnljiningbackB07.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB07.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB07.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        pnljiningbackB07.Style.CornerDiameter = 10
        pnljiningbackB07.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackB07.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        pnljiningbackB07.Style.GradientAngle = 90
        pnljiningbackB07.TabIndex = 2
        lbljinIngB07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngB07.Dock = System.Windows.Forms.DockStyle.Fill
        lbljinIngB07.ForeColor = System.Drawing.Color.White
        lbljinIngB07.Location = New System.Drawing.Point(0, 0)
        lbljinIngB07.Name = "lbljinIngB07"
        lbljinIngB07.Size = New System.Drawing.Size(101, 60)
        lbljinIngB07.TabIndex = 0
        lbljinIngB07.Text = "진료중"
        lbljinIngB07.TextAlignment = System.Drawing.StringAlignment.Center
        PanelEx25.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx25.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx25.Controls.Add(Me.TLP_P28)
        PanelEx25.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx25.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx25.Location = New System.Drawing.Point(3, 634)
        PanelEx25.Name = "PanelEx25"
        PanelEx25.Size = New System.Drawing.Size(527, 72)
        PanelEx25.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx25.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        PanelEx25.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        PanelEx25.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx25.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx25.Style.GradientAngle = 90
        PanelEx25.TabIndex = 57
        TLP_P28.BackColor = System.Drawing.Color.White
        TLP_P28.ColumnCount = 3
        TLP_P28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TLP_P28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        TLP_P28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TLP_P28.Controls.Add(Panel22, 0, 0)
        TLP_P28.Controls.Add(lblDnumB08, 0, 0)
        TLP_P28.Controls.Add(pnljiningbackB08, 2, 0)
        TLP_P28.Dock = System.Windows.Forms.DockStyle.Fill
        TLP_P28.Location = New System.Drawing.Point(0, 0)
        TLP_P28.Name = "TLP_P28"
        TLP_P28.RowCount = 1
        TLP_P28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TLP_P28.Size = New System.Drawing.Size(527, 72)
        TLP_P28.TabIndex = 0
        Panel22.Controls.Add(Panel23)
        Panel22.Controls.Add(pnlB08)
        Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Panel22.Location = New System.Drawing.Point(134, 3)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(283, 66)
        Panel22.TabIndex = 13
        Panel23.Controls.Add(lblDnameB08)
        Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Panel23.Location = New System.Drawing.Point(0, 0)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(283, 54)
        Panel23.TabIndex = 0
        lblDnameB08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnameB08.Dock = System.Windows.Forms.DockStyle.Fill
        lblDnameB08.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        lblDnameB08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnameB08.Location = New System.Drawing.Point(0, 0)
        lblDnameB08.Name = "lblDnameB08"
        lblDnameB08.Size = New System.Drawing.Size(283, 54)
        lblDnameB08.TabIndex = 4
        lblDnameB08.Tag = "0"
        lblDnameB08.Text = "윤☆라"
        lblDnameB08.TextAlignment = System.Drawing.StringAlignment.Center
        pnlB08.Controls.Add(lblSayuB08)
        pnlB08.Dock = System.Windows.Forms.DockStyle.Bottom
        pnlB08.Location = New System.Drawing.Point(0, 54)
        pnlB08.Name = "pnlB08"
        pnlB08.Size = New System.Drawing.Size(283, 12)
        pnlB08.TabIndex = 1
        lblSayuB08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblSayuB08.Dock = System.Windows.Forms.DockStyle.Fill
        lblSayuB08.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        lblSayuB08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblSayuB08.Location = New System.Drawing.Point(0, 0)
        lblSayuB08.Name = "lblSayuB08"
        lblSayuB08.Size = New System.Drawing.Size(283, 12)
        lblSayuB08.TabIndex = 5
        lblSayuB08.Tag = "0"
        lblSayuB08.Text = "내원사유"
        lblDnumB08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnumB08.Dock = System.Windows.Forms.DockStyle.Fill
        lblDnumB08.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        lblDnumB08.FontBold = True
        lblDnumB08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnumB08.Location = New System.Drawing.Point(3, 3)
        lblDnumB08.Name = "lblDnumB08"
        lblDnumB08.Size = New System.Drawing.Size(125, 66)
        lblDnumB08.TabIndex = 0
        lblDnumB08.Text = "8"
        lblDnumB08.TextAlignment = System.Drawing.StringAlignment.Center
        pnljiningbackB08.CanvasColor = System.Drawing.SystemColors.Control
        pnljiningbackB08.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackB08.Controls.Add(lbljinIngB08)
        pnljiningbackB08.DisabledBackColor = System.Drawing.Color.Empty
        pnljiningbackB08.Dock = System.Windows.Forms.DockStyle.Fill
        pnljiningbackB08.Location = New System.Drawing.Point(423, 6)
        pnljiningbackB08.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        pnljiningbackB08.Name = "pnljiningbackB08"
        pnljiningbackB08.Size = New System.Drawing.Size(101, 60)
        pnljiningbackB08.Style.Alignment = System.Drawing.StringAlignment.Center
        pnljiningbackB08.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB08.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB08.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        pnljiningbackB08.Style.CornerDiameter = 10
        pnljiningbackB08.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackB08.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        pnljiningbackB08.Style.GradientAngle = 90
        pnljiningbackB08.TabIndex = 2
        lbljinIngB08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngB08.Dock = System.Windows.Forms.DockStyle.Fill
        lbljinIngB08.ForeColor = System.Drawing.Color.White
        lbljinIngB08.Location = New System.Drawing.Point(0, 0)
        lbljinIngB08.Name = "lbljinIngB08"
        lbljinIngB08.Size = New System.Drawing.Size(101, 60)
        lbljinIngB08.TabIndex = 0
        lbljinIngB08.Text = "진료중"
        lbljinIngB08.TextAlignment = System.Drawing.StringAlignment.Center
        PanelEx27.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx27.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx27.Controls.Add(Me.TLP_P29)
        PanelEx27.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx27.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx27.Location = New System.Drawing.Point(3, 712)
        PanelEx27.Name = "PanelEx27"
        PanelEx27.Size = New System.Drawing.Size(527, 72)
        PanelEx27.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx27.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        PanelEx27.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        PanelEx27.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx27.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx27.Style.GradientAngle = 90
        PanelEx27.TabIndex = 61
        TLP_P29.BackColor = System.Drawing.SystemColors.Control
        TLP_P29.ColumnCount = 3
        TLP_P29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TLP_P29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        TLP_P29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TLP_P29.Controls.Add(Panel25, 0, 0)
        TLP_P29.Controls.Add(lblDnumB09, 0, 0)
        TLP_P29.Controls.Add(pnljiningbackB09, 2, 0)
        TLP_P29.Dock = System.Windows.Forms.DockStyle.Fill
        TLP_P29.Location = New System.Drawing.Point(0, 0)
        TLP_P29.Name = "TLP_P29"
        TLP_P29.RowCount = 1
        TLP_P29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TLP_P29.Size = New System.Drawing.Size(527, 72)
        TLP_P29.TabIndex = 0
        Panel25.Controls.Add(Panel26)
        Panel25.Controls.Add(pnlB09)
        Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Panel25.Location = New System.Drawing.Point(134, 3)
        Panel25.Name = "Panel25"
        Panel25.Size = New System.Drawing.Size(283, 66)
        Panel25.TabIndex = 13
        Panel26.Controls.Add(lblDnameB09)
        Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Panel26.Location = New System.Drawing.Point(0, 0)
        Panel26.Name = "Panel26"
        Panel26.Size = New System.Drawing.Size(283, 54)
        Panel26.TabIndex = 0
        lblDnameB09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnameB09.Dock = System.Windows.Forms.DockStyle.Fill
        lblDnameB09.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        lblDnameB09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnameB09.Location = New System.Drawing.Point(0, 0)
        lblDnameB09.Name = "lblDnameB09"
        lblDnameB09.Size = New System.Drawing.Size(283, 54)
        lblDnameB09.TabIndex = 4
        lblDnameB09.Tag = "0"
        lblDnameB09.Text = "윤☆라"
        lblDnameB09.TextAlignment = System.Drawing.StringAlignment.Center
        pnlB09.Controls.Add(lblSayuB09)
        pnlB09.Dock = System.Windows.Forms.DockStyle.Bottom
        pnlB09.Location = New System.Drawing.Point(0, 54)
        pnlB09.Name = "pnlB09"
        pnlB09.Size = New System.Drawing.Size(283, 12)
        pnlB09.TabIndex = 1
        lblSayuB09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblSayuB09.Dock = System.Windows.Forms.DockStyle.Fill
        lblSayuB09.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        lblSayuB09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblSayuB09.Location = New System.Drawing.Point(0, 0)
        lblSayuB09.Name = "lblSayuB09"
        lblSayuB09.Size = New System.Drawing.Size(283, 12)
        lblSayuB09.TabIndex = 5
        lblSayuB09.Tag = "0"
        lblSayuB09.Text = "내원사유"
        lblDnumB09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnumB09.Dock = System.Windows.Forms.DockStyle.Fill
        lblDnumB09.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        lblDnumB09.FontBold = True
        lblDnumB09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnumB09.Location = New System.Drawing.Point(3, 3)
        lblDnumB09.Name = "lblDnumB09"
        lblDnumB09.Size = New System.Drawing.Size(125, 66)
        lblDnumB09.TabIndex = 0
        lblDnumB09.Text = "9"
        lblDnumB09.TextAlignment = System.Drawing.StringAlignment.Center
        pnljiningbackB09.CanvasColor = System.Drawing.SystemColors.Control
        pnljiningbackB09.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackB09.Controls.Add(lbljinIngB09)
        pnljiningbackB09.DisabledBackColor = System.Drawing.Color.Empty
        pnljiningbackB09.Dock = System.Windows.Forms.DockStyle.Fill
        pnljiningbackB09.Location = New System.Drawing.Point(423, 6)
        pnljiningbackB09.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        pnljiningbackB09.Name = "pnljiningbackB09"
        pnljiningbackB09.Size = New System.Drawing.Size(101, 60)
        pnljiningbackB09.Style.Alignment = System.Drawing.StringAlignment.Center
        pnljiningbackB09.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB09.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB09.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        pnljiningbackB09.Style.CornerDiameter = 10
        pnljiningbackB09.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackB09.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        pnljiningbackB09.Style.GradientAngle = 90
        pnljiningbackB09.TabIndex = 2
        lbljinIngB09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngB09.Dock = System.Windows.Forms.DockStyle.Fill
        lbljinIngB09.ForeColor = System.Drawing.Color.White
        lbljinIngB09.Location = New System.Drawing.Point(0, 0)
        lbljinIngB09.Name = "lbljinIngB09"
        lbljinIngB09.Size = New System.Drawing.Size(101, 60)
        lbljinIngB09.TabIndex = 0
        lbljinIngB09.Text = "진료중"
        lbljinIngB09.TextAlignment = System.Drawing.StringAlignment.Center
        PanelEx29.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx29.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx29.Controls.Add(Me.TLP_P30)
        PanelEx29.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx29.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx29.Location = New System.Drawing.Point(3, 790)
        PanelEx29.Name = "PanelEx29"
        PanelEx29.Size = New System.Drawing.Size(527, 72)
        PanelEx29.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx29.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        PanelEx29.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        PanelEx29.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx29.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx29.Style.GradientAngle = 90
        PanelEx29.TabIndex = 65
        TLP_P30.BackColor = System.Drawing.Color.White
        TLP_P30.ColumnCount = 3
        TLP_P30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TLP_P30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        TLP_P30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TLP_P30.Controls.Add(Panel28, 0, 0)
        TLP_P30.Controls.Add(lblDnumB10, 0, 0)
        TLP_P30.Controls.Add(pnljiningbackB10, 2, 0)
        TLP_P30.Dock = System.Windows.Forms.DockStyle.Fill
        TLP_P30.Location = New System.Drawing.Point(0, 0)
        TLP_P30.Name = "TLP_P30"
        TLP_P30.RowCount = 1
        TLP_P30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TLP_P30.Size = New System.Drawing.Size(527, 72)
        TLP_P30.TabIndex = 0
        Panel28.Controls.Add(Panel29)
        Panel28.Controls.Add(pnlB10)
        Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Panel28.Location = New System.Drawing.Point(134, 3)
        Panel28.Name = "Panel28"
        Panel28.Size = New System.Drawing.Size(283, 66)
        Panel28.TabIndex = 13
        Panel29.Controls.Add(lblDnameB10)
        Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Panel29.Location = New System.Drawing.Point(0, 0)
        Panel29.Name = "Panel29"
        Panel29.Size = New System.Drawing.Size(283, 54)
        Panel29.TabIndex = 0
        lblDnameB10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnameB10.Dock = System.Windows.Forms.DockStyle.Fill
        lblDnameB10.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        lblDnameB10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnameB10.Location = New System.Drawing.Point(0, 0)
        lblDnameB10.Name = "lblDnameB10"
        lblDnameB10.Size = New System.Drawing.Size(283, 54)
        lblDnameB10.TabIndex = 4
        lblDnameB10.Tag = "0"
        lblDnameB10.Text = "윤☆라"
        lblDnameB10.TextAlignment = System.Drawing.StringAlignment.Center
        pnlB10.Controls.Add(lblSayuB10)
        pnlB10.Dock = System.Windows.Forms.DockStyle.Bottom
        pnlB10.Location = New System.Drawing.Point(0, 54)
        pnlB10.Name = "pnlB10"
        pnlB10.Size = New System.Drawing.Size(283, 12)
        pnlB10.TabIndex = 1
        lblSayuB10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblSayuB10.Dock = System.Windows.Forms.DockStyle.Fill
        lblSayuB10.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        lblSayuB10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblSayuB10.Location = New System.Drawing.Point(0, 0)
        lblSayuB10.Name = "lblSayuB10"
        lblSayuB10.Size = New System.Drawing.Size(283, 12)
        lblSayuB10.TabIndex = 5
        lblSayuB10.Tag = "0"
        lblSayuB10.Text = "내원사유"
        lblDnumB10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnumB10.Dock = System.Windows.Forms.DockStyle.Fill
        lblDnumB10.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        lblDnumB10.FontBold = True
        lblDnumB10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnumB10.Location = New System.Drawing.Point(3, 3)
        lblDnumB10.Name = "lblDnumB10"
        lblDnumB10.Size = New System.Drawing.Size(125, 66)
        lblDnumB10.TabIndex = 0
        lblDnumB10.Text = "10"
        lblDnumB10.TextAlignment = System.Drawing.StringAlignment.Center
        pnljiningbackB10.CanvasColor = System.Drawing.SystemColors.Control
        pnljiningbackB10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackB10.Controls.Add(lbljinIngB10)
        pnljiningbackB10.DisabledBackColor = System.Drawing.Color.Empty
        pnljiningbackB10.Dock = System.Windows.Forms.DockStyle.Fill
        pnljiningbackB10.Location = New System.Drawing.Point(423, 6)
        pnljiningbackB10.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        pnljiningbackB10.Name = "pnljiningbackB10"
        pnljiningbackB10.Size = New System.Drawing.Size(101, 60)
        pnljiningbackB10.Style.Alignment = System.Drawing.StringAlignment.Center
        pnljiningbackB10.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB10.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        pnljiningbackB10.Style.CornerDiameter = 10
        pnljiningbackB10.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackB10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        pnljiningbackB10.Style.GradientAngle = 90
        pnljiningbackB10.TabIndex = 2
        lbljinIngB10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngB10.Dock = System.Windows.Forms.DockStyle.Fill
        lbljinIngB10.ForeColor = System.Drawing.Color.White
        lbljinIngB10.Location = New System.Drawing.Point(0, 0)
        lbljinIngB10.Name = "lbljinIngB10"
        lbljinIngB10.Size = New System.Drawing.Size(101, 60)
        lbljinIngB10.TabIndex = 0
        lbljinIngB10.Text = "진료중"
        lbljinIngB10.TextAlignment = System.Drawing.StringAlignment.Center
        PanelEx36.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx36.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx36.Controls.Add(Me.TLP_P31)
        PanelEx36.DisabledBackColor = System.Drawing.Color.Empty
        PanelEx36.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx36.Location = New System.Drawing.Point(3, 868)
        PanelEx36.Name = "PanelEx36"
        PanelEx36.Size = New System.Drawing.Size(527, 72)
        PanelEx36.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx36.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        PanelEx36.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        PanelEx36.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx36.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx36.Style.GradientAngle = 90
        PanelEx36.TabIndex = 69
        TLP_P31.BackColor = System.Drawing.SystemColors.Control
        TLP_P31.ColumnCount = 3
        TLP_P31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TLP_P31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        TLP_P31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TLP_P31.Controls.Add(Panel31, 0, 0)
        TLP_P31.Controls.Add(lblDnumB11, 0, 0)
        TLP_P31.Controls.Add(pnljiningbackB11, 2, 0)
        TLP_P31.Dock = System.Windows.Forms.DockStyle.Fill
        TLP_P31.Location = New System.Drawing.Point(0, 0)
        TLP_P31.Name = "TLP_P31"
        TLP_P31.RowCount = 1
        TLP_P31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TLP_P31.Size = New System.Drawing.Size(527, 72)
        TLP_P31.TabIndex = 0
        Panel31.Controls.Add(Panel32)
        Panel31.Controls.Add(pnlB11)
        Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Panel31.Location = New System.Drawing.Point(134, 3)
        Panel31.Name = "Panel31"
        Panel31.Size = New System.Drawing.Size(283, 66)
        Panel31.TabIndex = 13
        Panel32.Controls.Add(lblDnameB11)
        Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Panel32.Location = New System.Drawing.Point(0, 0)
        Panel32.Name = "Panel32"
        Panel32.Size = New System.Drawing.Size(283, 54)
        Panel32.TabIndex = 0
        lblDnameB11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnameB11.Dock = System.Windows.Forms.DockStyle.Fill
        lblDnameB11.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        lblDnameB11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnameB11.Location = New System.Drawing.Point(0, 0)
        lblDnameB11.Name = "lblDnameB11"
        lblDnameB11.Size = New System.Drawing.Size(283, 54)
        lblDnameB11.TabIndex = 4
        lblDnameB11.Tag = "0"
        lblDnameB11.Text = "윤☆라"
        lblDnameB11.TextAlignment = System.Drawing.StringAlignment.Center
        pnlB11.Controls.Add(lblSayuB11)
        pnlB11.Dock = System.Windows.Forms.DockStyle.Bottom
        pnlB11.Location = New System.Drawing.Point(0, 54)
        pnlB11.Name = "pnlB11"
        pnlB11.Size = New System.Drawing.Size(283, 12)
        pnlB11.TabIndex = 1
        lblSayuB11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblSayuB11.Dock = System.Windows.Forms.DockStyle.Fill
        lblSayuB11.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        lblSayuB11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblSayuB11.Location = New System.Drawing.Point(0, 0)
        lblSayuB11.Name = "lblSayuB11"
        lblSayuB11.Size = New System.Drawing.Size(283, 12)
        lblSayuB11.TabIndex = 5
        lblSayuB11.Tag = "0"
        lblSayuB11.Text = "내원사유"
        lblDnumB11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnumB11.Dock = System.Windows.Forms.DockStyle.Fill
        lblDnumB11.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        lblDnumB11.FontBold = True
        lblDnumB11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnumB11.Location = New System.Drawing.Point(3, 3)
        lblDnumB11.Name = "lblDnumB11"
        lblDnumB11.Size = New System.Drawing.Size(125, 66)
        lblDnumB11.TabIndex = 0
        lblDnumB11.Text = "11"
        lblDnumB11.TextAlignment = System.Drawing.StringAlignment.Center
        pnljiningbackB11.CanvasColor = System.Drawing.SystemColors.Control
        pnljiningbackB11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackB11.Controls.Add(lbljinIngB11)
        pnljiningbackB11.DisabledBackColor = System.Drawing.Color.Empty
        pnljiningbackB11.Dock = System.Windows.Forms.DockStyle.Fill
        pnljiningbackB11.Location = New System.Drawing.Point(423, 6)
        pnljiningbackB11.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        pnljiningbackB11.Name = "pnljiningbackB11"
        pnljiningbackB11.Size = New System.Drawing.Size(101, 60)
        pnljiningbackB11.Style.Alignment = System.Drawing.StringAlignment.Center
        pnljiningbackB11.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB11.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        pnljiningbackB11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        pnljiningbackB11.Style.CornerDiameter = 10
        pnljiningbackB11.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackB11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        pnljiningbackB11.Style.GradientAngle = 90
        pnljiningbackB11.TabIndex = 2
        lbljinIngB11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngB11.Dock = System.Windows.Forms.DockStyle.Fill
        lbljinIngB11.ForeColor = System.Drawing.Color.White
        lbljinIngB11.Location = New System.Drawing.Point(0, 0)
        lbljinIngB11.Name = "lbljinIngB11"
        lbljinIngB11.Size = New System.Drawing.Size(101, 60)
        lbljinIngB11.TabIndex = 0
        lbljinIngB11.Text = "진료중"
    End Sub

End Class
