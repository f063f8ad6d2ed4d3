Partial Class frmDpLengthWithOutAD01
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        lbljinIngA1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngA1.Dock = DockStyle.Fill
        lbljinIngA1.ForeColor = Color.White
        lbljinIngA1.Location = New Point(0, 0)
        lbljinIngA1.Name = "lbljinIngA1"
        lbljinIngA1.Size = New Size(102, 140)
        lbljinIngA1.TabIndex = 0
        lbljinIngA1.Text = "진료중"
        lbljinIngA1.TextAlignment = StringAlignment.Center
        pnlP11.Appearance.BackColor = Color.White
        pnlP11.Appearance.Options.UseBackColor = True
        pnlP11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        pnlP11.Controls.Add(TLP_P11)
        pnlP11.Dock = DockStyle.Fill
        pnlP11.Location = New Point(543, 3)
        pnlP11.Name = "pnlP11"
        pnlP11.Size = New Size(534, 152)
        pnlP11.TabIndex = 9
        TLP_P11.ColumnCount = 3
        TLP_P11.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        TLP_P11.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 55F))
        TLP_P11.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 20F))
        TLP_P11.Controls.Add(Panel31, 0, 0)
        TLP_P11.Controls.Add(lblDnumA11, 0, 0)
        TLP_P11.Controls.Add(pnljiningbackA11, 2, 0)
        TLP_P11.Dock = DockStyle.Fill
        TLP_P11.Location = New Point(0, 0)
        TLP_P11.Name = "TLP_P11"
        TLP_P11.RowCount = 1
        TLP_P11.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        TLP_P11.Size = New Size(534, 152)
        TLP_P11.TabIndex = 2
        Panel31.Controls.Add(Panel32)
        Panel31.Controls.Add(pnlA11)
        Panel31.Dock = DockStyle.Fill
        Panel31.Location = New Point(136, 3)
        Panel31.Name = "Panel31"
        Panel31.Size = New Size(287, 146)
        Panel31.TabIndex = 8
        Panel32.Controls.Add(lblDnameA11)
        Panel32.Dock = DockStyle.Fill
        Panel32.Location = New Point(0, 0)
        Panel32.Name = "Panel32"
        Panel32.Size = New Size(287, 134)
        Panel32.TabIndex = 0
        lblDnameA11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnameA11.Dock = DockStyle.Fill
        lblDnameA11.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        lblDnameA11.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnameA11.Location = New Point(0, 0)
        lblDnameA11.Name = "lblDnameA11"
        lblDnameA11.Size = New Size(287, 134)
        lblDnameA11.TabIndex = 4
        lblDnameA11.Tag = "0"
        lblDnameA11.Text = "홍☆동"
        lblDnameA11.TextAlignment = StringAlignment.Center
        pnlA11.Controls.Add(lblSayuA11)
        pnlA11.Dock = DockStyle.Bottom
        pnlA11.Location = New Point(0, 134)
        pnlA11.Name = "pnlA11"
        pnlA11.Size = New Size(287, 12)
        pnlA11.TabIndex = 1
        lblSayuA11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblSayuA11.Dock = DockStyle.Fill
        lblSayuA11.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        lblSayuA11.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblSayuA11.Location = New Point(0, 0)
        lblSayuA11.Name = "lblSayuA11"
        lblSayuA11.Size = New Size(287, 12)
        lblSayuA11.TabIndex = 5
        lblSayuA11.Tag = "0"
        lblSayuA11.Text = "내원사유"
        lblDnumA11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnumA11.Dock = DockStyle.Fill
        lblDnumA11.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        lblDnumA11.FontBold = True
        lblDnumA11.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnumA11.Location = New Point(3, 3)
        lblDnumA11.Name = "lblDnumA11"
        lblDnumA11.Size = New Size(127, 146)
        lblDnumA11.TabIndex = 0
        lblDnumA11.Text = "11"
        lblDnumA11.TextAlignment = StringAlignment.Center
        pnljiningbackA11.CanvasColor = SystemColors.Control
        pnljiningbackA11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackA11.Controls.Add(lbljinIngA11)
        pnljiningbackA11.DisabledBackColor = Color.Empty
        pnljiningbackA11.Dock = DockStyle.Fill
        pnljiningbackA11.Location = New Point(429, 6)
        pnljiningbackA11.Margin = New Padding(3, 6, 3, 6)
        pnljiningbackA11.Name = "pnljiningbackA11"
        pnljiningbackA11.Size = New Size(102, 140)
        pnljiningbackA11.Style.Alignment = StringAlignment.Center
        pnljiningbackA11.Style.BackColor1.Color = SystemColors.MenuHighlight
        pnljiningbackA11.Style.BackColor2.Color = SystemColors.MenuHighlight
        pnljiningbackA11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        pnljiningbackA11.Style.CornerDiameter = 10
        pnljiningbackA11.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackA11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        pnljiningbackA11.Style.GradientAngle = 90
        pnljiningbackA11.TabIndex = 2
        lbljinIngA11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngA11.Dock = DockStyle.Fill
        lbljinIngA11.ForeColor = Color.White
        lbljinIngA11.Location = New Point(0, 0)
        lbljinIngA11.Name = "lbljinIngA11"
        lbljinIngA11.Size = New Size(102, 140)
        lbljinIngA11.TabIndex = 0
        lbljinIngA11.Text = "진료중"
        lbljinIngA11.TextAlignment = StringAlignment.Center
        pnlP10.Appearance.BackColor = Color.White
        pnlP10.Appearance.Options.UseBackColor = True
        pnlP10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        pnlP10.Controls.Add(TLP_P10)
        pnlP10.Dock = DockStyle.Fill
        pnlP10.Location = New Point(3, 1425)
        pnlP10.Name = "pnlP10"
        pnlP10.Size = New Size(534, 161)
        pnlP10.TabIndex = 8
        TLP_P10.ColumnCount = 3
        TLP_P10.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        TLP_P10.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 55F))
        TLP_P10.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 20F))
        TLP_P10.Controls.Add(Panel28, 0, 0)
        TLP_P10.Controls.Add(lblDnumA10, 0, 0)
        TLP_P10.Controls.Add(pnljiningbackA10, 2, 0)
        TLP_P10.Dock = DockStyle.Fill
        TLP_P10.Location = New Point(0, 0)
        TLP_P10.Name = "TLP_P10"
        TLP_P10.RowCount = 1
        TLP_P10.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        TLP_P10.Size = New Size(534, 161)
        TLP_P10.TabIndex = 2
        Panel28.Controls.Add(Panel29)
        Panel28.Controls.Add(pnlA10)
        Panel28.Dock = DockStyle.Fill
        Panel28.Location = New Point(136, 3)
        Panel28.Name = "Panel28"
        Panel28.Size = New Size(287, 155)
        Panel28.TabIndex = 8
        Panel29.Controls.Add(lblDnameA10)
        Panel29.Dock = DockStyle.Fill
        Panel29.Location = New Point(0, 0)
        Panel29.Name = "Panel29"
        Panel29.Size = New Size(287, 143)
        Panel29.TabIndex = 0
        lblDnameA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnameA10.Dock = DockStyle.Fill
        lblDnameA10.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        lblDnameA10.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnameA10.Location = New Point(0, 0)
        lblDnameA10.Name = "lblDnameA10"
        lblDnameA10.Size = New Size(287, 143)
        lblDnameA10.TabIndex = 4
        lblDnameA10.Tag = "0"
        lblDnameA10.Text = "홍☆동"
        lblDnameA10.TextAlignment = StringAlignment.Center
        pnlA10.Controls.Add(lblSayuA10)
        pnlA10.Dock = DockStyle.Bottom
        pnlA10.Location = New Point(0, 143)
        pnlA10.Name = "pnlA10"
        pnlA10.Size = New Size(287, 12)
        pnlA10.TabIndex = 1
        lblSayuA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblSayuA10.Dock = DockStyle.Fill
        lblSayuA10.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        lblSayuA10.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblSayuA10.Location = New Point(0, 0)
        lblSayuA10.Name = "lblSayuA10"
        lblSayuA10.Size = New Size(287, 12)
        lblSayuA10.TabIndex = 5
        lblSayuA10.Tag = "0"
        lblSayuA10.Text = "내원사유"
        lblDnumA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnumA10.Dock = DockStyle.Fill
        lblDnumA10.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        lblDnumA10.FontBold = True
        lblDnumA10.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnumA10.Location = New Point(3, 3)
        lblDnumA10.Name = "lblDnumA10"
        lblDnumA10.Size = New Size(127, 155)
        lblDnumA10.TabIndex = 0
        lblDnumA10.Text = "10"
        lblDnumA10.TextAlignment = StringAlignment.Center
        pnljiningbackA10.CanvasColor = SystemColors.Control
        pnljiningbackA10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackA10.Controls.Add(lbljinIngA10)
        pnljiningbackA10.DisabledBackColor = Color.Empty
        pnljiningbackA10.Dock = DockStyle.Fill
        pnljiningbackA10.Location = New Point(429, 6)
        pnljiningbackA10.Margin = New Padding(3, 6, 3, 6)
        pnljiningbackA10.Name = "pnljiningbackA10"
        pnljiningbackA10.Size = New Size(102, 149)
        pnljiningbackA10.Style.Alignment = StringAlignment.Center
        pnljiningbackA10.Style.BackColor1.Color = SystemColors.MenuHighlight
        pnljiningbackA10.Style.BackColor2.Color = SystemColors.MenuHighlight
        pnljiningbackA10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        pnljiningbackA10.Style.CornerDiameter = 10
        pnljiningbackA10.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackA10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        pnljiningbackA10.Style.GradientAngle = 90
        pnljiningbackA10.TabIndex = 2
        lbljinIngA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngA10.Dock = DockStyle.Fill
        lbljinIngA10.ForeColor = Color.White
        lbljinIngA10.Location = New Point(0, 0)
        lbljinIngA10.Name = "lbljinIngA10"
        lbljinIngA10.Size = New Size(102, 149)
        lbljinIngA10.TabIndex = 0
        lbljinIngA10.Text = "진료중"
        lbljinIngA10.TextAlignment = StringAlignment.Center
        pnlP09.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        pnlP09.Controls.Add(TLP_P09)
        pnlP09.Dock = DockStyle.Fill
        pnlP09.Location = New Point(3, 1267)
        pnlP09.Name = "pnlP09"
        pnlP09.Size = New Size(534, 152)
        pnlP09.TabIndex = 8
        TLP_P09.BackColor = SystemColors.Control
        TLP_P09.ColumnCount = 3
        TLP_P09.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        TLP_P09.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 55F))
        TLP_P09.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 20F))
        TLP_P09.Controls.Add(Panel25, 0, 0)
        TLP_P09.Controls.Add(lblDnumA09, 0, 0)
        TLP_P09.Controls.Add(pnljiningbackA9, 2, 0)
        TLP_P09.Dock = DockStyle.Fill
        TLP_P09.Location = New Point(0, 0)
        TLP_P09.Name = "TLP_P09"
        TLP_P09.RowCount = 1
        TLP_P09.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        TLP_P09.Size = New Size(534, 152)
        TLP_P09.TabIndex = 2
        Panel25.Controls.Add(Panel26)
        Panel25.Controls.Add(pnlA09)
        Panel25.Dock = DockStyle.Fill
        Panel25.Location = New Point(136, 3)
        Panel25.Name = "Panel25"
        Panel25.Size = New Size(287, 146)
        Panel25.TabIndex = 8
        Panel26.Controls.Add(lblDnameA09)
        Panel26.Dock = DockStyle.Fill
        Panel26.Location = New Point(0, 0)
        Panel26.Name = "Panel26"
        Panel26.Size = New Size(287, 134)
        Panel26.TabIndex = 0
        lblDnameA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnameA09.Dock = DockStyle.Fill
        lblDnameA09.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        lblDnameA09.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnameA09.Location = New Point(0, 0)
        lblDnameA09.Name = "lblDnameA09"
        lblDnameA09.Size = New Size(287, 134)
        lblDnameA09.TabIndex = 4
        lblDnameA09.Tag = "0"
        lblDnameA09.Text = "홍☆동"
        lblDnameA09.TextAlignment = StringAlignment.Center
        pnlA09.Controls.Add(lblSayuA09)
        pnlA09.Dock = DockStyle.Bottom
        pnlA09.Location = New Point(0, 134)
        pnlA09.Name = "pnlA09"
        pnlA09.Size = New Size(287, 12)
        pnlA09.TabIndex = 1
        lblSayuA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblSayuA09.Dock = DockStyle.Fill
        lblSayuA09.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        lblSayuA09.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblSayuA09.Location = New Point(0, 0)
        lblSayuA09.Name = "lblSayuA09"
        lblSayuA09.Size = New Size(287, 12)
        lblSayuA09.TabIndex = 5
        lblSayuA09.Tag = "0"
        lblSayuA09.Text = "내원사유"
        lblDnumA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnumA09.Dock = DockStyle.Fill
        lblDnumA09.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        lblDnumA09.FontBold = True
        lblDnumA09.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnumA09.Location = New Point(3, 3)
        lblDnumA09.Name = "lblDnumA09"
        lblDnumA09.Size = New Size(127, 146)
        lblDnumA09.TabIndex = 0
        lblDnumA09.Text = "9"
        lblDnumA09.TextAlignment = StringAlignment.Center
        pnljiningbackA9.CanvasColor = SystemColors.Control
        pnljiningbackA9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackA9.Controls.Add(lbljinIngA9)
        pnljiningbackA9.DisabledBackColor = Color.Empty
        pnljiningbackA9.Dock = DockStyle.Fill
        pnljiningbackA9.Location = New Point(429, 6)
        pnljiningbackA9.Margin = New Padding(3, 6, 3, 6)
        pnljiningbackA9.Name = "pnljiningbackA9"
        pnljiningbackA9.Size = New Size(102, 140)
        pnljiningbackA9.Style.Alignment = StringAlignment.Center
        pnljiningbackA9.Style.BackColor1.Color = SystemColors.MenuHighlight
        pnljiningbackA9.Style.BackColor2.Color = SystemColors.MenuHighlight
        pnljiningbackA9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        pnljiningbackA9.Style.CornerDiameter = 10
        pnljiningbackA9.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackA9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        pnljiningbackA9.Style.GradientAngle = 90
        pnljiningbackA9.TabIndex = 2
        lbljinIngA9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngA9.Dock = DockStyle.Fill
        lbljinIngA9.ForeColor = Color.White
        lbljinIngA9.Location = New Point(0, 0)
        lbljinIngA9.Name = "lbljinIngA9"
        lbljinIngA9.Size = New Size(102, 140)
        lbljinIngA9.TabIndex = 0
        lbljinIngA9.Text = "진료중"
        lbljinIngA9.TextAlignment = StringAlignment.Center
        pnlP08.Appearance.BackColor = Color.White
        pnlP08.Appearance.Options.UseBackColor = True
        pnlP08.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        pnlP08.Controls.Add(TLP_P08)
        pnlP08.Dock = DockStyle.Fill
        pnlP08.Location = New Point(3, 1109)
        pnlP08.Name = "pnlP08"
        pnlP08.Size = New Size(534, 152)
        pnlP08.TabIndex = 8
        TLP_P08.ColumnCount = 3
        TLP_P08.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        TLP_P08.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 55F))
        TLP_P08.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 20F))
        TLP_P08.Controls.Add(Panel22, 0, 0)
        TLP_P08.Controls.Add(Row8NumberLabel, 0, 0)
        TLP_P08.Controls.Add(pnljiningbackA8, 2, 0)
        TLP_P08.Dock = DockStyle.Fill
        TLP_P08.Location = New Point(0, 0)
        TLP_P08.Name = "TLP_P08"
        TLP_P08.RowCount = 1
        TLP_P08.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        TLP_P08.Size = New Size(534, 152)
        TLP_P08.TabIndex = 2
        Panel22.Controls.Add(Panel23)
        Panel22.Controls.Add(Row8Panel)
        Panel22.Dock = DockStyle.Fill
        Panel22.Location = New Point(136, 3)
        Panel22.Name = "Panel22"
        Panel22.Size = New Size(287, 146)
        Panel22.TabIndex = 8
        Panel23.Controls.Add(lblDnameA08)
        Panel23.Dock = DockStyle.Fill
        Panel23.Location = New Point(0, 0)
        Panel23.Name = "Panel23"
        Panel23.Size = New Size(287, 134)
        Panel23.TabIndex = 0
        lblDnameA08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnameA08.Dock = DockStyle.Fill
        lblDnameA08.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        lblDnameA08.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnameA08.Location = New Point(0, 0)
        lblDnameA08.Name = "lblDnameA08"
        lblDnameA08.Size = New Size(287, 134)
        lblDnameA08.TabIndex = 4
        lblDnameA08.Tag = "0"
        lblDnameA08.Text = "홍☆동"
        lblDnameA08.TextAlignment = StringAlignment.Center
        Row8Panel.Controls.Add(Row8SayuLabel)
        Row8Panel.Dock = DockStyle.Bottom
        Row8Panel.Location = New Point(0, 134)
        Row8Panel.Name = "pnlA08"
        Row8Panel.Size = New Size(287, 12)
        Row8Panel.TabIndex = 1
        Row8SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Row8SayuLabel.Dock = DockStyle.Fill
        Row8SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Row8SayuLabel.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Row8SayuLabel.Location = New Point(0, 0)
        Row8SayuLabel.Name = "lblSayuA08"
        Row8SayuLabel.Size = New Size(287, 12)
        Row8SayuLabel.TabIndex = 5
        Row8SayuLabel.Tag = "0"
        Row8SayuLabel.Text = "내원사유"
        Row8NumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Row8NumberLabel.Dock = DockStyle.Fill
        Row8NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Row8NumberLabel.FontBold = True
        Row8NumberLabel.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Row8NumberLabel.Location = New Point(3, 3)
        Row8NumberLabel.Name = "lblDnumA08"
        Row8NumberLabel.Size = New Size(127, 146)
        Row8NumberLabel.TabIndex = 0
        Row8NumberLabel.Text = "8"
        Row8NumberLabel.TextAlignment = StringAlignment.Center
        pnljiningbackA8.CanvasColor = SystemColors.Control
        pnljiningbackA8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackA8.Controls.Add(lbljinIngA8)
        pnljiningbackA8.DisabledBackColor = Color.Empty
        pnljiningbackA8.Dock = DockStyle.Fill
        pnljiningbackA8.Location = New Point(429, 6)
        pnljiningbackA8.Margin = New Padding(3, 6, 3, 6)
        pnljiningbackA8.Name = "pnljiningbackA8"
        pnljiningbackA8.Size = New Size(102, 140)
        pnljiningbackA8.Style.Alignment = StringAlignment.Center
        pnljiningbackA8.Style.BackColor1.Color = SystemColors.MenuHighlight
        pnljiningbackA8.Style.BackColor2.Color = SystemColors.MenuHighlight
        pnljiningbackA8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        pnljiningbackA8.Style.CornerDiameter = 10
        pnljiningbackA8.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackA8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        pnljiningbackA8.Style.GradientAngle = 90
        pnljiningbackA8.TabIndex = 2
        lbljinIngA8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngA8.Dock = DockStyle.Fill
        lbljinIngA8.ForeColor = Color.White
        lbljinIngA8.Location = New Point(0, 0)
        lbljinIngA8.Name = "lbljinIngA8"
        lbljinIngA8.Size = New Size(102, 140)
        lbljinIngA8.TabIndex = 0
        lbljinIngA8.Text = "진료중"
        lbljinIngA8.TextAlignment = StringAlignment.Center
        PagePanel07.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PagePanel07.Controls.Add(PageTable07)
        PagePanel07.Dock = DockStyle.Fill
        PagePanel07.Location = New Point(3, 951)
        PagePanel07.Name = "pnlP07"
        PagePanel07.Size = New Size(534, 152)
        PagePanel07.TabIndex = 8
        PageTable07.BackColor = SystemColors.Control
        PageTable07.ColumnCount = 3
        PageTable07.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        PageTable07.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 55F))
        PageTable07.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 20F))
        PageTable07.Controls.Add(Panel19, 0, 0)
        PageTable07.Controls.Add(Row7NumberLabel, 0, 0)
        PageTable07.Controls.Add(pnljiningbackA7, 2, 0)
        PageTable07.Dock = DockStyle.Fill
        PageTable07.Location = New Point(0, 0)
        PageTable07.Name = "TLP_P07"
        PageTable07.RowCount = 1
        PageTable07.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        PageTable07.Size = New Size(534, 152)
        PageTable07.TabIndex = 2
        Panel19.Controls.Add(Panel20)
        Panel19.Controls.Add(Row7Panel)
        Panel19.Dock = DockStyle.Fill
        Panel19.Location = New Point(136, 3)
        Panel19.Name = "Panel19"
        Panel19.Size = New Size(287, 146)
        Panel19.TabIndex = 8
        Panel20.Controls.Add(lblDnameA07)
        Panel20.Dock = DockStyle.Fill
        Panel20.Location = New Point(0, 0)
        Panel20.Name = "Panel20"
        Panel20.Size = New Size(287, 134)
        Panel20.TabIndex = 0
        lblDnameA07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnameA07.Dock = DockStyle.Fill
        lblDnameA07.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        lblDnameA07.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnameA07.Location = New Point(0, 0)
        lblDnameA07.Name = "lblDnameA07"
        lblDnameA07.Size = New Size(287, 134)
        lblDnameA07.TabIndex = 4
        lblDnameA07.Tag = "0"
        lblDnameA07.Text = "홍☆동"
        lblDnameA07.TextAlignment = StringAlignment.Center
        Row7Panel.Controls.Add(Row7SayuLabel)
        Row7Panel.Dock = DockStyle.Bottom
        Row7Panel.Location = New Point(0, 134)
        Row7Panel.Name = "pnlA07"
        Row7Panel.Size = New Size(287, 12)
        Row7Panel.TabIndex = 1
        Row7SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Row7SayuLabel.Dock = DockStyle.Fill
        Row7SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Row7SayuLabel.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Row7SayuLabel.Location = New Point(0, 0)
        Row7SayuLabel.Name = "lblSayuA07"
        Row7SayuLabel.Size = New Size(287, 12)
        Row7SayuLabel.TabIndex = 5
        Row7SayuLabel.Tag = "0"
        Row7SayuLabel.Text = "내원사유"
        Row7NumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Row7NumberLabel.Dock = DockStyle.Fill
        Row7NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Row7NumberLabel.FontBold = True
        Row7NumberLabel.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Row7NumberLabel.Location = New Point(3, 3)
        Row7NumberLabel.Name = "lblDnumA07"
        Row7NumberLabel.Size = New Size(127, 146)
        Row7NumberLabel.TabIndex = 0
        Row7NumberLabel.Text = "7"
        Row7NumberLabel.TextAlignment = StringAlignment.Center
        pnljiningbackA7.CanvasColor = SystemColors.Control
        pnljiningbackA7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackA7.Controls.Add(lbljinIngA7)
        pnljiningbackA7.DisabledBackColor = Color.Empty
        pnljiningbackA7.Dock = DockStyle.Fill
        pnljiningbackA7.Location = New Point(429, 6)
        pnljiningbackA7.Margin = New Padding(3, 6, 3, 6)
        pnljiningbackA7.Name = "pnljiningbackA7"
        pnljiningbackA7.Size = New Size(102, 140)
        pnljiningbackA7.Style.Alignment = StringAlignment.Center
        pnljiningbackA7.Style.BackColor1.Color = SystemColors.MenuHighlight
        pnljiningbackA7.Style.BackColor2.Color = SystemColors.MenuHighlight
        pnljiningbackA7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        pnljiningbackA7.Style.CornerDiameter = 10
        pnljiningbackA7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackA7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        pnljiningbackA7.Style.GradientAngle = 90
        pnljiningbackA7.TabIndex = 2
        lbljinIngA7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngA7.Dock = DockStyle.Fill
        lbljinIngA7.ForeColor = Color.White
        lbljinIngA7.Location = New Point(0, 0)
        lbljinIngA7.Name = "lbljinIngA7"
        lbljinIngA7.Size = New Size(102, 140)
        lbljinIngA7.TabIndex = 0
        lbljinIngA7.Text = "진료중"
        lbljinIngA7.TextAlignment = StringAlignment.Center
        PagePanel06.Appearance.BackColor = Color.White
        PagePanel06.Appearance.Options.UseBackColor = True
        PagePanel06.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PagePanel06.Controls.Add(PageTable06)
        PagePanel06.Dock = DockStyle.Fill
        PagePanel06.Location = New Point(3, 793)
        PagePanel06.Name = "pnlP06"
        PagePanel06.Size = New Size(534, 152)
        PagePanel06.TabIndex = 8
        PageTable06.ColumnCount = 3
        PageTable06.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        PageTable06.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 55F))
        PageTable06.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 20F))
        PageTable06.Controls.Add(Panel16, 0, 0)
        PageTable06.Controls.Add(Row6NumberLabel, 0, 0)
        PageTable06.Controls.Add(pnljiningbackA6, 2, 0)
        PageTable06.Dock = DockStyle.Fill
        PageTable06.Location = New Point(0, 0)
        PageTable06.Name = "TLP_P06"
        PageTable06.RowCount = 1
        PageTable06.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        PageTable06.Size = New Size(534, 152)
        PageTable06.TabIndex = 2
        Panel16.Controls.Add(Panel17)
        Panel16.Controls.Add(Row6Panel)
        Panel16.Dock = DockStyle.Fill
        Panel16.Location = New Point(136, 3)
        Panel16.Name = "Panel16"
        Panel16.Size = New Size(287, 146)
        Panel16.TabIndex = 8
        Panel17.Controls.Add(lblDnameA06)
        Panel17.Dock = DockStyle.Fill
        Panel17.Location = New Point(0, 0)
        Panel17.Name = "Panel17"
        Panel17.Size = New Size(287, 134)
        Panel17.TabIndex = 0
        lblDnameA06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnameA06.Dock = DockStyle.Fill
        lblDnameA06.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        lblDnameA06.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnameA06.Location = New Point(0, 0)
        lblDnameA06.Name = "lblDnameA06"
        lblDnameA06.Size = New Size(287, 134)
        lblDnameA06.TabIndex = 4
        lblDnameA06.Tag = "0"
        lblDnameA06.Text = "홍☆동"
        lblDnameA06.TextAlignment = StringAlignment.Center
        Row6Panel.Controls.Add(Row6SayuLabel)
        Row6Panel.Dock = DockStyle.Bottom
        Row6Panel.Location = New Point(0, 134)
        Row6Panel.Name = "pnlA06"
        Row6Panel.Size = New Size(287, 12)
        Row6Panel.TabIndex = 1
        Row6SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Row6SayuLabel.Dock = DockStyle.Fill
        Row6SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Row6SayuLabel.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Row6SayuLabel.Location = New Point(0, 0)
        Row6SayuLabel.Name = "lblSayuA06"
        Row6SayuLabel.Size = New Size(287, 12)
        Row6SayuLabel.TabIndex = 5
        Row6SayuLabel.Tag = "0"
        Row6SayuLabel.Text = "내원사유"
        Row6NumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Row6NumberLabel.Dock = DockStyle.Fill
        Row6NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Row6NumberLabel.FontBold = True
        Row6NumberLabel.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Row6NumberLabel.Location = New Point(3, 3)
        Row6NumberLabel.Name = "lblDnumA06"
        Row6NumberLabel.Size = New Size(127, 146)
        Row6NumberLabel.TabIndex = 0
        Row6NumberLabel.Text = "6"
        Row6NumberLabel.TextAlignment = StringAlignment.Center
        pnljiningbackA6.CanvasColor = SystemColors.Control
        pnljiningbackA6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackA6.Controls.Add(lbljinIngA6)
        pnljiningbackA6.DisabledBackColor = Color.Empty
        pnljiningbackA6.Dock = DockStyle.Fill
        pnljiningbackA6.Location = New Point(429, 6)
        pnljiningbackA6.Margin = New Padding(3, 6, 3, 6)
        pnljiningbackA6.Name = "pnljiningbackA6"
        pnljiningbackA6.Size = New Size(102, 140)
        pnljiningbackA6.Style.Alignment = StringAlignment.Center
        pnljiningbackA6.Style.BackColor1.Color = SystemColors.MenuHighlight
        pnljiningbackA6.Style.BackColor2.Color = SystemColors.MenuHighlight
        pnljiningbackA6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        pnljiningbackA6.Style.CornerDiameter = 10
        pnljiningbackA6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackA6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        pnljiningbackA6.Style.GradientAngle = 90
        pnljiningbackA6.TabIndex = 2
        lbljinIngA6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngA6.Dock = DockStyle.Fill
        lbljinIngA6.ForeColor = Color.White
        lbljinIngA6.Location = New Point(0, 0)
        lbljinIngA6.Name = "lbljinIngA6"
        lbljinIngA6.Size = New Size(102, 140)
        lbljinIngA6.TabIndex = 0
        lbljinIngA6.Text = "진료중"
        lbljinIngA6.TextAlignment = StringAlignment.Center
        PagePanel05.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PagePanel05.Controls.Add(PageTable05)
        PagePanel05.Dock = DockStyle.Fill
        PagePanel05.Location = New Point(3, 635)
        PagePanel05.Name = "pnlP05"
        PagePanel05.Size = New Size(534, 152)
        PagePanel05.TabIndex = 8
        PageTable05.BackColor = SystemColors.Control
        PageTable05.ColumnCount = 3
        PageTable05.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        PageTable05.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 55F))
        PageTable05.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 20F))
        PageTable05.Controls.Add(Panel13, 0, 0)
        PageTable05.Controls.Add(Row5NumberLabel, 0, 0)
        PageTable05.Controls.Add(pnljiningbackA5, 2, 0)
        PageTable05.Dock = DockStyle.Fill
        PageTable05.Location = New Point(0, 0)
        PageTable05.Name = "TLP_P05"
        PageTable05.RowCount = 1
        PageTable05.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        PageTable05.Size = New Size(534, 152)
        PageTable05.TabIndex = 2
        Panel13.Controls.Add(Panel14)
        Panel13.Controls.Add(Row5Panel)
        Panel13.Dock = DockStyle.Fill
        Panel13.Location = New Point(136, 3)
        Panel13.Name = "Panel13"
        Panel13.Size = New Size(287, 146)
        Panel13.TabIndex = 8
        Panel14.Controls.Add(lblDnameA05)
        Panel14.Dock = DockStyle.Fill
        Panel14.Location = New Point(0, 0)
        Panel14.Name = "Panel14"
        Panel14.Size = New Size(287, 134)
        Panel14.TabIndex = 0
        lblDnameA05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblDnameA05.Dock = DockStyle.Fill
        lblDnameA05.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        lblDnameA05.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        lblDnameA05.Location = New Point(0, 0)
        lblDnameA05.Name = "lblDnameA05"
        lblDnameA05.Size = New Size(287, 134)
        lblDnameA05.TabIndex = 4
        lblDnameA05.Tag = "0"
        lblDnameA05.Text = "홍☆동"
        lblDnameA05.TextAlignment = StringAlignment.Center
        Row5Panel.Controls.Add(Row5SayuLabel)
        Row5Panel.Dock = DockStyle.Bottom
        Row5Panel.Location = New Point(0, 134)
        Row5Panel.Name = "pnlA05"
        Row5Panel.Size = New Size(287, 12)
        Row5Panel.TabIndex = 1
        Row5SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Row5SayuLabel.Dock = DockStyle.Fill
        Row5SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Row5SayuLabel.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Row5SayuLabel.Location = New Point(0, 0)
        Row5SayuLabel.Name = "lblSayuA05"
        Row5SayuLabel.Size = New Size(287, 12)
        Row5SayuLabel.TabIndex = 5
        Row5SayuLabel.Tag = "0"
        Row5SayuLabel.Text = "내원사유"
        Row5NumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Row5NumberLabel.Dock = DockStyle.Fill
        Row5NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Row5NumberLabel.FontBold = True
        Row5NumberLabel.ForeColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Row5NumberLabel.Location = New Point(3, 3)
        Row5NumberLabel.Name = "lblDnumA05"
        Row5NumberLabel.Size = New Size(127, 146)
        Row5NumberLabel.TabIndex = 0
        Row5NumberLabel.Text = "5"
        Row5NumberLabel.TextAlignment = StringAlignment.Center
        pnljiningbackA5.CanvasColor = SystemColors.Control
        pnljiningbackA5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnljiningbackA5.Controls.Add(lbljinIngA5)
        pnljiningbackA5.DisabledBackColor = Color.Empty
        pnljiningbackA5.Dock = DockStyle.Fill
        pnljiningbackA5.Location = New Point(429, 6)
        pnljiningbackA5.Margin = New Padding(3, 6, 3, 6)
        pnljiningbackA5.Name = "pnljiningbackA5"
        pnljiningbackA5.Size = New Size(102, 140)
        pnljiningbackA5.Style.Alignment = StringAlignment.Center
        pnljiningbackA5.Style.BackColor1.Color = SystemColors.MenuHighlight
        pnljiningbackA5.Style.BackColor2.Color = SystemColors.MenuHighlight
        pnljiningbackA5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        pnljiningbackA5.Style.CornerDiameter = 10
        pnljiningbackA5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        pnljiningbackA5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        pnljiningbackA5.Style.GradientAngle = 90
        pnljiningbackA5.TabIndex = 2
        lbljinIngA5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lbljinIngA5.Dock = DockStyle.Fill
        lbljinIngA5.ForeColor = Color.White
        lbljinIngA5.Location = New Point(0, 0)
        lbljinIngA5.Name = "lbljinIngA5"
        lbljinIngA5.Size = New Size(102, 140)
        lbljinIngA5.TabIndex = 0
        lbljinIngA5.Text = "진료중"
        lbljinIngA5.TextAlignment = StringAlignment.Center
        PagePanel04.Appearance.BackColor = Color.White
        PagePanel04.Appearance.Options.UseBackColor = True
        PagePanel04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PagePanel04.Controls.Add(PageTable04)
        PagePanel04.Dock = DockStyle.Fill
        PagePanel04.Location = New Point(3, 477)
    End Sub

End Class
