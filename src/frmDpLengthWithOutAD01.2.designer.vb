Partial Class frmDpLengthWithOutAD01
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()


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
        Me.lbljinIngA18.Size = New System.Drawing.Size(102, 140)
        Me.lbljinIngA18.TabIndex = 0
        Me.lbljinIngA18.Text = "진료중"
        Me.lbljinIngA18.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel17
        '
        Me.RowPanel17.Appearance.BackColor = System.Drawing.Color.White
        Me.RowPanel17.Appearance.Options.UseBackColor = True
        Me.RowPanel17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RowPanel17.Controls.Add(Me.RowLayout17)
        Me.RowPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowPanel17.Location = New System.Drawing.Point(543, 951)
        Me.RowPanel17.Name = "pnlP17"
        Me.RowPanel17.Size = New System.Drawing.Size(534, 152)
        Me.RowPanel17.TabIndex = 16
        '
        'RowLayout17
        '
        Me.RowLayout17.ColumnCount = 3
        Me.RowLayout17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout17.Controls.Add(Me.Panel49, 0, 0)
        Me.RowLayout17.Controls.Add(Me.DnumLabelA17, 0, 0)
        Me.RowLayout17.Controls.Add(Me.pnljiningbackA17, 2, 0)
        Me.RowLayout17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout17.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout17.Name = "TLP_P17"
        Me.RowLayout17.RowCount = 1
        Me.RowLayout17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout17.Size = New System.Drawing.Size(534, 152)
        Me.RowLayout17.TabIndex = 3
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.Panel50)
        Me.Panel49.Controls.Add(Me.ItemPanelA17)
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel49.Location = New System.Drawing.Point(136, 3)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(287, 146)
        Me.Panel49.TabIndex = 8
        '
        'Panel50
        '
        Me.Panel50.Controls.Add(Me.lblDnameA17)
        Me.Panel50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel50.Location = New System.Drawing.Point(0, 0)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(287, 134)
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
        Me.lblDnameA17.Size = New System.Drawing.Size(287, 134)
        Me.lblDnameA17.TabIndex = 4
        Me.lblDnameA17.Tag = "0"
        Me.lblDnameA17.Text = "홍☆동"
        Me.lblDnameA17.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemPanelA17
        '
        Me.ItemPanelA17.Controls.Add(Me.SayuLabelA17)
        Me.ItemPanelA17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ItemPanelA17.Location = New System.Drawing.Point(0, 134)
        Me.ItemPanelA17.Name = "pnlA17"
        Me.ItemPanelA17.Size = New System.Drawing.Size(287, 12)
        Me.ItemPanelA17.TabIndex = 1
        '
        'SayuLabelA17
        '
        Me.SayuLabelA17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabelA17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabelA17.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabelA17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabelA17.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabelA17.Name = "lblSayuA17"
        Me.SayuLabelA17.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabelA17.TabIndex = 5
        Me.SayuLabelA17.Tag = "0"
        Me.SayuLabelA17.Text = "내원사유"
        '
        'DnumLabelA17
        '
        Me.DnumLabelA17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DnumLabelA17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DnumLabelA17.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.DnumLabelA17.FontBold = True
        Me.DnumLabelA17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DnumLabelA17.Location = New System.Drawing.Point(3, 3)
        Me.DnumLabelA17.Name = "lblDnumA17"
        Me.DnumLabelA17.Size = New System.Drawing.Size(127, 146)
        Me.DnumLabelA17.TabIndex = 0
        Me.DnumLabelA17.Text = "17"
        Me.DnumLabelA17.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.pnljiningbackA17.Size = New System.Drawing.Size(102, 140)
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
        Me.lbljinIngA17.Size = New System.Drawing.Size(102, 140)
        Me.lbljinIngA17.TabIndex = 0
        Me.lbljinIngA17.Text = "진료중"
        Me.lbljinIngA17.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel16
        '
        Me.RowPanel16.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.RowPanel16.Appearance.Options.UseBackColor = True
        Me.RowPanel16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RowPanel16.Controls.Add(Me.RowLayout16)
        Me.RowPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowPanel16.Location = New System.Drawing.Point(543, 793)
        Me.RowPanel16.Name = "pnlP16"
        Me.RowPanel16.Size = New System.Drawing.Size(534, 152)
        Me.RowPanel16.TabIndex = 15
        '
        'RowLayout16
        '
        Me.RowLayout16.BackColor = System.Drawing.SystemColors.Control
        Me.RowLayout16.ColumnCount = 3
        Me.RowLayout16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout16.Controls.Add(Me.Panel46, 0, 0)
        Me.RowLayout16.Controls.Add(Me.DnumLabelA16, 0, 0)
        Me.RowLayout16.Controls.Add(Me.pnljiningbackA16, 2, 0)
        Me.RowLayout16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout16.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout16.Name = "TLP_P16"
        Me.RowLayout16.RowCount = 1
        Me.RowLayout16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout16.Size = New System.Drawing.Size(534, 152)
        Me.RowLayout16.TabIndex = 3
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.Panel47)
        Me.Panel46.Controls.Add(Me.ItemPanelA16)
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel46.Location = New System.Drawing.Point(136, 3)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(287, 146)
        Me.Panel46.TabIndex = 8
        '
        'Panel47
        '
        Me.Panel47.Controls.Add(Me.lblDnameA16)
        Me.Panel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel47.Location = New System.Drawing.Point(0, 0)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(287, 134)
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
        Me.lblDnameA16.Size = New System.Drawing.Size(287, 134)
        Me.lblDnameA16.TabIndex = 4
        Me.lblDnameA16.Tag = "0"
        Me.lblDnameA16.Text = "홍☆동"
        Me.lblDnameA16.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemPanelA16
        '
        Me.ItemPanelA16.Controls.Add(Me.SayuLabelA16)
        Me.ItemPanelA16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ItemPanelA16.Location = New System.Drawing.Point(0, 134)
        Me.ItemPanelA16.Name = "pnlA16"
        Me.ItemPanelA16.Size = New System.Drawing.Size(287, 12)
        Me.ItemPanelA16.TabIndex = 1
        '
        'SayuLabelA16
        '
        Me.SayuLabelA16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabelA16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabelA16.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabelA16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabelA16.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabelA16.Name = "lblSayuA16"
        Me.SayuLabelA16.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabelA16.TabIndex = 5
        Me.SayuLabelA16.Tag = "0"
        Me.SayuLabelA16.Text = "내원사유"
        '
        'DnumLabelA16
        '
        Me.DnumLabelA16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DnumLabelA16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DnumLabelA16.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.DnumLabelA16.FontBold = True
        Me.DnumLabelA16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DnumLabelA16.Location = New System.Drawing.Point(3, 3)
        Me.DnumLabelA16.Name = "lblDnumA16"
        Me.DnumLabelA16.Size = New System.Drawing.Size(127, 146)
        Me.DnumLabelA16.TabIndex = 0
        Me.DnumLabelA16.Text = "16"
        Me.DnumLabelA16.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.pnljiningbackA16.Size = New System.Drawing.Size(102, 140)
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
        Me.lbljinIngA16.Size = New System.Drawing.Size(102, 140)
        Me.lbljinIngA16.TabIndex = 0
        Me.lbljinIngA16.Text = "진료중"
        Me.lbljinIngA16.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel15
        '
        Me.RowPanel15.Appearance.BackColor = System.Drawing.Color.White
        Me.RowPanel15.Appearance.Options.UseBackColor = True
        Me.RowPanel15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RowPanel15.Controls.Add(Me.RowLayout15)
        Me.RowPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowPanel15.Location = New System.Drawing.Point(543, 635)
        Me.RowPanel15.Name = "pnlP15"
        Me.RowPanel15.Size = New System.Drawing.Size(534, 152)
        Me.RowPanel15.TabIndex = 14
        '
        'RowLayout15
        '
        Me.RowLayout15.ColumnCount = 3
        Me.RowLayout15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout15.Controls.Add(Me.Panel43, 0, 0)
        Me.RowLayout15.Controls.Add(Me.DnumLabelA15, 0, 0)
        Me.RowLayout15.Controls.Add(Me.pnljiningbackA15, 2, 0)
        Me.RowLayout15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout15.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout15.Name = "TLP_P15"
        Me.RowLayout15.RowCount = 1
        Me.RowLayout15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout15.Size = New System.Drawing.Size(534, 152)
        Me.RowLayout15.TabIndex = 3
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.Panel44)
        Me.Panel43.Controls.Add(Me.ItemPanelA15)
        Me.Panel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel43.Location = New System.Drawing.Point(136, 3)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(287, 146)
        Me.Panel43.TabIndex = 8
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.lblDnameA15)
        Me.Panel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel44.Location = New System.Drawing.Point(0, 0)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(287, 134)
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
        Me.lblDnameA15.Size = New System.Drawing.Size(287, 134)
        Me.lblDnameA15.TabIndex = 4
        Me.lblDnameA15.Tag = "0"
        Me.lblDnameA15.Text = "홍☆동"
        Me.lblDnameA15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemPanelA15
        '
        Me.ItemPanelA15.Controls.Add(Me.SayuLabelA15)
        Me.ItemPanelA15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ItemPanelA15.Location = New System.Drawing.Point(0, 134)
        Me.ItemPanelA15.Name = "pnlA15"
        Me.ItemPanelA15.Size = New System.Drawing.Size(287, 12)
        Me.ItemPanelA15.TabIndex = 1
        '
        'SayuLabelA15
        '
        Me.SayuLabelA15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabelA15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabelA15.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabelA15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabelA15.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabelA15.Name = "lblSayuA15"
        Me.SayuLabelA15.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabelA15.TabIndex = 5
        Me.SayuLabelA15.Tag = "0"
        Me.SayuLabelA15.Text = "내원사유"
        '
        'DnumLabelA15
        '
        Me.DnumLabelA15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DnumLabelA15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DnumLabelA15.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.DnumLabelA15.FontBold = True
        Me.DnumLabelA15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DnumLabelA15.Location = New System.Drawing.Point(3, 3)
        Me.DnumLabelA15.Name = "lblDnumA15"
        Me.DnumLabelA15.Size = New System.Drawing.Size(127, 146)
        Me.DnumLabelA15.TabIndex = 0
        Me.DnumLabelA15.Text = "15"
        Me.DnumLabelA15.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.pnljiningbackA15.Size = New System.Drawing.Size(102, 140)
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
        Me.lbljinIngA15.Size = New System.Drawing.Size(102, 140)
        Me.lbljinIngA15.TabIndex = 0
        Me.lbljinIngA15.Text = "진료중"
        Me.lbljinIngA15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel14
        '
        Me.RowPanel14.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.RowPanel14.Appearance.Options.UseBackColor = True
        Me.RowPanel14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RowPanel14.Controls.Add(Me.TLP_P14)
        Me.RowPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowPanel14.Location = New System.Drawing.Point(543, 477)
        Me.RowPanel14.Name = "pnlP14"
        Me.RowPanel14.Size = New System.Drawing.Size(534, 152)
        Me.RowPanel14.TabIndex = 13
        '
        'TLP_P14
        '
        Me.TLP_P14.BackColor = System.Drawing.SystemColors.Control
        Me.TLP_P14.ColumnCount = 3
        Me.TLP_P14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P14.Controls.Add(Me.Panel40, 0, 0)
        Me.TLP_P14.Controls.Add(Me.lblDnumA14, 0, 0)
        Me.TLP_P14.Controls.Add(Me.pnljiningbackA14, 2, 0)
        Me.TLP_P14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P14.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P14.Name = "TLP_P14"
        Me.TLP_P14.RowCount = 1
        Me.TLP_P14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P14.Size = New System.Drawing.Size(534, 152)
        Me.TLP_P14.TabIndex = 3
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.Panel41)
        Me.Panel40.Controls.Add(Me.pnlA14)
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel40.Location = New System.Drawing.Point(136, 3)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(287, 146)
        Me.Panel40.TabIndex = 8
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.lblDnameA14)
        Me.Panel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel41.Location = New System.Drawing.Point(0, 0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(287, 134)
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
        Me.lblDnameA14.Size = New System.Drawing.Size(287, 134)
        Me.lblDnameA14.TabIndex = 4
        Me.lblDnameA14.Tag = "0"
        Me.lblDnameA14.Text = "홍☆동"
        Me.lblDnameA14.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA14
        '
        Me.pnlA14.Controls.Add(Me.lblSayuA14)
        Me.pnlA14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA14.Location = New System.Drawing.Point(0, 134)
        Me.pnlA14.Name = "pnlA14"
        Me.pnlA14.Size = New System.Drawing.Size(287, 12)
        Me.pnlA14.TabIndex = 1
        '
        'lblSayuA14
        '
        Me.lblSayuA14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA14.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA14.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA14.Name = "lblSayuA14"
        Me.lblSayuA14.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA14.TabIndex = 5
        Me.lblSayuA14.Tag = "0"
        Me.lblSayuA14.Text = "내원사유"
        '
        'lblDnumA14
        '
        Me.lblDnumA14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA14.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA14.FontBold = True
        Me.lblDnumA14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA14.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA14.Name = "lblDnumA14"
        Me.lblDnumA14.Size = New System.Drawing.Size(127, 146)
        Me.lblDnumA14.TabIndex = 0
        Me.lblDnumA14.Text = "14"
        Me.lblDnumA14.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.pnljiningbackA14.Size = New System.Drawing.Size(102, 140)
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
        Me.lbljinIngA14.Size = New System.Drawing.Size(102, 140)
        Me.lbljinIngA14.TabIndex = 0
        Me.lbljinIngA14.Text = "진료중"
        Me.lbljinIngA14.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP13
        '
        Me.pnlP13.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlP13.Appearance.Options.UseBackColor = True
        Me.pnlP13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP13.Controls.Add(Me.TLP_P13)
        Me.pnlP13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP13.Location = New System.Drawing.Point(543, 319)
        Me.pnlP13.Name = "pnlP13"
        Me.pnlP13.Size = New System.Drawing.Size(534, 152)
        Me.pnlP13.TabIndex = 12
        '
        'TLP_P13
        '
        Me.TLP_P13.ColumnCount = 3
        Me.TLP_P13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P13.Controls.Add(Me.Panel37, 0, 0)
        Me.TLP_P13.Controls.Add(Me.lblDnumA13, 0, 0)
        Me.TLP_P13.Controls.Add(Me.pnljiningbackA13, 2, 0)
        Me.TLP_P13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P13.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P13.Name = "TLP_P13"
        Me.TLP_P13.RowCount = 1
        Me.TLP_P13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P13.Size = New System.Drawing.Size(534, 152)
        Me.TLP_P13.TabIndex = 3
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Panel38)
        Me.Panel37.Controls.Add(Me.pnlA13)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel37.Location = New System.Drawing.Point(136, 3)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(287, 146)
        Me.Panel37.TabIndex = 8
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.lblDnameA13)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel38.Location = New System.Drawing.Point(0, 0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(287, 134)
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
        Me.lblDnameA13.Size = New System.Drawing.Size(287, 134)
        Me.lblDnameA13.TabIndex = 4
        Me.lblDnameA13.Tag = "0"
        Me.lblDnameA13.Text = "홍☆동"
        Me.lblDnameA13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA13
        '
        Me.pnlA13.Controls.Add(Me.lblSayuA13)
        Me.pnlA13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA13.Location = New System.Drawing.Point(0, 134)
        Me.pnlA13.Name = "pnlA13"
        Me.pnlA13.Size = New System.Drawing.Size(287, 12)
        Me.pnlA13.TabIndex = 1
        '
        'lblSayuA13
        '
        Me.lblSayuA13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA13.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA13.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA13.Name = "lblSayuA13"
        Me.lblSayuA13.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA13.TabIndex = 5
        Me.lblSayuA13.Tag = "0"
        Me.lblSayuA13.Text = "내원사유"
        '
        'lblDnumA13
        '
        Me.lblDnumA13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA13.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA13.FontBold = True
        Me.lblDnumA13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA13.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA13.Name = "lblDnumA13"
        Me.lblDnumA13.Size = New System.Drawing.Size(127, 146)
        Me.lblDnumA13.TabIndex = 0
        Me.lblDnumA13.Text = "13"
        Me.lblDnumA13.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.pnljiningbackA13.Size = New System.Drawing.Size(102, 140)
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
        Me.lbljinIngA13.Size = New System.Drawing.Size(102, 140)
        Me.lbljinIngA13.TabIndex = 0
        Me.lbljinIngA13.Text = "진료중"
        Me.lbljinIngA13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP12
        '
        Me.pnlP12.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.pnlP12.Appearance.Options.UseBackColor = True
        Me.pnlP12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP12.Controls.Add(Me.TLP_P12)
        Me.pnlP12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP12.Location = New System.Drawing.Point(543, 161)
        Me.pnlP12.Name = "pnlP12"
        Me.pnlP12.Size = New System.Drawing.Size(534, 152)
        Me.pnlP12.TabIndex = 11
        '
        'TLP_P12
        '
        Me.TLP_P12.BackColor = System.Drawing.SystemColors.Control
        Me.TLP_P12.ColumnCount = 3
        Me.TLP_P12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P12.Controls.Add(Me.Panel34, 0, 0)
        Me.TLP_P12.Controls.Add(Me.lblDnumA12, 0, 0)
        Me.TLP_P12.Controls.Add(Me.pnljiningbackA12, 2, 0)
        Me.TLP_P12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P12.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P12.Name = "TLP_P12"
        Me.TLP_P12.RowCount = 1
        Me.TLP_P12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P12.Size = New System.Drawing.Size(534, 152)
        Me.TLP_P12.TabIndex = 3
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.Panel35)
        Me.Panel34.Controls.Add(Me.pnlA12)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel34.Location = New System.Drawing.Point(136, 3)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(287, 146)
        Me.Panel34.TabIndex = 8
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.lblDnameA12)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel35.Location = New System.Drawing.Point(0, 0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(287, 134)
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
        Me.lblDnameA12.Size = New System.Drawing.Size(287, 134)
        Me.lblDnameA12.TabIndex = 4
        Me.lblDnameA12.Tag = "0"
        Me.lblDnameA12.Text = "홍☆동"
        Me.lblDnameA12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA12
        '
        Me.pnlA12.Controls.Add(Me.lblSayuA12)
        Me.pnlA12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA12.Location = New System.Drawing.Point(0, 134)
        Me.pnlA12.Name = "pnlA12"
        Me.pnlA12.Size = New System.Drawing.Size(287, 12)
        Me.pnlA12.TabIndex = 1
        '
        'lblSayuA12
        '
        Me.lblSayuA12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA12.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA12.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA12.Name = "lblSayuA12"
        Me.lblSayuA12.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA12.TabIndex = 5
        Me.lblSayuA12.Tag = "0"
        Me.lblSayuA12.Text = "내원사유"
        '
        'lblDnumA12
        '
        Me.lblDnumA12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA12.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA12.FontBold = True
        Me.lblDnumA12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA12.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA12.Name = "lblDnumA12"
        Me.lblDnumA12.Size = New System.Drawing.Size(127, 146)
        Me.lblDnumA12.TabIndex = 0
        Me.lblDnumA12.Text = "12"
        Me.lblDnumA12.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.pnljiningbackA12.Size = New System.Drawing.Size(102, 140)
        Me.pnljiningbackA12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA12.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA12.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA12.Style.CornerDiameter = 10
        Me.pnljiningbackA12.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA12.Style.GradientAngle = 90
        Me.pnljiningbackA12.TabIndex = 2
        '
        'lbljinIngA12
        '
        Me.lbljinIngA12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA12.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA12.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA12.Name = "lbljinIngA12"
        Me.lbljinIngA12.Size = New System.Drawing.Size(102, 140)
        Me.lbljinIngA12.TabIndex = 0
        Me.lbljinIngA12.Text = "진료중"
        Me.lbljinIngA12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP01
        '
        Me.pnlP01.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP01.Controls.Add(Me.TLP_P01)
        Me.pnlP01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP01.Location = New System.Drawing.Point(3, 3)
        Me.pnlP01.Name = "pnlP01"
        Me.pnlP01.Size = New System.Drawing.Size(534, 152)
        Me.pnlP01.TabIndex = 10
        '
        'TLP_P01
        '
        Me.TLP_P01.BackColor = System.Drawing.SystemColors.Control
        Me.TLP_P01.ColumnCount = 3
        Me.TLP_P01.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P01.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P01.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P01.Controls.Add(Me.Panel1, 0, 0)
        Me.TLP_P01.Controls.Add(Me.lblDnumA01, 0, 0)
        Me.TLP_P01.Controls.Add(Me.pnljiningbackA1, 2, 0)
        Me.TLP_P01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P01.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P01.Name = "TLP_P01"
        Me.TLP_P01.RowCount = 1
        Me.TLP_P01.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P01.Size = New System.Drawing.Size(534, 152)
        Me.TLP_P01.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.pnlA01)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(136, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(287, 146)
        Me.Panel1.TabIndex = 8
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblDnameA01)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(287, 134)
        Me.Panel2.TabIndex = 0
        '
        'lblDnameA01
        '
        Me.lblDnameA01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA01.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA01.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA01.Name = "lblDnameA01"
        Me.lblDnameA01.Size = New System.Drawing.Size(287, 134)
        Me.lblDnameA01.TabIndex = 4
        Me.lblDnameA01.Tag = "0"
        Me.lblDnameA01.Text = "홍☆동"
        Me.lblDnameA01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA01
        '
        Me.pnlA01.Controls.Add(Me.lblSayuA01)
        Me.pnlA01.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA01.Location = New System.Drawing.Point(0, 134)
        Me.pnlA01.Name = "pnlA01"
        Me.pnlA01.Size = New System.Drawing.Size(287, 12)
        Me.pnlA01.TabIndex = 1
        '
        'lblSayuA01
        '
        Me.lblSayuA01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA01.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA01.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA01.Name = "lblSayuA01"
        Me.lblSayuA01.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA01.TabIndex = 5
        Me.lblSayuA01.Tag = "0"
        Me.lblSayuA01.Text = "내원사유"
        '
        'lblDnumA01
        '
        Me.lblDnumA01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA01.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA01.FontBold = True
        Me.lblDnumA01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA01.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA01.Name = "lblDnumA01"
        Me.lblDnumA01.Size = New System.Drawing.Size(127, 146)
        Me.lblDnumA01.TabIndex = 0
        Me.lblDnumA01.Text = "1"
        Me.lblDnumA01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA1
        '
        Me.pnljiningbackA1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA1.Controls.Add(Me.lbljinIngA1)
        Me.pnljiningbackA1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA1.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA1.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA1.Name = "pnljiningbackA1"
        Me.pnljiningbackA1.Size = New System.Drawing.Size(102, 140)
        Me.pnljiningbackA1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA1.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA1.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA1.Style.CornerDiameter = 10
        Me.pnljiningbackA1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA1.Style.GradientAngle = 90
        Me.pnljiningbackA1.TabIndex = 2
    End Sub

End Class
