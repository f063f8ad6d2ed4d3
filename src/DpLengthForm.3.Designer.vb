Partial Class DpLengthForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.pnljiningbackA12.Size = New System.Drawing.Size(102, 54)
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
        Me.lbljinIngA12.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA12.TabIndex = 0
        Me.lbljinIngA12.Text = "진료중"
        Me.lbljinIngA12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContainerPanel01
        '
        Me.ContainerPanel01.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContainerPanel01.Controls.Add(Me.RowLayout01)
        Me.ContainerPanel01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContainerPanel01.Location = New System.Drawing.Point(3, 3)
        Me.ContainerPanel01.Name = "pnlP01"
        Me.ContainerPanel01.Size = New System.Drawing.Size(534, 66)
        Me.ContainerPanel01.TabIndex = 10
        '
        'RowLayout01
        '
        Me.RowLayout01.BackColor = System.Drawing.SystemColors.Control
        Me.RowLayout01.ColumnCount = 3
        Me.RowLayout01.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout01.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout01.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout01.Controls.Add(Me.Panel1, 0, 0)
        Me.RowLayout01.Controls.Add(Me.NumberLabel01, 0, 0)
        Me.RowLayout01.Controls.Add(Me.pnljiningbackA1, 2, 0)
        Me.RowLayout01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout01.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout01.Name = "TLP_P01"
        Me.RowLayout01.RowCount = 1
        Me.RowLayout01.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout01.Size = New System.Drawing.Size(534, 66)
        Me.RowLayout01.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.ValuePanel01)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(136, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(287, 60)
        Me.Panel1.TabIndex = 8
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblDnameA01)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(287, 48)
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
        Me.lblDnameA01.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA01.TabIndex = 4
        Me.lblDnameA01.Tag = "0"
        Me.lblDnameA01.Text = "홍☆동"
        Me.lblDnameA01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ValuePanel01
        '
        Me.ValuePanel01.Controls.Add(Me.TitleLabel01)
        Me.ValuePanel01.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ValuePanel01.Location = New System.Drawing.Point(0, 48)
        Me.ValuePanel01.Name = "pnlA01"
        Me.ValuePanel01.Size = New System.Drawing.Size(287, 12)
        Me.ValuePanel01.TabIndex = 1
        '
        'TitleLabel01
        '
        Me.TitleLabel01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TitleLabel01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleLabel01.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.TitleLabel01.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel01.Name = "lblSayuA01"
        Me.TitleLabel01.Size = New System.Drawing.Size(287, 12)
        Me.TitleLabel01.TabIndex = 5
        Me.TitleLabel01.Tag = "0"
        Me.TitleLabel01.Text = "내원사유"
        '
        'NumberLabel01
        '
        Me.NumberLabel01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel01.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel01.FontBold = True
        Me.NumberLabel01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel01.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel01.Name = "lblDnumA01"
        Me.NumberLabel01.Size = New System.Drawing.Size(127, 60)
        Me.NumberLabel01.TabIndex = 0
        Me.NumberLabel01.Text = "1"
        Me.NumberLabel01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA1
        '
        Me.pnljiningbackA1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.pnljiningbackA1.Controls.Add(Me.lbljinIngA1)
        Me.pnljiningbackA1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA1.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA1.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA1.Name = "pnljiningbackA1"
        Me.pnljiningbackA1.Size = New System.Drawing.Size(102, 54)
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
        Me.lbljinIngA1.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA1.TabIndex = 0
        Me.lbljinIngA1.Text = "진료중"
        Me.lbljinIngA1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContainerPanel11
        '
        Me.ContainerPanel11.Appearance.BackColor = System.Drawing.Color.White
        Me.ContainerPanel11.Appearance.Options.UseBackColor = True
        Me.ContainerPanel11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContainerPanel11.Controls.Add(Me.RowLayout11)
        Me.ContainerPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContainerPanel11.Location = New System.Drawing.Point(543, 3)
        Me.ContainerPanel11.Name = "pnlP11"
        Me.ContainerPanel11.Size = New System.Drawing.Size(534, 66)
        Me.ContainerPanel11.TabIndex = 9
        '
        'RowLayout11
        '
        Me.RowLayout11.ColumnCount = 3
        Me.RowLayout11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout11.Controls.Add(Me.Panel31, 0, 0)
        Me.RowLayout11.Controls.Add(Me.NumberLabel11, 0, 0)
        Me.RowLayout11.Controls.Add(Me.pnljiningbackA11, 2, 0)
        Me.RowLayout11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout11.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout11.Name = "TLP_P11"
        Me.RowLayout11.RowCount = 1
        Me.RowLayout11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout11.Size = New System.Drawing.Size(534, 66)
        Me.RowLayout11.TabIndex = 2
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.Panel32)
        Me.Panel31.Controls.Add(Me.ValuePanel11)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(136, 3)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(287, 60)
        Me.Panel31.TabIndex = 8
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.lblDnameA11)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel32.Location = New System.Drawing.Point(0, 0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(287, 48)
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
        Me.lblDnameA11.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA11.TabIndex = 4
        Me.lblDnameA11.Tag = "0"
        Me.lblDnameA11.Text = "홍☆동"
        Me.lblDnameA11.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ValuePanel11
        '
        Me.ValuePanel11.Controls.Add(Me.TitleLabel11)
        Me.ValuePanel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ValuePanel11.Location = New System.Drawing.Point(0, 48)
        Me.ValuePanel11.Name = "pnlA11"
        Me.ValuePanel11.Size = New System.Drawing.Size(287, 12)
        Me.ValuePanel11.TabIndex = 1
        '
        'TitleLabel11
        '
        Me.TitleLabel11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TitleLabel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleLabel11.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.TitleLabel11.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel11.Name = "lblSayuA11"
        Me.TitleLabel11.Size = New System.Drawing.Size(287, 12)
        Me.TitleLabel11.TabIndex = 5
        Me.TitleLabel11.Tag = "0"
        Me.TitleLabel11.Text = "내원사유"
        '
        'NumberLabel11
        '
        Me.NumberLabel11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel11.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel11.FontBold = True
        Me.NumberLabel11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel11.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel11.Name = "lblDnumA11"
        Me.NumberLabel11.Size = New System.Drawing.Size(127, 60)
        Me.NumberLabel11.TabIndex = 0
        Me.NumberLabel11.Text = "11"
        Me.NumberLabel11.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA11
        '
        Me.pnljiningbackA11.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.pnljiningbackA11.Controls.Add(Me.lbljinIngA11)
        Me.pnljiningbackA11.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA11.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA11.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA11.Name = "pnljiningbackA11"
        Me.pnljiningbackA11.Size = New System.Drawing.Size(102, 54)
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
        Me.lbljinIngA11.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA11.TabIndex = 0
        Me.lbljinIngA11.Text = "진료중"
        Me.lbljinIngA11.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContainerPanel10
        '
        Me.ContainerPanel10.Appearance.BackColor = System.Drawing.Color.White
        Me.ContainerPanel10.Appearance.Options.UseBackColor = True
        Me.ContainerPanel10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContainerPanel10.Controls.Add(Me.RowLayout10)
        Me.ContainerPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContainerPanel10.Location = New System.Drawing.Point(3, 651)
        Me.ContainerPanel10.Name = "pnlP10"
        Me.ContainerPanel10.Size = New System.Drawing.Size(534, 75)
        Me.ContainerPanel10.TabIndex = 8
        '
        'RowLayout10
        '
        Me.RowLayout10.ColumnCount = 3
        Me.RowLayout10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout10.Controls.Add(Me.Panel28, 0, 0)
        Me.RowLayout10.Controls.Add(Me.NumberLabel10, 0, 0)
        Me.RowLayout10.Controls.Add(Me.pnljiningbackA10, 2, 0)
        Me.RowLayout10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout10.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout10.Name = "TLP_P10"
        Me.RowLayout10.RowCount = 1
        Me.RowLayout10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout10.Size = New System.Drawing.Size(534, 75)
        Me.RowLayout10.TabIndex = 2
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Panel29)
        Me.Panel28.Controls.Add(Me.ValuePanel10)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(136, 3)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(287, 69)
        Me.Panel28.TabIndex = 8
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.lblDnameA10)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel29.Location = New System.Drawing.Point(0, 0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(287, 57)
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
        Me.lblDnameA10.Size = New System.Drawing.Size(287, 57)
        Me.lblDnameA10.TabIndex = 4
        Me.lblDnameA10.Tag = "0"
        Me.lblDnameA10.Text = "홍☆동"
        Me.lblDnameA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ValuePanel10
        '
        Me.ValuePanel10.Controls.Add(Me.TitleLabel10)
        Me.ValuePanel10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ValuePanel10.Location = New System.Drawing.Point(0, 57)
        Me.ValuePanel10.Name = "pnlA10"
        Me.ValuePanel10.Size = New System.Drawing.Size(287, 12)
        Me.ValuePanel10.TabIndex = 1
        '
        'TitleLabel10
        '
        Me.TitleLabel10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TitleLabel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleLabel10.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.TitleLabel10.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel10.Name = "lblSayuA10"
        Me.TitleLabel10.Size = New System.Drawing.Size(287, 12)
        Me.TitleLabel10.TabIndex = 5
        Me.TitleLabel10.Tag = "0"
        Me.TitleLabel10.Text = "내원사유"
        '
        'NumberLabel10
        '
        Me.NumberLabel10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel10.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel10.FontBold = True
        Me.NumberLabel10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel10.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel10.Name = "lblDnumA10"
        Me.NumberLabel10.Size = New System.Drawing.Size(127, 69)
        Me.NumberLabel10.TabIndex = 0
        Me.NumberLabel10.Text = "10"
        Me.NumberLabel10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA10
        '
        Me.pnljiningbackA10.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.pnljiningbackA10.Controls.Add(Me.lbljinIngA10)
        Me.pnljiningbackA10.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA10.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA10.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA10.Name = "pnljiningbackA10"
        Me.pnljiningbackA10.Size = New System.Drawing.Size(102, 63)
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
        Me.lbljinIngA10.Size = New System.Drawing.Size(102, 63)
        Me.lbljinIngA10.TabIndex = 0
        Me.lbljinIngA10.Text = "진료중"
        Me.lbljinIngA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContainerPanel09
        '
        Me.ContainerPanel09.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContainerPanel09.Controls.Add(Me.RowLayout09)
        Me.ContainerPanel09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContainerPanel09.Location = New System.Drawing.Point(3, 579)
        Me.ContainerPanel09.Name = "pnlP09"
        Me.ContainerPanel09.Size = New System.Drawing.Size(534, 66)
        Me.ContainerPanel09.TabIndex = 8
        '
        'RowLayout09
        '
        Me.RowLayout09.BackColor = System.Drawing.SystemColors.Control
        Me.RowLayout09.ColumnCount = 3
        Me.RowLayout09.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout09.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout09.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout09.Controls.Add(Me.Panel25, 0, 0)
        Me.RowLayout09.Controls.Add(Me.NumLabel09, 0, 0)
        Me.RowLayout09.Controls.Add(Me.pnljiningbackA9, 2, 0)
        Me.RowLayout09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout09.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout09.Name = "TLP_P09"
        Me.RowLayout09.RowCount = 1
        Me.RowLayout09.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout09.Size = New System.Drawing.Size(534, 66)
        Me.RowLayout09.TabIndex = 2
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Controls.Add(Me.RowPanel09)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel25.Location = New System.Drawing.Point(136, 3)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(287, 60)
        Me.Panel25.TabIndex = 8
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.lblDnameA09)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(0, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(287, 48)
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
        Me.lblDnameA09.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA09.TabIndex = 4
        Me.lblDnameA09.Tag = "0"
        Me.lblDnameA09.Text = "홍☆동"
        Me.lblDnameA09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel09
        '
        Me.RowPanel09.Controls.Add(Me.SayuLabel09)
        Me.RowPanel09.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel09.Location = New System.Drawing.Point(0, 48)
        Me.RowPanel09.Name = "pnlA09"
        Me.RowPanel09.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel09.TabIndex = 1
        '
        'SayuLabel09
        '
        Me.SayuLabel09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel09.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel09.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel09.Name = "lblSayuA09"
        Me.SayuLabel09.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel09.TabIndex = 5
        Me.SayuLabel09.Tag = "0"
        Me.SayuLabel09.Text = "내원사유"
        '
        'NumLabel09
        '
        Me.NumLabel09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumLabel09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumLabel09.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumLabel09.FontBold = True
        Me.NumLabel09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumLabel09.Location = New System.Drawing.Point(3, 3)
        Me.NumLabel09.Name = "lblDnumA09"
        Me.NumLabel09.Size = New System.Drawing.Size(127, 60)
        Me.NumLabel09.TabIndex = 0
        Me.NumLabel09.Text = "9"
        Me.NumLabel09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA9
        '
        Me.pnljiningbackA9.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.pnljiningbackA9.Controls.Add(Me.lbljinIngA9)
        Me.pnljiningbackA9.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA9.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA9.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA9.Name = "pnljiningbackA9"
        Me.pnljiningbackA9.Size = New System.Drawing.Size(102, 54)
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
        Me.lbljinIngA9.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA9.TabIndex = 0
        Me.lbljinIngA9.Text = "진료중"
        Me.lbljinIngA9.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'GroupPanel08
        '
        Me.GroupPanel08.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupPanel08.Appearance.Options.UseBackColor = True
        Me.GroupPanel08.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupPanel08.Controls.Add(Me.GroupLayout08)
        Me.GroupPanel08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel08.Location = New System.Drawing.Point(3, 507)
        Me.GroupPanel08.Name = "pnlP08"
        Me.GroupPanel08.Size = New System.Drawing.Size(534, 66)
        Me.GroupPanel08.TabIndex = 8
        '
        'GroupLayout08
        '
        Me.GroupLayout08.ColumnCount = 3
        Me.GroupLayout08.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.GroupLayout08.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.GroupLayout08.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.GroupLayout08.Controls.Add(Me.Panel22, 0, 0)
        Me.GroupLayout08.Controls.Add(Me.NumLabel08, 0, 0)
        Me.GroupLayout08.Controls.Add(Me.pnljiningbackA8, 2, 0)
        Me.GroupLayout08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupLayout08.Location = New System.Drawing.Point(0, 0)
        Me.GroupLayout08.Name = "TLP_P08"
        Me.GroupLayout08.RowCount = 1
        Me.GroupLayout08.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.GroupLayout08.Size = New System.Drawing.Size(534, 66)
        Me.GroupLayout08.TabIndex = 2
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Panel23)
        Me.Panel22.Controls.Add(Me.RowPanel08)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(136, 3)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(287, 60)
        Me.Panel22.TabIndex = 8
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.lblDnameA08)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(287, 48)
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
        Me.lblDnameA08.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA08.TabIndex = 4
        Me.lblDnameA08.Tag = "0"
        Me.lblDnameA08.Text = "홍☆동"
        Me.lblDnameA08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel08
        '
        Me.RowPanel08.Controls.Add(Me.SayuLabel08)
        Me.RowPanel08.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel08.Location = New System.Drawing.Point(0, 48)
        Me.RowPanel08.Name = "pnlA08"
        Me.RowPanel08.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel08.TabIndex = 1
        '
        'SayuLabel08
        '
        Me.SayuLabel08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel08.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel08.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel08.Name = "lblSayuA08"
        Me.SayuLabel08.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel08.TabIndex = 5
        Me.SayuLabel08.Tag = "0"
        Me.SayuLabel08.Text = "내원사유"
        '
        'NumLabel08
        '
        Me.NumLabel08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumLabel08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumLabel08.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumLabel08.FontBold = True
        Me.NumLabel08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumLabel08.Location = New System.Drawing.Point(3, 3)
        Me.NumLabel08.Name = "lblDnumA08"
        Me.NumLabel08.Size = New System.Drawing.Size(127, 60)
        Me.NumLabel08.TabIndex = 0
        Me.NumLabel08.Text = "8"
        Me.NumLabel08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA8
        '
        Me.pnljiningbackA8.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.pnljiningbackA8.Controls.Add(Me.lbljinIngA8)
        Me.pnljiningbackA8.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA8.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA8.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA8.Name = "pnljiningbackA8"
        Me.pnljiningbackA8.Size = New System.Drawing.Size(102, 54)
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
        Me.lbljinIngA8.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA8.TabIndex = 0
        Me.lbljinIngA8.Text = "진료중"
        Me.lbljinIngA8.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'GroupPanel07
        '
        Me.GroupPanel07.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupPanel07.Controls.Add(Me.GroupLayout07)
        Me.GroupPanel07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel07.Location = New System.Drawing.Point(3, 435)
        Me.GroupPanel07.Name = "pnlP07"
        Me.GroupPanel07.Size = New System.Drawing.Size(534, 66)
        Me.GroupPanel07.TabIndex = 8
        '
        'GroupLayout07
        '
        Me.GroupLayout07.BackColor = System.Drawing.SystemColors.Control
        Me.GroupLayout07.ColumnCount = 3
        Me.GroupLayout07.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.GroupLayout07.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.GroupLayout07.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.GroupLayout07.Controls.Add(Me.Panel19, 0, 0)
        Me.GroupLayout07.Controls.Add(Me.NumLabel07, 0, 0)
        Me.GroupLayout07.Controls.Add(Me.pnljiningbackA7, 2, 0)
        Me.GroupLayout07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupLayout07.Location = New System.Drawing.Point(0, 0)
        Me.GroupLayout07.Name = "TLP_P07"
        Me.GroupLayout07.RowCount = 1
        Me.GroupLayout07.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.GroupLayout07.Size = New System.Drawing.Size(534, 66)
        Me.GroupLayout07.TabIndex = 2
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Controls.Add(Me.RowPanel07)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(136, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(287, 60)
        Me.Panel19.TabIndex = 8
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.lblDnameA07)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(287, 48)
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
        Me.lblDnameA07.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA07.TabIndex = 4
        Me.lblDnameA07.Tag = "0"
        Me.lblDnameA07.Text = "홍☆동"
        Me.lblDnameA07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel07
        '
        Me.RowPanel07.Controls.Add(Me.SayuLabel07)
        Me.RowPanel07.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel07.Location = New System.Drawing.Point(0, 48)
        Me.RowPanel07.Name = "pnlA07"
        Me.RowPanel07.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel07.TabIndex = 1
        '
        'SayuLabel07
        '
        Me.SayuLabel07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel07.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel07.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel07.Name = "lblSayuA07"
        Me.SayuLabel07.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel07.TabIndex = 5
        Me.SayuLabel07.Tag = "0"
        Me.SayuLabel07.Text = "내원사유"
        '
        'NumLabel07
        '
        Me.NumLabel07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumLabel07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumLabel07.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumLabel07.FontBold = True
        Me.NumLabel07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumLabel07.Location = New System.Drawing.Point(3, 3)
        Me.NumLabel07.Name = "lblDnumA07"
        Me.NumLabel07.Size = New System.Drawing.Size(127, 60)
        Me.NumLabel07.TabIndex = 0
        Me.NumLabel07.Text = "7"
        Me.NumLabel07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA7
        '
        Me.pnljiningbackA7.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.pnljiningbackA7.Controls.Add(Me.lbljinIngA7)
        Me.pnljiningbackA7.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA7.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA7.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA7.Name = "pnljiningbackA7"
        Me.pnljiningbackA7.Size = New System.Drawing.Size(102, 54)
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
        Me.lbljinIngA7.Size = New System.Drawing.Size(102, 54)
        Me.lbljinIngA7.TabIndex = 0
        Me.lbljinIngA7.Text = "진료중"
        Me.lbljinIngA7.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'GroupPanel06
        '
        Me.GroupPanel06.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupPanel06.Appearance.Options.UseBackColor = True
        Me.GroupPanel06.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupPanel06.Controls.Add(Me.GroupLayout06)
        Me.GroupPanel06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel06.Location = New System.Drawing.Point(3, 363)
        Me.GroupPanel06.Name = "pnlP06"
        Me.GroupPanel06.Size = New System.Drawing.Size(534, 66)
        Me.GroupPanel06.TabIndex = 8
        '
        'GroupLayout06
        '
        Me.GroupLayout06.ColumnCount = 3
        Me.GroupLayout06.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.GroupLayout06.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.GroupLayout06.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.GroupLayout06.Controls.Add(Me.Panel16, 0, 0)
        Me.GroupLayout06.Controls.Add(Me.NumLabel06, 0, 0)
        Me.GroupLayout06.Controls.Add(Me.pnljiningbackA6, 2, 0)
        Me.GroupLayout06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupLayout06.Location = New System.Drawing.Point(0, 0)
        Me.GroupLayout06.Name = "TLP_P06"
        Me.GroupLayout06.RowCount = 1
        Me.GroupLayout06.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.GroupLayout06.Size = New System.Drawing.Size(534, 66)
        Me.GroupLayout06.TabIndex = 2
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Controls.Add(Me.RowPanel06)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(136, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(287, 60)
        Me.Panel16.TabIndex = 8
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.lblDnameA06)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(287, 48)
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
        Me.lblDnameA06.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA06.TabIndex = 4
        Me.lblDnameA06.Tag = "0"
        Me.lblDnameA06.Text = "홍☆동"
        Me.lblDnameA06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel06
        '
        Me.RowPanel06.Controls.Add(Me.SayuLabel06)
        Me.RowPanel06.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel06.Location = New System.Drawing.Point(0, 48)
        Me.RowPanel06.Name = "pnlA06"
        Me.RowPanel06.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel06.TabIndex = 1
        '
        'SayuLabel06
        '
        Me.SayuLabel06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel06.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel06.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel06.Name = "lblSayuA06"
        Me.SayuLabel06.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel06.TabIndex = 5
        Me.SayuLabel06.Tag = "0"
        Me.SayuLabel06.Text = "내원사유"
        '
        'NumLabel06
        '
        Me.NumLabel06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumLabel06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumLabel06.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumLabel06.FontBold = True
        Me.NumLabel06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumLabel06.Location = New System.Drawing.Point(3, 3)
        Me.NumLabel06.Name = "lblDnumA06"
        Me.NumLabel06.Size = New System.Drawing.Size(127, 60)
        Me.NumLabel06.TabIndex = 0
        Me.NumLabel06.Text = "6"
        Me.NumLabel06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA6
        '
        Me.pnljiningbackA6.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.pnljiningbackA6.Controls.Add(Me.lbljinIngA6)
        Me.pnljiningbackA6.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA6.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA6.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA6.Name = "pnljiningbackA6"
        Me.pnljiningbackA6.Size = New System.Drawing.Size(102, 54)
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
    End Sub
End Class
