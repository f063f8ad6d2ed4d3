Partial Class frmDpLengthWithOutAD04
    Inherits System.Windows.Forms.Form

    'NOTE: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '  Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '  코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.lbljinIngB11.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx38
        '
        Me.PanelEx38.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx38.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx38.Controls.Add(Me.TLP_P32)
        Me.PanelEx38.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx38.Location = New System.Drawing.Point(3, 946)
        Me.PanelEx38.Name = "PanelEx38"
        Me.PanelEx38.Size = New System.Drawing.Size(527, 72)
        Me.PanelEx38.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx38.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx38.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx38.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx38.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx38.Style.GradientAngle = 90
        Me.PanelEx38.TabIndex = 73
        '
        'TLP_P32
        '
        Me.TLP_P32.BackColor = System.Drawing.Color.White
        Me.TLP_P32.ColumnCount = 3
        Me.TLP_P32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P32.Controls.Add(Me.Panel34, 0, 0)
        Me.TLP_P32.Controls.Add(Me.lblDnumB12, 0, 0)
        Me.TLP_P32.Controls.Add(Me.pnljiningbackB12, 2, 0)
        Me.TLP_P32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P32.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P32.Name = "TLP_P32"
        Me.TLP_P32.RowCount = 1
        Me.TLP_P32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P32.Size = New System.Drawing.Size(527, 72)
        Me.TLP_P32.TabIndex = 0
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.Panel35)
        Me.Panel34.Controls.Add(Me.pnlB12)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel34.Location = New System.Drawing.Point(134, 3)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(283, 66)
        Me.Panel34.TabIndex = 13
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.lblDnameB12)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel35.Location = New System.Drawing.Point(0, 0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(283, 54)
        Me.Panel35.TabIndex = 0
        '
        'lblDnameB12
        '
        Me.lblDnameB12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB12.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB12.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB12.Name = "lblDnameB12"
        Me.lblDnameB12.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameB12.TabIndex = 4
        Me.lblDnameB12.Tag = "0"
        Me.lblDnameB12.Text = "김☆수"
        Me.lblDnameB12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlB12
        '
        Me.pnlB12.Controls.Add(Me.lblSayuB12)
        Me.pnlB12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlB12.Location = New System.Drawing.Point(0, 54)
        Me.pnlB12.Name = "pnlB12"
        Me.pnlB12.Size = New System.Drawing.Size(283, 12)
        Me.pnlB12.TabIndex = 1
        '
        'lblSayuB12
        '
        Me.lblSayuB12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuB12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuB12.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuB12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuB12.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuB12.Name = "lblSayuB12"
        Me.lblSayuB12.Size = New System.Drawing.Size(283, 12)
        Me.lblSayuB12.TabIndex = 5
        Me.lblSayuB12.Tag = "0"
        Me.lblSayuB12.Text = "내원사유"
        '
        'lblDnumB12
        '
        Me.lblDnumB12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumB12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumB12.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumB12.FontBold = True
        Me.lblDnumB12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumB12.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumB12.Name = "lblDnumB12"
        Me.lblDnumB12.Size = New System.Drawing.Size(125, 66)
        Me.lblDnumB12.TabIndex = 0
        Me.lblDnumB12.Text = "12"
        Me.lblDnumB12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB12
        '
        Me.pnljiningbackB12.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB12.Controls.Add(Me.lbljinIngB12)
        Me.pnljiningbackB12.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB12.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackB12.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackB12.Name = "pnljiningbackB12"
        Me.pnljiningbackB12.Size = New System.Drawing.Size(101, 60)
        Me.pnljiningbackB12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB12.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB12.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackB12.Style.CornerDiameter = 10
        Me.pnljiningbackB12.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackB12.Style.GradientAngle = 90
        Me.pnljiningbackB12.TabIndex = 2
        '
        'lbljinIngB12
        '
        Me.lbljinIngB12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB12.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB12.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB12.Name = "lbljinIngB12"
        Me.lbljinIngB12.Size = New System.Drawing.Size(101, 60)
        Me.lbljinIngB12.TabIndex = 0
        Me.lbljinIngB12.Text = "진료중"
        Me.lbljinIngB12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx40
        '
        Me.PanelEx40.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx40.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx40.Controls.Add(Me.TLP_P33)
        Me.PanelEx40.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx40.Location = New System.Drawing.Point(3, 1024)
        Me.PanelEx40.Name = "PanelEx40"
        Me.PanelEx40.Size = New System.Drawing.Size(527, 72)
        Me.PanelEx40.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx40.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx40.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx40.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx40.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx40.Style.GradientAngle = 90
        Me.PanelEx40.TabIndex = 77
        '
        'TLP_P33
        '
        Me.TLP_P33.BackColor = System.Drawing.SystemColors.Control
        Me.TLP_P33.ColumnCount = 3
        Me.TLP_P33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P33.Controls.Add(Me.Panel37, 0, 0)
        Me.TLP_P33.Controls.Add(Me.Block13NumLabel, 0, 0)
        Me.TLP_P33.Controls.Add(Me.pnljiningbackB13, 2, 0)
        Me.TLP_P33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P33.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P33.Name = "TLP_P33"
        Me.TLP_P33.RowCount = 1
        Me.TLP_P33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P33.Size = New System.Drawing.Size(527, 72)
        Me.TLP_P33.TabIndex = 0
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Panel38)
        Me.Panel37.Controls.Add(Me.Block13Panel)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel37.Location = New System.Drawing.Point(134, 3)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(283, 66)
        Me.Panel37.TabIndex = 13
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.lblDnameB13)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel38.Location = New System.Drawing.Point(0, 0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(283, 54)
        Me.Panel38.TabIndex = 0
        '
        'lblDnameB13
        '
        Me.lblDnameB13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB13.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB13.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB13.Name = "lblDnameB13"
        Me.lblDnameB13.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameB13.TabIndex = 4
        Me.lblDnameB13.Tag = "0"
        Me.lblDnameB13.Text = "김☆수"
        Me.lblDnameB13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Block13Panel
        '
        Me.Block13Panel.Controls.Add(Me.Block13SayuLabel)
        Me.Block13Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Block13Panel.Location = New System.Drawing.Point(0, 54)
        Me.Block13Panel.Name = "pnlB13"
        Me.Block13Panel.Size = New System.Drawing.Size(283, 12)
        Me.Block13Panel.TabIndex = 1
        '
        'Block13SayuLabel
        '
        Me.Block13SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block13SayuLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block13SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Block13SayuLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Block13SayuLabel.Location = New System.Drawing.Point(0, 0)
        Me.Block13SayuLabel.Name = "lblSayuB13"
        Me.Block13SayuLabel.Size = New System.Drawing.Size(283, 12)
        Me.Block13SayuLabel.TabIndex = 5
        Me.Block13SayuLabel.Tag = "0"
        Me.Block13SayuLabel.Text = "내원사유"
        '
        'Block13NumLabel
        '
        Me.Block13NumLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block13NumLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block13NumLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Block13NumLabel.FontBold = True
        Me.Block13NumLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Block13NumLabel.Location = New System.Drawing.Point(3, 3)
        Me.Block13NumLabel.Name = "lblDnumB13"
        Me.Block13NumLabel.Size = New System.Drawing.Size(125, 66)
        Me.Block13NumLabel.TabIndex = 0
        Me.Block13NumLabel.Text = "13"
        Me.Block13NumLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB13
        '
        Me.pnljiningbackB13.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB13.Controls.Add(Me.lbljinIngB13)
        Me.pnljiningbackB13.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB13.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackB13.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackB13.Name = "pnljiningbackB13"
        Me.pnljiningbackB13.Size = New System.Drawing.Size(101, 60)
        Me.pnljiningbackB13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB13.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB13.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackB13.Style.CornerDiameter = 10
        Me.pnljiningbackB13.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackB13.Style.GradientAngle = 90
        Me.pnljiningbackB13.TabIndex = 2
        '
        'lbljinIngB13
        '
        Me.lbljinIngB13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB13.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB13.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB13.Name = "lbljinIngB13"
        Me.lbljinIngB13.Size = New System.Drawing.Size(101, 60)
        Me.lbljinIngB13.TabIndex = 0
        Me.lbljinIngB13.Text = "진료중"
        Me.lbljinIngB13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx42
        '
        Me.PanelEx42.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx42.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx42.Controls.Add(Me.Group13Layout)
        Me.PanelEx42.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx42.Location = New System.Drawing.Point(3, 1102)
        Me.PanelEx42.Name = "PanelEx42"
        Me.PanelEx42.Size = New System.Drawing.Size(527, 72)
        Me.PanelEx42.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx42.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx42.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx42.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx42.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx42.Style.GradientAngle = 90
        Me.PanelEx42.TabIndex = 81
        '
        'Group13Layout
        '
        Me.Group13Layout.BackColor = System.Drawing.Color.White
        Me.Group13Layout.ColumnCount = 3
        Me.Group13Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Group13Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.Group13Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.Group13Layout.Controls.Add(Me.Panel40, 0, 0)
        Me.Group13Layout.Controls.Add(Me.Block14NumLabel, 0, 0)
        Me.Group13Layout.Controls.Add(Me.pnljiningbackB14, 2, 0)
        Me.Group13Layout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Group13Layout.Location = New System.Drawing.Point(0, 0)
        Me.Group13Layout.Name = "TLP_P34"
        Me.Group13Layout.RowCount = 1
        Me.Group13Layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Group13Layout.Size = New System.Drawing.Size(527, 72)
        Me.Group13Layout.TabIndex = 0
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.Panel41)
        Me.Panel40.Controls.Add(Me.Block14Panel)
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel40.Location = New System.Drawing.Point(134, 3)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(283, 66)
        Me.Panel40.TabIndex = 13
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.lblDnameB14)
        Me.Panel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel41.Location = New System.Drawing.Point(0, 0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(283, 54)
        Me.Panel41.TabIndex = 0
        '
        'lblDnameB14
        '
        Me.lblDnameB14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB14.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB14.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB14.Name = "lblDnameB14"
        Me.lblDnameB14.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameB14.TabIndex = 4
        Me.lblDnameB14.Tag = "0"
        Me.lblDnameB14.Text = "김☆수"
        Me.lblDnameB14.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Block14Panel
        '
        Me.Block14Panel.Controls.Add(Me.Block14SayuLabel)
        Me.Block14Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Block14Panel.Location = New System.Drawing.Point(0, 54)
        Me.Block14Panel.Name = "pnlB14"
        Me.Block14Panel.Size = New System.Drawing.Size(283, 12)
        Me.Block14Panel.TabIndex = 1
        '
        'Block14SayuLabel
        '
        Me.Block14SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block14SayuLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block14SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Block14SayuLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Block14SayuLabel.Location = New System.Drawing.Point(0, 0)
        Me.Block14SayuLabel.Name = "lblSayuB14"
        Me.Block14SayuLabel.Size = New System.Drawing.Size(283, 12)
        Me.Block14SayuLabel.TabIndex = 5
        Me.Block14SayuLabel.Tag = "0"
        Me.Block14SayuLabel.Text = "내원사유"
        '
        'Block14NumLabel
        '
        Me.Block14NumLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block14NumLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block14NumLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Block14NumLabel.FontBold = True
        Me.Block14NumLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Block14NumLabel.Location = New System.Drawing.Point(3, 3)
        Me.Block14NumLabel.Name = "lblDnumB14"
        Me.Block14NumLabel.Size = New System.Drawing.Size(125, 66)
        Me.Block14NumLabel.TabIndex = 0
        Me.Block14NumLabel.Text = "14"
        Me.Block14NumLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB14
        '
        Me.pnljiningbackB14.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB14.Controls.Add(Me.lbljinIngB14)
        Me.pnljiningbackB14.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB14.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackB14.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackB14.Name = "pnljiningbackB14"
        Me.pnljiningbackB14.Size = New System.Drawing.Size(101, 60)
        Me.pnljiningbackB14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB14.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB14.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackB14.Style.CornerDiameter = 10
        Me.pnljiningbackB14.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackB14.Style.GradientAngle = 90
        Me.pnljiningbackB14.TabIndex = 2
        '
        'lbljinIngB14
        '
        Me.lbljinIngB14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB14.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB14.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB14.Name = "lbljinIngB14"
        Me.lbljinIngB14.Size = New System.Drawing.Size(101, 60)
        Me.lbljinIngB14.TabIndex = 0
        Me.lbljinIngB14.Text = "진료중"
        Me.lbljinIngB14.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx46
        '
        Me.PanelEx46.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx46.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx46.Controls.Add(Me.Group14Layout)
        Me.PanelEx46.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx46.Location = New System.Drawing.Point(3, 1180)
        Me.PanelEx46.Name = "PanelEx46"
        Me.PanelEx46.Size = New System.Drawing.Size(527, 72)
        Me.PanelEx46.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx46.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx46.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx46.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx46.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx46.Style.GradientAngle = 90
        Me.PanelEx46.TabIndex = 85
        '
        'Group14Layout
        '
        Me.Group14Layout.BackColor = System.Drawing.SystemColors.Control
        Me.Group14Layout.ColumnCount = 3
        Me.Group14Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Group14Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.Group14Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.Group14Layout.Controls.Add(Me.Panel43, 0, 0)
        Me.Group14Layout.Controls.Add(Me.Block15NumLabel, 0, 0)
        Me.Group14Layout.Controls.Add(Me.pnljiningbackB15, 2, 0)
        Me.Group14Layout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Group14Layout.Location = New System.Drawing.Point(0, 0)
        Me.Group14Layout.Name = "TLP_P35"
        Me.Group14Layout.RowCount = 1
        Me.Group14Layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Group14Layout.Size = New System.Drawing.Size(527, 72)
        Me.Group14Layout.TabIndex = 0
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.Panel44)
        Me.Panel43.Controls.Add(Me.Block15Panel)
        Me.Panel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel43.Location = New System.Drawing.Point(134, 3)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(283, 66)
        Me.Panel43.TabIndex = 13
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.lblDnameB15)
        Me.Panel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel44.Location = New System.Drawing.Point(0, 0)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(283, 54)
        Me.Panel44.TabIndex = 0
        '
        'lblDnameB15
        '
        Me.lblDnameB15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB15.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB15.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB15.Name = "lblDnameB15"
        Me.lblDnameB15.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameB15.TabIndex = 4
        Me.lblDnameB15.Tag = "0"
        Me.lblDnameB15.Text = "김☆수"
        Me.lblDnameB15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Block15Panel
        '
        Me.Block15Panel.Controls.Add(Me.Block15SayuLabel)
        Me.Block15Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Block15Panel.Location = New System.Drawing.Point(0, 54)
        Me.Block15Panel.Name = "pnlB15"
        Me.Block15Panel.Size = New System.Drawing.Size(283, 12)
        Me.Block15Panel.TabIndex = 1
        '
        'Block15SayuLabel
        '
        Me.Block15SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block15SayuLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block15SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Block15SayuLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Block15SayuLabel.Location = New System.Drawing.Point(0, 0)
        Me.Block15SayuLabel.Name = "lblSayuB15"
        Me.Block15SayuLabel.Size = New System.Drawing.Size(283, 12)
        Me.Block15SayuLabel.TabIndex = 5
        Me.Block15SayuLabel.Tag = "0"
        Me.Block15SayuLabel.Text = "내원사유"
        '
        'Block15NumLabel
        '
        Me.Block15NumLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block15NumLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block15NumLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Block15NumLabel.FontBold = True
        Me.Block15NumLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Block15NumLabel.Location = New System.Drawing.Point(3, 3)
        Me.Block15NumLabel.Name = "lblDnumB15"
        Me.Block15NumLabel.Size = New System.Drawing.Size(125, 66)
        Me.Block15NumLabel.TabIndex = 0
        Me.Block15NumLabel.Text = "15"
        Me.Block15NumLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB15
        '
        Me.pnljiningbackB15.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB15.Controls.Add(Me.lbljinIngB15)
        Me.pnljiningbackB15.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB15.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackB15.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackB15.Name = "pnljiningbackB15"
        Me.pnljiningbackB15.Size = New System.Drawing.Size(101, 60)
        Me.pnljiningbackB15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB15.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB15.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackB15.Style.CornerDiameter = 10
        Me.pnljiningbackB15.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackB15.Style.GradientAngle = 90
        Me.pnljiningbackB15.TabIndex = 2
        '
        'lbljinIngB15
        '
        Me.lbljinIngB15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB15.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB15.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB15.Name = "lbljinIngB15"
        Me.lbljinIngB15.Size = New System.Drawing.Size(101, 60)
        Me.lbljinIngB15.TabIndex = 0
        Me.lbljinIngB15.Text = "진료중"
        Me.lbljinIngB15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx50
        '
        Me.PanelEx50.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx50.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx50.Controls.Add(Me.Group15Layout)
        Me.PanelEx50.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx50.Location = New System.Drawing.Point(3, 1258)
        Me.PanelEx50.Name = "PanelEx50"
        Me.PanelEx50.Size = New System.Drawing.Size(527, 72)
        Me.PanelEx50.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx50.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx50.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx50.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx50.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx50.Style.GradientAngle = 90
        Me.PanelEx50.TabIndex = 89
        '
        'Group15Layout
        '
        Me.Group15Layout.BackColor = System.Drawing.Color.White
        Me.Group15Layout.ColumnCount = 3
        Me.Group15Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Group15Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.Group15Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.Group15Layout.Controls.Add(Me.Panel46, 0, 0)
        Me.Group15Layout.Controls.Add(Me.Block16NumLabel, 0, 0)
        Me.Group15Layout.Controls.Add(Me.pnljiningbackB16, 2, 0)
        Me.Group15Layout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Group15Layout.Location = New System.Drawing.Point(0, 0)
        Me.Group15Layout.Name = "TLP_P36"
        Me.Group15Layout.RowCount = 1
        Me.Group15Layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Group15Layout.Size = New System.Drawing.Size(527, 72)
        Me.Group15Layout.TabIndex = 0
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.Panel47)
        Me.Panel46.Controls.Add(Me.Block16Panel)
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel46.Location = New System.Drawing.Point(134, 3)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(283, 66)
        Me.Panel46.TabIndex = 13
        '
        'Panel47
        '
        Me.Panel47.Controls.Add(Me.lblDnameB16)
        Me.Panel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel47.Location = New System.Drawing.Point(0, 0)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(283, 54)
        Me.Panel47.TabIndex = 0
        '
        'lblDnameB16
        '
        Me.lblDnameB16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB16.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB16.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB16.Name = "lblDnameB16"
        Me.lblDnameB16.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameB16.TabIndex = 4
        Me.lblDnameB16.Tag = "0"
        Me.lblDnameB16.Text = "김☆수"
        Me.lblDnameB16.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Block16Panel
        '
        Me.Block16Panel.Controls.Add(Me.Block16SayuLabel)
        Me.Block16Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Block16Panel.Location = New System.Drawing.Point(0, 54)
        Me.Block16Panel.Name = "pnlB16"
        Me.Block16Panel.Size = New System.Drawing.Size(283, 12)
        Me.Block16Panel.TabIndex = 1
        '
        'Block16SayuLabel
        '
        Me.Block16SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block16SayuLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block16SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Block16SayuLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Block16SayuLabel.Location = New System.Drawing.Point(0, 0)
        Me.Block16SayuLabel.Name = "lblSayuB16"
        Me.Block16SayuLabel.Size = New System.Drawing.Size(283, 12)
        Me.Block16SayuLabel.TabIndex = 5
        Me.Block16SayuLabel.Tag = "0"
        Me.Block16SayuLabel.Text = "내원사유"
        '
        'Block16NumLabel
        '
        Me.Block16NumLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block16NumLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block16NumLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Block16NumLabel.FontBold = True
        Me.Block16NumLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Block16NumLabel.Location = New System.Drawing.Point(3, 3)
        Me.Block16NumLabel.Name = "lblDnumB16"
        Me.Block16NumLabel.Size = New System.Drawing.Size(125, 66)
        Me.Block16NumLabel.TabIndex = 0
        Me.Block16NumLabel.Text = "16"
        Me.Block16NumLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB16
        '
        Me.pnljiningbackB16.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB16.Controls.Add(Me.lbljinIngB16)
        Me.pnljiningbackB16.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB16.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackB16.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackB16.Name = "pnljiningbackB16"
        Me.pnljiningbackB16.Size = New System.Drawing.Size(101, 60)
        Me.pnljiningbackB16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB16.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB16.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackB16.Style.CornerDiameter = 10
        Me.pnljiningbackB16.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackB16.Style.GradientAngle = 90
        Me.pnljiningbackB16.TabIndex = 2
        '
        'lbljinIngB16
        '
        Me.lbljinIngB16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB16.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB16.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB16.Name = "lbljinIngB16"
        Me.lbljinIngB16.Size = New System.Drawing.Size(101, 60)
        Me.lbljinIngB16.TabIndex = 0
        Me.lbljinIngB16.Text = "진료중"
        Me.lbljinIngB16.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx54
        '
        Me.PanelEx54.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx54.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx54.Controls.Add(Me.Group16Layout)
        Me.PanelEx54.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx54.Location = New System.Drawing.Point(3, 1336)
        Me.PanelEx54.Name = "PanelEx54"
        Me.PanelEx54.Size = New System.Drawing.Size(527, 72)
        Me.PanelEx54.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx54.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx54.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx54.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx54.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx54.Style.GradientAngle = 90
        Me.PanelEx54.TabIndex = 93
        '
        'Group16Layout
        '
        Me.Group16Layout.BackColor = System.Drawing.SystemColors.Control
        Me.Group16Layout.ColumnCount = 3
        Me.Group16Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Group16Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.Group16Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.Group16Layout.Controls.Add(Me.Panel49, 0, 0)
        Me.Group16Layout.Controls.Add(Me.Block17NumLabel, 0, 0)
        Me.Group16Layout.Controls.Add(Me.pnljiningbackB17, 2, 0)
        Me.Group16Layout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Group16Layout.Location = New System.Drawing.Point(0, 0)
        Me.Group16Layout.Name = "TLP_P37"
        Me.Group16Layout.RowCount = 1
        Me.Group16Layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Group16Layout.Size = New System.Drawing.Size(527, 72)
        Me.Group16Layout.TabIndex = 0
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.Panel50)
        Me.Panel49.Controls.Add(Me.Block17Panel)
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel49.Location = New System.Drawing.Point(134, 3)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(283, 66)
        Me.Panel49.TabIndex = 13
        '
        'Panel50
        '
        Me.Panel50.Controls.Add(Me.lblDnameB17)
        Me.Panel50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel50.Location = New System.Drawing.Point(0, 0)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(283, 54)
        Me.Panel50.TabIndex = 0
        '
        'lblDnameB17
        '
        Me.lblDnameB17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB17.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB17.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB17.Name = "lblDnameB17"
        Me.lblDnameB17.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameB17.TabIndex = 4
        Me.lblDnameB17.Tag = "0"
        Me.lblDnameB17.Text = "김☆수"
        Me.lblDnameB17.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Block17Panel
        '
        Me.Block17Panel.Controls.Add(Me.Block17SayuLabel)
        Me.Block17Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Block17Panel.Location = New System.Drawing.Point(0, 54)
        Me.Block17Panel.Name = "pnlB17"
        Me.Block17Panel.Size = New System.Drawing.Size(283, 12)
        Me.Block17Panel.TabIndex = 1
        '
        'Block17SayuLabel
        '
        Me.Block17SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block17SayuLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block17SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Block17SayuLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Block17SayuLabel.Location = New System.Drawing.Point(0, 0)
        Me.Block17SayuLabel.Name = "lblSayuB17"
        Me.Block17SayuLabel.Size = New System.Drawing.Size(283, 12)
        Me.Block17SayuLabel.TabIndex = 5
        Me.Block17SayuLabel.Tag = "0"
        Me.Block17SayuLabel.Text = "내원사유"
        '
        'Block17NumLabel
        '
        Me.Block17NumLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block17NumLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block17NumLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Block17NumLabel.FontBold = True
        Me.Block17NumLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Block17NumLabel.Location = New System.Drawing.Point(3, 3)
        Me.Block17NumLabel.Name = "lblDnumB17"
        Me.Block17NumLabel.Size = New System.Drawing.Size(125, 66)
        Me.Block17NumLabel.TabIndex = 0
        Me.Block17NumLabel.Text = "17"
        Me.Block17NumLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB17
        '
        Me.pnljiningbackB17.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB17.Controls.Add(Me.lbljinIngB17)
        Me.pnljiningbackB17.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB17.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackB17.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackB17.Name = "pnljiningbackB17"
        Me.pnljiningbackB17.Size = New System.Drawing.Size(101, 60)
        Me.pnljiningbackB17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB17.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB17.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackB17.Style.CornerDiameter = 10
        Me.pnljiningbackB17.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackB17.Style.GradientAngle = 90
        Me.pnljiningbackB17.TabIndex = 2
        '
        'lbljinIngB17
        '
        Me.lbljinIngB17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB17.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB17.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB17.Name = "lbljinIngB17"
        Me.lbljinIngB17.Size = New System.Drawing.Size(101, 60)
        Me.lbljinIngB17.TabIndex = 0
        Me.lbljinIngB17.Text = "진료중"
        Me.lbljinIngB17.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx57
        '
        Me.PanelEx57.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx57.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx57.Controls.Add(Me.Group17Layout)
        Me.PanelEx57.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx57.Location = New System.Drawing.Point(3, 1414)
        Me.PanelEx57.Name = "PanelEx57"
        Me.PanelEx57.Size = New System.Drawing.Size(527, 72)
        Me.PanelEx57.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx57.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx57.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx57.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx57.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx57.Style.GradientAngle = 90
        Me.PanelEx57.TabIndex = 97
        '
        'Group17Layout
        '
        Me.Group17Layout.BackColor = System.Drawing.Color.White
        Me.Group17Layout.ColumnCount = 3
        Me.Group17Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Group17Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.Group17Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.Group17Layout.Controls.Add(Me.Panel52, 0, 0)
        Me.Group17Layout.Controls.Add(Me.Block18NumLabel, 0, 0)
        Me.Group17Layout.Controls.Add(Me.pnljiningbackB18, 2, 0)
        Me.Group17Layout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Group17Layout.Location = New System.Drawing.Point(0, 0)
        Me.Group17Layout.Name = "TLP_P38"
        Me.Group17Layout.RowCount = 1
        Me.Group17Layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Group17Layout.Size = New System.Drawing.Size(527, 72)
        Me.Group17Layout.TabIndex = 0
        '
        'Panel52
        '
        Me.Panel52.Controls.Add(Me.Panel53)
        Me.Panel52.Controls.Add(Me.Block18Panel)
        Me.Panel52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel52.Location = New System.Drawing.Point(134, 3)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(283, 66)
        Me.Panel52.TabIndex = 13
        '
        'Panel53
        '
        Me.Panel53.Controls.Add(Me.lblDnameB18)
        Me.Panel53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel53.Location = New System.Drawing.Point(0, 0)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(283, 54)
        Me.Panel53.TabIndex = 0
        '
        'lblDnameB18
        '
        Me.lblDnameB18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB18.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB18.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB18.Name = "lblDnameB18"
        Me.lblDnameB18.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameB18.TabIndex = 4
        Me.lblDnameB18.Tag = "0"
        Me.lblDnameB18.Text = "김☆수"
        Me.lblDnameB18.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Block18Panel
        '
        Me.Block18Panel.Controls.Add(Me.Block18SayuLabel)
        Me.Block18Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Block18Panel.Location = New System.Drawing.Point(0, 54)
        Me.Block18Panel.Name = "pnlB18"
        Me.Block18Panel.Size = New System.Drawing.Size(283, 12)
        Me.Block18Panel.TabIndex = 1
        '
        'Block18SayuLabel
        '
        Me.Block18SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block18SayuLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block18SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Block18SayuLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
    End Sub

End Class
