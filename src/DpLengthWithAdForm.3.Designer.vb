Partial Class DpLengthWithAdForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()


        Me.pnljiningbackA12.TabIndex = 2
        '
        'lbljinIngA12
        '
        Me.lbljinIngA12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA12.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA12.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA12.Name = "lbljinIngA12"
        Me.lbljinIngA12.Size = New System.Drawing.Size(102, 55)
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
        Me.pnlP01.Size = New System.Drawing.Size(534, 67)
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
        Me.TLP_P01.Size = New System.Drawing.Size(534, 67)
        Me.TLP_P01.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.pnlA01)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(136, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(287, 61)
        Me.Panel1.TabIndex = 8
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblDnameA01)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(287, 49)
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
        Me.lblDnameA01.Size = New System.Drawing.Size(287, 49)
        Me.lblDnameA01.TabIndex = 4
        Me.lblDnameA01.Tag = "0"
        Me.lblDnameA01.Text = "홍☆동"
        Me.lblDnameA01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA01
        '
        Me.pnlA01.Controls.Add(Me.lblSayuA01)
        Me.pnlA01.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA01.Location = New System.Drawing.Point(0, 49)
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
        Me.lblDnumA01.Size = New System.Drawing.Size(127, 61)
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
        Me.pnljiningbackA1.Size = New System.Drawing.Size(102, 55)
        Me.pnljiningbackA1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA1.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA1.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA1.Style.CornerDiameter = 10
        Me.pnljiningbackA1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA1.Style.GradientAngle = 90
        Me.pnljiningbackA1.TabIndex = 2
        '
        'lbljinIngA1
        '
        Me.lbljinIngA1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA1.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA1.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA1.Name = "lbljinIngA1"
        Me.lbljinIngA1.Size = New System.Drawing.Size(102, 55)
        Me.lbljinIngA1.TabIndex = 0
        Me.lbljinIngA1.Text = "진료중"
        Me.lbljinIngA1.TextAlignment = System.Drawing.StringAlignment.Center

        '
        'pnlP11
        '
        Me.pnlP11.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlP11.Appearance.Options.UseBackColor = True
        Me.pnlP11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP11.Controls.Add(Me.TLP_P11)
        Me.pnlP11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP11.Location = New System.Drawing.Point(543, 3)
        Me.pnlP11.Name = "pnlP11"
        Me.pnlP11.Size = New System.Drawing.Size(534, 67)
        Me.pnlP11.TabIndex = 9
        '
        'TLP_P11
        '
        Me.TLP_P11.ColumnCount = 3
        Me.TLP_P11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P11.Controls.Add(Me.Panel31, 0, 0)
        Me.TLP_P11.Controls.Add(Me.lblDnumA11, 0, 0)
        Me.TLP_P11.Controls.Add(Me.pnljiningbackA11, 2, 0)
        Me.TLP_P11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P11.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P11.Name = "TLP_P11"
        Me.TLP_P11.RowCount = 1
        Me.TLP_P11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P11.Size = New System.Drawing.Size(534, 67)
        Me.TLP_P11.TabIndex = 2
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.Panel32)
        Me.Panel31.Controls.Add(Me.pnlA11)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(136, 3)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(287, 61)
        Me.Panel31.TabIndex = 8
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.lblDnameA11)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel32.Location = New System.Drawing.Point(0, 0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(287, 49)
        Me.Panel32.TabIndex = 0
        '
        'lblDnameA11
        '
        Me.lblDnameA11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA11.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA11.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA11.Name = "lblDnameA11"
        Me.lblDnameA11.Size = New System.Drawing.Size(287, 49)
        Me.lblDnameA11.TabIndex = 4
        Me.lblDnameA11.Tag = "0"
        Me.lblDnameA11.Text = "홍☆동"
        Me.lblDnameA11.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA11
        '
        Me.pnlA11.Controls.Add(Me.lblSayuA11)
        Me.pnlA11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA11.Location = New System.Drawing.Point(0, 49)
        Me.pnlA11.Name = "pnlA11"
        Me.pnlA11.Size = New System.Drawing.Size(287, 12)
        Me.pnlA11.TabIndex = 1
        '
        'lblSayuA11
        '
        Me.lblSayuA11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA11.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA11.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA11.Name = "lblSayuA11"
        Me.lblSayuA11.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA11.TabIndex = 5
        Me.lblSayuA11.Tag = "0"
        Me.lblSayuA11.Text = "내원사유"
        '
        'lblDnumA11
        '
        Me.lblDnumA11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA11.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA11.FontBold = True
        Me.lblDnumA11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA11.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA11.Name = "lblDnumA11"
        Me.lblDnumA11.Size = New System.Drawing.Size(127, 61)
        Me.lblDnumA11.TabIndex = 0
        Me.lblDnumA11.Text = "11"
        Me.lblDnumA11.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA11
        '
        Me.pnljiningbackA11.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA11.Controls.Add(Me.lbljinIngA11)
        Me.pnljiningbackA11.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA11.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA11.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA11.Name = "pnljiningbackA11"
        Me.pnljiningbackA11.Size = New System.Drawing.Size(102, 55)
        Me.pnljiningbackA11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA11.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA11.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA11.Style.CornerDiameter = 10
        Me.pnljiningbackA11.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA11.Style.GradientAngle = 90
        Me.pnljiningbackA11.TabIndex = 2
        '
        'lbljinIngA11
        '
        Me.lbljinIngA11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA11.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA11.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA11.Name = "lbljinIngA11"
        Me.lbljinIngA11.Size = New System.Drawing.Size(102, 55)
        Me.lbljinIngA11.TabIndex = 0
        Me.lbljinIngA11.Text = "진료중"
        Me.lbljinIngA11.TextAlignment = System.Drawing.StringAlignment.Center

        '
        'pnlP10
        '
        Me.pnlP10.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlP10.Appearance.Options.UseBackColor = True
        Me.pnlP10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP10.Controls.Add(Me.TLP_P10)
        Me.pnlP10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP10.Location = New System.Drawing.Point(3, 660)
        Me.pnlP10.Name = "pnlP10"
        Me.pnlP10.Size = New System.Drawing.Size(534, 71)
        Me.pnlP10.TabIndex = 8
        '
        'TLP_P10
        '
        Me.TLP_P10.ColumnCount = 3
        Me.TLP_P10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P10.Controls.Add(Me.Panel28, 0, 0)
        Me.TLP_P10.Controls.Add(Me.lblDnumA10, 0, 0)
        Me.TLP_P10.Controls.Add(Me.pnljiningbackA10, 2, 0)
        Me.TLP_P10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P10.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P10.Name = "TLP_P10"
        Me.TLP_P10.RowCount = 1
        Me.TLP_P10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P10.Size = New System.Drawing.Size(534, 71)
        Me.TLP_P10.TabIndex = 2
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Panel29)
        Me.Panel28.Controls.Add(Me.pnlA10)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(136, 3)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(287, 65)
        Me.Panel28.TabIndex = 8
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.lblDnameA10)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel29.Location = New System.Drawing.Point(0, 0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(287, 53)
        Me.Panel29.TabIndex = 0
        '
        'lblDnameA10
        '
        Me.lblDnameA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA10.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA10.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA10.Name = "lblDnameA10"
        Me.lblDnameA10.Size = New System.Drawing.Size(287, 53)
        Me.lblDnameA10.TabIndex = 4
        Me.lblDnameA10.Tag = "0"
        Me.lblDnameA10.Text = "홍☆동"
        Me.lblDnameA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA10
        '
        Me.pnlA10.Controls.Add(Me.lblSayuA10)
        Me.pnlA10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA10.Location = New System.Drawing.Point(0, 53)
        Me.pnlA10.Name = "pnlA10"
        Me.pnlA10.Size = New System.Drawing.Size(287, 12)
        Me.pnlA10.TabIndex = 1
        '
        'lblSayuA10
        '
        Me.lblSayuA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA10.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA10.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA10.Name = "lblSayuA10"
        Me.lblSayuA10.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA10.TabIndex = 5
        Me.lblSayuA10.Tag = "0"
        Me.lblSayuA10.Text = "내원사유"
        '
        'lblDnumA10
        '
        Me.lblDnumA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA10.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA10.FontBold = True
        Me.lblDnumA10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA10.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA10.Name = "lblDnumA10"
        Me.lblDnumA10.Size = New System.Drawing.Size(127, 65)
        Me.lblDnumA10.TabIndex = 0
        Me.lblDnumA10.Text = "10"
        Me.lblDnumA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA10
        '
        Me.pnljiningbackA10.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA10.Controls.Add(Me.lbljinIngA10)
        Me.pnljiningbackA10.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA10.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA10.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA10.Name = "pnljiningbackA10"
        Me.pnljiningbackA10.Size = New System.Drawing.Size(102, 59)
        Me.pnljiningbackA10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA10.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA10.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA10.Style.CornerDiameter = 10
        Me.pnljiningbackA10.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA10.Style.GradientAngle = 90
        Me.pnljiningbackA10.TabIndex = 2
        '
        'lbljinIngA10
        '
        Me.lbljinIngA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA10.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA10.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA10.Name = "lbljinIngA10"
        Me.lbljinIngA10.Size = New System.Drawing.Size(102, 59)
        Me.lbljinIngA10.TabIndex = 0
        Me.lbljinIngA10.Text = "진료중"
        Me.lbljinIngA10.TextAlignment = System.Drawing.StringAlignment.Center

        '
        'pnlP09
        '
        Me.pnlP09.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP09.Controls.Add(Me.TLP_P09)
        Me.pnlP09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP09.Location = New System.Drawing.Point(3, 587)
        Me.pnlP09.Name = "pnlP09"
        Me.pnlP09.Size = New System.Drawing.Size(534, 67)
        Me.pnlP09.TabIndex = 8
        '
        'TLP_P09
        '
        Me.TLP_P09.BackColor = System.Drawing.SystemColors.Control
        Me.TLP_P09.ColumnCount = 3
        Me.TLP_P09.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P09.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P09.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P09.Controls.Add(Me.Panel25, 0, 0)
        Me.TLP_P09.Controls.Add(Me.lblDnumA09, 0, 0)
        Me.TLP_P09.Controls.Add(Me.pnljiningbackA9, 2, 0)
        Me.TLP_P09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P09.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P09.Name = "TLP_P09"
        Me.TLP_P09.RowCount = 1
        Me.TLP_P09.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P09.Size = New System.Drawing.Size(534, 67)
        Me.TLP_P09.TabIndex = 2
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Controls.Add(Me.pnlA09)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel25.Location = New System.Drawing.Point(136, 3)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(287, 61)
        Me.Panel25.TabIndex = 8
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.lblDnameA09)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(0, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(287, 49)
        Me.Panel26.TabIndex = 0
        '
        'lblDnameA09
        '
        Me.lblDnameA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA09.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA09.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA09.Name = "lblDnameA09"
        Me.lblDnameA09.Size = New System.Drawing.Size(287, 49)
        Me.lblDnameA09.TabIndex = 4
        Me.lblDnameA09.Tag = "0"
        Me.lblDnameA09.Text = "홍☆동"
        Me.lblDnameA09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA09
        '
        Me.pnlA09.Controls.Add(Me.lblSayuA09)
        Me.pnlA09.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA09.Location = New System.Drawing.Point(0, 49)
        Me.pnlA09.Name = "pnlA09"
        Me.pnlA09.Size = New System.Drawing.Size(287, 12)
        Me.pnlA09.TabIndex = 1
        '
        'lblSayuA09
        '
        Me.lblSayuA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA09.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA09.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA09.Name = "lblSayuA09"
        Me.lblSayuA09.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA09.TabIndex = 5
        Me.lblSayuA09.Tag = "0"
        Me.lblSayuA09.Text = "내원사유"
        '
        'lblDnumA09
        '
        Me.lblDnumA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA09.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA09.FontBold = True
        Me.lblDnumA09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA09.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA09.Name = "lblDnumA09"
        Me.lblDnumA09.Size = New System.Drawing.Size(127, 61)
        Me.lblDnumA09.TabIndex = 0
        Me.lblDnumA09.Text = "9"
        Me.lblDnumA09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA9
        '
        Me.pnljiningbackA9.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA9.Controls.Add(Me.lbljinIngA9)
        Me.pnljiningbackA9.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA9.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA9.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA9.Name = "pnljiningbackA9"
        Me.pnljiningbackA9.Size = New System.Drawing.Size(102, 55)
        Me.pnljiningbackA9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA9.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA9.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA9.Style.CornerDiameter = 10
        Me.pnljiningbackA9.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA9.Style.GradientAngle = 90
        Me.pnljiningbackA9.TabIndex = 2
        '
        'lbljinIngA9
        '
        Me.lbljinIngA9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA9.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA9.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA9.Name = "lbljinIngA9"
        Me.lbljinIngA9.Size = New System.Drawing.Size(102, 55)
        Me.lbljinIngA9.TabIndex = 0
        Me.lbljinIngA9.Text = "진료중"
        Me.lbljinIngA9.TextAlignment = System.Drawing.StringAlignment.Center

        '
        'pnlP08
        '
        Me.pnlP08.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlP08.Appearance.Options.UseBackColor = True
        Me.pnlP08.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP08.Controls.Add(Me.TLP_P08)
        Me.pnlP08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP08.Location = New System.Drawing.Point(3, 514)
        Me.pnlP08.Name = "pnlP08"
        Me.pnlP08.Size = New System.Drawing.Size(534, 67)
        Me.pnlP08.TabIndex = 8
        '
        'TLP_P08
        '
        Me.TLP_P08.ColumnCount = 3
        Me.TLP_P08.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P08.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P08.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P08.Controls.Add(Me.Panel22, 0, 0)
        Me.TLP_P08.Controls.Add(Me.lblDnumA08, 0, 0)
        Me.TLP_P08.Controls.Add(Me.pnljiningbackA8, 2, 0)
        Me.TLP_P08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P08.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P08.Name = "TLP_P08"
        Me.TLP_P08.RowCount = 1
        Me.TLP_P08.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P08.Size = New System.Drawing.Size(534, 67)
        Me.TLP_P08.TabIndex = 2
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Panel23)
        Me.Panel22.Controls.Add(Me.pnlA08)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(136, 3)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(287, 61)
        Me.Panel22.TabIndex = 8
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.lblDnameA08)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(287, 49)
        Me.Panel23.TabIndex = 0
        '
        'lblDnameA08
        '
        Me.lblDnameA08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA08.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA08.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA08.Name = "lblDnameA08"
        Me.lblDnameA08.Size = New System.Drawing.Size(287, 49)
        Me.lblDnameA08.TabIndex = 4
        Me.lblDnameA08.Tag = "0"
        Me.lblDnameA08.Text = "홍☆동"
        Me.lblDnameA08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA08
        '
        Me.pnlA08.Controls.Add(Me.lblSayuA08)
        Me.pnlA08.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA08.Location = New System.Drawing.Point(0, 49)
        Me.pnlA08.Name = "pnlA08"
        Me.pnlA08.Size = New System.Drawing.Size(287, 12)
        Me.pnlA08.TabIndex = 1
        '
        'lblSayuA08
        '
        Me.lblSayuA08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA08.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA08.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA08.Name = "lblSayuA08"
        Me.lblSayuA08.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA08.TabIndex = 5
        Me.lblSayuA08.Tag = "0"
        Me.lblSayuA08.Text = "내원사유"
        '
        'lblDnumA08
        '
        Me.lblDnumA08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA08.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA08.FontBold = True
        Me.lblDnumA08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA08.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA08.Name = "lblDnumA08"
        Me.lblDnumA08.Size = New System.Drawing.Size(127, 61)
        Me.lblDnumA08.TabIndex = 0
        Me.lblDnumA08.Text = "8"
        Me.lblDnumA08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA8
        '
        Me.pnljiningbackA8.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA8.Controls.Add(Me.lbljinIngA8)
        Me.pnljiningbackA8.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA8.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA8.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA8.Name = "pnljiningbackA8"
        Me.pnljiningbackA8.Size = New System.Drawing.Size(102, 55)
        Me.pnljiningbackA8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA8.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA8.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA8.Style.CornerDiameter = 10
        Me.pnljiningbackA8.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA8.Style.GradientAngle = 90
        Me.pnljiningbackA8.TabIndex = 2
        '
        'lbljinIngA8
        '
        Me.lbljinIngA8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA8.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA8.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA8.Name = "lbljinIngA8"
        Me.lbljinIngA8.Size = New System.Drawing.Size(102, 55)
        Me.lbljinIngA8.TabIndex = 0
        Me.lbljinIngA8.Text = "진료중"
        Me.lbljinIngA8.TextAlignment = System.Drawing.StringAlignment.Center

        '
        'pnlP07
        '
        Me.pnlP07.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP07.Controls.Add(Me.TLP_P07)
        Me.pnlP07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP07.Location = New System.Drawing.Point(3, 441)
        Me.pnlP07.Name = "pnlP07"
        Me.pnlP07.Size = New System.Drawing.Size(534, 67)
        Me.pnlP07.TabIndex = 8
        '
        'TLP_P07
        '
        Me.TLP_P07.BackColor = System.Drawing.SystemColors.Control
        Me.TLP_P07.ColumnCount = 3
        Me.TLP_P07.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P07.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P07.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P07.Controls.Add(Me.Panel19, 0, 0)
        Me.TLP_P07.Controls.Add(Me.SectionNumberLabel07, 0, 0)
        Me.TLP_P07.Controls.Add(Me.pnljiningbackA7, 2, 0)
        Me.TLP_P07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P07.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P07.Name = "TLP_P07"
        Me.TLP_P07.RowCount = 1
        Me.TLP_P07.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P07.Size = New System.Drawing.Size(534, 67)
        Me.TLP_P07.TabIndex = 2
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Controls.Add(Me.SectionPanel07)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(136, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(287, 61)
        Me.Panel19.TabIndex = 8
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.lblDnameA07)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(287, 49)
        Me.Panel20.TabIndex = 0
        '
        'lblDnameA07
        '
        Me.lblDnameA07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA07.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA07.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA07.Name = "lblDnameA07"
        Me.lblDnameA07.Size = New System.Drawing.Size(287, 49)
        Me.lblDnameA07.TabIndex = 4
        Me.lblDnameA07.Tag = "0"
        Me.lblDnameA07.Text = "홍☆동"
        Me.lblDnameA07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel07
        '
        Me.SectionPanel07.Controls.Add(Me.SectionTextLabel07)
        Me.SectionPanel07.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel07.Location = New System.Drawing.Point(0, 49)
        Me.SectionPanel07.Name = "pnlA07"
        Me.SectionPanel07.Size = New System.Drawing.Size(287, 12)
        Me.SectionPanel07.TabIndex = 1
        '
        'SectionTextLabel07
        '
        Me.SectionTextLabel07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionTextLabel07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTextLabel07.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionTextLabel07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionTextLabel07.Location = New System.Drawing.Point(0, 0)
        Me.SectionTextLabel07.Name = "lblSayuA07"
        Me.SectionTextLabel07.Size = New System.Drawing.Size(287, 12)
        Me.SectionTextLabel07.TabIndex = 5
        Me.SectionTextLabel07.Tag = "0"
        Me.SectionTextLabel07.Text = "내원사유"
        '
        'SectionNumberLabel07
        '
        Me.SectionNumberLabel07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel07.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel07.FontBold = True
        Me.SectionNumberLabel07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNumberLabel07.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel07.Name = "lblDnumA07"
        Me.SectionNumberLabel07.Size = New System.Drawing.Size(127, 61)
        Me.SectionNumberLabel07.TabIndex = 0
        Me.SectionNumberLabel07.Text = "7"
        Me.SectionNumberLabel07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA7
        '
        Me.pnljiningbackA7.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA7.Controls.Add(Me.lbljinIngA7)
        Me.pnljiningbackA7.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA7.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA7.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA7.Name = "pnljiningbackA7"
        Me.pnljiningbackA7.Size = New System.Drawing.Size(102, 55)
        Me.pnljiningbackA7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA7.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA7.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA7.Style.CornerDiameter = 10
        Me.pnljiningbackA7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA7.Style.GradientAngle = 90
        Me.pnljiningbackA7.TabIndex = 2
        '
        'lbljinIngA7
        '
        Me.lbljinIngA7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA7.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA7.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA7.Name = "lbljinIngA7"
        Me.lbljinIngA7.Size = New System.Drawing.Size(102, 55)
        Me.lbljinIngA7.TabIndex = 0
        Me.lbljinIngA7.Text = "진료중"
        Me.lbljinIngA7.TextAlignment = System.Drawing.StringAlignment.Center

        '
        'PagePanel06
        '
        Me.PagePanel06.Appearance.BackColor = System.Drawing.Color.White
        Me.PagePanel06.Appearance.Options.UseBackColor = True
        Me.PagePanel06.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PagePanel06.Controls.Add(Me.PageLayoutPanel06)
        Me.PagePanel06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PagePanel06.Location = New System.Drawing.Point(3, 368)
        Me.PagePanel06.Name = "pnlP06"
        Me.PagePanel06.Size = New System.Drawing.Size(534, 67)
        Me.PagePanel06.TabIndex = 8
        '
        'PageLayoutPanel06
        '
        Me.PageLayoutPanel06.ColumnCount = 3
        Me.PageLayoutPanel06.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PageLayoutPanel06.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PageLayoutPanel06.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PageLayoutPanel06.Controls.Add(Me.Panel16, 0, 0)
        Me.PageLayoutPanel06.Controls.Add(Me.SectionNumberLabel06, 0, 0)
        Me.PageLayoutPanel06.Controls.Add(Me.pnljiningbackA6, 2, 0)
        Me.PageLayoutPanel06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageLayoutPanel06.Location = New System.Drawing.Point(0, 0)
        Me.PageLayoutPanel06.Name = "TLP_P06"
        Me.PageLayoutPanel06.RowCount = 1
        Me.PageLayoutPanel06.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PageLayoutPanel06.Size = New System.Drawing.Size(534, 67)
        Me.PageLayoutPanel06.TabIndex = 2
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Controls.Add(Me.SectionPanel06)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(136, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(287, 61)
        Me.Panel16.TabIndex = 8
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.lblDnameA06)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(287, 49)
        Me.Panel17.TabIndex = 0
        '
        'lblDnameA06
        '
        Me.lblDnameA06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA06.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA06.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA06.Name = "lblDnameA06"
        Me.lblDnameA06.Size = New System.Drawing.Size(287, 49)
        Me.lblDnameA06.TabIndex = 4
        Me.lblDnameA06.Tag = "0"
        Me.lblDnameA06.Text = "홍☆동"
        Me.lblDnameA06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel06
        '
        Me.SectionPanel06.Controls.Add(Me.SectionTextLabel06)
        Me.SectionPanel06.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel06.Location = New System.Drawing.Point(0, 49)
        Me.SectionPanel06.Name = "pnlA06"
        Me.SectionPanel06.Size = New System.Drawing.Size(287, 12)
        Me.SectionPanel06.TabIndex = 1
        '
        'SectionTextLabel06
        '
        Me.SectionTextLabel06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionTextLabel06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTextLabel06.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionTextLabel06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionTextLabel06.Location = New System.Drawing.Point(0, 0)
        Me.SectionTextLabel06.Name = "lblSayuA06"
        Me.SectionTextLabel06.Size = New System.Drawing.Size(287, 12)
        Me.SectionTextLabel06.TabIndex = 5
        Me.SectionTextLabel06.Tag = "0"
        Me.SectionTextLabel06.Text = "내원사유"
        '
        'SectionNumberLabel06
        '
        Me.SectionNumberLabel06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel06.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel06.FontBold = True
        Me.SectionNumberLabel06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNumberLabel06.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel06.Name = "lblDnumA06"
        Me.SectionNumberLabel06.Size = New System.Drawing.Size(127, 61)
        Me.SectionNumberLabel06.TabIndex = 0
        Me.SectionNumberLabel06.Text = "6"
        Me.SectionNumberLabel06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA6
        '
        Me.pnljiningbackA6.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA6.Controls.Add(Me.lbljinIngA6)
        Me.pnljiningbackA6.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA6.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA6.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA6.Name = "pnljiningbackA6"
        Me.pnljiningbackA6.Size = New System.Drawing.Size(102, 55)
        Me.pnljiningbackA6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA6.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA6.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA6.Style.CornerDiameter = 10
        Me.pnljiningbackA6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA6.Style.GradientAngle = 90
        Me.pnljiningbackA6.TabIndex = 2
        '
        'lbljinIngA6
        '
        Me.lbljinIngA6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA6.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA6.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA6.Name = "lbljinIngA6"
        Me.lbljinIngA6.Size = New System.Drawing.Size(102, 55)
        Me.lbljinIngA6.TabIndex = 0
        Me.lbljinIngA6.Text = "진료중"
        Me.lbljinIngA6.TextAlignment = System.Drawing.StringAlignment.Center

        '
        'PagePanel05
        '
        Me.PagePanel05.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PagePanel05.Controls.Add(Me.PageLayoutPanel05)
        Me.PagePanel05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PagePanel05.Location = New System.Drawing.Point(3, 295)
        Me.PagePanel05.Name = "pnlP05"
    End Sub

End Class
