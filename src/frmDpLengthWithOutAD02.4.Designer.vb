Partial Class frmDpLengthWithOutAD02
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.lblDnameA15.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA15.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA15.Name = "lblDnameA15"
        Me.lblDnameA15.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA15.TabIndex = 4
        Me.lblDnameA15.Tag = "0"
        Me.lblDnameA15.Text = "홍☆동"
        Me.lblDnameA15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA15
        '
        Me.RowPanel15.Controls.Add(Me.DetailLabel15)
        Me.RowPanel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel15.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel15.Name = "pnlA15"
        Me.RowPanel15.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel15.TabIndex = 1
        '
        'lblSayuA15
        '
        Me.DetailLabel15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DetailLabel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailLabel15.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DetailLabel15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DetailLabel15.Location = New System.Drawing.Point(0, 0)
        Me.DetailLabel15.Name = "lblSayuA15"
        Me.DetailLabel15.Size = New System.Drawing.Size(287, 12)
        Me.DetailLabel15.TabIndex = 5
        Me.DetailLabel15.Tag = "0"
        Me.DetailLabel15.Text = "내원사유"
        '
        'lblDnumA15
        '
        Me.CountLabel15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CountLabel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CountLabel15.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.CountLabel15.FontBold = True
        Me.CountLabel15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.CountLabel15.Location = New System.Drawing.Point(3, 3)
        Me.CountLabel15.Name = "lblDnumA15"
        Me.CountLabel15.Size = New System.Drawing.Size(127, 66)
        Me.CountLabel15.TabIndex = 0
        Me.CountLabel15.Text = "15"
        Me.CountLabel15.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.pnljiningbackA15.Size = New System.Drawing.Size(102, 60)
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
        Me.lbljinIngA15.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA15.TabIndex = 0
        Me.lbljinIngA15.Text = "진료중"
        Me.lbljinIngA15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP16
        '
        Me.SectionPanel16.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SectionPanel16.Appearance.Options.UseBackColor = True
        Me.SectionPanel16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel16.Controls.Add(Me.SectionLayout16)
        Me.SectionPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel16.Location = New System.Drawing.Point(3, 1173)
        Me.SectionPanel16.Name = "pnlP16"
        Me.SectionPanel16.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel16.TabIndex = 15
        '
        'TLP_P16
        '
        Me.SectionLayout16.BackColor = System.Drawing.Color.White
        Me.SectionLayout16.ColumnCount = 3
        Me.SectionLayout16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout16.Controls.Add(Me.Panel46, 0, 0)
        Me.SectionLayout16.Controls.Add(Me.CountLabel16, 0, 0)
        Me.SectionLayout16.Controls.Add(Me.pnljiningbackA16, 2, 0)
        Me.SectionLayout16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout16.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout16.Name = "TLP_P16"
        Me.SectionLayout16.RowCount = 1
        Me.SectionLayout16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout16.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout16.TabIndex = 3
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.Panel47)
        Me.Panel46.Controls.Add(Me.RowPanel16)
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel46.Location = New System.Drawing.Point(136, 3)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(287, 66)
        Me.Panel46.TabIndex = 8
        '
        'Panel47
        '
        Me.Panel47.Controls.Add(Me.lblDnameA16)
        Me.Panel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel47.Location = New System.Drawing.Point(0, 0)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(287, 54)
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
        Me.lblDnameA16.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA16.TabIndex = 4
        Me.lblDnameA16.Tag = "0"
        Me.lblDnameA16.Text = "홍☆동"
        Me.lblDnameA16.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA16
        '
        Me.RowPanel16.Controls.Add(Me.DetailLabel16)
        Me.RowPanel16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel16.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel16.Name = "pnlA16"
        Me.RowPanel16.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel16.TabIndex = 1
        '
        'lblSayuA16
        '
        Me.DetailLabel16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DetailLabel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailLabel16.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DetailLabel16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DetailLabel16.Location = New System.Drawing.Point(0, 0)
        Me.DetailLabel16.Name = "lblSayuA16"
        Me.DetailLabel16.Size = New System.Drawing.Size(287, 12)
        Me.DetailLabel16.TabIndex = 5
        Me.DetailLabel16.Tag = "0"
        Me.DetailLabel16.Text = "내원사유"
        '
        'lblDnumA16
        '
        Me.CountLabel16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CountLabel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CountLabel16.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.CountLabel16.FontBold = True
        Me.CountLabel16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.CountLabel16.Location = New System.Drawing.Point(3, 3)
        Me.CountLabel16.Name = "lblDnumA16"
        Me.CountLabel16.Size = New System.Drawing.Size(127, 66)
        Me.CountLabel16.TabIndex = 0
        Me.CountLabel16.Text = "16"
        Me.CountLabel16.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.pnljiningbackA16.Size = New System.Drawing.Size(102, 60)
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
        Me.lbljinIngA16.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA16.TabIndex = 0
        Me.lbljinIngA16.Text = "진료중"
        Me.lbljinIngA16.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP17
        '
        Me.SectionPanel17.Appearance.BackColor = System.Drawing.Color.White
        Me.SectionPanel17.Appearance.Options.UseBackColor = True
        Me.SectionPanel17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel17.Controls.Add(Me.SectionLayout17)
        Me.SectionPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel17.Location = New System.Drawing.Point(3, 1251)
        Me.SectionPanel17.Name = "pnlP17"
        Me.SectionPanel17.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel17.TabIndex = 16
        '
        'TLP_P17
        '
        Me.SectionLayout17.BackColor = System.Drawing.SystemColors.Control
        Me.SectionLayout17.ColumnCount = 3
        Me.SectionLayout17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout17.Controls.Add(Me.Panel49, 0, 0)
        Me.SectionLayout17.Controls.Add(Me.CountLabel17, 0, 0)
        Me.SectionLayout17.Controls.Add(Me.pnljiningbackA17, 2, 0)
        Me.SectionLayout17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout17.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout17.Name = "TLP_P17"
        Me.SectionLayout17.RowCount = 1
        Me.SectionLayout17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout17.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout17.TabIndex = 3
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.Panel50)
        Me.Panel49.Controls.Add(Me.RowPanel17)
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel49.Location = New System.Drawing.Point(136, 3)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(287, 66)
        Me.Panel49.TabIndex = 8
        '
        'Panel50
        '
        Me.Panel50.Controls.Add(Me.lblDnameA17)
        Me.Panel50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel50.Location = New System.Drawing.Point(0, 0)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(287, 54)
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
        Me.lblDnameA17.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA17.TabIndex = 4
        Me.lblDnameA17.Tag = "0"
        Me.lblDnameA17.Text = "홍☆동"
        Me.lblDnameA17.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA17
        '
        Me.RowPanel17.Controls.Add(Me.DetailLabel17)
        Me.RowPanel17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel17.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel17.Name = "pnlA17"
        Me.RowPanel17.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel17.TabIndex = 1
        '
        'lblSayuA17
        '
        Me.DetailLabel17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DetailLabel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailLabel17.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DetailLabel17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DetailLabel17.Location = New System.Drawing.Point(0, 0)
        Me.DetailLabel17.Name = "lblSayuA17"
        Me.DetailLabel17.Size = New System.Drawing.Size(287, 12)
        Me.DetailLabel17.TabIndex = 5
        Me.DetailLabel17.Tag = "0"
        Me.DetailLabel17.Text = "내원사유"
        '
        'lblDnumA17
        '
        Me.CountLabel17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CountLabel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CountLabel17.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.CountLabel17.FontBold = True
        Me.CountLabel17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.CountLabel17.Location = New System.Drawing.Point(3, 3)
        Me.CountLabel17.Name = "lblDnumA17"
        Me.CountLabel17.Size = New System.Drawing.Size(127, 66)
        Me.CountLabel17.TabIndex = 0
        Me.CountLabel17.Text = "17"
        Me.CountLabel17.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.pnljiningbackA17.Size = New System.Drawing.Size(102, 60)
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
        Me.lbljinIngA17.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA17.TabIndex = 0
        Me.lbljinIngA17.Text = "진료중"
        Me.lbljinIngA17.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP18
        '
        Me.SectionPanel18.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SectionPanel18.Appearance.Options.UseBackColor = True
        Me.SectionPanel18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel18.Controls.Add(Me.SectionLayout18)
        Me.SectionPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel18.Location = New System.Drawing.Point(3, 1329)
        Me.SectionPanel18.Name = "pnlP18"
        Me.SectionPanel18.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel18.TabIndex = 17
        '
        'TLP_P18
        '
        Me.SectionLayout18.BackColor = System.Drawing.Color.White
        Me.SectionLayout18.ColumnCount = 3
        Me.SectionLayout18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout18.Controls.Add(Me.Panel52, 0, 0)
        Me.SectionLayout18.Controls.Add(Me.CountLabel18, 0, 0)
        Me.SectionLayout18.Controls.Add(Me.pnljiningbackA18, 2, 0)
        Me.SectionLayout18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout18.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout18.Name = "TLP_P18"
        Me.SectionLayout18.RowCount = 1
        Me.SectionLayout18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout18.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout18.TabIndex = 3
        '
        'Panel52
        '
        Me.Panel52.Controls.Add(Me.Panel53)
        Me.Panel52.Controls.Add(Me.RowPanel18)
        Me.Panel52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel52.Location = New System.Drawing.Point(136, 3)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(287, 66)
        Me.Panel52.TabIndex = 8
        '
        'Panel53
        '
        Me.Panel53.Controls.Add(Me.lblDnameA18)
        Me.Panel53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel53.Location = New System.Drawing.Point(0, 0)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(287, 54)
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
        Me.lblDnameA18.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA18.TabIndex = 4
        Me.lblDnameA18.Tag = "0"
        Me.lblDnameA18.Text = "홍☆동"
        Me.lblDnameA18.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA18
        '
        Me.RowPanel18.Controls.Add(Me.DetailLabel18)
        Me.RowPanel18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel18.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel18.Name = "pnlA18"
        Me.RowPanel18.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel18.TabIndex = 1
        '
        'lblSayuA18
        '
        Me.DetailLabel18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DetailLabel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailLabel18.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DetailLabel18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DetailLabel18.Location = New System.Drawing.Point(0, 0)
        Me.DetailLabel18.Name = "lblSayuA18"
        Me.DetailLabel18.Size = New System.Drawing.Size(287, 12)
        Me.DetailLabel18.TabIndex = 5
        Me.DetailLabel18.Tag = "0"
        Me.DetailLabel18.Text = "내원사유"
        '
        'lblDnumA18
        '
        Me.CountLabel18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CountLabel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CountLabel18.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.CountLabel18.FontBold = True
        Me.CountLabel18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.CountLabel18.Location = New System.Drawing.Point(3, 3)
        Me.CountLabel18.Name = "lblDnumA18"
        Me.CountLabel18.Size = New System.Drawing.Size(127, 66)
        Me.CountLabel18.TabIndex = 0
        Me.CountLabel18.Text = "18"
        Me.CountLabel18.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.pnljiningbackA18.Size = New System.Drawing.Size(102, 60)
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
        Me.lbljinIngA18.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA18.TabIndex = 0
        Me.lbljinIngA18.Text = "진료중"
        Me.lbljinIngA18.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP19
        '
        Me.SectionPanel19.Appearance.BackColor = System.Drawing.Color.White
        Me.SectionPanel19.Appearance.Options.UseBackColor = True
        Me.SectionPanel19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel19.Controls.Add(Me.SectionLayout19)
        Me.SectionPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel19.Location = New System.Drawing.Point(3, 1407)
        Me.SectionPanel19.Name = "pnlP19"
        Me.SectionPanel19.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel19.TabIndex = 18
        '
        'TLP_P19
        '
        Me.SectionLayout19.BackColor = System.Drawing.SystemColors.Control
        Me.SectionLayout19.ColumnCount = 3
        Me.SectionLayout19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout19.Controls.Add(Me.Panel55, 0, 0)
        Me.SectionLayout19.Controls.Add(Me.CountLabel19, 0, 0)
        Me.SectionLayout19.Controls.Add(Me.pnljiningbackA19, 2, 0)
        Me.SectionLayout19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout19.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout19.Name = "TLP_P19"
        Me.SectionLayout19.RowCount = 1
        Me.SectionLayout19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout19.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout19.TabIndex = 3
        '
        'Panel55
        '
        Me.Panel55.Controls.Add(Me.Panel56)
        Me.Panel55.Controls.Add(Me.RowPanel19)
        Me.Panel55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel55.Location = New System.Drawing.Point(136, 3)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(287, 66)
        Me.Panel55.TabIndex = 8
        '
        'Panel56
        '
        Me.Panel56.Controls.Add(Me.lblDnameA19)
        Me.Panel56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel56.Location = New System.Drawing.Point(0, 0)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(287, 54)
        Me.Panel56.TabIndex = 0
        '
        'lblDnameA19
        '
        Me.lblDnameA19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA19.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA19.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA19.Name = "lblDnameA19"
        Me.lblDnameA19.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA19.TabIndex = 4
        Me.lblDnameA19.Tag = "0"
        Me.lblDnameA19.Text = "홍☆동"
        Me.lblDnameA19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA19
        '
        Me.RowPanel19.Controls.Add(Me.DetailLabel19)
        Me.RowPanel19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel19.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel19.Name = "pnlA19"
        Me.RowPanel19.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel19.TabIndex = 1
        '
        'lblSayuA19
        '
        Me.DetailLabel19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DetailLabel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailLabel19.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DetailLabel19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DetailLabel19.Location = New System.Drawing.Point(0, 0)
        Me.DetailLabel19.Name = "lblSayuA19"
        Me.DetailLabel19.Size = New System.Drawing.Size(287, 12)
        Me.DetailLabel19.TabIndex = 5
        Me.DetailLabel19.Tag = "0"
        Me.DetailLabel19.Text = "내원사유"
        '
        'lblDnumA19
        '
        Me.CountLabel19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CountLabel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CountLabel19.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.CountLabel19.FontBold = True
        Me.CountLabel19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.CountLabel19.Location = New System.Drawing.Point(3, 3)
        Me.CountLabel19.Name = "lblDnumA19"
        Me.CountLabel19.Size = New System.Drawing.Size(127, 66)
        Me.CountLabel19.TabIndex = 0
        Me.CountLabel19.Text = "19"
        Me.CountLabel19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA19
        '
        Me.pnljiningbackA19.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA19.Controls.Add(Me.lbljinIngA19)
        Me.pnljiningbackA19.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA19.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA19.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA19.Name = "pnljiningbackA19"
        Me.pnljiningbackA19.Size = New System.Drawing.Size(102, 60)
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
        Me.lbljinIngA19.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA19.TabIndex = 0
        Me.lbljinIngA19.Text = "진료중"
        Me.lbljinIngA19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP20
        '
        Me.SectionPanel20.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SectionPanel20.Appearance.Options.UseBackColor = True
        Me.SectionPanel20.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel20.Controls.Add(Me.SectionLayout20)
        Me.SectionPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel20.Location = New System.Drawing.Point(3, 1485)
        Me.SectionPanel20.Name = "pnlP20"
        Me.SectionPanel20.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel20.TabIndex = 19
        '
        'TLP_P20
        '
        Me.SectionLayout20.BackColor = System.Drawing.Color.White
        Me.SectionLayout20.ColumnCount = 3
        Me.SectionLayout20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout20.Controls.Add(Me.Panel58, 0, 0)
        Me.SectionLayout20.Controls.Add(Me.CountLabel20, 0, 0)
        Me.SectionLayout20.Controls.Add(Me.pnljiningbackA20, 2, 0)
        Me.SectionLayout20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout20.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout20.Name = "TLP_P20"
        Me.SectionLayout20.RowCount = 1
        Me.SectionLayout20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout20.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout20.TabIndex = 3
        '
        'Panel58
        '
        Me.Panel58.Controls.Add(Me.Panel59)
        Me.Panel58.Controls.Add(Me.RowPanel20)
        Me.Panel58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel58.Location = New System.Drawing.Point(136, 3)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(287, 66)
        Me.Panel58.TabIndex = 8
        '
        'Panel59
        '
        Me.Panel59.Controls.Add(Me.lblDnameA20)
        Me.Panel59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel59.Location = New System.Drawing.Point(0, 0)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(287, 54)
        Me.Panel59.TabIndex = 0
        '
        'lblDnameA20
        '
        Me.lblDnameA20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA20.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA20.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA20.Name = "lblDnameA20"
        Me.lblDnameA20.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA20.TabIndex = 4
        Me.lblDnameA20.Tag = "0"
        Me.lblDnameA20.Text = "홍☆동"
        Me.lblDnameA20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA20
        '
        Me.RowPanel20.Controls.Add(Me.DetailLabel20)
        Me.RowPanel20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel20.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel20.Name = "pnlA20"
        Me.RowPanel20.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel20.TabIndex = 1
        '
        'lblSayuA20
        '
        Me.DetailLabel20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DetailLabel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailLabel20.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DetailLabel20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DetailLabel20.Location = New System.Drawing.Point(0, 0)
        Me.DetailLabel20.Name = "lblSayuA20"
        Me.DetailLabel20.Size = New System.Drawing.Size(287, 12)
        Me.DetailLabel20.TabIndex = 5
        Me.DetailLabel20.Tag = "0"
        Me.DetailLabel20.Text = "내원사유"
        '
        'lblDnumA20
        '
        Me.CountLabel20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CountLabel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CountLabel20.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.CountLabel20.FontBold = True
        Me.CountLabel20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.CountLabel20.Location = New System.Drawing.Point(3, 3)
        Me.CountLabel20.Name = "lblDnumA20"
        Me.CountLabel20.Size = New System.Drawing.Size(127, 66)
        Me.CountLabel20.TabIndex = 0
        Me.CountLabel20.Text = "20"
        Me.CountLabel20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA20
        '
        Me.pnljiningbackA20.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA20.Controls.Add(Me.lbljinIngA20)
        Me.pnljiningbackA20.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA20.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA20.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA20.Name = "pnljiningbackA20"
        Me.pnljiningbackA20.Size = New System.Drawing.Size(102, 60)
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
        Me.lbljinIngA20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA20.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA20.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA20.Name = "lbljinIngA20"
        Me.lbljinIngA20.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA20.TabIndex = 0
        Me.lbljinIngA20.Text = "진료중"
        Me.lbljinIngA20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP21
        '
        Me.SectionPanel21.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SectionPanel21.Appearance.Options.UseBackColor = True
        Me.SectionPanel21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel21.Controls.Add(Me.SectionLayout21)
        Me.SectionPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel21.Location = New System.Drawing.Point(543, 3)
        Me.SectionPanel21.Name = "pnlP21"
        Me.SectionPanel21.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel21.TabIndex = 20
        '
        'TLP_P21
        '
        Me.SectionLayout21.BackColor = System.Drawing.Color.White
        Me.SectionLayout21.ColumnCount = 3
        Me.SectionLayout21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout21.Controls.Add(Me.Panel3, 0, 0)
        Me.SectionLayout21.Controls.Add(Me.NumberLabel21, 0, 0)
        Me.SectionLayout21.Controls.Add(Me.pnljiningbackA21, 2, 0)
        Me.SectionLayout21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout21.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout21.Name = "TLP_P21"
        Me.SectionLayout21.RowCount = 1
        Me.SectionLayout21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout21.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout21.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.RowPanel21)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(136, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(287, 66)
        Me.Panel3.TabIndex = 8
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.lblDnameA21)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(287, 54)
        Me.Panel6.TabIndex = 0
        '
        'lblDnameA21
        '
        Me.lblDnameA21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA21.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA21.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA21.Name = "lblDnameA21"
        Me.lblDnameA21.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA21.TabIndex = 4
        Me.lblDnameA21.Tag = "0"
        Me.lblDnameA21.Text = "홍☆동"
        Me.lblDnameA21.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA21
        '
        Me.RowPanel21.Controls.Add(Me.DetailLabel21)
        Me.RowPanel21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel21.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel21.Name = "pnlA21"
        Me.RowPanel21.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel21.TabIndex = 1
        '
        'lblSayuA21
        '
        Me.DetailLabel21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DetailLabel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailLabel21.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DetailLabel21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DetailLabel21.Location = New System.Drawing.Point(0, 0)
        Me.DetailLabel21.Name = "lblSayuA21"
        Me.DetailLabel21.Size = New System.Drawing.Size(287, 12)
        Me.DetailLabel21.TabIndex = 5
        Me.DetailLabel21.Tag = "0"
        Me.DetailLabel21.Text = "내원사유"
        '
        'lblDnumA21
        '
        Me.NumberLabel21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel21.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel21.FontBold = True
        Me.NumberLabel21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel21.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel21.Name = "lblDnumA21"
        Me.NumberLabel21.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabel21.TabIndex = 0
        Me.NumberLabel21.Text = "21"
        Me.NumberLabel21.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA21
        '
        Me.pnljiningbackA21.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA21.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA21.Controls.Add(Me.lbljinIngA21)
        Me.pnljiningbackA21.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA21.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA21.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA21.Name = "pnljiningbackA21"
        Me.pnljiningbackA21.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA21.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA21.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA21.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA21.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA21.Style.CornerDiameter = 10
        Me.pnljiningbackA21.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA21.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA21.Style.GradientAngle = 90
        Me.pnljiningbackA21.TabIndex = 2
        '
        'lbljinIngA21
        '
        Me.lbljinIngA21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA21.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA21.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA21.Name = "lbljinIngA21"
        Me.lbljinIngA21.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA21.TabIndex = 0
        Me.lbljinIngA21.Text = "진료중"
        Me.lbljinIngA21.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP22
        '
        Me.PanelControl22.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanelControl22.Appearance.Options.UseBackColor = True
        Me.PanelControl22.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl22.Controls.Add(Me.TableLayoutPanel22)
        Me.PanelControl22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl22.Location = New System.Drawing.Point(543, 81)
        Me.PanelControl22.Name = "pnlP22"
        Me.PanelControl22.Size = New System.Drawing.Size(534, 72)
        Me.PanelControl22.TabIndex = 21
        '
        'TLP_P22
        '
        Me.TableLayoutPanel22.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel22.ColumnCount = 3
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.Panel12, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.NumberLabel22, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.pnljiningbackA22, 2, 0)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel22.Name = "TLP_P22"
        Me.TableLayoutPanel22.RowCount = 1
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(534, 72)
        Me.TableLayoutPanel22.TabIndex = 3
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Panel15)
        Me.Panel12.Controls.Add(Me.RowPanel22)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(136, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(287, 66)
        Me.Panel12.TabIndex = 8
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.lblDnameA22)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(287, 54)
        Me.Panel15.TabIndex = 0
        '
        'lblDnameA22
        '
        Me.lblDnameA22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA22.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA22.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA22.Name = "lblDnameA22"
    End Sub
End Class
