Partial Class frmDpLengthWithOutAD02
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.ReasonLabel36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReasonLabel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReasonLabel36.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ReasonLabel36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ReasonLabel36.Location = New System.Drawing.Point(0, 0)
        Me.ReasonLabel36.Name = "lblSayuA36"
        Me.ReasonLabel36.Size = New System.Drawing.Size(287, 12)
        Me.ReasonLabel36.TabIndex = 5
        Me.ReasonLabel36.Tag = "0"
        Me.ReasonLabel36.Text = "내원사유"
        '
        'NumberLabel36
        '
        Me.NumberLabel36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel36.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel36.FontBold = True
        Me.NumberLabel36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel36.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel36.Name = "lblDnumA36"
        Me.NumberLabel36.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabel36.TabIndex = 0
        Me.NumberLabel36.Text = "36"
        Me.NumberLabel36.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA36
        '
        Me.pnljiningbackA36.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA36.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA36.Controls.Add(Me.lbljinIngA36)
        Me.pnljiningbackA36.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA36.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA36.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA36.Name = "pnljiningbackA36"
        Me.pnljiningbackA36.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA36.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA36.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA36.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA36.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA36.Style.CornerDiameter = 10
        Me.pnljiningbackA36.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA36.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA36.Style.GradientAngle = 90
        Me.pnljiningbackA36.TabIndex = 2
        '
        'lbljinIngA36
        '
        Me.lbljinIngA36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA36.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA36.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA36.Name = "lbljinIngA36"
        Me.lbljinIngA36.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA36.TabIndex = 0
        Me.lbljinIngA36.Text = "진료중"
        Me.lbljinIngA36.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PagePanel37
        '
        Me.PagePanel37.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PagePanel37.Appearance.Options.UseBackColor = True
        Me.PagePanel37.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PagePanel37.Controls.Add(Me.PageLayout37)
        Me.PagePanel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PagePanel37.Location = New System.Drawing.Point(543, 1251)
        Me.PagePanel37.Name = "pnlP37"
        Me.PagePanel37.Size = New System.Drawing.Size(534, 72)
        Me.PagePanel37.TabIndex = 36
        '
        'PageLayout37
        '
        Me.PageLayout37.BackColor = System.Drawing.Color.White
        Me.PageLayout37.ColumnCount = 3
        Me.PageLayout37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PageLayout37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PageLayout37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PageLayout37.Controls.Add(Me.Panel89, 0, 0)
        Me.PageLayout37.Controls.Add(Me.NumberLabel37, 0, 0)
        Me.PageLayout37.Controls.Add(Me.pnljiningbackA37, 2, 0)
        Me.PageLayout37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageLayout37.Location = New System.Drawing.Point(0, 0)
        Me.PageLayout37.Name = "TLP_P37"
        Me.PageLayout37.RowCount = 1
        Me.PageLayout37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PageLayout37.Size = New System.Drawing.Size(534, 72)
        Me.PageLayout37.TabIndex = 3
        '
        'Panel89
        '
        Me.Panel89.Controls.Add(Me.Panel90)
        Me.Panel89.Controls.Add(Me.SectionPanel37)
        Me.Panel89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel89.Location = New System.Drawing.Point(136, 3)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(287, 66)
        Me.Panel89.TabIndex = 8
        '
        'Panel90
        '
        Me.Panel90.Controls.Add(Me.lblDnameA37)
        Me.Panel90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel90.Location = New System.Drawing.Point(0, 0)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(287, 54)
        Me.Panel90.TabIndex = 0
        '
        'lblDnameA37
        '
        Me.lblDnameA37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA37.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA37.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA37.Name = "lblDnameA37"
        Me.lblDnameA37.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA37.TabIndex = 4
        Me.lblDnameA37.Tag = "0"
        Me.lblDnameA37.Text = "홍☆동"
        Me.lblDnameA37.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel37
        '
        Me.SectionPanel37.Controls.Add(Me.ReasonLabel37)
        Me.SectionPanel37.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel37.Location = New System.Drawing.Point(0, 54)
        Me.SectionPanel37.Name = "pnlA37"
        Me.SectionPanel37.Size = New System.Drawing.Size(287, 12)
        Me.SectionPanel37.TabIndex = 1
        '
        'ReasonLabel37
        '
        Me.ReasonLabel37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReasonLabel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReasonLabel37.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ReasonLabel37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ReasonLabel37.Location = New System.Drawing.Point(0, 0)
        Me.ReasonLabel37.Name = "lblSayuA37"
        Me.ReasonLabel37.Size = New System.Drawing.Size(287, 12)
        Me.ReasonLabel37.TabIndex = 5
        Me.ReasonLabel37.Tag = "0"
        Me.ReasonLabel37.Text = "내원사유"
        '
        'NumberLabel37
        '
        Me.NumberLabel37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel37.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel37.FontBold = True
        Me.NumberLabel37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel37.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel37.Name = "lblDnumA37"
        Me.NumberLabel37.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabel37.TabIndex = 0
        Me.NumberLabel37.Text = "37"
        Me.NumberLabel37.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA37
        '
        Me.pnljiningbackA37.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA37.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA37.Controls.Add(Me.lbljinIngA37)
        Me.pnljiningbackA37.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA37.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA37.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA37.Name = "pnljiningbackA37"
        Me.pnljiningbackA37.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA37.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA37.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA37.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA37.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA37.Style.CornerDiameter = 10
        Me.pnljiningbackA37.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA37.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA37.Style.GradientAngle = 90
        Me.pnljiningbackA37.TabIndex = 2
        '
        'lbljinIngA37
        '
        Me.lbljinIngA37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA37.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA37.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA37.Name = "lbljinIngA37"
        Me.lbljinIngA37.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA37.TabIndex = 0
        Me.lbljinIngA37.Text = "진료중"
        Me.lbljinIngA37.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PagePanel38
        '
        Me.PagePanel38.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PagePanel38.Appearance.Options.UseBackColor = True
        Me.PagePanel38.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PagePanel38.Controls.Add(Me.PageLayout38)
        Me.PagePanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PagePanel38.Location = New System.Drawing.Point(543, 1329)
        Me.PagePanel38.Name = "pnlP38"
        Me.PagePanel38.Size = New System.Drawing.Size(534, 72)
        Me.PagePanel38.TabIndex = 37
        '
        'PageLayout38
        '
        Me.PageLayout38.BackColor = System.Drawing.SystemColors.Control
        Me.PageLayout38.ColumnCount = 3
        Me.PageLayout38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PageLayout38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PageLayout38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PageLayout38.Controls.Add(Me.Panel92, 0, 0)
        Me.PageLayout38.Controls.Add(Me.NumberLabel38, 0, 0)
        Me.PageLayout38.Controls.Add(Me.pnljiningbackA38, 2, 0)
        Me.PageLayout38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageLayout38.Location = New System.Drawing.Point(0, 0)
        Me.PageLayout38.Name = "TLP_P38"
        Me.PageLayout38.RowCount = 1
        Me.PageLayout38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PageLayout38.Size = New System.Drawing.Size(534, 72)
        Me.PageLayout38.TabIndex = 3
        '
        'Panel92
        '
        Me.Panel92.Controls.Add(Me.Panel93)
        Me.Panel92.Controls.Add(Me.SectionPanel38)
        Me.Panel92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel92.Location = New System.Drawing.Point(136, 3)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(287, 66)
        Me.Panel92.TabIndex = 8
        '
        'Panel93
        '
        Me.Panel93.Controls.Add(Me.lblDnameA38)
        Me.Panel93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel93.Location = New System.Drawing.Point(0, 0)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(287, 54)
        Me.Panel93.TabIndex = 0
        '
        'lblDnameA38
        '
        Me.lblDnameA38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA38.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA38.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA38.Name = "lblDnameA38"
        Me.lblDnameA38.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA38.TabIndex = 4
        Me.lblDnameA38.Tag = "0"
        Me.lblDnameA38.Text = "홍☆동"
        Me.lblDnameA38.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel38
        '
        Me.SectionPanel38.Controls.Add(Me.ReasonLabel38)
        Me.SectionPanel38.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel38.Location = New System.Drawing.Point(0, 54)
        Me.SectionPanel38.Name = "pnlA38"
        Me.SectionPanel38.Size = New System.Drawing.Size(287, 12)
        Me.SectionPanel38.TabIndex = 1
        '
        'ReasonLabel38
        '
        Me.ReasonLabel38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReasonLabel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReasonLabel38.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ReasonLabel38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ReasonLabel38.Location = New System.Drawing.Point(0, 0)
        Me.ReasonLabel38.Name = "lblSayuA38"
        Me.ReasonLabel38.Size = New System.Drawing.Size(287, 12)
        Me.ReasonLabel38.TabIndex = 5
        Me.ReasonLabel38.Tag = "0"
        Me.ReasonLabel38.Text = "내원사유"
        '
        'NumberLabel38
        '
        Me.NumberLabel38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel38.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel38.FontBold = True
        Me.NumberLabel38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel38.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel38.Name = "lblDnumA38"
        Me.NumberLabel38.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabel38.TabIndex = 0
        Me.NumberLabel38.Text = "38"
        Me.NumberLabel38.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA38
        '
        Me.pnljiningbackA38.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA38.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA38.Controls.Add(Me.lbljinIngA38)
        Me.pnljiningbackA38.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA38.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA38.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA38.Name = "pnljiningbackA38"
        Me.pnljiningbackA38.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA38.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA38.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA38.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA38.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA38.Style.CornerDiameter = 10
        Me.pnljiningbackA38.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA38.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA38.Style.GradientAngle = 90
        Me.pnljiningbackA38.TabIndex = 2
        '
        'lbljinIngA38
        '
        Me.lbljinIngA38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA38.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA38.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA38.Name = "lbljinIngA38"
        Me.lbljinIngA38.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA38.TabIndex = 0
        Me.lbljinIngA38.Text = "진료중"
        Me.lbljinIngA38.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PagePanel39
        '
        Me.PagePanel39.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PagePanel39.Appearance.Options.UseBackColor = True
        Me.PagePanel39.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PagePanel39.Controls.Add(Me.PageLayout39)
        Me.PagePanel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PagePanel39.Location = New System.Drawing.Point(543, 1407)
        Me.PagePanel39.Name = "pnlP39"
        Me.PagePanel39.Size = New System.Drawing.Size(534, 72)
        Me.PagePanel39.TabIndex = 38
        '
        'PageLayout39
        '
        Me.PageLayout39.BackColor = System.Drawing.Color.White
        Me.PageLayout39.ColumnCount = 3
        Me.PageLayout39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PageLayout39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PageLayout39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PageLayout39.Controls.Add(Me.Panel95, 0, 0)
        Me.PageLayout39.Controls.Add(Me.NumberLabel39, 0, 0)
        Me.PageLayout39.Controls.Add(Me.pnljiningbackA39, 2, 0)
        Me.PageLayout39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageLayout39.Location = New System.Drawing.Point(0, 0)
        Me.PageLayout39.Name = "TLP_P39"
        Me.PageLayout39.RowCount = 1
        Me.PageLayout39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PageLayout39.Size = New System.Drawing.Size(534, 72)
        Me.PageLayout39.TabIndex = 3
        '
        'Panel95
        '
        Me.Panel95.Controls.Add(Me.Panel96)
        Me.Panel95.Controls.Add(Me.SectionPanel39)
        Me.Panel95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel95.Location = New System.Drawing.Point(136, 3)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(287, 66)
        Me.Panel95.TabIndex = 8
        '
        'Panel96
        '
        Me.Panel96.Controls.Add(Me.lblDnameA39)
        Me.Panel96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel96.Location = New System.Drawing.Point(0, 0)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(287, 54)
        Me.Panel96.TabIndex = 0
        '
        'lblDnameA39
        '
        Me.lblDnameA39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA39.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA39.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA39.Name = "lblDnameA39"
        Me.lblDnameA39.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA39.TabIndex = 4
        Me.lblDnameA39.Tag = "0"
        Me.lblDnameA39.Text = "홍☆동"
        Me.lblDnameA39.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel39
        '
        Me.SectionPanel39.Controls.Add(Me.ReasonLabel39)
        Me.SectionPanel39.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel39.Location = New System.Drawing.Point(0, 54)
        Me.SectionPanel39.Name = "pnlA39"
        Me.SectionPanel39.Size = New System.Drawing.Size(287, 12)
        Me.SectionPanel39.TabIndex = 1
        '
        'ReasonLabel39
        '
        Me.ReasonLabel39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReasonLabel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReasonLabel39.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ReasonLabel39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ReasonLabel39.Location = New System.Drawing.Point(0, 0)
        Me.ReasonLabel39.Name = "lblSayuA39"
        Me.ReasonLabel39.Size = New System.Drawing.Size(287, 12)
        Me.ReasonLabel39.TabIndex = 5
        Me.ReasonLabel39.Tag = "0"
        Me.ReasonLabel39.Text = "내원사유"
        '
        'NumberLabel39
        '
        Me.NumberLabel39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel39.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel39.FontBold = True
        Me.NumberLabel39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel39.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel39.Name = "lblDnumA39"
        Me.NumberLabel39.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabel39.TabIndex = 0
        Me.NumberLabel39.Text = "39"
        Me.NumberLabel39.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA39
        '
        Me.pnljiningbackA39.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA39.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA39.Controls.Add(Me.lbljinIngA39)
        Me.pnljiningbackA39.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA39.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA39.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA39.Name = "pnljiningbackA39"
        Me.pnljiningbackA39.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA39.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA39.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA39.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA39.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA39.Style.CornerDiameter = 10
        Me.pnljiningbackA39.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA39.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA39.Style.GradientAngle = 90
        Me.pnljiningbackA39.TabIndex = 2
        '
        'lbljinIngA39
        '
        Me.lbljinIngA39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA39.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA39.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA39.Name = "lbljinIngA39"
        Me.lbljinIngA39.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA39.TabIndex = 0
        Me.lbljinIngA39.Text = "진료중"
        Me.lbljinIngA39.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PagePanel40
        '
        Me.PagePanel40.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PagePanel40.Appearance.Options.UseBackColor = True
        Me.PagePanel40.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PagePanel40.Controls.Add(Me.PageLayout40)
        Me.PagePanel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PagePanel40.Location = New System.Drawing.Point(543, 1485)
        Me.PagePanel40.Name = "pnlP40"
        Me.PagePanel40.Size = New System.Drawing.Size(534, 72)
        Me.PagePanel40.TabIndex = 39
        '
        'PageLayout40
        '
        Me.PageLayout40.BackColor = System.Drawing.SystemColors.Control
        Me.PageLayout40.ColumnCount = 3
        Me.PageLayout40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PageLayout40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PageLayout40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PageLayout40.Controls.Add(Me.Panel98, 0, 0)
        Me.PageLayout40.Controls.Add(Me.NumberLabel40, 0, 0)
        Me.PageLayout40.Controls.Add(Me.pnljiningbackA40, 2, 0)
        Me.PageLayout40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageLayout40.Location = New System.Drawing.Point(0, 0)
        Me.PageLayout40.Name = "TLP_P40"
        Me.PageLayout40.RowCount = 1
        Me.PageLayout40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PageLayout40.Size = New System.Drawing.Size(534, 72)
        Me.PageLayout40.TabIndex = 3
        '
        'Panel98
        '
        Me.Panel98.Controls.Add(Me.Panel99)
        Me.Panel98.Controls.Add(Me.SectionPanel40)
        Me.Panel98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel98.Location = New System.Drawing.Point(136, 3)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(287, 66)
        Me.Panel98.TabIndex = 8
        '
        'Panel99
        '
        Me.Panel99.Controls.Add(Me.lblDnameA40)
        Me.Panel99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel99.Location = New System.Drawing.Point(0, 0)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(287, 54)
        Me.Panel99.TabIndex = 0
        '
        'lblDnameA40
        '
        Me.lblDnameA40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA40.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA40.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA40.Name = "lblDnameA40"
        Me.lblDnameA40.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA40.TabIndex = 4
        Me.lblDnameA40.Tag = "0"
        Me.lblDnameA40.Text = "홍☆동"
        Me.lblDnameA40.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel40
        '
        Me.SectionPanel40.Controls.Add(Me.ReasonLabel40)
        Me.SectionPanel40.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel40.Location = New System.Drawing.Point(0, 54)
        Me.SectionPanel40.Name = "pnlA40"
        Me.SectionPanel40.Size = New System.Drawing.Size(287, 12)
        Me.SectionPanel40.TabIndex = 1
        '
        'ReasonLabel40
        '
        Me.ReasonLabel40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReasonLabel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReasonLabel40.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ReasonLabel40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ReasonLabel40.Location = New System.Drawing.Point(0, 0)
        Me.ReasonLabel40.Name = "lblSayuA40"
        Me.ReasonLabel40.Size = New System.Drawing.Size(287, 12)
        Me.ReasonLabel40.TabIndex = 5
        Me.ReasonLabel40.Tag = "0"
        Me.ReasonLabel40.Text = "내원사유"
        '
        'NumberLabel40
        '
        Me.NumberLabel40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel40.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel40.FontBold = True
        Me.NumberLabel40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel40.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel40.Name = "lblDnumA40"
        Me.NumberLabel40.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabel40.TabIndex = 0
        Me.NumberLabel40.Text = "40"
        Me.NumberLabel40.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA40
        '
        Me.pnljiningbackA40.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA40.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA40.Controls.Add(Me.lbljinIngA40)
        Me.pnljiningbackA40.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA40.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA40.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA40.Name = "pnljiningbackA40"
        Me.pnljiningbackA40.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA40.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA40.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA40.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA40.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA40.Style.CornerDiameter = 10
        Me.pnljiningbackA40.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA40.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA40.Style.GradientAngle = 90
        Me.pnljiningbackA40.TabIndex = 2
        '
        'lbljinIngA40
        '
        Me.lbljinIngA40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA40.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA40.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA40.Name = "lbljinIngA40"
        Me.lbljinIngA40.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA40.TabIndex = 0
        Me.lbljinIngA40.Text = "진료중"
        Me.lbljinIngA40.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'DaegiLayout
        '
        Me.DaegiLayout.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DaegiLayout.ColumnCount = 2
        Me.DaegiLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayout.Controls.Add(Me.lbldaegitext1, 0, 0)
        Me.DaegiLayout.Controls.Add(Me.DaegiLabel, 1, 0)
        Me.DaegiLayout.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DaegiLayout.Location = New System.Drawing.Point(0, 1633)
        Me.DaegiLayout.Name = "TLP_Daegi"
        Me.DaegiLayout.RowCount = 1
        Me.DaegiLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayout.Size = New System.Drawing.Size(1080, 76)
        Me.DaegiLayout.TabIndex = 28
        '
        'lbldaegitext1
        '
        Me.lbldaegitext1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbldaegitext1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldaegitext1.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbldaegitext1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lbldaegitext1.Location = New System.Drawing.Point(3, 3)
        Me.lbldaegitext1.Name = "lbldaegitext1"
        Me.lbldaegitext1.Size = New System.Drawing.Size(534, 70)
        Me.lbldaegitext1.TabIndex = 0
        Me.lbldaegitext1.Text = "대기환자"
        Me.lbldaegitext1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'DaegiLabel
        '
        Me.DaegiLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DaegiLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DaegiLabel.Font = New System.Drawing.Font("굴림", 24.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.DaegiLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DaegiLabel.Location = New System.Drawing.Point(543, 3)
        Me.DaegiLabel.Name = "lbldaegi1"
        Me.DaegiLabel.Size = New System.Drawing.Size(534, 70)
        Me.DaegiLabel.TabIndex = 1
        Me.DaegiLabel.Text = "10"
        Me.DaegiLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlJinTitle1
        '
        Me.pnlJinTitle1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlJinTitle1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlJinTitle1.Controls.Add(Me.JinTitleLayout)
        Me.pnlJinTitle1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlJinTitle1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlJinTitle1.Location = New System.Drawing.Point(0, 0)
        Me.pnlJinTitle1.Name = "pnlJinTitle1"
        Me.pnlJinTitle1.Size = New System.Drawing.Size(1080, 73)
        Me.pnlJinTitle1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlJinTitle1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.pnlJinTitle1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.pnlJinTitle1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlJinTitle1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlJinTitle1.Style.GradientAngle = 90
        Me.pnlJinTitle1.TabIndex = 29
        '
        'JinTitleLayout
        '
        Me.JinTitleLayout.BackColor = System.Drawing.Color.Transparent
        Me.JinTitleLayout.ColumnCount = 2
        Me.JinTitleLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.JinTitleLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.JinTitleLayout.Controls.Add(Me.lblJinTitle1, 1, 0)
        Me.JinTitleLayout.Controls.Add(Me.lblJinTitleNum1, 0, 0)
        Me.JinTitleLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JinTitleLayout.Location = New System.Drawing.Point(0, 0)
        Me.JinTitleLayout.Name = "TlpJin"
        Me.JinTitleLayout.RowCount = 1
        Me.JinTitleLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.JinTitleLayout.Size = New System.Drawing.Size(1080, 73)
        Me.JinTitleLayout.TabIndex = 1
        '
        'lblJinTitle1
        '
        Me.lblJinTitle1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinTitle1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinTitle1.Font = New System.Drawing.Font("나눔고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinTitle1.ForeColor = System.Drawing.Color.White
        Me.lblJinTitle1.Location = New System.Drawing.Point(219, 3)
        Me.lblJinTitle1.Name = "lblJinTitle1"
        Me.lblJinTitle1.Size = New System.Drawing.Size(858, 67)
        Me.lblJinTitle1.TabIndex = 1
        Me.lblJinTitle1.Text = "신경외과"
        Me.lblJinTitle1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblJinTitleNum1
        '
        Me.lblJinTitleNum1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinTitleNum1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinTitleNum1.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJinTitleNum1.ForeColor = System.Drawing.Color.White
        Me.lblJinTitleNum1.Location = New System.Drawing.Point(3, 3)
        Me.lblJinTitleNum1.Name = "lblJinTitleNum1"
        Me.lblJinTitleNum1.Size = New System.Drawing.Size(210, 67)
        Me.lblJinTitleNum1.TabIndex = 0
        Me.lblJinTitleNum1.Text = "01"
        Me.lblJinTitleNum1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        Me.Timer1.Tag = "시계"
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        Me.Timer3.Tag = "대기자번경"
        '
        'Timer2
        '
        Me.Timer2.Interval = 5000
        Me.Timer2.Tag = "진료실변경"
        '
        'frmDpLengthWithOutAD02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 1920)
        Me.Controls.Add(Me.pnlPList)
        Me.Controls.Add(Me.pnlBar)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDpLengthWithOutAD02"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmDpLengthWithAD10"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.pnlBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlPList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPList.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        CType(Me.pnlP01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP01.ResumeLayout(False)
        Me.TLP_P01.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnlA01.ResumeLayout(False)
        Me.pnljiningbackA1.ResumeLayout(False)
        CType(Me.pnlP10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP10.ResumeLayout(False)
        Me.TLP_P10.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.pnlA10.ResumeLayout(False)
        Me.pnljiningbackA10.ResumeLayout(False)
        CType(Me.pnlP09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP09.ResumeLayout(False)
        Me.TLP_P09.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)

    End Sub

End Class
