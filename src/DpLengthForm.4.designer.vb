Partial Class DpLengthForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Me.lbljinIngA6.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA6.TabIndex = 0
        Me.lbljinIngA6.Text = "진료중"
        Me.lbljinIngA6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'GroupPanel05
        '
        Me.GroupPanel05.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupPanel05.Controls.Add(Me.GroupLayout05)
        Me.GroupPanel05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel05.Location = New System.Drawing.Point(3, 291)
        Me.GroupPanel05.Name = "pnlP05"
        Me.GroupPanel05.Size = New System.Drawing.Size(534, 66)
        Me.GroupPanel05.TabIndex = 8
        '
        'GroupLayout05
        '
        Me.GroupLayout05.BackColor = System.Drawing.SystemColors.Control
        Me.GroupLayout05.ColumnCount = 3
        Me.GroupLayout05.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.GroupLayout05.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.GroupLayout05.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.GroupLayout05.Controls.Add(Me.Panel13, 0, 0)
        Me.GroupLayout05.Controls.Add(Me.NumLabel05, 0, 0)
        Me.GroupLayout05.Controls.Add(Me.pnljiningbackA5, 2, 0)
        Me.GroupLayout05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupLayout05.Location = New System.Drawing.Point(0, 0)
        Me.GroupLayout05.Name = "TLP_P05"
        Me.GroupLayout05.RowCount = 1
        Me.GroupLayout05.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.GroupLayout05.Size = New System.Drawing.Size(534, 66)
        Me.GroupLayout05.TabIndex = 2
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.RowPanel05)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(136, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(287, 60)
        Me.Panel13.TabIndex = 8
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.lblDnameA05)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(287, 48)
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
        Me.lblDnameA05.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA05.TabIndex = 4
        Me.lblDnameA05.Tag = "0"
        Me.lblDnameA05.Text = "홍☆동"
        Me.lblDnameA05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel05
        '
        Me.RowPanel05.Controls.Add(Me.SayuLabel05)
        Me.RowPanel05.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel05.Location = New System.Drawing.Point(0, 48)
        Me.RowPanel05.Name = "pnlA05"
        Me.RowPanel05.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel05.TabIndex = 1
        '
        'SayuLabel05
        '
        Me.SayuLabel05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel05.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel05.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel05.Name = "lblSayuA05"
        Me.SayuLabel05.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel05.TabIndex = 5
        Me.SayuLabel05.Tag = "0"
        Me.SayuLabel05.Text = "내원사유"
        '
        'NumLabel05
        '
        Me.NumLabel05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumLabel05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumLabel05.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumLabel05.FontBold = True
        Me.NumLabel05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumLabel05.Location = New System.Drawing.Point(3, 3)
        Me.NumLabel05.Name = "lblDnumA05"
        Me.NumLabel05.Size = New System.Drawing.Size(127, 60)
        Me.NumLabel05.TabIndex = 0
        Me.NumLabel05.Text = "5"
        Me.NumLabel05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA5
        '
        Me.pnljiningbackA5.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.pnljiningbackA5.Controls.Add(Me.lbljinIngA5)
        Me.pnljiningbackA5.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA5.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA5.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA5.Name = "pnljiningbackA5"
        Me.pnljiningbackA5.Size = New System.Drawing.Size(102, 54)
        Me.pnljiningbackA5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA5.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA5.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA5.Style.CornerDiameter = 10
        Me.pnljiningbackA5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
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
        Me.lbljinIngA5.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA5.TabIndex = 0
        Me.lbljinIngA5.Text = "진료중"
        Me.lbljinIngA5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'GroupPanel04
        '
        Me.GroupPanel04.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupPanel04.Appearance.Options.UseBackColor = True
        Me.GroupPanel04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupPanel04.Controls.Add(Me.GroupLayout04)
        Me.GroupPanel04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel04.Location = New System.Drawing.Point(3, 219)
        Me.GroupPanel04.Name = "pnlP04"
        Me.GroupPanel04.Size = New System.Drawing.Size(534, 66)
        Me.GroupPanel04.TabIndex = 8
        '
        'GroupLayout04
        '
        Me.GroupLayout04.BackColor = System.Drawing.Color.White
        Me.GroupLayout04.ColumnCount = 3
        Me.GroupLayout04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.GroupLayout04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.GroupLayout04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.GroupLayout04.Controls.Add(Me.Panel10, 0, 0)
        Me.GroupLayout04.Controls.Add(Me.NumLabel04, 0, 0)
        Me.GroupLayout04.Controls.Add(Me.pnljiningbackA4, 2, 0)
        Me.GroupLayout04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupLayout04.Location = New System.Drawing.Point(0, 0)
        Me.GroupLayout04.Name = "TLP_P04"
        Me.GroupLayout04.RowCount = 1
        Me.GroupLayout04.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.GroupLayout04.Size = New System.Drawing.Size(534, 66)
        Me.GroupLayout04.TabIndex = 2
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.RowPanel04)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(136, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(287, 60)
        Me.Panel10.TabIndex = 8
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.lblDnameA04)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(287, 48)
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
        Me.lblDnameA04.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA04.TabIndex = 4
        Me.lblDnameA04.Tag = "0"
        Me.lblDnameA04.Text = "홍☆동"
        Me.lblDnameA04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel04
        '
        Me.RowPanel04.Controls.Add(Me.SayuLabel04)
        Me.RowPanel04.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel04.Location = New System.Drawing.Point(0, 48)
        Me.RowPanel04.Name = "pnlA04"
        Me.RowPanel04.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel04.TabIndex = 1
        '
        'SayuLabel04
        '
        Me.SayuLabel04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel04.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel04.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel04.Name = "lblSayuA04"
        Me.SayuLabel04.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel04.TabIndex = 5
        Me.SayuLabel04.Tag = "0"
        Me.SayuLabel04.Text = "내원사유"
        '
        'NumLabel04
        '
        Me.NumLabel04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumLabel04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumLabel04.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumLabel04.FontBold = True
        Me.NumLabel04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumLabel04.Location = New System.Drawing.Point(3, 3)
        Me.NumLabel04.Name = "lblDnumA04"
        Me.NumLabel04.Size = New System.Drawing.Size(127, 60)
        Me.NumLabel04.TabIndex = 0
        Me.NumLabel04.Text = "4"
        Me.NumLabel04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA4
        '
        Me.pnljiningbackA4.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.pnljiningbackA4.Controls.Add(Me.lbljinIngA4)
        Me.pnljiningbackA4.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA4.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA4.Name = "pnljiningbackA4"
        Me.pnljiningbackA4.Size = New System.Drawing.Size(102, 54)
        Me.pnljiningbackA4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA4.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA4.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA4.Style.CornerDiameter = 10
        Me.pnljiningbackA4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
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
        Me.lbljinIngA4.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA4.TabIndex = 0
        Me.lbljinIngA4.Text = "진료중"
        Me.lbljinIngA4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'GroupPanel03
        '
        Me.GroupPanel03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupPanel03.Controls.Add(Me.GroupLayout03)
        Me.GroupPanel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel03.Location = New System.Drawing.Point(3, 147)
        Me.GroupPanel03.Name = "pnlP03"
        Me.GroupPanel03.Size = New System.Drawing.Size(534, 66)
        Me.GroupPanel03.TabIndex = 8
        '
        'GroupLayout03
        '
        Me.GroupLayout03.BackColor = System.Drawing.SystemColors.Control
        Me.GroupLayout03.ColumnCount = 3
        Me.GroupLayout03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.GroupLayout03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.GroupLayout03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.GroupLayout03.Controls.Add(Me.Panel7, 0, 0)
        Me.GroupLayout03.Controls.Add(Me.NumLabel03, 0, 0)
        Me.GroupLayout03.Controls.Add(Me.pnljiningbackA3, 2, 0)
        Me.GroupLayout03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupLayout03.Location = New System.Drawing.Point(0, 0)
        Me.GroupLayout03.Name = "TLP_P03"
        Me.GroupLayout03.RowCount = 1
        Me.GroupLayout03.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.GroupLayout03.Size = New System.Drawing.Size(534, 66)
        Me.GroupLayout03.TabIndex = 2
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.RowPanel03)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(136, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(287, 60)
        Me.Panel7.TabIndex = 8
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.lblDnameA03)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(287, 48)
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
        Me.lblDnameA03.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA03.TabIndex = 4
        Me.lblDnameA03.Tag = "0"
        Me.lblDnameA03.Text = "홍☆동"
        Me.lblDnameA03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel03
        '
        Me.RowPanel03.Controls.Add(Me.SayuLabel03)
        Me.RowPanel03.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel03.Location = New System.Drawing.Point(0, 48)
        Me.RowPanel03.Name = "pnlA03"
        Me.RowPanel03.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel03.TabIndex = 1
        '
        'SayuLabel03
        '
        Me.SayuLabel03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel03.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel03.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel03.Name = "lblSayuA03"
        Me.SayuLabel03.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel03.TabIndex = 5
        Me.SayuLabel03.Tag = "0"
        Me.SayuLabel03.Text = "내원사유"
        '
        'NumLabel03
        '
        Me.NumLabel03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumLabel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumLabel03.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumLabel03.FontBold = True
        Me.NumLabel03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumLabel03.Location = New System.Drawing.Point(3, 3)
        Me.NumLabel03.Name = "lblDnumA03"
        Me.NumLabel03.Size = New System.Drawing.Size(127, 60)
        Me.NumLabel03.TabIndex = 0
        Me.NumLabel03.Text = "3"
        Me.NumLabel03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA3
        '
        Me.pnljiningbackA3.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.pnljiningbackA3.Controls.Add(Me.lbljinIngA3)
        Me.pnljiningbackA3.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA3.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA3.Name = "pnljiningbackA3"
        Me.pnljiningbackA3.Size = New System.Drawing.Size(102, 54)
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
        Me.lbljinIngA3.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA3.TabIndex = 0
        Me.lbljinIngA3.Text = "진료중"
        Me.lbljinIngA3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'GroupPanel02
        '
        Me.GroupPanel02.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupPanel02.Appearance.Options.UseBackColor = True
        Me.GroupPanel02.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupPanel02.Controls.Add(Me.GroupLayout02)
        Me.GroupPanel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel02.Location = New System.Drawing.Point(3, 75)
        Me.GroupPanel02.Name = "pnlP02"
        Me.GroupPanel02.Size = New System.Drawing.Size(534, 66)
        Me.GroupPanel02.TabIndex = 6
        '
        'GroupLayout02
        '
        Me.GroupLayout02.ColumnCount = 3
        Me.GroupLayout02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.GroupLayout02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.GroupLayout02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.GroupLayout02.Controls.Add(Me.Panel4, 0, 0)
        Me.GroupLayout02.Controls.Add(Me.lblDnumA02, 0, 0)
        Me.GroupLayout02.Controls.Add(Me.pnljiningbackA2, 2, 0)
        Me.GroupLayout02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupLayout02.Location = New System.Drawing.Point(0, 0)
        Me.GroupLayout02.Name = "TLP_P02"
        Me.GroupLayout02.RowCount = 1
        Me.GroupLayout02.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.GroupLayout02.Size = New System.Drawing.Size(534, 66)
        Me.GroupLayout02.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.RowPanel02)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(136, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(287, 60)
        Me.Panel4.TabIndex = 8
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lblDnameA02)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(287, 48)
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
        Me.lblDnameA02.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA02.TabIndex = 4
        Me.lblDnameA02.Tag = "0"
        Me.lblDnameA02.Text = "홍☆동"
        Me.lblDnameA02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel02
        '
        Me.RowPanel02.Controls.Add(Me.SayuLabel02)
        Me.RowPanel02.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel02.Location = New System.Drawing.Point(0, 48)
        Me.RowPanel02.Name = "pnlA02"
        Me.RowPanel02.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel02.TabIndex = 1
        '
        'SayuLabel02
        '
        Me.SayuLabel02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel02.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel02.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel02.Name = "lblSayuA02"
        Me.SayuLabel02.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel02.TabIndex = 5
        Me.SayuLabel02.Tag = "0"
        Me.SayuLabel02.Text = "내원사유"
        '
        'lblDnumA02
        '
        Me.lblDnumA02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA02.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA02.FontBold = True
        Me.lblDnumA02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA02.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA02.Name = "lblDnumA02"
        Me.lblDnumA02.Size = New System.Drawing.Size(127, 60)
        Me.lblDnumA02.TabIndex = 0
        Me.lblDnumA02.Text = "2"
        Me.lblDnumA02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA2
        '
        Me.pnljiningbackA2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.pnljiningbackA2.Controls.Add(Me.lbljinIngA2)
        Me.pnljiningbackA2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA2.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA2.Name = "pnljiningbackA2"
        Me.pnljiningbackA2.Size = New System.Drawing.Size(102, 54)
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
        Me.lbljinIngA2.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA2.TabIndex = 0
        Me.lbljinIngA2.Text = "진료중"
        Me.lbljinIngA2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TLP_Daegi
        '
        Me.TLP_Daegi.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TLP_Daegi.ColumnCount = 2
        Me.TLP_Daegi.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP_Daegi.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP_Daegi.Controls.Add(Me.lbldaegitext1, 0, 0)
        Me.TLP_Daegi.Controls.Add(Me.lbldaegi1, 1, 0)
        Me.TLP_Daegi.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TLP_Daegi.Location = New System.Drawing.Point(0, 802)
        Me.TLP_Daegi.Name = "TLP_Daegi"
        Me.TLP_Daegi.RowCount = 1
        Me.TLP_Daegi.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP_Daegi.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP_Daegi.Size = New System.Drawing.Size(1080, 52)
        Me.TLP_Daegi.TabIndex = 28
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
        Me.lbldaegi1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbldaegi1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldaegi1.Font = New System.Drawing.Font("굴림", 24.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbldaegi1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lbldaegi1.Location = New System.Drawing.Point(543, 3)
        Me.lbldaegi1.Name = "lbldaegi1"
        Me.lbldaegi1.Size = New System.Drawing.Size(534, 46)
        Me.lbldaegi1.TabIndex = 1
        Me.lbldaegi1.Text = "10"
        Me.lbldaegi1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlJinTitle1
        '
        Me.pnlJinTitle1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlJinTitle1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.pnlJinTitle1.Controls.Add(Me.TlpJin)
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
        'TlpJin
        '
        Me.TlpJin.BackColor = System.Drawing.Color.Transparent
        Me.TlpJin.ColumnCount = 2
        Me.TlpJin.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TlpJin.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TlpJin.Controls.Add(Me.lblJinTitle1, 1, 0)
        Me.TlpJin.Controls.Add(Me.lblJinTitleNum1, 0, 0)
        Me.TlpJin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TlpJin.Location = New System.Drawing.Point(0, 0)
        Me.TlpJin.Name = "TlpJin"
        Me.TlpJin.RowCount = 1
        Me.TlpJin.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpJin.Size = New System.Drawing.Size(1080, 73)
        Me.TlpJin.TabIndex = 1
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
        'DpLengthForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 1920)
        Me.Controls.Add(Me.pnlPList)
        Me.Controls.Add(Me.pnlAD)
        Me.Controls.Add(Me.pnlBar)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDpLengthWithAD06"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmDpLengthWithAD06"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.pnlBar, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.TLP_P20.ResumeLayout(False)
        Me.Panel58.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.pnlA20.ResumeLayout(False)
        Me.pnljiningbackA20.ResumeLayout(False)
        CType(Me.pnlP19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP19.ResumeLayout(False)
        Me.TLP_P19.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.Panel56.ResumeLayout(False)
        Me.pnlA19.ResumeLayout(False)
        Me.pnljiningbackA19.ResumeLayout(False)
        CType(Me.pnlP18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP18.ResumeLayout(False)
        Me.TLP_P18.ResumeLayout(False)
        Me.Panel52.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.pnlA18.ResumeLayout(False)
        Me.pnljiningbackA18.ResumeLayout(False)
        CType(Me.pnlP17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP17.ResumeLayout(False)
        Me.TLP_P17.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.pnlA17.ResumeLayout(False)
        Me.pnljiningbackA17.ResumeLayout(False)
        CType(Me.pnlP16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP16.ResumeLayout(False)
        Me.TLP_P16.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.pnlA16.ResumeLayout(False)
        Me.pnljiningbackA16.ResumeLayout(False)
        CType(Me.pnlP15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP15.ResumeLayout(False)
        Me.RowLayout15.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.ValuePanel15.ResumeLayout(False)
        Me.pnljiningbackA15.ResumeLayout(False)
        CType(Me.ContainerPanel14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContainerPanel14.ResumeLayout(False)
        Me.RowLayout14.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.ValuePanel14.ResumeLayout(False)
        Me.pnljiningbackA14.ResumeLayout(False)
        CType(Me.ContainerPanel13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContainerPanel13.ResumeLayout(False)
        Me.RowLayout13.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.ValuePanel13.ResumeLayout(False)
        Me.pnljiningbackA13.ResumeLayout(False)
        CType(Me.ContainerPanel12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContainerPanel12.ResumeLayout(False)
        Me.RowLayout12.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.ValuePanel12.ResumeLayout(False)
        Me.pnljiningbackA12.ResumeLayout(False)
        CType(Me.ContainerPanel01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContainerPanel01.ResumeLayout(False)
        Me.RowLayout01.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ValuePanel01.ResumeLayout(False)
        Me.pnljiningbackA1.ResumeLayout(False)
        CType(Me.ContainerPanel11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContainerPanel11.ResumeLayout(False)
        Me.RowLayout11.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.ValuePanel11.ResumeLayout(False)
        Me.pnljiningbackA11.ResumeLayout(False)
        CType(Me.ContainerPanel10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContainerPanel10.ResumeLayout(False)
        Me.RowLayout10.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.ValuePanel10.ResumeLayout(False)
        Me.pnljiningbackA10.ResumeLayout(False)
        CType(Me.ContainerPanel09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContainerPanel09.ResumeLayout(False)
        Me.RowLayout09.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.RowPanel09.ResumeLayout(False)
        Me.pnljiningbackA9.ResumeLayout(False)
        CType(Me.GroupPanel08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel08.ResumeLayout(False)
        Me.GroupLayout08.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.RowPanel08.ResumeLayout(False)
        Me.pnljiningbackA8.ResumeLayout(False)
        CType(Me.GroupPanel07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel07.ResumeLayout(False)
        Me.GroupLayout07.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.RowPanel07.ResumeLayout(False)
        Me.pnljiningbackA7.ResumeLayout(False)
        CType(Me.GroupPanel06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel06.ResumeLayout(False)
        Me.GroupLayout06.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.RowPanel06.ResumeLayout(False)
        Me.pnljiningbackA6.ResumeLayout(False)
        CType(Me.GroupPanel05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel05.ResumeLayout(False)
        Me.GroupLayout05.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.RowPanel05.ResumeLayout(False)
        Me.pnljiningbackA5.ResumeLayout(False)
        CType(Me.GroupPanel04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel04.ResumeLayout(False)
        Me.GroupLayout04.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.RowPanel04.ResumeLayout(False)
        Me.pnljiningbackA4.ResumeLayout(False)
        CType(Me.GroupPanel03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel03.ResumeLayout(False)
        Me.GroupLayout03.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.RowPanel03.ResumeLayout(False)
        Me.pnljiningbackA3.ResumeLayout(False)
        CType(Me.GroupPanel02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel02.ResumeLayout(False)
        Me.GroupLayout02.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.RowPanel02.ResumeLayout(False)
        Me.pnljiningbackA2.ResumeLayout(False)
        Me.TLP_Daegi.ResumeLayout(False)
        Me.pnlJinTitle1.ResumeLayout(False)
        Me.TlpJin.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
