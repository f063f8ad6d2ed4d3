Partial Class frmDpLengthWithOutAD02
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.ContentPanelA29.Controls.Add(Me.SayuLabelA29)
        Me.ContentPanelA29.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanelA29.Location = New System.Drawing.Point(0, 54)
        Me.ContentPanelA29.Name = "pnlA29"
        Me.ContentPanelA29.Size = New System.Drawing.Size(287, 12)
        Me.ContentPanelA29.TabIndex = 1
        '
        'SayuLabelA29
        '
        Me.SayuLabelA29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabelA29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabelA29.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabelA29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabelA29.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabelA29.Name = "lblSayuA29"
        Me.SayuLabelA29.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabelA29.TabIndex = 5
        Me.SayuLabelA29.Tag = "0"
        Me.SayuLabelA29.Text = "내원사유"
        '
        'NumberLabelA29
        '
        Me.NumberLabelA29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabelA29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabelA29.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabelA29.FontBold = True
        Me.NumberLabelA29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabelA29.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabelA29.Name = "lblDnumA29"
        Me.NumberLabelA29.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabelA29.TabIndex = 0
        Me.NumberLabelA29.Text = "29"
        Me.NumberLabelA29.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA29
        '
        Me.pnljiningbackA29.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA29.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA29.Controls.Add(Me.lbljinIngA29)
        Me.pnljiningbackA29.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA29.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA29.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA29.Name = "pnljiningbackA29"
        Me.pnljiningbackA29.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA29.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA29.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA29.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA29.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA29.Style.CornerDiameter = 10
        Me.pnljiningbackA29.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA29.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA29.Style.GradientAngle = 90
        Me.pnljiningbackA29.TabIndex = 2
        '
        'lbljinIngA29
        '
        Me.lbljinIngA29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA29.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA29.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA29.Name = "lbljinIngA29"
        Me.lbljinIngA29.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA29.TabIndex = 0
        Me.lbljinIngA29.Text = "진료중"
        Me.lbljinIngA29.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel30
        '
        Me.SectionPanel30.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SectionPanel30.Appearance.Options.UseBackColor = True
        Me.SectionPanel30.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel30.Controls.Add(Me.SectionLayout30)
        Me.SectionPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel30.Location = New System.Drawing.Point(543, 705)
        Me.SectionPanel30.Name = "pnlP30"
        Me.SectionPanel30.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel30.TabIndex = 29
        '
        'SectionLayout30
        '
        Me.SectionLayout30.BackColor = System.Drawing.SystemColors.Control
        Me.SectionLayout30.ColumnCount = 3
        Me.SectionLayout30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout30.Controls.Add(Me.Panel68, 0, 0)
        Me.SectionLayout30.Controls.Add(Me.NumberLabelA30, 0, 0)
        Me.SectionLayout30.Controls.Add(Me.pnljiningbackA30, 2, 0)
        Me.SectionLayout30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout30.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout30.Name = "TLP_P30"
        Me.SectionLayout30.RowCount = 1
        Me.SectionLayout30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout30.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout30.TabIndex = 3
        '
        'Panel68
        '
        Me.Panel68.Controls.Add(Me.Panel69)
        Me.Panel68.Controls.Add(Me.ContentPanelA30)
        Me.Panel68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel68.Location = New System.Drawing.Point(136, 3)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(287, 66)
        Me.Panel68.TabIndex = 8
        '
        'Panel69
        '
        Me.Panel69.Controls.Add(Me.lblDnameA30)
        Me.Panel69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel69.Location = New System.Drawing.Point(0, 0)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(287, 54)
        Me.Panel69.TabIndex = 0
        '
        'lblDnameA30
        '
        Me.lblDnameA30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA30.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA30.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA30.Name = "lblDnameA30"
        Me.lblDnameA30.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA30.TabIndex = 4
        Me.lblDnameA30.Tag = "0"
        Me.lblDnameA30.Text = "홍☆동"
        Me.lblDnameA30.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelA30
        '
        Me.ContentPanelA30.Controls.Add(Me.SayuLabelA30)
        Me.ContentPanelA30.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanelA30.Location = New System.Drawing.Point(0, 54)
        Me.ContentPanelA30.Name = "pnlA30"
        Me.ContentPanelA30.Size = New System.Drawing.Size(287, 12)
        Me.ContentPanelA30.TabIndex = 1
        '
        'SayuLabelA30
        '
        Me.SayuLabelA30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabelA30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabelA30.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabelA30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabelA30.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabelA30.Name = "lblSayuA30"
        Me.SayuLabelA30.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabelA30.TabIndex = 5
        Me.SayuLabelA30.Tag = "0"
        Me.SayuLabelA30.Text = "내원사유"
        '
        'NumberLabelA30
        '
        Me.NumberLabelA30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabelA30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabelA30.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabelA30.FontBold = True
        Me.NumberLabelA30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabelA30.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabelA30.Name = "lblDnumA30"
        Me.NumberLabelA30.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabelA30.TabIndex = 0
        Me.NumberLabelA30.Text = "30"
        Me.NumberLabelA30.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA30
        '
        Me.pnljiningbackA30.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA30.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA30.Controls.Add(Me.lbljinIngA30)
        Me.pnljiningbackA30.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA30.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA30.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA30.Name = "pnljiningbackA30"
        Me.pnljiningbackA30.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA30.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA30.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA30.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA30.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA30.Style.CornerDiameter = 10
        Me.pnljiningbackA30.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA30.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA30.Style.GradientAngle = 90
        Me.pnljiningbackA30.TabIndex = 2
        '
        'lbljinIngA30
        '
        Me.lbljinIngA30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA30.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA30.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA30.Name = "lbljinIngA30"
        Me.lbljinIngA30.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA30.TabIndex = 0
        Me.lbljinIngA30.Text = "진료중"
        Me.lbljinIngA30.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel31
        '
        Me.SectionPanel31.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SectionPanel31.Appearance.Options.UseBackColor = True
        Me.SectionPanel31.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel31.Controls.Add(Me.SectionLayout31)
        Me.SectionPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel31.Location = New System.Drawing.Point(543, 783)
        Me.SectionPanel31.Name = "pnlP31"
        Me.SectionPanel31.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel31.TabIndex = 30
        '
        'SectionLayout31
        '
        Me.SectionLayout31.BackColor = System.Drawing.Color.White
        Me.SectionLayout31.ColumnCount = 3
        Me.SectionLayout31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout31.Controls.Add(Me.Panel71, 0, 0)
        Me.SectionLayout31.Controls.Add(Me.NumberLabelA31, 0, 0)
        Me.SectionLayout31.Controls.Add(Me.pnljiningbackA31, 2, 0)
        Me.SectionLayout31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout31.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout31.Name = "TLP_P31"
        Me.SectionLayout31.RowCount = 1
        Me.SectionLayout31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout31.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout31.TabIndex = 3
        '
        'Panel71
        '
        Me.Panel71.Controls.Add(Me.Panel72)
        Me.Panel71.Controls.Add(Me.ContentPanelA31)
        Me.Panel71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel71.Location = New System.Drawing.Point(136, 3)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(287, 66)
        Me.Panel71.TabIndex = 8
        '
        'Panel72
        '
        Me.Panel72.Controls.Add(Me.lblDnameA31)
        Me.Panel72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel72.Location = New System.Drawing.Point(0, 0)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(287, 54)
        Me.Panel72.TabIndex = 0
        '
        'lblDnameA31
        '
        Me.lblDnameA31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA31.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA31.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA31.Name = "lblDnameA31"
        Me.lblDnameA31.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA31.TabIndex = 4
        Me.lblDnameA31.Tag = "0"
        Me.lblDnameA31.Text = "홍☆동"
        Me.lblDnameA31.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelA31
        '
        Me.ContentPanelA31.Controls.Add(Me.SayuLabelA31)
        Me.ContentPanelA31.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanelA31.Location = New System.Drawing.Point(0, 54)
        Me.ContentPanelA31.Name = "pnlA31"
        Me.ContentPanelA31.Size = New System.Drawing.Size(287, 12)
        Me.ContentPanelA31.TabIndex = 1
        '
        'SayuLabelA31
        '
        Me.SayuLabelA31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabelA31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabelA31.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabelA31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabelA31.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabelA31.Name = "lblSayuA31"
        Me.SayuLabelA31.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabelA31.TabIndex = 5
        Me.SayuLabelA31.Tag = "0"
        Me.SayuLabelA31.Text = "내원사유"
        '
        'NumberLabelA31
        '
        Me.NumberLabelA31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabelA31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabelA31.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabelA31.FontBold = True
        Me.NumberLabelA31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabelA31.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabelA31.Name = "lblDnumA31"
        Me.NumberLabelA31.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabelA31.TabIndex = 0
        Me.NumberLabelA31.Text = "31"
        Me.NumberLabelA31.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA31
        '
        Me.pnljiningbackA31.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA31.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA31.Controls.Add(Me.lbljinIngA31)
        Me.pnljiningbackA31.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA31.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA31.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA31.Name = "pnljiningbackA31"
        Me.pnljiningbackA31.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA31.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA31.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA31.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA31.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA31.Style.CornerDiameter = 10
        Me.pnljiningbackA31.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA31.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA31.Style.GradientAngle = 90
        Me.pnljiningbackA31.TabIndex = 2
        '
        'lbljinIngA31
        '
        Me.lbljinIngA31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA31.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA31.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA31.Name = "lbljinIngA31"
        Me.lbljinIngA31.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA31.TabIndex = 0
        Me.lbljinIngA31.Text = "진료중"
        Me.lbljinIngA31.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel32
        '
        Me.SectionPanel32.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SectionPanel32.Appearance.Options.UseBackColor = True
        Me.SectionPanel32.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel32.Controls.Add(Me.SectionLayout32)
        Me.SectionPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel32.Location = New System.Drawing.Point(543, 861)
        Me.SectionPanel32.Name = "pnlP32"
        Me.SectionPanel32.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel32.TabIndex = 31
        '
        'SectionLayout32
        '
        Me.SectionLayout32.BackColor = System.Drawing.SystemColors.Control
        Me.SectionLayout32.ColumnCount = 3
        Me.SectionLayout32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout32.Controls.Add(Me.Panel74, 0, 0)
        Me.SectionLayout32.Controls.Add(Me.NumberLabelA32, 0, 0)
        Me.SectionLayout32.Controls.Add(Me.pnljiningbackA32, 2, 0)
        Me.SectionLayout32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout32.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout32.Name = "TLP_P32"
        Me.SectionLayout32.RowCount = 1
        Me.SectionLayout32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout32.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout32.TabIndex = 3
        '
        'Panel74
        '
        Me.Panel74.Controls.Add(Me.Panel75)
        Me.Panel74.Controls.Add(Me.ContentPanelA32)
        Me.Panel74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel74.Location = New System.Drawing.Point(136, 3)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(287, 66)
        Me.Panel74.TabIndex = 8
        '
        'Panel75
        '
        Me.Panel75.Controls.Add(Me.lblDnameA32)
        Me.Panel75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel75.Location = New System.Drawing.Point(0, 0)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(287, 54)
        Me.Panel75.TabIndex = 0
        '
        'lblDnameA32
        '
        Me.lblDnameA32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA32.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA32.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA32.Name = "lblDnameA32"
        Me.lblDnameA32.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA32.TabIndex = 4
        Me.lblDnameA32.Tag = "0"
        Me.lblDnameA32.Text = "홍☆동"
        Me.lblDnameA32.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelA32
        '
        Me.ContentPanelA32.Controls.Add(Me.SayuLabelA32)
        Me.ContentPanelA32.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanelA32.Location = New System.Drawing.Point(0, 54)
        Me.ContentPanelA32.Name = "pnlA32"
        Me.ContentPanelA32.Size = New System.Drawing.Size(287, 12)
        Me.ContentPanelA32.TabIndex = 1
        '
        'SayuLabelA32
        '
        Me.SayuLabelA32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabelA32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabelA32.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabelA32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabelA32.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabelA32.Name = "lblSayuA32"
        Me.SayuLabelA32.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabelA32.TabIndex = 5
        Me.SayuLabelA32.Tag = "0"
        Me.SayuLabelA32.Text = "내원사유"
        '
        'NumberLabelA32
        '
        Me.NumberLabelA32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabelA32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabelA32.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabelA32.FontBold = True
        Me.NumberLabelA32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabelA32.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabelA32.Name = "lblDnumA32"
        Me.NumberLabelA32.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabelA32.TabIndex = 0
        Me.NumberLabelA32.Text = "32"
        Me.NumberLabelA32.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA32
        '
        Me.pnljiningbackA32.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA32.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA32.Controls.Add(Me.lbljinIngA32)
        Me.pnljiningbackA32.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA32.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA32.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA32.Name = "pnljiningbackA32"
        Me.pnljiningbackA32.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA32.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA32.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA32.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA32.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA32.Style.CornerDiameter = 10
        Me.pnljiningbackA32.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA32.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA32.Style.GradientAngle = 90
        Me.pnljiningbackA32.TabIndex = 2
        '
        'lbljinIngA32
        '
        Me.lbljinIngA32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA32.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA32.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA32.Name = "lbljinIngA32"
        Me.lbljinIngA32.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA32.TabIndex = 0
        Me.lbljinIngA32.Text = "진료중"
        Me.lbljinIngA32.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel33
        '
        Me.SectionPanel33.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SectionPanel33.Appearance.Options.UseBackColor = True
        Me.SectionPanel33.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel33.Controls.Add(Me.SectionLayout33)
        Me.SectionPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel33.Location = New System.Drawing.Point(543, 939)
        Me.SectionPanel33.Name = "pnlP33"
        Me.SectionPanel33.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel33.TabIndex = 32
        '
        'SectionLayout33
        '
        Me.SectionLayout33.BackColor = System.Drawing.Color.White
        Me.SectionLayout33.ColumnCount = 3
        Me.SectionLayout33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout33.Controls.Add(Me.Panel77, 0, 0)
        Me.SectionLayout33.Controls.Add(Me.NumberLabelA33, 0, 0)
        Me.SectionLayout33.Controls.Add(Me.pnljiningbackA33, 2, 0)
        Me.SectionLayout33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout33.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout33.Name = "TLP_P33"
        Me.SectionLayout33.RowCount = 1
        Me.SectionLayout33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout33.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout33.TabIndex = 3
        '
        'Panel77
        '
        Me.Panel77.Controls.Add(Me.Panel78)
        Me.Panel77.Controls.Add(Me.ContentPanelA33)
        Me.Panel77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel77.Location = New System.Drawing.Point(136, 3)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(287, 66)
        Me.Panel77.TabIndex = 8
        '
        'Panel78
        '
        Me.Panel78.Controls.Add(Me.lblDnameA33)
        Me.Panel78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel78.Location = New System.Drawing.Point(0, 0)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(287, 54)
        Me.Panel78.TabIndex = 0
        '
        'lblDnameA33
        '
        Me.lblDnameA33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA33.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA33.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA33.Name = "lblDnameA33"
        Me.lblDnameA33.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA33.TabIndex = 4
        Me.lblDnameA33.Tag = "0"
        Me.lblDnameA33.Text = "홍☆동"
        Me.lblDnameA33.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelA33
        '
        Me.ContentPanelA33.Controls.Add(Me.SayuLabelA33)
        Me.ContentPanelA33.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanelA33.Location = New System.Drawing.Point(0, 54)
        Me.ContentPanelA33.Name = "pnlA33"
        Me.ContentPanelA33.Size = New System.Drawing.Size(287, 12)
        Me.ContentPanelA33.TabIndex = 1
        '
        'SayuLabelA33
        '
        Me.SayuLabelA33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabelA33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabelA33.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabelA33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabelA33.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabelA33.Name = "lblSayuA33"
        Me.SayuLabelA33.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabelA33.TabIndex = 5
        Me.SayuLabelA33.Tag = "0"
        Me.SayuLabelA33.Text = "내원사유"
        '
        'NumberLabelA33
        '
        Me.NumberLabelA33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabelA33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabelA33.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabelA33.FontBold = True
        Me.NumberLabelA33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabelA33.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabelA33.Name = "lblDnumA33"
        Me.NumberLabelA33.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabelA33.TabIndex = 0
        Me.NumberLabelA33.Text = "33"
        Me.NumberLabelA33.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA33
        '
        Me.pnljiningbackA33.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA33.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA33.Controls.Add(Me.lbljinIngA33)
        Me.pnljiningbackA33.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA33.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA33.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA33.Name = "pnljiningbackA33"
        Me.pnljiningbackA33.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA33.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA33.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA33.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA33.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA33.Style.CornerDiameter = 10
        Me.pnljiningbackA33.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA33.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA33.Style.GradientAngle = 90
        Me.pnljiningbackA33.TabIndex = 2
        '
        'lbljinIngA33
        '
        Me.lbljinIngA33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA33.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA33.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA33.Name = "lbljinIngA33"
        Me.lbljinIngA33.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA33.TabIndex = 0
        Me.lbljinIngA33.Text = "진료중"
        Me.lbljinIngA33.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel34
        '
        Me.SectionPanel34.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SectionPanel34.Appearance.Options.UseBackColor = True
        Me.SectionPanel34.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel34.Controls.Add(Me.SectionLayout34)
        Me.SectionPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel34.Location = New System.Drawing.Point(543, 1017)
        Me.SectionPanel34.Name = "pnlP34"
        Me.SectionPanel34.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel34.TabIndex = 33
        '
        'SectionLayout34
        '
        Me.SectionLayout34.BackColor = System.Drawing.SystemColors.Control
        Me.SectionLayout34.ColumnCount = 3
        Me.SectionLayout34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout34.Controls.Add(Me.Panel80, 0, 0)
        Me.SectionLayout34.Controls.Add(Me.NumberLabelA34, 0, 0)
        Me.SectionLayout34.Controls.Add(Me.pnljiningbackA34, 2, 0)
        Me.SectionLayout34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout34.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout34.Name = "TLP_P34"
        Me.SectionLayout34.RowCount = 1
        Me.SectionLayout34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout34.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout34.TabIndex = 3
        '
        'Panel80
        '
        Me.Panel80.Controls.Add(Me.Panel81)
        Me.Panel80.Controls.Add(Me.ContentPanelA34)
        Me.Panel80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel80.Location = New System.Drawing.Point(136, 3)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(287, 66)
        Me.Panel80.TabIndex = 8
        '
        'Panel81
        '
        Me.Panel81.Controls.Add(Me.lblDnameA34)
        Me.Panel81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel81.Location = New System.Drawing.Point(0, 0)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(287, 54)
        Me.Panel81.TabIndex = 0
        '
        'lblDnameA34
        '
        Me.lblDnameA34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA34.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA34.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA34.Name = "lblDnameA34"
        Me.lblDnameA34.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA34.TabIndex = 4
        Me.lblDnameA34.Tag = "0"
        Me.lblDnameA34.Text = "홍☆동"
        Me.lblDnameA34.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelA34
        '
        Me.ContentPanelA34.Controls.Add(Me.SayuLabelA34)
        Me.ContentPanelA34.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanelA34.Location = New System.Drawing.Point(0, 54)
        Me.ContentPanelA34.Name = "pnlA34"
        Me.ContentPanelA34.Size = New System.Drawing.Size(287, 12)
        Me.ContentPanelA34.TabIndex = 1
        '
        'SayuLabelA34
        '
        Me.SayuLabelA34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabelA34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabelA34.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabelA34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabelA34.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabelA34.Name = "lblSayuA34"
        Me.SayuLabelA34.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabelA34.TabIndex = 5
        Me.SayuLabelA34.Tag = "0"
        Me.SayuLabelA34.Text = "내원사유"
        '
        'NumberLabelA34
        '
        Me.NumberLabelA34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabelA34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabelA34.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabelA34.FontBold = True
        Me.NumberLabelA34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabelA34.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabelA34.Name = "lblDnumA34"
        Me.NumberLabelA34.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabelA34.TabIndex = 0
        Me.NumberLabelA34.Text = "34"
        Me.NumberLabelA34.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA34
        '
        Me.pnljiningbackA34.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA34.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA34.Controls.Add(Me.lbljinIngA34)
        Me.pnljiningbackA34.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA34.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA34.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA34.Name = "pnljiningbackA34"
        Me.pnljiningbackA34.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA34.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA34.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA34.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA34.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA34.Style.CornerDiameter = 10
        Me.pnljiningbackA34.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA34.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA34.Style.GradientAngle = 90
        Me.pnljiningbackA34.TabIndex = 2
        '
        'lbljinIngA34
        '
        Me.lbljinIngA34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA34.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA34.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA34.Name = "lbljinIngA34"
        Me.lbljinIngA34.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA34.TabIndex = 0
        Me.lbljinIngA34.Text = "진료중"
        Me.lbljinIngA34.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel35
        '
        Me.SectionPanel35.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SectionPanel35.Appearance.Options.UseBackColor = True
        Me.SectionPanel35.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel35.Controls.Add(Me.SectionLayout35)
        Me.SectionPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel35.Location = New System.Drawing.Point(543, 1095)
        Me.SectionPanel35.Name = "pnlP35"
        Me.SectionPanel35.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel35.TabIndex = 34
        '
        'SectionLayout35
        '
        Me.SectionLayout35.BackColor = System.Drawing.Color.White
        Me.SectionLayout35.ColumnCount = 3
        Me.SectionLayout35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout35.Controls.Add(Me.Panel83, 0, 0)
        Me.SectionLayout35.Controls.Add(Me.NumberLabelA35, 0, 0)
        Me.SectionLayout35.Controls.Add(Me.pnljiningbackA35, 2, 0)
        Me.SectionLayout35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout35.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout35.Name = "TLP_P35"
        Me.SectionLayout35.RowCount = 1
        Me.SectionLayout35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout35.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout35.TabIndex = 3
        '
        'Panel83
        '
        Me.Panel83.Controls.Add(Me.Panel84)
        Me.Panel83.Controls.Add(Me.ContentPanelA35)
        Me.Panel83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel83.Location = New System.Drawing.Point(136, 3)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(287, 66)
        Me.Panel83.TabIndex = 8
        '
        'Panel84
        '
        Me.Panel84.Controls.Add(Me.lblDnameA35)
        Me.Panel84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel84.Location = New System.Drawing.Point(0, 0)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(287, 54)
        Me.Panel84.TabIndex = 0
        '
        'lblDnameA35
        '
        Me.lblDnameA35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA35.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA35.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA35.Name = "lblDnameA35"
        Me.lblDnameA35.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA35.TabIndex = 4
        Me.lblDnameA35.Tag = "0"
        Me.lblDnameA35.Text = "홍☆동"
        Me.lblDnameA35.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelA35
        '
        Me.ContentPanelA35.Controls.Add(Me.SayuLabelA35)
        Me.ContentPanelA35.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanelA35.Location = New System.Drawing.Point(0, 54)
        Me.ContentPanelA35.Name = "pnlA35"
        Me.ContentPanelA35.Size = New System.Drawing.Size(287, 12)
        Me.ContentPanelA35.TabIndex = 1
        '
        'SayuLabelA35
        '
        Me.SayuLabelA35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabelA35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabelA35.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabelA35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabelA35.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabelA35.Name = "lblSayuA35"
        Me.SayuLabelA35.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabelA35.TabIndex = 5
        Me.SayuLabelA35.Tag = "0"
        Me.SayuLabelA35.Text = "내원사유"
        '
        'NumberLabelA35
        '
        Me.NumberLabelA35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabelA35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabelA35.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabelA35.FontBold = True
        Me.NumberLabelA35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabelA35.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabelA35.Name = "lblDnumA35"
        Me.NumberLabelA35.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabelA35.TabIndex = 0
        Me.NumberLabelA35.Text = "35"
        Me.NumberLabelA35.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA35
        '
        Me.pnljiningbackA35.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA35.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA35.Controls.Add(Me.lbljinIngA35)
        Me.pnljiningbackA35.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA35.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA35.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA35.Name = "pnljiningbackA35"
        Me.pnljiningbackA35.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA35.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA35.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA35.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA35.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA35.Style.CornerDiameter = 10
        Me.pnljiningbackA35.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA35.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA35.Style.GradientAngle = 90
        Me.pnljiningbackA35.TabIndex = 2
        '
        'lbljinIngA35
        '
        Me.lbljinIngA35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA35.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA35.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA35.Name = "lbljinIngA35"
        Me.lbljinIngA35.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA35.TabIndex = 0
        Me.lbljinIngA35.Text = "진료중"
        Me.lbljinIngA35.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel362
        '
        Me.SectionPanel362.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SectionPanel362.Appearance.Options.UseBackColor = True
        Me.SectionPanel362.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel362.Controls.Add(Me.SectionLayout36)
        Me.SectionPanel362.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel362.Location = New System.Drawing.Point(543, 1173)
        Me.SectionPanel362.Name = "pnlP36"
        Me.SectionPanel362.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel362.TabIndex = 35
        '
        'SectionLayout36
        '
        Me.SectionLayout36.BackColor = System.Drawing.SystemColors.Control
        Me.SectionLayout36.ColumnCount = 3
        Me.SectionLayout36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout36.Controls.Add(Me.Panel86, 0, 0)
        Me.SectionLayout36.Controls.Add(Me.NumberLabel36, 0, 0)
        Me.SectionLayout36.Controls.Add(Me.pnljiningbackA36, 2, 0)
        Me.SectionLayout36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout36.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout36.Name = "TLP_P36"
        Me.SectionLayout36.RowCount = 1
        Me.SectionLayout36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout36.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout36.TabIndex = 3
        '
        'Panel86
        '
        Me.Panel86.Controls.Add(Me.Panel87)
        Me.Panel86.Controls.Add(Me.SectionPanel36)
        Me.Panel86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel86.Location = New System.Drawing.Point(136, 3)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(287, 66)
        Me.Panel86.TabIndex = 8
        '
        'Panel87
        '
        Me.Panel87.Controls.Add(Me.lblDnameA36)
        Me.Panel87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel87.Location = New System.Drawing.Point(0, 0)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(287, 54)
        Me.Panel87.TabIndex = 0
        '
        'lblDnameA36
        '
        Me.lblDnameA36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA36.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA36.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA36.Name = "lblDnameA36"
        Me.lblDnameA36.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA36.TabIndex = 4
        Me.lblDnameA36.Tag = "0"
        Me.lblDnameA36.Text = "홍☆동"
        Me.lblDnameA36.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel36
        '
        Me.SectionPanel36.Controls.Add(Me.ReasonLabel36)
        Me.SectionPanel36.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel36.Location = New System.Drawing.Point(0, 54)
        Me.SectionPanel36.Name = "pnlA36"
        Me.SectionPanel36.Size = New System.Drawing.Size(287, 12)
        Me.SectionPanel36.TabIndex = 1
    End Sub

End Class
