Partial Class DpLengthWithAdForm
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'pnlP05
        '
        Me.PagePanel05.Size = New System.Drawing.Size(534, 67)
        Me.PagePanel05.TabIndex = 8
        '
        'TLP_P05
        '
        Me.PageLayoutPanel05.BackColor = System.Drawing.SystemColors.Control
        Me.PageLayoutPanel05.ColumnCount = 3
        Me.PageLayoutPanel05.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PageLayoutPanel05.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PageLayoutPanel05.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PageLayoutPanel05.Controls.Add(Me.Panel13, 0, 0)
        Me.PageLayoutPanel05.Controls.Add(Me.SectionNumberLabel05, 0, 0)
        Me.PageLayoutPanel05.Controls.Add(Me.pnljiningbackA5, 2, 0)
        Me.PageLayoutPanel05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageLayoutPanel05.Location = New System.Drawing.Point(0, 0)
        Me.PageLayoutPanel05.Name = "TLP_P05"
        Me.PageLayoutPanel05.RowCount = 1
        Me.PageLayoutPanel05.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PageLayoutPanel05.Size = New System.Drawing.Size(534, 67)
        Me.PageLayoutPanel05.TabIndex = 2
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.SectionPanel05)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(136, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(287, 61)
        Me.Panel13.TabIndex = 8
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.lblDnameA05)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(287, 49)
        Me.Panel14.TabIndex = 0
        '
        'lblDnameA05
        '
        Me.lblDnameA05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA05.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA05.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA05.Name = "lblDnameA05"
        Me.lblDnameA05.Size = New System.Drawing.Size(287, 49)
        Me.lblDnameA05.TabIndex = 4
        Me.lblDnameA05.Tag = "0"
        Me.lblDnameA05.Text = "홍☆동"
        Me.lblDnameA05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA05
        '
        Me.SectionPanel05.Controls.Add(Me.SectionTextLabel05)
        Me.SectionPanel05.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel05.Location = New System.Drawing.Point(0, 49)
        Me.SectionPanel05.Name = "pnlA05"
        Me.SectionPanel05.Size = New System.Drawing.Size(287, 12)
        Me.SectionPanel05.TabIndex = 1
        '
        'lblSayuA05
        '
        Me.SectionTextLabel05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionTextLabel05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTextLabel05.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionTextLabel05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionTextLabel05.Location = New System.Drawing.Point(0, 0)
        Me.SectionTextLabel05.Name = "lblSayuA05"
        Me.SectionTextLabel05.Size = New System.Drawing.Size(287, 12)
        Me.SectionTextLabel05.TabIndex = 5
        Me.SectionTextLabel05.Tag = "0"
        Me.SectionTextLabel05.Text = "내원사유"
        '
        'lblDnumA05
        '
        Me.SectionNumberLabel05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel05.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel05.FontBold = True
        Me.SectionNumberLabel05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNumberLabel05.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel05.Name = "lblDnumA05"
        Me.SectionNumberLabel05.Size = New System.Drawing.Size(127, 61)
        Me.SectionNumberLabel05.TabIndex = 0
        Me.SectionNumberLabel05.Text = "5"
        Me.SectionNumberLabel05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA5
        '
        Me.pnljiningbackA5.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA5.Controls.Add(Me.lbljinIngA5)
        Me.pnljiningbackA5.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA5.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA5.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA5.Name = "pnljiningbackA5"
        Me.pnljiningbackA5.Size = New System.Drawing.Size(102, 55)
        Me.pnljiningbackA5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA5.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA5.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnljiningbackA5.Style.CornerDiameter = 10
        Me.pnljiningbackA5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonText
        Me.pnljiningbackA5.Style.GradientAngle = 90
        Me.pnljiningbackA5.TabIndex = 2
        '
        'lbljinIngA5
        '
        Me.lbljinIngA5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA5.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA5.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA5.Name = "lbljinIngA5"
        Me.lbljinIngA5.Size = New System.Drawing.Size(102, 55)
        Me.lbljinIngA5.TabIndex = 0
        Me.lbljinIngA5.Text = "진료중"
        Me.lbljinIngA5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP04
        '
        Me.PagePanel04.Appearance.BackColor = System.Drawing.Color.White
        Me.PagePanel04.Appearance.Options.UseBackColor = True
        Me.PagePanel04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PagePanel04.Controls.Add(Me.PageLayoutPanel04)
        Me.PagePanel04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PagePanel04.Location = New System.Drawing.Point(3, 222)
        Me.PagePanel04.Name = "pnlP04"
        Me.PagePanel04.Size = New System.Drawing.Size(534, 67)
        Me.PagePanel04.TabIndex = 8
        '
        'TLP_P04
        '
        Me.PageLayoutPanel04.BackColor = System.Drawing.Color.White
        Me.PageLayoutPanel04.ColumnCount = 3
        Me.PageLayoutPanel04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PageLayoutPanel04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PageLayoutPanel04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PageLayoutPanel04.Controls.Add(Me.Panel10, 0, 0)
        Me.PageLayoutPanel04.Controls.Add(Me.SectionNumberLabel04, 0, 0)
        Me.PageLayoutPanel04.Controls.Add(Me.pnljiningbackA4, 2, 0)
        Me.PageLayoutPanel04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageLayoutPanel04.Location = New System.Drawing.Point(0, 0)
        Me.PageLayoutPanel04.Name = "TLP_P04"
        Me.PageLayoutPanel04.RowCount = 1
        Me.PageLayoutPanel04.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PageLayoutPanel04.Size = New System.Drawing.Size(534, 67)
        Me.PageLayoutPanel04.TabIndex = 2
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.SectionPanel04)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(136, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(287, 61)
        Me.Panel10.TabIndex = 8
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.lblDnameA04)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(287, 49)
        Me.Panel11.TabIndex = 0
        '
        'lblDnameA04
        '
        Me.lblDnameA04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA04.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA04.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA04.Name = "lblDnameA04"
        Me.lblDnameA04.Size = New System.Drawing.Size(287, 49)
        Me.lblDnameA04.TabIndex = 4
        Me.lblDnameA04.Tag = "0"
        Me.lblDnameA04.Text = "홍☆동"
        Me.lblDnameA04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA04
        '
        Me.SectionPanel04.Controls.Add(Me.SectionTextLabel04)
        Me.SectionPanel04.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel04.Location = New System.Drawing.Point(0, 49)
        Me.SectionPanel04.Name = "pnlA04"
        Me.SectionPanel04.Size = New System.Drawing.Size(287, 12)
        Me.SectionPanel04.TabIndex = 1
        '
        'lblSayuA04
        '
        Me.SectionTextLabel04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionTextLabel04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTextLabel04.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionTextLabel04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionTextLabel04.Location = New System.Drawing.Point(0, 0)
        Me.SectionTextLabel04.Name = "lblSayuA04"
        Me.SectionTextLabel04.Size = New System.Drawing.Size(287, 12)
        Me.SectionTextLabel04.TabIndex = 5
        Me.SectionTextLabel04.Tag = "0"
        Me.SectionTextLabel04.Text = "내원사유"
        '
        'lblDnumA04
        '
        Me.SectionNumberLabel04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel04.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel04.FontBold = True
        Me.SectionNumberLabel04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNumberLabel04.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel04.Name = "lblDnumA04"
        Me.SectionNumberLabel04.Size = New System.Drawing.Size(127, 61)
        Me.SectionNumberLabel04.TabIndex = 0
        Me.SectionNumberLabel04.Text = "4"
        Me.SectionNumberLabel04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA4
        '
        Me.pnljiningbackA4.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA4.Controls.Add(Me.lbljinIngA4)
        Me.pnljiningbackA4.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA4.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA4.Name = "pnljiningbackA4"
        Me.pnljiningbackA4.Size = New System.Drawing.Size(102, 55)
        Me.pnljiningbackA4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA4.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA4.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnljiningbackA4.Style.CornerDiameter = 10
        Me.pnljiningbackA4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonText
        Me.pnljiningbackA4.Style.GradientAngle = 90
        Me.pnljiningbackA4.TabIndex = 2
        '
        'lbljinIngA4
        '
        Me.lbljinIngA4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA4.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA4.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA4.Name = "lbljinIngA4"
        Me.lbljinIngA4.Size = New System.Drawing.Size(102, 55)
        Me.lbljinIngA4.TabIndex = 0
        Me.lbljinIngA4.Text = "진료중"
        Me.lbljinIngA4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP03
        '
        Me.PagePanel03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PagePanel03.Controls.Add(Me.PageLayoutPanel03)
        Me.PagePanel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PagePanel03.Location = New System.Drawing.Point(3, 149)
        Me.PagePanel03.Name = "pnlP03"
        Me.PagePanel03.Size = New System.Drawing.Size(534, 67)
        Me.PagePanel03.TabIndex = 8
        '
        'TLP_P03
        '
        Me.PageLayoutPanel03.BackColor = System.Drawing.SystemColors.Control
        Me.PageLayoutPanel03.ColumnCount = 3
        Me.PageLayoutPanel03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PageLayoutPanel03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PageLayoutPanel03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PageLayoutPanel03.Controls.Add(Me.Panel7, 0, 0)
        Me.PageLayoutPanel03.Controls.Add(Me.SectionNumberLabel03, 0, 0)
        Me.PageLayoutPanel03.Controls.Add(Me.pnljiningbackA3, 2, 0)
        Me.PageLayoutPanel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageLayoutPanel03.Location = New System.Drawing.Point(0, 0)
        Me.PageLayoutPanel03.Name = "TLP_P03"
        Me.PageLayoutPanel03.RowCount = 1
        Me.PageLayoutPanel03.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PageLayoutPanel03.Size = New System.Drawing.Size(534, 67)
        Me.PageLayoutPanel03.TabIndex = 2
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.SectionPanel03)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(136, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(287, 61)
        Me.Panel7.TabIndex = 8
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.lblDnameA03)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(287, 49)
        Me.Panel8.TabIndex = 0
        '
        'lblDnameA03
        '
        Me.lblDnameA03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA03.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA03.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA03.Name = "lblDnameA03"
        Me.lblDnameA03.Size = New System.Drawing.Size(287, 49)
        Me.lblDnameA03.TabIndex = 4
        Me.lblDnameA03.Tag = "0"
        Me.lblDnameA03.Text = "홍☆동"
        Me.lblDnameA03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA03
        '
        Me.SectionPanel03.Controls.Add(Me.SectionTextLabel03)
        Me.SectionPanel03.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel03.Location = New System.Drawing.Point(0, 49)
        Me.SectionPanel03.Name = "pnlA03"
        Me.SectionPanel03.Size = New System.Drawing.Size(287, 12)
        Me.SectionPanel03.TabIndex = 1
        '
        'lblSayuA03
        '
        Me.SectionTextLabel03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionTextLabel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTextLabel03.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionTextLabel03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionTextLabel03.Location = New System.Drawing.Point(0, 0)
        Me.SectionTextLabel03.Name = "lblSayuA03"
        Me.SectionTextLabel03.Size = New System.Drawing.Size(287, 12)
        Me.SectionTextLabel03.TabIndex = 5
        Me.SectionTextLabel03.Tag = "0"
        Me.SectionTextLabel03.Text = "내원사유"
        '
        'lblDnumA03
        '
        Me.SectionNumberLabel03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel03.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel03.FontBold = True
        Me.SectionNumberLabel03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNumberLabel03.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel03.Name = "lblDnumA03"
        Me.SectionNumberLabel03.Size = New System.Drawing.Size(127, 61)
        Me.SectionNumberLabel03.TabIndex = 0
        Me.SectionNumberLabel03.Text = "3"
        Me.SectionNumberLabel03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA3
        '
        Me.pnljiningbackA3.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA3.Controls.Add(Me.lbljinIngA3)
        Me.pnljiningbackA3.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA3.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA3.Name = "pnljiningbackA3"
        Me.pnljiningbackA3.Size = New System.Drawing.Size(102, 55)
        Me.pnljiningbackA3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA3.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA3.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnljiningbackA3.Style.CornerDiameter = 10
        Me.pnljiningbackA3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonText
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
        Me.lbljinIngA3.Size = New System.Drawing.Size(102, 55)
        Me.lbljinIngA3.TabIndex = 0
        Me.lbljinIngA3.Text = "진료중"
        Me.lbljinIngA3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP02
        '
        Me.PagePanel02.Appearance.BackColor = System.Drawing.Color.White
        Me.PagePanel02.Appearance.Options.UseBackColor = True
        Me.PagePanel02.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PagePanel02.Controls.Add(Me.PageLayoutPanel02)
        Me.PagePanel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PagePanel02.Location = New System.Drawing.Point(3, 76)
        Me.PagePanel02.Name = "pnlP02"
        Me.PagePanel02.Size = New System.Drawing.Size(534, 67)
        Me.PagePanel02.TabIndex = 6
        '
        'TLP_P02
        '
        Me.PageLayoutPanel02.ColumnCount = 3
        Me.PageLayoutPanel02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PageLayoutPanel02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PageLayoutPanel02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PageLayoutPanel02.Controls.Add(Me.Panel4, 0, 0)
        Me.PageLayoutPanel02.Controls.Add(Me.SectionNumberLabel02, 0, 0)
        Me.PageLayoutPanel02.Controls.Add(Me.pnljiningbackA2, 2, 0)
        Me.PageLayoutPanel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageLayoutPanel02.Location = New System.Drawing.Point(0, 0)
        Me.PageLayoutPanel02.Name = "TLP_P02"
        Me.PageLayoutPanel02.RowCount = 1
        Me.PageLayoutPanel02.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PageLayoutPanel02.Size = New System.Drawing.Size(534, 67)
        Me.PageLayoutPanel02.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.SectionPanel02)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(136, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(287, 61)
        Me.Panel4.TabIndex = 8
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lblDnameA02)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(287, 49)
        Me.Panel5.TabIndex = 0
        '
        'lblDnameA02
        '
        Me.lblDnameA02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA02.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA02.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA02.Name = "lblDnameA02"
        Me.lblDnameA02.Size = New System.Drawing.Size(287, 49)
        Me.lblDnameA02.TabIndex = 4
        Me.lblDnameA02.Tag = "0"
        Me.lblDnameA02.Text = "홍☆동"
        Me.lblDnameA02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA02
        '
        Me.SectionPanel02.Controls.Add(Me.SectionTextLabel02)
        Me.SectionPanel02.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel02.Location = New System.Drawing.Point(0, 49)
        Me.SectionPanel02.Name = "pnlA02"
        Me.SectionPanel02.Size = New System.Drawing.Size(287, 12)
        Me.SectionPanel02.TabIndex = 1
        '
        'lblSayuA02
        '
        Me.SectionTextLabel02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionTextLabel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTextLabel02.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionTextLabel02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionTextLabel02.Location = New System.Drawing.Point(0, 0)
        Me.SectionTextLabel02.Name = "lblSayuA02"
        Me.SectionTextLabel02.Size = New System.Drawing.Size(287, 12)
        Me.SectionTextLabel02.TabIndex = 5
        Me.SectionTextLabel02.Tag = "0"
        Me.SectionTextLabel02.Text = "내원사유"
        '
        'lblDnumA02
        '
        Me.SectionNumberLabel02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel02.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel02.FontBold = True
        Me.SectionNumberLabel02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNumberLabel02.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel02.Name = "lblDnumA02"
        Me.SectionNumberLabel02.Size = New System.Drawing.Size(127, 61)
        Me.SectionNumberLabel02.TabIndex = 0
        Me.SectionNumberLabel02.Text = "2"
        Me.SectionNumberLabel02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA2
        '
        Me.pnljiningbackA2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA2.Controls.Add(Me.lbljinIngA2)
        Me.pnljiningbackA2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA2.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA2.Name = "pnljiningbackA2"
        Me.pnljiningbackA2.Size = New System.Drawing.Size(102, 55)
        Me.pnljiningbackA2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA2.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA2.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnljiningbackA2.Style.CornerDiameter = 10
        Me.pnljiningbackA2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonText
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
        Me.lbljinIngA2.Size = New System.Drawing.Size(102, 55)
        Me.lbljinIngA2.TabIndex = 0
        Me.lbljinIngA2.Text = "진료중"
        Me.lbljinIngA2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TLP_Daegi
        '
        Me.DaegiLayoutPanel.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DaegiLayoutPanel.ColumnCount = 2
        Me.DaegiLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayoutPanel.Controls.Add(Me.lbldaegitext1, 0, 0)
        Me.DaegiLayoutPanel.Controls.Add(Me.DaegiLabel1, 1, 0)
        Me.DaegiLayoutPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DaegiLayoutPanel.Location = New System.Drawing.Point(0, 807)
        Me.DaegiLayoutPanel.Name = "TLP_Daegi"
        Me.DaegiLayoutPanel.RowCount = 1
        Me.DaegiLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayoutPanel.Size = New System.Drawing.Size(1080, 52)
        Me.DaegiLayoutPanel.TabIndex = 28
        '
        'lbldaegitext1
        '
        Me.lbldaegitext1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbldaegitext1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldaegitext1.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbldaegitext1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lbldaegitext1.Location = New System.Drawing.Point(3, 3)
        Me.lbldaegitext1.Name = "lbldaegitext1"
        Me.lbldaegitext1.Size = New System.Drawing.Size(534, 46)
        Me.lbldaegitext1.TabIndex = 0
        Me.lbldaegitext1.Text = "대기환자"
        Me.lbldaegitext1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lbldaegi1
        '
        Me.DaegiLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DaegiLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DaegiLabel1.Font = New System.Drawing.Font("굴림", 24.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.DaegiLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DaegiLabel1.Location = New System.Drawing.Point(543, 3)
        Me.DaegiLabel1.Name = "lbldaegi1"
        Me.DaegiLabel1.Size = New System.Drawing.Size(534, 46)
        Me.DaegiLabel1.TabIndex = 1
        Me.DaegiLabel1.Text = "10"
        Me.DaegiLabel1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlJinTitle1
        '
        Me.pnlJinTitle1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlJinTitle1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlJinTitle1.Controls.Add(Me.JinLayoutPanel)
        Me.pnlJinTitle1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlJinTitle1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlJinTitle1.Location = New System.Drawing.Point(0, 0)
        Me.pnlJinTitle1.Name = "pnlJinTitle1"
        Me.pnlJinTitle1.Size = New System.Drawing.Size(1080, 73)
        Me.pnlJinTitle1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlJinTitle1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.pnlJinTitle1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.pnlJinTitle1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnlJinTitle1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonText
        Me.pnlJinTitle1.Style.GradientAngle = 90
        Me.pnlJinTitle1.TabIndex = 29
        '
        'TlpJin
        '
        Me.JinLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.JinLayoutPanel.ColumnCount = 2
        Me.JinLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.JinLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.JinLayoutPanel.Controls.Add(Me.lblJinTitle1, 1, 0)
        Me.JinLayoutPanel.Controls.Add(Me.lblJinTitleNum1, 0, 0)
        Me.JinLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JinLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.JinLayoutPanel.Name = "TlpJin"
        Me.JinLayoutPanel.RowCount = 1
        Me.JinLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.JinLayoutPanel.Size = New System.Drawing.Size(1080, 73)
        Me.JinLayoutPanel.TabIndex = 1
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
        'Timer_img1
        '
        Me.Timer_img1.Interval = 5000
        '
        'Timer2
        '
        Me.Timer2.Interval = 5000
        Me.Timer2.Tag = "진료실변경"
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        Me.Timer3.Tag = "대기자번경"
        '
        'Timer4
        '
        Me.Timer4.Interval = 10000
        '
        'DpLengthWithAdForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 1920)
        Me.Controls.Add(Me.pnlPList)
        Me.Controls.Add(Me.pnlAD)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDpLengthWithAD02"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmDpLengthWithAD02"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.pnlAD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAD.ResumeLayout(False)
        Me.pnl_video2.ResumeLayout(False)
        CType(Me.pb_adimg5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_video1.ResumeLayout(False)
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlPList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPList.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        CType(Me.pnlP20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP20.ResumeLayout(False)
        Me.PageLayoutPanel20.ResumeLayout(False)
        Me.Panel58.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.SectionPanel20B.ResumeLayout(False)
        Me.pnljiningbackA20.ResumeLayout(False)
        CType(Me.pnlP19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP19.ResumeLayout(False)
        Me.RowLayout19.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.Panel56.ResumeLayout(False)
        Me.ValuePanel19.ResumeLayout(False)
        Me.pnljiningbackA19.ResumeLayout(False)
        CType(Me.pnlP18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP18.ResumeLayout(False)
        Me.RowLayout18.ResumeLayout(False)
        Me.Panel52.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.ValuePanel18.ResumeLayout(False)
        Me.pnljiningbackA18.ResumeLayout(False)
        CType(Me.pnlP17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP17.ResumeLayout(False)
        Me.RowLayout17.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.ValuePanel17.ResumeLayout(False)
        Me.pnljiningbackA17.ResumeLayout(False)
        CType(Me.pnlP16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP16.ResumeLayout(False)
        Me.RowLayout16.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.ValuePanel16.ResumeLayout(False)
        Me.pnljiningbackA16.ResumeLayout(False)
        CType(Me.pnlP15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP15.ResumeLayout(False)
        Me.RowLayout15.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.ValuePanel15.ResumeLayout(False)
        Me.pnljiningbackA15.ResumeLayout(False)
        CType(Me.pnlP14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP14.ResumeLayout(False)
        Me.RowLayout14.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.ValuePanel14.ResumeLayout(False)
        Me.pnljiningbackA14.ResumeLayout(False)
        CType(Me.pnlP13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP13.ResumeLayout(False)
        Me.RowLayout13.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.ValuePanel13.ResumeLayout(False)
        Me.pnljiningbackA13.ResumeLayout(False)
        CType(Me.pnlP12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP12.ResumeLayout(False)
        Me.RowLayout12.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.ValuePanel12.ResumeLayout(False)
        Me.pnljiningbackA12.ResumeLayout(False)
        CType(Me.pnlP01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP01.ResumeLayout(False)
        Me.TLP_P01.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnlA01.ResumeLayout(False)
        Me.pnljiningbackA1.ResumeLayout(False)
        CType(Me.pnlP11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP11.ResumeLayout(False)
        Me.TLP_P11.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.pnlA11.ResumeLayout(False)
        Me.pnljiningbackA11.ResumeLayout(False)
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
        Me.pnlA09.ResumeLayout(False)
        Me.pnljiningbackA9.ResumeLayout(False)
        CType(Me.pnlP08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP08.ResumeLayout(False)
        Me.TLP_P08.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.pnlA08.ResumeLayout(False)
        Me.pnljiningbackA8.ResumeLayout(False)
        CType(Me.pnlP07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP07.ResumeLayout(False)
        Me.TLP_P07.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.SectionPanel07.ResumeLayout(False)
        Me.pnljiningbackA7.ResumeLayout(False)
        CType(Me.PagePanel06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePanel06.ResumeLayout(False)
        Me.PageLayoutPanel06.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.SectionPanel06.ResumeLayout(False)
        Me.pnljiningbackA6.ResumeLayout(False)
        CType(Me.PagePanel05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePanel05.ResumeLayout(False)
        Me.PageLayoutPanel05.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.SectionPanel05.ResumeLayout(False)
        Me.pnljiningbackA5.ResumeLayout(False)
        CType(Me.PagePanel04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePanel04.ResumeLayout(False)
        Me.PageLayoutPanel04.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.SectionPanel04.ResumeLayout(False)
        Me.pnljiningbackA4.ResumeLayout(False)
        CType(Me.PagePanel03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePanel03.ResumeLayout(False)
        Me.PageLayoutPanel03.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.SectionPanel03.ResumeLayout(False)
        Me.pnljiningbackA3.ResumeLayout(False)
        CType(Me.PagePanel02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePanel02.ResumeLayout(False)
        Me.PageLayoutPanel02.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.SectionPanel02.ResumeLayout(False)
        Me.pnljiningbackA2.ResumeLayout(False)
        Me.DaegiLayoutPanel.ResumeLayout(False)
        Me.pnlJinTitle1.ResumeLayout(False)
        Me.JinLayoutPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
