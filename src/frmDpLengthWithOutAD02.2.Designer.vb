Partial Class frmDpLengthWithOutAD02
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Me.pnlP01.TabIndex = 10
        Me.TLP_P01.BackColor = SystemColors.Control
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
        Me.TLP_P01.Size = New System.Drawing.Size(534, 72)
        Me.TLP_P01.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.pnlA01)
        Me.Panel1.Dock = DockStyle.Fill
        Me.Panel1.Location = New Point(136, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Size(287, 66)
        Me.Panel1.TabIndex = 8
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblDnameA01)
        Me.Panel2.Dock = DockStyle.Fill
        Me.Panel2.Location = New Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Size(287, 54)
        Me.Panel2.TabIndex = 0
        '
        'lblDnameA01
        '
        Me.lblDnameA01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA01.Dock = DockStyle.Fill
        Me.lblDnameA01.Font = New Font("돋움체", 30.0!, FontStyle.Bold, GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA01.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA01.Name = "lblDnameA01"
        Me.lblDnameA01.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA01.TabIndex = 4
        Me.lblDnameA01.Tag = "0"
        Me.lblDnameA01.Text = "홍☆동"
        Me.lblDnameA01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA01
        '
        Me.pnlA01.Controls.Add(Me.lblSayuA01)
        Me.pnlA01.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA01.Location = New System.Drawing.Point(0, 54)
        Me.pnlA01.Name = "pnlA01"
        Me.pnlA01.Size = New System.Drawing.Size(287, 12)
        Me.pnlA01.TabIndex = 1
        '
        'lblSayuA01
        '
        Me.lblSayuA01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA01.Dock = DockStyle.Fill
        Me.lblSayuA01.Font = New Font("돋움체", 12.0!, FontStyle.Bold)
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
        Me.lblDnumA01.Dock = DockStyle.Fill
        Me.lblDnumA01.Font = New Font("맑은 고딕", 20.0!, FontStyle.Bold)
        Me.lblDnumA01.FontBold = True
        Me.lblDnumA01.ForeColor = Color.FromArgb(45, 45, 48)
        Me.lblDnumA01.Location = New Point(3, 3)
        Me.lblDnumA01.Name = "lblDnumA01"
        Me.lblDnumA01.Size = New Size(127, 66)
        Me.lblDnumA01.TabIndex = 0
        Me.lblDnumA01.Text = "1"
        Me.lblDnumA01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA1
        '
        Me.pnljiningbackA1.CanvasColor = SystemColors.Control
        Me.pnljiningbackA1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA1.Controls.Add(Me.lbljinIngA1)
        Me.pnljiningbackA1.DisabledBackColor = Color.Empty
        Me.pnljiningbackA1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA1.Location = New Point(429, 6)
        Me.pnljiningbackA1.Margin = New Padding(3, 6, 3, 6)
        Me.pnljiningbackA1.Name = "pnljiningbackA1"
        Me.pnljiningbackA1.Size = New Size(102, 60)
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
        Me.lbljinIngA1.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA1.TabIndex = 0
        Me.lbljinIngA1.Text = "진료중"
        Me.lbljinIngA1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP10
        '
        Me.pnlP10.Appearance.BackColor = Color.White
        Me.pnlP10.Appearance.Options.UseBackColor = True
        Me.pnlP10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP10.Controls.Add(Me.TLP_P10)
        Me.pnlP10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP10.Location = New Point(3, 705)
        Me.pnlP10.Name = "pnlP10"
        Me.pnlP10.Size = New Size(534, 72)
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
        Me.TLP_P10.Size = New System.Drawing.Size(534, 72)
        Me.TLP_P10.TabIndex = 2
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Panel29)
        Me.Panel28.Controls.Add(Me.pnlA10)
        Me.Panel28.Dock = DockStyle.Fill
        Me.Panel28.Location = New Point(136, 3)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New Size(287, 66)
        Me.Panel28.TabIndex = 8
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.lblDnameA10)
        Me.Panel29.Dock = DockStyle.Fill
        Me.Panel29.Location = New Point(0, 0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New Size(287, 54)
        Me.Panel29.TabIndex = 0
        '
        'lblDnameA10
        '
        Me.lblDnameA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA10.Dock = DockStyle.Fill
        Me.lblDnameA10.Font = New Font("돋움체", 30.0!, FontStyle.Bold, GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA10.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA10.Name = "lblDnameA10"
        Me.lblDnameA10.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA10.TabIndex = 4
        Me.lblDnameA10.Tag = "0"
        Me.lblDnameA10.Text = "홍☆동"
        Me.lblDnameA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA10
        '
        Me.pnlA10.Controls.Add(Me.lblSayuA10)
        Me.pnlA10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA10.Location = New System.Drawing.Point(0, 54)
        Me.pnlA10.Name = "pnlA10"
        Me.pnlA10.Size = New System.Drawing.Size(287, 12)
        Me.pnlA10.TabIndex = 1
        '
        'lblSayuA10
        '
        Me.lblSayuA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA10.Dock = DockStyle.Fill
        Me.lblSayuA10.Font = New Font("돋움체", 12.0!, FontStyle.Bold)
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
        Me.lblDnumA10.Dock = DockStyle.Fill
        Me.lblDnumA10.Font = New Font("맑은 고딕", 20.0!, FontStyle.Bold)
        Me.lblDnumA10.FontBold = True
        Me.lblDnumA10.ForeColor = Color.FromArgb(45, 45, 48)
        Me.lblDnumA10.Location = New Point(3, 3)
        Me.lblDnumA10.Name = "lblDnumA10"
        Me.lblDnumA10.Size = New Size(127, 66)
        Me.lblDnumA10.TabIndex = 0
        Me.lblDnumA10.Text = "10"
        Me.lblDnumA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA10
        '
        Me.pnljiningbackA10.CanvasColor = SystemColors.Control
        Me.pnljiningbackA10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA10.Controls.Add(Me.lbljinIngA10)
        Me.pnljiningbackA10.DisabledBackColor = Color.Empty
        Me.pnljiningbackA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA10.Location = New Point(429, 6)
        Me.pnljiningbackA10.Margin = New Padding(3, 6, 3, 6)
        Me.pnljiningbackA10.Name = "pnljiningbackA10"
        Me.pnljiningbackA10.Size = New Size(102, 60)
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
        Me.lbljinIngA10.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA10.TabIndex = 0
        Me.lbljinIngA10.Text = "진료중"
        Me.lbljinIngA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP09
        '
        Me.pnlP09.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP09.Controls.Add(Me.TLP_P09)
        Me.pnlP09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP09.Location = New Point(3, 627)
        Me.pnlP09.Name = "pnlP09"
        Me.pnlP09.Size = New Size(534, 72)
        Me.pnlP09.TabIndex = 8
        '
        'TLP_P09
        '
        Me.TLP_P09.BackColor = SystemColors.Control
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
        Me.TLP_P09.Size = New System.Drawing.Size(534, 72)
        Me.TLP_P09.TabIndex = 2
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Controls.Add(Me.pnlA09)
        Me.Panel25.Dock = DockStyle.Fill
        Me.Panel25.Location = New Point(136, 3)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New Size(287, 66)
        Me.Panel25.TabIndex = 8
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.lblDnameA09)
        Me.Panel26.Dock = DockStyle.Fill
        Me.Panel26.Location = New Point(0, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New Size(287, 54)
        Me.Panel26.TabIndex = 0
        '
        'lblDnameA09
        '
        Me.lblDnameA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA09.Dock = DockStyle.Fill
        Me.lblDnameA09.Font = New Font("돋움체", 30.0!, FontStyle.Bold, GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA09.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA09.Name = "lblDnameA09"
        Me.lblDnameA09.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA09.TabIndex = 4
        Me.lblDnameA09.Tag = "0"
        Me.lblDnameA09.Text = "홍☆동"
        Me.lblDnameA09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA09
        '
        Me.pnlA09.Controls.Add(Me.lblSayuA09)
        Me.pnlA09.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA09.Location = New System.Drawing.Point(0, 54)
        Me.pnlA09.Name = "pnlA09"
        Me.pnlA09.Size = New System.Drawing.Size(287, 12)
        Me.pnlA09.TabIndex = 1
        '
        'lblSayuA09
        '
        Me.lblSayuA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA09.Dock = DockStyle.Fill
        Me.lblSayuA09.Font = New Font("돋움체", 12.0!, FontStyle.Bold)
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
        Me.lblDnumA09.Dock = DockStyle.Fill
        Me.lblDnumA09.Font = New Font("맑은 고딕", 20.0!, FontStyle.Bold)
        Me.lblDnumA09.FontBold = True
        Me.lblDnumA09.ForeColor = Color.FromArgb(45, 45, 48)
        Me.lblDnumA09.Location = New Point(3, 3)
        Me.lblDnumA09.Name = "lblDnumA09"
        Me.lblDnumA09.Size = New Size(127, 66)
        Me.lblDnumA09.TabIndex = 0
        Me.lblDnumA09.Text = "9"
        Me.lblDnumA09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA9
        '
        Me.pnljiningbackA9.CanvasColor = SystemColors.Control
        Me.pnljiningbackA9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA9.Controls.Add(Me.lbljinIngA9)
        Me.pnljiningbackA9.DisabledBackColor = Color.Empty
        Me.pnljiningbackA9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA9.Location = New Point(429, 6)
        Me.pnljiningbackA9.Margin = New Padding(3, 6, 3, 6)
        Me.pnljiningbackA9.Name = "pnljiningbackA9"
        Me.pnljiningbackA9.Size = New Size(102, 60)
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
        Me.lbljinIngA9.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA9.TabIndex = 0
        Me.lbljinIngA9.Text = "진료중"
        Me.lbljinIngA9.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP08
        '
        Me.pnlP08.Appearance.BackColor = Color.White
        Me.pnlP08.Appearance.Options.UseBackColor = True
        Me.pnlP08.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP08.Controls.Add(Me.TLP_P08)
        Me.pnlP08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP08.Location = New Point(3, 549)
        Me.pnlP08.Name = "pnlP08"
        Me.pnlP08.Size = New Size(534, 72)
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
        Me.TLP_P08.Size = New System.Drawing.Size(534, 72)
        Me.TLP_P08.TabIndex = 2
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Panel23)
        Me.Panel22.Controls.Add(Me.pnlA08)
        Me.Panel22.Dock = DockStyle.Fill
        Me.Panel22.Location = New Point(136, 3)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New Size(287, 66)
        Me.Panel22.TabIndex = 8
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.lblDnameA08)
        Me.Panel23.Dock = DockStyle.Fill
        Me.Panel23.Location = New Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New Size(287, 54)
        Me.Panel23.TabIndex = 0
        '
        'lblDnameA08
        '
        Me.lblDnameA08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA08.Dock = DockStyle.Fill
        Me.lblDnameA08.Font = New Font("돋움체", 30.0!, FontStyle.Bold, GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA08.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA08.Name = "lblDnameA08"
        Me.lblDnameA08.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA08.TabIndex = 4
        Me.lblDnameA08.Tag = "0"
        Me.lblDnameA08.Text = "홍☆동"
        Me.lblDnameA08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA08
        '
        Me.pnlA08.Controls.Add(Me.lblSayuA08)
        Me.pnlA08.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA08.Location = New System.Drawing.Point(0, 54)
        Me.pnlA08.Name = "pnlA08"
        Me.pnlA08.Size = New System.Drawing.Size(287, 12)
        Me.pnlA08.TabIndex = 1
        '
        'lblSayuA08
        '
        Me.lblSayuA08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA08.Dock = DockStyle.Fill
        Me.lblSayuA08.Font = New Font("돋움체", 12.0!, FontStyle.Bold)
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
        Me.lblDnumA08.Dock = DockStyle.Fill
        Me.lblDnumA08.Font = New Font("맑은 고딕", 20.0!, FontStyle.Bold)
        Me.lblDnumA08.FontBold = True
        Me.lblDnumA08.ForeColor = Color.FromArgb(45, 45, 48)
        Me.lblDnumA08.Location = New Point(3, 3)
        Me.lblDnumA08.Name = "lblDnumA08"
        Me.lblDnumA08.Size = New Size(127, 66)
        Me.lblDnumA08.TabIndex = 0
        Me.lblDnumA08.Text = "8"
        Me.lblDnumA08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA8
        '
        Me.pnljiningbackA8.CanvasColor = SystemColors.Control
        Me.pnljiningbackA8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA8.Controls.Add(Me.lbljinIngA8)
        Me.pnljiningbackA8.DisabledBackColor = Color.Empty
        Me.pnljiningbackA8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA8.Location = New Point(429, 6)
        Me.pnljiningbackA8.Margin = New Padding(3, 6, 3, 6)
        Me.pnljiningbackA8.Name = "pnljiningbackA8"
        Me.pnljiningbackA8.Size = New Size(102, 60)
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
        Me.lbljinIngA8.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA8.TabIndex = 0
        Me.lbljinIngA8.Text = "진료중"
        Me.lbljinIngA8.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP07
        '
        Me.pnlP07.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP07.Controls.Add(Me.TLP_P07)
        Me.pnlP07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP07.Location = New Point(3, 471)
        Me.pnlP07.Name = "pnlP07"
        Me.pnlP07.Size = New Size(534, 72)
        Me.pnlP07.TabIndex = 8
        '
        'TLP_P07
        '
        Me.TLP_P07.BackColor = SystemColors.Control
        Me.TLP_P07.ColumnCount = 3
        Me.TLP_P07.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P07.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P07.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P07.Controls.Add(Me.Panel19, 0, 0)
        Me.TLP_P07.Controls.Add(Me.lblDnumA07, 0, 0)
        Me.TLP_P07.Controls.Add(Me.pnljiningbackA7, 2, 0)
        Me.TLP_P07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P07.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P07.Name = "TLP_P07"
        Me.TLP_P07.RowCount = 1
        Me.TLP_P07.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P07.Size = New System.Drawing.Size(534, 72)
        Me.TLP_P07.TabIndex = 2
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Controls.Add(Me.pnlA07)
        Me.Panel19.Dock = DockStyle.Fill
        Me.Panel19.Location = New Point(136, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New Size(287, 66)
        Me.Panel19.TabIndex = 8
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.lblDnameA07)
        Me.Panel20.Dock = DockStyle.Fill
        Me.Panel20.Location = New Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New Size(287, 54)
        Me.Panel20.TabIndex = 0
        '
        'lblDnameA07
        '
        Me.lblDnameA07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA07.Dock = DockStyle.Fill
        Me.lblDnameA07.Font = New Font("돋움체", 30.0!, FontStyle.Bold, GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA07.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA07.Name = "lblDnameA07"
        Me.lblDnameA07.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA07.TabIndex = 4
        Me.lblDnameA07.Tag = "0"
        Me.lblDnameA07.Text = "홍☆동"
        Me.lblDnameA07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA07
        '
        Me.pnlA07.Controls.Add(Me.lblSayuA07)
        Me.pnlA07.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA07.Location = New System.Drawing.Point(0, 54)
        Me.pnlA07.Name = "pnlA07"
        Me.pnlA07.Size = New System.Drawing.Size(287, 12)
        Me.pnlA07.TabIndex = 1
        '
        'lblSayuA07
        '
        Me.lblSayuA07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA07.Dock = DockStyle.Fill
        Me.lblSayuA07.Font = New Font("돋움체", 12.0!, FontStyle.Bold)
        Me.lblSayuA07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA07.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA07.Name = "lblSayuA07"
        Me.lblSayuA07.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA07.TabIndex = 5
        Me.lblSayuA07.Tag = "0"
        Me.lblSayuA07.Text = "내원사유"
        '
        'lblDnumA07
        '
        Me.lblDnumA07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA07.Dock = DockStyle.Fill
        Me.lblDnumA07.Font = New Font("맑은 고딕", 20.0!, FontStyle.Bold)
        Me.lblDnumA07.FontBold = True
        Me.lblDnumA07.ForeColor = Color.FromArgb(45, 45, 48)
        Me.lblDnumA07.Location = New Point(3, 3)
        Me.lblDnumA07.Name = "lblDnumA07"
        Me.lblDnumA07.Size = New Size(127, 66)
        Me.lblDnumA07.TabIndex = 0
        Me.lblDnumA07.Text = "7"
        Me.lblDnumA07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA7
        '
        Me.pnljiningbackA7.CanvasColor = SystemColors.Control
        Me.pnljiningbackA7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA7.Controls.Add(Me.lbljinIngA7)
        Me.pnljiningbackA7.DisabledBackColor = Color.Empty
        Me.pnljiningbackA7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA7.Location = New Point(429, 6)
        Me.pnljiningbackA7.Margin = New Padding(3, 6, 3, 6)
        Me.pnljiningbackA7.Name = "pnljiningbackA7"
        Me.pnljiningbackA7.Size = New Size(102, 60)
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
        Me.lbljinIngA7.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA7.TabIndex = 0
        Me.lbljinIngA7.Text = "진료중"
        Me.lbljinIngA7.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP06
        '
        Me.pnlP06.Appearance.BackColor = Color.White
        Me.pnlP06.Appearance.Options.UseBackColor = True
        Me.pnlP06.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP06.Controls.Add(Me.TLP_P06)
        Me.pnlP06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP06.Location = New Point(3, 393)
        Me.pnlP06.Name = "pnlP06"
        Me.pnlP06.Size = New Size(534, 72)
        Me.pnlP06.TabIndex = 8
        '
        'TLP_P06
        '
        Me.TLP_P06.ColumnCount = 3
        Me.TLP_P06.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P06.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P06.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P06.Controls.Add(Me.Panel16, 0, 0)
        Me.TLP_P06.Controls.Add(Me.lblDnumA06, 0, 0)
        Me.TLP_P06.Controls.Add(Me.pnljiningbackA6, 2, 0)
        Me.TLP_P06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P06.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P06.Name = "TLP_P06"
        Me.TLP_P06.RowCount = 1
        Me.TLP_P06.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P06.Size = New System.Drawing.Size(534, 72)
        Me.TLP_P06.TabIndex = 2
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Controls.Add(Me.pnlA06)
        Me.Panel16.Dock = DockStyle.Fill
        Me.Panel16.Location = New Point(136, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New Size(287, 66)
        Me.Panel16.TabIndex = 8
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.lblDnameA06)
        Me.Panel17.Dock = DockStyle.Fill
        Me.Panel17.Location = New Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New Size(287, 54)
        Me.Panel17.TabIndex = 0
        '
        'lblDnameA06
        '
        Me.lblDnameA06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA06.Dock = DockStyle.Fill
        Me.lblDnameA06.Font = New Font("돋움체", 30.0!, FontStyle.Bold, GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA06.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA06.Name = "lblDnameA06"
        Me.lblDnameA06.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA06.TabIndex = 4
        Me.lblDnameA06.Tag = "0"
        Me.lblDnameA06.Text = "홍☆동"
        Me.lblDnameA06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA06
        '
        Me.pnlA06.Controls.Add(Me.lblSayuA06)
        Me.pnlA06.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA06.Location = New System.Drawing.Point(0, 54)
        Me.pnlA06.Name = "pnlA06"
        Me.pnlA06.Size = New System.Drawing.Size(287, 12)
        Me.pnlA06.TabIndex = 1
        '
        'lblSayuA06
        '
        Me.lblSayuA06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA06.Dock = DockStyle.Fill
        Me.lblSayuA06.Font = New Font("돋움체", 12.0!, FontStyle.Bold)
        Me.lblSayuA06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA06.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA06.Name = "lblSayuA06"
        Me.lblSayuA06.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA06.TabIndex = 5
        Me.lblSayuA06.Tag = "0"
        Me.lblSayuA06.Text = "내원사유"
        '
        'lblDnumA06
        '
        Me.lblDnumA06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA06.Dock = DockStyle.Fill
        Me.lblDnumA06.Font = New Font("맑은 고딕", 20.0!, FontStyle.Bold)
        Me.lblDnumA06.FontBold = True
        Me.lblDnumA06.ForeColor = Color.FromArgb(45, 45, 48)
        Me.lblDnumA06.Location = New Point(3, 3)
        Me.lblDnumA06.Name = "lblDnumA06"
        Me.lblDnumA06.Size = New Size(127, 66)
        Me.lblDnumA06.TabIndex = 0
        Me.lblDnumA06.Text = "6"
        Me.lblDnumA06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA6
        '
        Me.pnljiningbackA6.CanvasColor = SystemColors.Control
        Me.pnljiningbackA6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA6.Controls.Add(Me.lbljinIngA6)
        Me.pnljiningbackA6.DisabledBackColor = Color.Empty
        Me.pnljiningbackA6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA6.Location = New Point(429, 6)
        Me.pnljiningbackA6.Margin = New Padding(3, 6, 3, 6)
        Me.pnljiningbackA6.Name = "pnljiningbackA6"
        Me.pnljiningbackA6.Size = New Size(102, 60)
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
        Me.lbljinIngA6.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA6.TabIndex = 0
        Me.lbljinIngA6.Text = "진료중"
        Me.lbljinIngA6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP05
        '
        Me.pnlP05.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP05.Controls.Add(Me.TableLayout05)
        Me.pnlP05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP05.Location = New Point(3, 315)
        Me.pnlP05.Name = "pnlP05"
        Me.pnlP05.Size = New Size(534, 72)
        Me.pnlP05.TabIndex = 8
        '
        'TableLayout05
        '
        Me.TableLayout05.BackColor = SystemColors.Control
        Me.TableLayout05.ColumnCount = 3
        Me.TableLayout05.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayout05.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayout05.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayout05.Controls.Add(Me.Panel13, 0, 0)
        Me.TableLayout05.Controls.Add(Me.DnumLabel05, 0, 0)
        Me.TableLayout05.Controls.Add(Me.pnljiningbackA5, 2, 0)
        Me.TableLayout05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayout05.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout05.Name = "TLP_P05"
        Me.TableLayout05.RowCount = 1
        Me.TableLayout05.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout05.Size = New System.Drawing.Size(534, 72)
        Me.TableLayout05.TabIndex = 2
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.ItemPanel05)
        Me.Panel13.Dock = DockStyle.Fill
        Me.Panel13.Location = New Point(136, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New Size(287, 66)
        Me.Panel13.TabIndex = 8
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.lblDnameA05)
        Me.Panel14.Dock = DockStyle.Fill
        Me.Panel14.Location = New Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New Size(287, 54)
        Me.Panel14.TabIndex = 0
        '
        'lblDnameA05
        '
        Me.lblDnameA05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA05.Dock = DockStyle.Fill
        Me.lblDnameA05.Font = New Font("돋움체", 30.0!, FontStyle.Bold, GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA05.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA05.Name = "lblDnameA05"
        Me.lblDnameA05.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA05.TabIndex = 4
        Me.lblDnameA05.Tag = "0"
        Me.lblDnameA05.Text = "홍☆동"
        Me.lblDnameA05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemPanel05
        '
        Me.ItemPanel05.Controls.Add(Me.SayuLabel05)
        Me.ItemPanel05.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ItemPanel05.Location = New System.Drawing.Point(0, 54)
        Me.ItemPanel05.Name = "pnlA05"
        Me.ItemPanel05.Size = New System.Drawing.Size(287, 12)
        Me.ItemPanel05.TabIndex = 1
        '
        'SayuLabel05
        '
        Me.SayuLabel05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel05.Dock = DockStyle.Fill
        Me.SayuLabel05.Font = New Font("돋움체", 12.0!, FontStyle.Bold)
        Me.SayuLabel05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel05.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel05.Name = "lblSayuA05"
        Me.SayuLabel05.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel05.TabIndex = 5
        Me.SayuLabel05.Tag = "0"
        Me.SayuLabel05.Text = "내원사유"
        '
        'DnumLabel05
        '
        Me.DnumLabel05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DnumLabel05.Dock = DockStyle.Fill
        Me.DnumLabel05.Font = New Font("맑은 고딕", 20.0!, FontStyle.Bold)
        Me.DnumLabel05.FontBold = True
        Me.DnumLabel05.ForeColor = Color.FromArgb(45, 45, 48)
        Me.DnumLabel05.Location = New Point(3, 3)
        Me.DnumLabel05.Name = "lblDnumA05"
        Me.DnumLabel05.Size = New Size(127, 66)
        Me.DnumLabel05.TabIndex = 0
        Me.DnumLabel05.Text = "5"
        Me.DnumLabel05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA5
        '
        Me.pnljiningbackA5.CanvasColor = SystemColors.Control
        Me.pnljiningbackA5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA5.Controls.Add(Me.lbljinIngA5)
        Me.pnljiningbackA5.DisabledBackColor = Color.Empty
        Me.pnljiningbackA5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA5.Location = New Point(429, 6)
        Me.pnljiningbackA5.Margin = New Padding(3, 6, 3, 6)
        Me.pnljiningbackA5.Name = "pnljiningbackA5"
        Me.pnljiningbackA5.Size = New Size(102, 60)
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
        Me.lbljinIngA5.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA5.TabIndex = 0
        Me.lbljinIngA5.Text = "진료중"
        Me.lbljinIngA5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanel04
        '
        Me.ContentPanel04.Appearance.BackColor = Color.White
        Me.ContentPanel04.Appearance.Options.UseBackColor = True
        Me.ContentPanel04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentPanel04.Controls.Add(Me.TableLayout04)
        Me.ContentPanel04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel04.Location = New Point(3, 237)
        Me.ContentPanel04.Name = "pnlP04"
        Me.ContentPanel04.Size = New Size(534, 72)
        Me.ContentPanel04.TabIndex = 8
        '
        'TableLayout04
        '
        Me.TableLayout04.BackColor = Color.White
        Me.TableLayout04.ColumnCount = 3
        Me.TableLayout04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayout04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayout04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayout04.Controls.Add(Me.Panel10, 0, 0)
        Me.TableLayout04.Controls.Add(Me.DnumLabel04, 0, 0)
        Me.TableLayout04.Controls.Add(Me.pnljiningbackA4, 2, 0)
        Me.TableLayout04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayout04.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout04.Name = "TLP_P04"
        Me.TableLayout04.RowCount = 1
        Me.TableLayout04.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout04.Size = New System.Drawing.Size(534, 72)
        Me.TableLayout04.TabIndex = 2
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.ItemPanel04)

    End Sub

End Class
