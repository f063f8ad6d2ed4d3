Partial Class DpLengthForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.pnljiningbackA19.Controls.Add(Me.lbljinIngA19)
        Me.pnljiningbackA19.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA19.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA19.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA19.Name = "pnljiningbackA19"
        Me.pnljiningbackA19.Size = New System.Drawing.Size(102, 54)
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
        Me.lbljinIngA19.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA19.TabIndex = 0
        Me.lbljinIngA19.Text = "진료중"
        Me.lbljinIngA19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP18
        '
        Me.pnlP18.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.pnlP18.Appearance.Options.UseBackColor = True
        Me.pnlP18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP18.Controls.Add(Me.TLP_P18)
        Me.pnlP18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP18.Location = New System.Drawing.Point(543, 507)
        Me.pnlP18.Name = "pnlP18"
        Me.pnlP18.Size = New System.Drawing.Size(534, 66)
        Me.pnlP18.TabIndex = 17
        '
        'TLP_P18
        '
        Me.TLP_P18.BackColor = System.Drawing.SystemColors.Control
        Me.TLP_P18.ColumnCount = 3
        Me.TLP_P18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P18.Controls.Add(Me.Panel52, 0, 0)
        Me.TLP_P18.Controls.Add(Me.lblDnumA18, 0, 0)
        Me.TLP_P18.Controls.Add(Me.pnljiningbackA18, 2, 0)
        Me.TLP_P18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P18.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P18.Name = "TLP_P18"
        Me.TLP_P18.RowCount = 1
        Me.TLP_P18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P18.Size = New System.Drawing.Size(534, 66)
        Me.TLP_P18.TabIndex = 3
        '
        'Panel52
        '
        Me.Panel52.Controls.Add(Me.Panel53)
        Me.Panel52.Controls.Add(Me.pnlA18)
        Me.Panel52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel52.Location = New System.Drawing.Point(136, 3)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(287, 60)
        Me.Panel52.TabIndex = 8
        '
        'Panel53
        '
        Me.Panel53.Controls.Add(Me.lblDnameA18)
        Me.Panel53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel53.Location = New System.Drawing.Point(0, 0)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(287, 48)
        Me.Panel53.TabIndex = 0
        '
        'lblDnameA18
        '
        Me.lblDnameA18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA18.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA18.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA18.Name = "lblDnameA18"
        Me.lblDnameA18.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA18.TabIndex = 4
        Me.lblDnameA18.Tag = "0"
        Me.lblDnameA18.Text = "홍☆동"
        Me.lblDnameA18.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA18
        '
        Me.pnlA18.Controls.Add(Me.lblSayuA18)
        Me.pnlA18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA18.Location = New System.Drawing.Point(0, 48)
        Me.pnlA18.Name = "pnlA18"
        Me.pnlA18.Size = New System.Drawing.Size(287, 12)
        Me.pnlA18.TabIndex = 1
        '
        'lblSayuA18
        '
        Me.lblSayuA18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA18.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA18.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA18.Name = "lblSayuA18"
        Me.lblSayuA18.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA18.TabIndex = 5
        Me.lblSayuA18.Tag = "0"
        Me.lblSayuA18.Text = "내원사유"
        '
        'lblDnumA18
        '
        Me.lblDnumA18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA18.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA18.FontBold = True
        Me.lblDnumA18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA18.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA18.Name = "lblDnumA18"
        Me.lblDnumA18.Size = New System.Drawing.Size(127, 60)
        Me.lblDnumA18.TabIndex = 0
        Me.lblDnumA18.Text = "18"
        Me.lblDnumA18.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA18
        '
        Me.pnljiningbackA18.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA18.Controls.Add(Me.lbljinIngA18)
        Me.pnljiningbackA18.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA18.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA18.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA18.Name = "pnljiningbackA18"
        Me.pnljiningbackA18.Size = New System.Drawing.Size(102, 54)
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
        Me.lbljinIngA18.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA18.TabIndex = 0
        Me.lbljinIngA18.Text = "진료중"
        Me.lbljinIngA18.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP17
        '
        Me.pnlP17.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlP17.Appearance.Options.UseBackColor = True
        Me.pnlP17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP17.Controls.Add(Me.TLP_P17)
        Me.pnlP17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP17.Location = New System.Drawing.Point(543, 435)
        Me.pnlP17.Name = "pnlP17"
        Me.pnlP17.Size = New System.Drawing.Size(534, 66)
        Me.pnlP17.TabIndex = 16
        '
        'TLP_P17
        '
        Me.TLP_P17.ColumnCount = 3
        Me.TLP_P17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P17.Controls.Add(Me.Panel49, 0, 0)
        Me.TLP_P17.Controls.Add(Me.lblDnumA17, 0, 0)
        Me.TLP_P17.Controls.Add(Me.pnljiningbackA17, 2, 0)
        Me.TLP_P17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P17.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P17.Name = "TLP_P17"
        Me.TLP_P17.RowCount = 1
        Me.TLP_P17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P17.Size = New System.Drawing.Size(534, 66)
        Me.TLP_P17.TabIndex = 3
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.Panel50)
        Me.Panel49.Controls.Add(Me.pnlA17)
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel49.Location = New System.Drawing.Point(136, 3)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(287, 60)
        Me.Panel49.TabIndex = 8
        '
        'Panel50
        '
        Me.Panel50.Controls.Add(Me.lblDnameA17)
        Me.Panel50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel50.Location = New System.Drawing.Point(0, 0)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(287, 48)
        Me.Panel50.TabIndex = 0
        '
        'lblDnameA17
        '
        Me.lblDnameA17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA17.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA17.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA17.Name = "lblDnameA17"
        Me.lblDnameA17.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA17.TabIndex = 4
        Me.lblDnameA17.Tag = "0"
        Me.lblDnameA17.Text = "홍☆동"
        Me.lblDnameA17.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA17
        '
        Me.pnlA17.Controls.Add(Me.lblSayuA17)
        Me.pnlA17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA17.Location = New System.Drawing.Point(0, 48)
        Me.pnlA17.Name = "pnlA17"
        Me.pnlA17.Size = New System.Drawing.Size(287, 12)
        Me.pnlA17.TabIndex = 1
        '
        'lblSayuA17
        '
        Me.lblSayuA17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA17.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA17.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA17.Name = "lblSayuA17"
        Me.lblSayuA17.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA17.TabIndex = 5
        Me.lblSayuA17.Tag = "0"
        Me.lblSayuA17.Text = "내원사유"
        '
        'lblDnumA17
        '
        Me.lblDnumA17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA17.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA17.FontBold = True
        Me.lblDnumA17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA17.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA17.Name = "lblDnumA17"
        Me.lblDnumA17.Size = New System.Drawing.Size(127, 60)
        Me.lblDnumA17.TabIndex = 0
        Me.lblDnumA17.Text = "17"
        Me.lblDnumA17.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA17
        '
        Me.pnljiningbackA17.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA17.Controls.Add(Me.lbljinIngA17)
        Me.pnljiningbackA17.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA17.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA17.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA17.Name = "pnljiningbackA17"
        Me.pnljiningbackA17.Size = New System.Drawing.Size(102, 54)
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
        Me.lbljinIngA17.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA17.TabIndex = 0
        Me.lbljinIngA17.Text = "진료중"
        Me.lbljinIngA17.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP16
        '
        Me.pnlP16.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.pnlP16.Appearance.Options.UseBackColor = True
        Me.pnlP16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP16.Controls.Add(Me.TLP_P16)
        Me.pnlP16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP16.Location = New System.Drawing.Point(543, 363)
        Me.pnlP16.Name = "pnlP16"
        Me.pnlP16.Size = New System.Drawing.Size(534, 66)
        Me.pnlP16.TabIndex = 15
        '
        'TLP_P16
        '
        Me.TLP_P16.BackColor = System.Drawing.SystemColors.Control
        Me.TLP_P16.ColumnCount = 3
        Me.TLP_P16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P16.Controls.Add(Me.Panel46, 0, 0)
        Me.TLP_P16.Controls.Add(Me.lblDnumA16, 0, 0)
        Me.TLP_P16.Controls.Add(Me.pnljiningbackA16, 2, 0)
        Me.TLP_P16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P16.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P16.Name = "TLP_P16"
        Me.TLP_P16.RowCount = 1
        Me.TLP_P16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P16.Size = New System.Drawing.Size(534, 66)
        Me.TLP_P16.TabIndex = 3
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.Panel47)
        Me.Panel46.Controls.Add(Me.pnlA16)
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel46.Location = New System.Drawing.Point(136, 3)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(287, 60)
        Me.Panel46.TabIndex = 8
        '
        'Panel47
        '
        Me.Panel47.Controls.Add(Me.lblDnameA16)
        Me.Panel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel47.Location = New System.Drawing.Point(0, 0)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(287, 48)
        Me.Panel47.TabIndex = 0
        '
        'lblDnameA16
        '
        Me.lblDnameA16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA16.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA16.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA16.Name = "lblDnameA16"
        Me.lblDnameA16.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA16.TabIndex = 4
        Me.lblDnameA16.Tag = "0"
        Me.lblDnameA16.Text = "홍☆동"
        Me.lblDnameA16.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA16
        '
        Me.pnlA16.Controls.Add(Me.lblSayuA16)
        Me.pnlA16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA16.Location = New System.Drawing.Point(0, 48)
        Me.pnlA16.Name = "pnlA16"
        Me.pnlA16.Size = New System.Drawing.Size(287, 12)
        Me.pnlA16.TabIndex = 1
        '
        'lblSayuA16
        '
        Me.lblSayuA16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA16.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA16.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA16.Name = "lblSayuA16"
        Me.lblSayuA16.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA16.TabIndex = 5
        Me.lblSayuA16.Tag = "0"
        Me.lblSayuA16.Text = "내원사유"
        '
        'lblDnumA16
        '
        Me.lblDnumA16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA16.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA16.FontBold = True
        Me.lblDnumA16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA16.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA16.Name = "lblDnumA16"
        Me.lblDnumA16.Size = New System.Drawing.Size(127, 60)
        Me.lblDnumA16.TabIndex = 0
        Me.lblDnumA16.Text = "16"
        Me.lblDnumA16.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA16
        '
        Me.pnljiningbackA16.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA16.Controls.Add(Me.lbljinIngA16)
        Me.pnljiningbackA16.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA16.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA16.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA16.Name = "pnljiningbackA16"
        Me.pnljiningbackA16.Size = New System.Drawing.Size(102, 54)
        Me.pnljiningbackA16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA16.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA16.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA16.Style.CornerDiameter = 10
        Me.pnljiningbackA16.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA16.Style.GradientAngle = 90
        Me.pnljiningbackA16.TabIndex = 2
        '
        'lbljinIngA16
        '
        Me.lbljinIngA16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA16.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA16.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA16.Name = "lbljinIngA16"
        Me.lbljinIngA16.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA16.TabIndex = 0
        Me.lbljinIngA16.Text = "진료중"
        Me.lbljinIngA16.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP15
        '
        Me.pnlP15.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlP15.Appearance.Options.UseBackColor = True
        Me.pnlP15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP15.Controls.Add(Me.RowLayout15)
        Me.pnlP15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP15.Location = New System.Drawing.Point(543, 291)
        Me.pnlP15.Name = "pnlP15"
        Me.pnlP15.Size = New System.Drawing.Size(534, 66)
        Me.pnlP15.TabIndex = 14
        '
        'RowLayout15
        '
        Me.RowLayout15.ColumnCount = 3
        Me.RowLayout15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout15.Controls.Add(Me.Panel43, 0, 0)
        Me.RowLayout15.Controls.Add(Me.NumberLabel15, 0, 0)
        Me.RowLayout15.Controls.Add(Me.pnljiningbackA15, 2, 0)
        Me.RowLayout15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout15.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout15.Name = "TLP_P15"
        Me.RowLayout15.RowCount = 1
        Me.RowLayout15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout15.Size = New System.Drawing.Size(534, 66)
        Me.RowLayout15.TabIndex = 3
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.Panel44)
        Me.Panel43.Controls.Add(Me.ValuePanel15)
        Me.Panel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel43.Location = New System.Drawing.Point(136, 3)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(287, 60)
        Me.Panel43.TabIndex = 8
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.lblDnameA15)
        Me.Panel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel44.Location = New System.Drawing.Point(0, 0)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(287, 48)
        Me.Panel44.TabIndex = 0
        '
        'lblDnameA15
        '
        Me.lblDnameA15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA15.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA15.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA15.Name = "lblDnameA15"
        Me.lblDnameA15.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA15.TabIndex = 4
        Me.lblDnameA15.Tag = "0"
        Me.lblDnameA15.Text = "홍☆동"
        Me.lblDnameA15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ValuePanel15
        '
        Me.ValuePanel15.Controls.Add(Me.TitleLabel15)
        Me.ValuePanel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ValuePanel15.Location = New System.Drawing.Point(0, 48)
        Me.ValuePanel15.Name = "pnlA15"
        Me.ValuePanel15.Size = New System.Drawing.Size(287, 12)
        Me.ValuePanel15.TabIndex = 1
        '
        'TitleLabel15
        '
        Me.TitleLabel15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TitleLabel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleLabel15.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.TitleLabel15.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel15.Name = "lblSayuA15"
        Me.TitleLabel15.Size = New System.Drawing.Size(287, 12)
        Me.TitleLabel15.TabIndex = 5
        Me.TitleLabel15.Tag = "0"
        Me.TitleLabel15.Text = "내원사유"
        '
        'NumberLabel15
        '
        Me.NumberLabel15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel15.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel15.FontBold = True
        Me.NumberLabel15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel15.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel15.Name = "lblDnumA15"
        Me.NumberLabel15.Size = New System.Drawing.Size(127, 60)
        Me.NumberLabel15.TabIndex = 0
        Me.NumberLabel15.Text = "15"
        Me.NumberLabel15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA15
        '
        Me.pnljiningbackA15.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA15.Controls.Add(Me.lbljinIngA15)
        Me.pnljiningbackA15.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA15.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA15.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA15.Name = "pnljiningbackA15"
        Me.pnljiningbackA15.Size = New System.Drawing.Size(102, 54)
        Me.pnljiningbackA15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA15.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA15.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA15.Style.CornerDiameter = 10
        Me.pnljiningbackA15.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA15.Style.GradientAngle = 90
        Me.pnljiningbackA15.TabIndex = 2
        '
        'lbljinIngA15
        '
        Me.lbljinIngA15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA15.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA15.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA15.Name = "lbljinIngA15"
        Me.lbljinIngA15.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA15.TabIndex = 0
        Me.lbljinIngA15.Text = "진료중"
        Me.lbljinIngA15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContainerPanel14
        '
        Me.ContainerPanel14.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ContainerPanel14.Appearance.Options.UseBackColor = True
        Me.ContainerPanel14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContainerPanel14.Controls.Add(Me.RowLayout14)
        Me.ContainerPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContainerPanel14.Location = New System.Drawing.Point(543, 219)
        Me.ContainerPanel14.Name = "pnlP14"
        Me.ContainerPanel14.Size = New System.Drawing.Size(534, 66)
        Me.ContainerPanel14.TabIndex = 13
        '
        'RowLayout14
        '
        Me.RowLayout14.BackColor = System.Drawing.SystemColors.Control
        Me.RowLayout14.ColumnCount = 3
        Me.RowLayout14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout14.Controls.Add(Me.Panel40, 0, 0)
        Me.RowLayout14.Controls.Add(Me.NumberLabel14, 0, 0)
        Me.RowLayout14.Controls.Add(Me.pnljiningbackA14, 2, 0)
        Me.RowLayout14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout14.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout14.Name = "TLP_P14"
        Me.RowLayout14.RowCount = 1
        Me.RowLayout14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout14.Size = New System.Drawing.Size(534, 66)
        Me.RowLayout14.TabIndex = 3
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.Panel41)
        Me.Panel40.Controls.Add(Me.ValuePanel14)
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel40.Location = New System.Drawing.Point(136, 3)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(287, 60)
        Me.Panel40.TabIndex = 8
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.lblDnameA14)
        Me.Panel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel41.Location = New System.Drawing.Point(0, 0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(287, 48)
        Me.Panel41.TabIndex = 0
        '
        'lblDnameA14
        '
        Me.lblDnameA14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA14.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA14.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA14.Name = "lblDnameA14"
        Me.lblDnameA14.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA14.TabIndex = 4
        Me.lblDnameA14.Tag = "0"
        Me.lblDnameA14.Text = "홍☆동"
        Me.lblDnameA14.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ValuePanel14
        '
        Me.ValuePanel14.Controls.Add(Me.TitleLabel14)
        Me.ValuePanel14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ValuePanel14.Location = New System.Drawing.Point(0, 48)
        Me.ValuePanel14.Name = "pnlA14"
        Me.ValuePanel14.Size = New System.Drawing.Size(287, 12)
        Me.ValuePanel14.TabIndex = 1
        '
        'TitleLabel14
        '
        Me.TitleLabel14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TitleLabel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleLabel14.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.TitleLabel14.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel14.Name = "lblSayuA14"
        Me.TitleLabel14.Size = New System.Drawing.Size(287, 12)
        Me.TitleLabel14.TabIndex = 5
        Me.TitleLabel14.Tag = "0"
        Me.TitleLabel14.Text = "내원사유"
        '
        'NumberLabel14
        '
        Me.NumberLabel14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel14.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel14.FontBold = True
        Me.NumberLabel14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel14.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel14.Name = "lblDnumA14"
        Me.NumberLabel14.Size = New System.Drawing.Size(127, 60)
        Me.NumberLabel14.TabIndex = 0
        Me.NumberLabel14.Text = "14"
        Me.NumberLabel14.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA14
        '
        Me.pnljiningbackA14.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA14.Controls.Add(Me.lbljinIngA14)
        Me.pnljiningbackA14.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA14.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA14.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA14.Name = "pnljiningbackA14"
        Me.pnljiningbackA14.Size = New System.Drawing.Size(102, 54)
        Me.pnljiningbackA14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA14.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA14.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA14.Style.CornerDiameter = 10
        Me.pnljiningbackA14.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA14.Style.GradientAngle = 90
        Me.pnljiningbackA14.TabIndex = 2
        '
        'lbljinIngA14
        '
        Me.lbljinIngA14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA14.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA14.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA14.Name = "lbljinIngA14"
        Me.lbljinIngA14.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA14.TabIndex = 0
        Me.lbljinIngA14.Text = "진료중"
        Me.lbljinIngA14.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContainerPanel13
        '
        Me.ContainerPanel13.Appearance.BackColor = System.Drawing.Color.White
        Me.ContainerPanel13.Appearance.Options.UseBackColor = True
        Me.ContainerPanel13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContainerPanel13.Controls.Add(Me.RowLayout13)
        Me.ContainerPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContainerPanel13.Location = New System.Drawing.Point(543, 147)
        Me.ContainerPanel13.Name = "pnlP13"
        Me.ContainerPanel13.Size = New System.Drawing.Size(534, 66)
        Me.ContainerPanel13.TabIndex = 12
        '
        'RowLayout13
        '
        Me.RowLayout13.ColumnCount = 3
        Me.RowLayout13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout13.Controls.Add(Me.Panel37, 0, 0)
        Me.RowLayout13.Controls.Add(Me.NumberLabel13, 0, 0)
        Me.RowLayout13.Controls.Add(Me.pnljiningbackA13, 2, 0)
        Me.RowLayout13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout13.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout13.Name = "TLP_P13"
        Me.RowLayout13.RowCount = 1
        Me.RowLayout13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout13.Size = New System.Drawing.Size(534, 66)
        Me.RowLayout13.TabIndex = 3
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Panel38)
        Me.Panel37.Controls.Add(Me.ValuePanel13)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel37.Location = New System.Drawing.Point(136, 3)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(287, 60)
        Me.Panel37.TabIndex = 8
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.lblDnameA13)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel38.Location = New System.Drawing.Point(0, 0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(287, 48)
        Me.Panel38.TabIndex = 0
        '
        'lblDnameA13
        '
        Me.lblDnameA13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA13.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA13.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA13.Name = "lblDnameA13"
        Me.lblDnameA13.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA13.TabIndex = 4
        Me.lblDnameA13.Tag = "0"
        Me.lblDnameA13.Text = "홍☆동"
        Me.lblDnameA13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ValuePanel13
        '
        Me.ValuePanel13.Controls.Add(Me.TitleLabel13)
        Me.ValuePanel13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ValuePanel13.Location = New System.Drawing.Point(0, 48)
        Me.ValuePanel13.Name = "pnlA13"
        Me.ValuePanel13.Size = New System.Drawing.Size(287, 12)
        Me.ValuePanel13.TabIndex = 1
        '
        'TitleLabel13
        '
        Me.TitleLabel13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TitleLabel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleLabel13.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.TitleLabel13.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel13.Name = "lblSayuA13"
        Me.TitleLabel13.Size = New System.Drawing.Size(287, 12)
        Me.TitleLabel13.TabIndex = 5
        Me.TitleLabel13.Tag = "0"
        Me.TitleLabel13.Text = "내원사유"
        '
        'NumberLabel13
        '
        Me.NumberLabel13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel13.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel13.FontBold = True
        Me.NumberLabel13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel13.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel13.Name = "lblDnumA13"
        Me.NumberLabel13.Size = New System.Drawing.Size(127, 60)
        Me.NumberLabel13.TabIndex = 0
        Me.NumberLabel13.Text = "13"
        Me.NumberLabel13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA13
        '
        Me.pnljiningbackA13.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA13.Controls.Add(Me.lbljinIngA13)
        Me.pnljiningbackA13.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA13.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA13.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA13.Name = "pnljiningbackA13"
        Me.pnljiningbackA13.Size = New System.Drawing.Size(102, 54)
        Me.pnljiningbackA13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA13.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA13.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA13.Style.CornerDiameter = 10
        Me.pnljiningbackA13.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA13.Style.GradientAngle = 90
        Me.pnljiningbackA13.TabIndex = 2
        '
        'lbljinIngA13
        '
        Me.lbljinIngA13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA13.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA13.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA13.Name = "lbljinIngA13"
        Me.lbljinIngA13.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA13.TabIndex = 0
        Me.lbljinIngA13.Text = "진료중"
        Me.lbljinIngA13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContainerPanel12
        '
        Me.ContainerPanel12.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ContainerPanel12.Appearance.Options.UseBackColor = True
        Me.ContainerPanel12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContainerPanel12.Controls.Add(Me.RowLayout12)
        Me.ContainerPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContainerPanel12.Location = New System.Drawing.Point(543, 75)
        Me.ContainerPanel12.Name = "pnlP12"
        Me.ContainerPanel12.Size = New System.Drawing.Size(534, 66)
        Me.ContainerPanel12.TabIndex = 11
        '
        'RowLayout12
        '
        Me.RowLayout12.BackColor = System.Drawing.SystemColors.Control
        Me.RowLayout12.ColumnCount = 3
        Me.RowLayout12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout12.Controls.Add(Me.Panel34, 0, 0)
        Me.RowLayout12.Controls.Add(Me.NumberLabel12, 0, 0)
        Me.RowLayout12.Controls.Add(Me.pnljiningbackA12, 2, 0)
        Me.RowLayout12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout12.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout12.Name = "TLP_P12"
        Me.RowLayout12.RowCount = 1
        Me.RowLayout12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout12.Size = New System.Drawing.Size(534, 66)
        Me.RowLayout12.TabIndex = 3
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.Panel35)
        Me.Panel34.Controls.Add(Me.ValuePanel12)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel34.Location = New System.Drawing.Point(136, 3)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(287, 60)
        Me.Panel34.TabIndex = 8
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.lblDnameA12)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel35.Location = New System.Drawing.Point(0, 0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(287, 48)
        Me.Panel35.TabIndex = 0
        '
        'lblDnameA12
        '
        Me.lblDnameA12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA12.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA12.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA12.Name = "lblDnameA12"
        Me.lblDnameA12.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA12.TabIndex = 4
        Me.lblDnameA12.Tag = "0"
        Me.lblDnameA12.Text = "홍☆동"
        Me.lblDnameA12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ValuePanel12
        '
        Me.ValuePanel12.Controls.Add(Me.TitleLabel12)
        Me.ValuePanel12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ValuePanel12.Location = New System.Drawing.Point(0, 48)
        Me.ValuePanel12.Name = "pnlA12"
        Me.ValuePanel12.Size = New System.Drawing.Size(287, 12)
        Me.ValuePanel12.TabIndex = 1
        '
        'TitleLabel12
        '
        Me.TitleLabel12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TitleLabel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleLabel12.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.TitleLabel12.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel12.Name = "lblSayuA12"
        Me.TitleLabel12.Size = New System.Drawing.Size(287, 12)
        Me.TitleLabel12.TabIndex = 5
        Me.TitleLabel12.Tag = "0"
        Me.TitleLabel12.Text = "내원사유"
        '
        'NumberLabel12
        '
        Me.NumberLabel12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel12.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel12.FontBold = True
        Me.NumberLabel12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel12.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel12.Name = "lblDnumA12"
        Me.NumberLabel12.Size = New System.Drawing.Size(127, 60)
        Me.NumberLabel12.TabIndex = 0
        Me.NumberLabel12.Text = "12"
        Me.NumberLabel12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA12
        '
        Me.pnljiningbackA12.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA12.Controls.Add(Me.lbljinIngA12)
        Me.pnljiningbackA12.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA12.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA12.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA12.Name = "pnljiningbackA12"
    End Sub
End Class
