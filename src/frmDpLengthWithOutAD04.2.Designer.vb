Partial Class frmDpLengthWithOutAD04
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        ' 
        ' pnlBB03
        ' 
        Me.pnlBB03.TabIndex = 0
        ' 
        ' lblDnameB03
        ' 
        Me.lblDnameB03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblDnameA13
        ' 
        Me.lblDnameA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA13.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA13.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA13.Name = "lblDnameA13"
        Me.lblDnameA13.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA13.TabIndex = 4
        Me.lblDnameA13.Tag = "0"
        Me.lblDnameA13.Text = "홍☆동"
        Me.lblDnameA13.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' pnlA13
        ' 
        Me.pnlA13.Controls.Add(Me.lblSayuA13)
        Me.pnlA13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA13.Location = New System.Drawing.Point(0, 54)
        Me.pnlA13.Name = "pnlA13"
        Me.pnlA13.Size = New System.Drawing.Size(283, 12)
        Me.pnlA13.TabIndex = 1
        ' 
        ' DescriptionLabelB03
        ' 
        Me.DescriptionLabelB03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblSayuA13
        ' 
        Me.lblSayuA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA13.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA13.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA13.Name = "lblSayuA13"
        Me.lblSayuA13.Size = New System.Drawing.Size(283, 12)
        Me.lblSayuA13.TabIndex = 5
        Me.lblSayuA13.Tag = "0"
        Me.lblSayuA13.Text = "내원사유"
        ' 
        ' NumberLabelB03
        ' 
        Me.NumberLabelB03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblDnumA13
        ' 
        Me.lblDnumA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA13.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA13.FontBold = True
        Me.lblDnumA13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA13.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA13.Name = "lblDnumA13"
        Me.lblDnumA13.Size = New System.Drawing.Size(125, 66)
        Me.lblDnumA13.TabIndex = 0
        Me.lblDnumA13.Text = "13"
        Me.lblDnumA13.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' pnljiningbackA13
        ' 
        Me.pnljiningbackA13.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA13.Controls.Add(Me.lbljinIngA13)
        Me.pnljiningbackA13.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA13.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA13.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA13.Name = "pnljiningbackA13"
        Me.pnljiningbackA13.Size = New System.Drawing.Size(100, 60)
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
        ' lbljinIngA13
        ' 
        Me.lbljinIngA13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA13.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA13.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA13.Name = "lbljinIngA13"
        Me.lbljinIngA13.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA13.TabIndex = 0
        Me.lbljinIngA13.Text = "진료중"
        Me.lbljinIngA13.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' PanelEx14
        ' 
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx14.Controls.Add(Me.TLP_P12)
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx14.Location = New System.Drawing.Point(3, 946)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 12
        ' 
        ' TLP_P12
        ' 
        Me.TLP_P12.ColumnCount = 3
        Me.TLP_P12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P12.Controls.Add(Me.pnlNSb02, 0, 0)
        Me.TLP_P12.Controls.Add(Me.lblDnumA12, 0, 0)
        Me.TLP_P12.Controls.Add(Me.pnljiningbackA12, 2, 0)
        Me.TLP_P12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P12.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P12.Name = "TLP_P12"
        Me.TLP_P12.RowCount = 1
        Me.TLP_P12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P12.Size = New System.Drawing.Size(526, 72)
        Me.TLP_P12.TabIndex = 1
        ' 
        ' pnlNSb02
        ' 
        Me.pnlNSb02.Controls.Add(Me.pnlBB02)
        Me.pnlNSb02.Controls.Add(Me.pnlA12)
        Me.pnlNSb02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSb02.Location = New System.Drawing.Point(134, 3)
        Me.pnlNSb02.Name = "pnlNSb02"
        Me.pnlNSb02.Size = New System.Drawing.Size(283, 66)
        Me.pnlNSb02.TabIndex = 14
        ' 
        ' pnlBB02
        ' 
        Me.pnlBB02.Controls.Add(Me.lblDnameA12)
        Me.pnlBB02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBB02.Location = New System.Drawing.Point(0, 0)
        Me.pnlBB02.Name = "pnlBB02"
        Me.pnlBB02.Size = New System.Drawing.Size(283, 54)
        Me.pnlBB02.TabIndex = 0
        ' 
        ' lblDnameB02
        ' 
        Me.lblDnameB02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblDnameA12
        ' 
        Me.lblDnameA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA12.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA12.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA12.Name = "lblDnameA12"
        Me.lblDnameA12.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA12.TabIndex = 4
        Me.lblDnameA12.Tag = "0"
        Me.lblDnameA12.Text = "홍☆동"
        Me.lblDnameA12.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' pnlA12
        ' 
        Me.pnlA12.Controls.Add(Me.lblSayuA12)
        Me.pnlA12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA12.Location = New System.Drawing.Point(0, 54)
        Me.pnlA12.Name = "pnlA12"
        Me.pnlA12.Size = New System.Drawing.Size(283, 12)
        Me.pnlA12.TabIndex = 1
        ' 
        ' DescriptionLabelB02
        ' 
        Me.DescriptionLabelB02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblSayuA12
        ' 
        Me.lblSayuA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA12.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA12.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA12.Name = "lblSayuA12"
        Me.lblSayuA12.Size = New System.Drawing.Size(283, 12)
        Me.lblSayuA12.TabIndex = 5
        Me.lblSayuA12.Tag = "0"
        Me.lblSayuA12.Text = "내원사유"
        ' 
        ' NumberLabelB02
        ' 
        Me.NumberLabelB02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblDnumA12
        ' 
        Me.lblDnumA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA12.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA12.FontBold = True
        Me.lblDnumA12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA12.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA12.Name = "lblDnumA12"
        Me.lblDnumA12.Size = New System.Drawing.Size(125, 66)
        Me.lblDnumA12.TabIndex = 0
        Me.lblDnumA12.Text = "12"
        Me.lblDnumA12.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' pnljiningbackA12
        ' 
        Me.pnljiningbackA12.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA12.Controls.Add(Me.lbljinIngA12)
        Me.pnljiningbackA12.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA12.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA12.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA12.Name = "pnljiningbackA12"
        Me.pnljiningbackA12.Size = New System.Drawing.Size(100, 60)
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
        ' lbljinIngA12
        ' 
        Me.lbljinIngA12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA12.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA12.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA12.Name = "lbljinIngA12"
        Me.lbljinIngA12.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA12.TabIndex = 0
        Me.lbljinIngA12.Text = "진료중"
        Me.lbljinIngA12.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' pnlJinTitle2
        ' 
        Me.pnlJinTitle2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlJinTitle2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlJinTitle2.Controls.Add(Me.TableLayoutPanel15)
        Me.pnlJinTitle2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlJinTitle2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlJinTitle2.Location = New System.Drawing.Point(3, 3)
        Me.pnlJinTitle2.Name = "pnlJinTitle2"
        Me.pnlJinTitle2.Size = New System.Drawing.Size(527, 79)
        Me.pnlJinTitle2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlJinTitle2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.pnlJinTitle2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.pnlJinTitle2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlJinTitle2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlJinTitle2.Style.GradientAngle = 90
        Me.pnlJinTitle2.TabIndex = 4
        ' 
        ' TableLayoutPanel15
        ' 
        Me.TableLayoutPanel15.ColumnCount = 2
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.lblJinTitle2, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.lblJinTitleNum2, 0, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(527, 79)
        Me.TableLayoutPanel15.TabIndex = 0
        ' 
        ' lblJinTitle2
        ' 
        Me.lblJinTitle2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinTitle2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinTitle2.Font = New System.Drawing.Font("나눔고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinTitle2.ForeColor = System.Drawing.Color.White
        Me.lblJinTitle2.Location = New System.Drawing.Point(134, 3)
        Me.lblJinTitle2.Name = "lblJinTitle2"
        Me.lblJinTitle2.Size = New System.Drawing.Size(390, 73)
        Me.lblJinTitle2.TabIndex = 1
        Me.lblJinTitle2.Text = "신경외과"
        Me.lblJinTitle2.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' lblJinTitleNum2
        ' 
        Me.lblJinTitleNum2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinTitleNum2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinTitleNum2.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJinTitleNum2.ForeColor = System.Drawing.Color.White
        Me.lblJinTitleNum2.Location = New System.Drawing.Point(3, 3)
        Me.lblJinTitleNum2.Name = "lblJinTitleNum2"
        Me.lblJinTitleNum2.Size = New System.Drawing.Size(125, 73)
        Me.lblJinTitleNum2.TabIndex = 0
        Me.lblJinTitleNum2.Text = "01"
        Me.lblJinTitleNum2.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' PanelEx17
        ' 
        Me.PanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx17.Controls.Add(Me.TLP_P11)
        Me.PanelEx17.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx17.Location = New System.Drawing.Point(3, 868)
        Me.PanelEx17.Name = "PanelEx17"
        Me.PanelEx17.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx17.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx17.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx17.Style.GradientAngle = 90
        Me.PanelEx17.TabIndex = 5
        ' 
        ' TLP_P11
        ' 
        Me.TLP_P11.BackColor = System.Drawing.SystemColors.Control
        Me.TLP_P11.ColumnCount = 3
        Me.TLP_P11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P11.Controls.Add(Me.pnlNSb01, 0, 0)
        Me.TLP_P11.Controls.Add(Me.lblDnumA11, 0, 0)
        Me.TLP_P11.Controls.Add(Me.pnljiningbackA11, 2, 0)
        Me.TLP_P11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P11.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P11.Name = "TLP_P11"
        Me.TLP_P11.RowCount = 1
        Me.TLP_P11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P11.Size = New System.Drawing.Size(526, 72)
        Me.TLP_P11.TabIndex = 0
        ' 
        ' pnlNSb01
        ' 
        Me.pnlNSb01.Controls.Add(Me.pnlBB01)
        Me.pnlNSb01.Controls.Add(Me.pnlA11)
        Me.pnlNSb01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSb01.Location = New System.Drawing.Point(134, 3)
        Me.pnlNSb01.Name = "pnlNSb01"
        Me.pnlNSb01.Size = New System.Drawing.Size(283, 66)
        Me.pnlNSb01.TabIndex = 13
        ' 
        ' pnlBB01
        ' 
        Me.pnlBB01.Controls.Add(Me.lblDnameA11)
        Me.pnlBB01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBB01.Location = New System.Drawing.Point(0, 0)
        Me.pnlBB01.Name = "pnlBB01"
        Me.pnlBB01.Size = New System.Drawing.Size(283, 54)
        Me.pnlBB01.TabIndex = 0
        ' 
        ' lblDnameB01
        ' 
        Me.lblDnameB01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblDnameA11
        ' 
        Me.lblDnameA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA11.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA11.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA11.Name = "lblDnameA11"
        Me.lblDnameA11.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA11.TabIndex = 4
        Me.lblDnameA11.Tag = "0"
        Me.lblDnameA11.Text = "홍☆동"
        Me.lblDnameA11.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' pnlA11
        ' 
        Me.pnlA11.Controls.Add(Me.lblSayuA11)
        Me.pnlA11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA11.Location = New System.Drawing.Point(0, 54)
        Me.pnlA11.Name = "pnlA11"
        Me.pnlA11.Size = New System.Drawing.Size(283, 12)
        Me.pnlA11.TabIndex = 1
        ' 
        ' DescriptionLabelB01
        ' 
        Me.DescriptionLabelB01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblSayuA11
        ' 
        Me.lblSayuA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA11.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA11.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA11.Name = "lblSayuA11"
        Me.lblSayuA11.Size = New System.Drawing.Size(283, 12)
        Me.lblSayuA11.TabIndex = 5
        Me.lblSayuA11.Tag = "0"
        Me.lblSayuA11.Text = "내원사유"
        ' 
        ' NumberLabelB01
        ' 
        Me.NumberLabelB01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblDnumA11
        ' 
        Me.lblDnumA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA11.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA11.FontBold = True
        Me.lblDnumA11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA11.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA11.Name = "lblDnumA11"
        Me.lblDnumA11.Size = New System.Drawing.Size(125, 66)
        Me.lblDnumA11.TabIndex = 0
        Me.lblDnumA11.Text = "11"
        Me.lblDnumA11.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' pnljiningbackA11
        ' 
        Me.pnljiningbackA11.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA11.Controls.Add(Me.lbljinIngA11)
        Me.pnljiningbackA11.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA11.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA11.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA11.Name = "pnljiningbackA11"
        Me.pnljiningbackA11.Size = New System.Drawing.Size(100, 60)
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
        ' lbljinIngA11
        ' 
        Me.lbljinIngA11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA11.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA11.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA11.Name = "lbljinIngA11"
        Me.lbljinIngA11.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA11.TabIndex = 0
        Me.lbljinIngA11.Text = "진료중"
        Me.lbljinIngA11.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' PanelEx43
        ' 
        Me.PanelEx43.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx43.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx43.Controls.Add(Me.TLP_P14)
        Me.PanelEx43.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx43.Location = New System.Drawing.Point(3, 1102)
        Me.PanelEx43.Name = "PanelEx43"
        Me.PanelEx43.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx43.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx43.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx43.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx43.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx43.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx43.Style.GradientAngle = 90
        Me.PanelEx43.TabIndex = 32
        ' 
        ' TLP_P14
        ' 
        Me.TLP_P14.ColumnCount = 3
        Me.TLP_P14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P14.Controls.Add(Me.pnlNSb04, 0, 0)
        Me.TLP_P14.Controls.Add(Me.lblDnumA14, 0, 0)
        Me.TLP_P14.Controls.Add(Me.pnljiningbackA14, 2, 0)
        Me.TLP_P14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P14.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P14.Name = "TLP_P14"
        Me.TLP_P14.RowCount = 1
        Me.TLP_P14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P14.Size = New System.Drawing.Size(526, 72)
        Me.TLP_P14.TabIndex = 1
        ' 
        ' pnlNSb04
        ' 
        Me.pnlNSb04.Controls.Add(Me.pnlBB04)
        Me.pnlNSb04.Controls.Add(Me.pnlA14)
        Me.pnlNSb04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSb04.Location = New System.Drawing.Point(134, 3)
        Me.pnlNSb04.Name = "pnlNSb04"
        Me.pnlNSb04.Size = New System.Drawing.Size(283, 66)
        Me.pnlNSb04.TabIndex = 16
        ' 
        ' pnlBB04
        ' 
        Me.pnlBB04.Controls.Add(Me.lblDnameA14)
        Me.pnlBB04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBB04.Location = New System.Drawing.Point(0, 0)
        Me.pnlBB04.Name = "pnlBB04"
        Me.pnlBB04.Size = New System.Drawing.Size(283, 54)
        Me.pnlBB04.TabIndex = 0
        ' 
        ' lblDnameB04
        ' 
        Me.lblDnameB04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblDnameA14
        ' 
        Me.lblDnameA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA14.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA14.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA14.Name = "lblDnameA14"
        Me.lblDnameA14.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA14.TabIndex = 4
        Me.lblDnameA14.Tag = "0"
        Me.lblDnameA14.Text = "홍☆동"
        Me.lblDnameA14.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' pnlA14
        ' 
        Me.pnlA14.Controls.Add(Me.lblSayuA14)
        Me.pnlA14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA14.Location = New System.Drawing.Point(0, 54)
        Me.pnlA14.Name = "pnlA14"
        Me.pnlA14.Size = New System.Drawing.Size(283, 12)
        Me.pnlA14.TabIndex = 1
        ' 
        ' DescriptionLabelB04
        ' 
        Me.DescriptionLabelB04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblSayuA14
        ' 
        Me.lblSayuA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA14.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA14.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA14.Name = "lblSayuA14"
        Me.lblSayuA14.Size = New System.Drawing.Size(283, 12)
        Me.lblSayuA14.TabIndex = 5
        Me.lblSayuA14.Tag = "0"
        Me.lblSayuA14.Text = "내원사유"
        ' 
        ' NumberLabelB04
        ' 
        Me.NumberLabelB04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblDnumA14
        ' 
        Me.lblDnumA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA14.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA14.FontBold = True
        Me.lblDnumA14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA14.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA14.Name = "lblDnumA14"
        Me.lblDnumA14.Size = New System.Drawing.Size(125, 66)
        Me.lblDnumA14.TabIndex = 0
        Me.lblDnumA14.Text = "14"
        Me.lblDnumA14.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' pnljiningbackA14
        ' 
        Me.pnljiningbackA14.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA14.Controls.Add(Me.lbljinIngA14)
        Me.pnljiningbackA14.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA14.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA14.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA14.Name = "pnljiningbackA14"
        Me.pnljiningbackA14.Size = New System.Drawing.Size(100, 60)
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
        ' lbljinIngA14
        ' 
        Me.lbljinIngA14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA14.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA14.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA14.Name = "lbljinIngA14"
        Me.lbljinIngA14.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA14.TabIndex = 0
        Me.lbljinIngA14.Text = "진료중"
        Me.lbljinIngA14.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' PanelEx45
        ' 
        Me.PanelEx45.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx45.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx45.Controls.Add(Me.TLP_P15)
        Me.PanelEx45.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx45.Location = New System.Drawing.Point(3, 1180)
        Me.PanelEx45.Name = "PanelEx45"
        Me.PanelEx45.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx45.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx45.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx45.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx45.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx45.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx45.Style.GradientAngle = 90
        Me.PanelEx45.TabIndex = 36
        ' 
        ' TLP_P15
        ' 
        Me.TLP_P15.BackColor = System.Drawing.SystemColors.Control
        Me.TLP_P15.ColumnCount = 3
        Me.TLP_P15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P15.Controls.Add(Me.pnlNSb05, 0, 0)
        Me.TLP_P15.Controls.Add(Me.lblDnumA15, 0, 0)
        Me.TLP_P15.Controls.Add(Me.pnljiningbackA15, 2, 0)
        Me.TLP_P15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P15.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P15.Name = "TLP_P15"
        Me.TLP_P15.RowCount = 1
        Me.TLP_P15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P15.Size = New System.Drawing.Size(526, 72)
        Me.TLP_P15.TabIndex = 1
        ' 
        ' pnlNSb05
        ' 
        Me.pnlNSb05.Controls.Add(Me.pnlBB05)
        Me.pnlNSb05.Controls.Add(Me.pnlA15)
        Me.pnlNSb05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSb05.Location = New System.Drawing.Point(134, 3)
        Me.pnlNSb05.Name = "pnlNSb05"
        Me.pnlNSb05.Size = New System.Drawing.Size(283, 66)
        Me.pnlNSb05.TabIndex = 17
        ' 
        ' pnlBB05
        ' 
        Me.pnlBB05.Controls.Add(Me.lblDnameA15)
        Me.pnlBB05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBB05.Location = New System.Drawing.Point(0, 0)
        Me.pnlBB05.Name = "pnlBB05"
        Me.pnlBB05.Size = New System.Drawing.Size(283, 54)
        Me.pnlBB05.TabIndex = 0
        ' 
        ' lblDnameB05
        ' 
        Me.lblDnameB05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblDnameA15
        ' 
        Me.lblDnameA15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA15.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA15.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA15.Name = "lblDnameA15"
        Me.lblDnameA15.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA15.TabIndex = 4
        Me.lblDnameA15.Tag = "0"
        Me.lblDnameA15.Text = "홍☆동"
        Me.lblDnameA15.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' pnlA15
        ' 
        Me.pnlA15.Controls.Add(Me.lblSayuA15)
        Me.pnlA15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA15.Location = New System.Drawing.Point(0, 54)
        Me.pnlA15.Name = "pnlA15"
        Me.pnlA15.Size = New System.Drawing.Size(283, 12)
        Me.pnlA15.TabIndex = 1
        ' 
        ' DescriptionLabelB05
        ' 
        Me.DescriptionLabelB05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblSayuA15
        ' 
        Me.lblSayuA15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA15.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA15.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA15.Name = "lblSayuA15"
        Me.lblSayuA15.Size = New System.Drawing.Size(283, 12)
        Me.lblSayuA15.TabIndex = 5
        Me.lblSayuA15.Tag = "0"
        Me.lblSayuA15.Text = "내원사유"
        ' 
        ' NumberLabelB05
        ' 
        Me.NumberLabelB05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblDnumA15
        ' 
        Me.lblDnumA15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA15.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA15.FontBold = True
        Me.lblDnumA15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA15.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA15.Name = "lblDnumA15"
        Me.lblDnumA15.Size = New System.Drawing.Size(125, 66)
        Me.lblDnumA15.TabIndex = 0
        Me.lblDnumA15.Text = "15"
        Me.lblDnumA15.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' pnljiningbackA15
        ' 
        Me.pnljiningbackA15.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA15.Controls.Add(Me.lbljinIngA15)
        Me.pnljiningbackA15.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA15.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA15.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA15.Name = "pnljiningbackA15"
        Me.pnljiningbackA15.Size = New System.Drawing.Size(100, 60)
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
        ' lbljinIngA15
        ' 
        Me.lbljinIngA15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA15.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA15.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA15.Name = "lbljinIngA15"
        Me.lbljinIngA15.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA15.TabIndex = 0
        Me.lbljinIngA15.Text = "진료중"
        Me.lbljinIngA15.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' PanelEx47
        ' 
        Me.PanelEx47.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx47.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx47.Controls.Add(Me.TLP_P16)
        Me.PanelEx47.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx47.Location = New System.Drawing.Point(3, 1258)
        Me.PanelEx47.Name = "PanelEx47"
        Me.PanelEx47.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx47.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx47.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx47.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx47.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx47.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx47.Style.GradientAngle = 90
        Me.PanelEx47.TabIndex = 40
        ' 
        ' TLP_P16
        ' 
        Me.TLP_P16.ColumnCount = 3
        Me.TLP_P16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P16.Controls.Add(Me.pnlNSb06, 0, 0)
        Me.TLP_P16.Controls.Add(Me.Row16NumberLabel, 0, 0)
        Me.TLP_P16.Controls.Add(Me.pnljiningbackA16, 2, 0)
        Me.TLP_P16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P16.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P16.Name = "TLP_P16"
        Me.TLP_P16.RowCount = 1
        Me.TLP_P16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P16.Size = New System.Drawing.Size(526, 72)
        Me.TLP_P16.TabIndex = 1
        ' 
        ' pnlNSb06
        ' 
        Me.pnlNSb06.Controls.Add(Me.pnlBB06)
        Me.pnlNSb06.Controls.Add(Me.pnlA16)
        Me.pnlNSb06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSb06.Location = New System.Drawing.Point(134, 3)
        Me.pnlNSb06.Name = "pnlNSb06"
        Me.pnlNSb06.Size = New System.Drawing.Size(283, 66)
        Me.pnlNSb06.TabIndex = 33
        ' 
        ' pnlBB06
        ' 
        Me.pnlBB06.Controls.Add(Me.lblDnameA16)
        Me.pnlBB06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBB06.Location = New System.Drawing.Point(0, 0)
        Me.pnlBB06.Name = "pnlBB06"
        Me.pnlBB06.Size = New System.Drawing.Size(283, 54)
        Me.pnlBB06.TabIndex = 0
        ' 
        ' lblDnameB06
        ' 
        Me.lblDnameB06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblDnameA16
        ' 
        Me.lblDnameA16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA16.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA16.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA16.Name = "lblDnameA16"
        Me.lblDnameA16.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA16.TabIndex = 4
        Me.lblDnameA16.Tag = "0"
        Me.lblDnameA16.Text = "홍☆동"
        Me.lblDnameA16.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' pnlA16
        ' 
        Me.pnlA16.Controls.Add(Me.Row16TextLabel)
        Me.pnlA16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA16.Location = New System.Drawing.Point(0, 54)
        Me.pnlA16.Name = "pnlA16"
        Me.pnlA16.Size = New System.Drawing.Size(283, 12)
        Me.pnlA16.TabIndex = 1
        ' 
        ' lblSayuB06
        ' 
        Me.lblSayuB06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' Row16TextLabel
        ' 
        Me.Row16TextLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row16TextLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Row16TextLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row16TextLabel.Location = New System.Drawing.Point(0, 0)
        Me.Row16TextLabel.Name = "lblSayuA16"
        Me.Row16TextLabel.Size = New System.Drawing.Size(283, 12)
        Me.Row16TextLabel.TabIndex = 5
        Me.Row16TextLabel.Tag = "0"
        Me.Row16TextLabel.Text = "내원사유"
        ' 
        ' lblDnumB06
        ' 
        Me.lblDnumB06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' Row16NumberLabel
        ' 
        Me.Row16NumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row16NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Row16NumberLabel.FontBold = True
        Me.Row16NumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row16NumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.Row16NumberLabel.Name = "lblDnumA16"
        Me.Row16NumberLabel.Size = New System.Drawing.Size(125, 66)
        Me.Row16NumberLabel.TabIndex = 0
        Me.Row16NumberLabel.Text = "16"
        Me.Row16NumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' pnljiningbackA16
        ' 
        Me.pnljiningbackA16.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA16.Controls.Add(Me.lbljinIngA16)
        Me.pnljiningbackA16.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA16.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA16.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA16.Name = "pnljiningbackA16"
        Me.pnljiningbackA16.Size = New System.Drawing.Size(100, 60)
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
        ' lbljinIngA16
        ' 
        Me.lbljinIngA16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA16.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA16.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA16.Name = "lbljinIngA16"
        Me.lbljinIngA16.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA16.TabIndex = 0
        Me.lbljinIngA16.Text = "진료중"
        Me.lbljinIngA16.TextAlignment = System.Drawing.StringAlignment.Center
        ' 
        ' PanelEx49
        ' 
        Me.PanelEx49.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx49.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx49.Controls.Add(Me.SlotTablePanel17)
        Me.PanelEx49.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx49.Location = New System.Drawing.Point(3, 1336)
        Me.PanelEx49.Name = "PanelEx49"
        Me.PanelEx49.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx49.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx49.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx49.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx49.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx49.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx49.Style.GradientAngle = 90
        Me.PanelEx49.TabIndex = 44
        ' 
        ' SlotTablePanel17
        ' 
        Me.SlotTablePanel17.BackColor = System.Drawing.SystemColors.Control
        Me.SlotTablePanel17.ColumnCount = 3
        Me.SlotTablePanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SlotTablePanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SlotTablePanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SlotTablePanel17.Controls.Add(Me.LeftSlotPanel07, 0, 0)
        Me.SlotTablePanel17.Controls.Add(Me.Row17NumberLabel, 0, 0)
        Me.SlotTablePanel17.Controls.Add(Me.pnljiningbackA17, 2, 0)
        Me.SlotTablePanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SlotTablePanel17.Location = New System.Drawing.Point(0, 0)
        Me.SlotTablePanel17.Name = "TLP_P17"
        Me.SlotTablePanel17.RowCount = 1
        Me.SlotTablePanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SlotTablePanel17.Size = New System.Drawing.Size(526, 72)
        Me.SlotTablePanel17.TabIndex = 1
        ' 
        ' LeftSlotPanel07
        ' 
        Me.LeftSlotPanel07.Controls.Add(Me.RightSlotPanel07)
        Me.LeftSlotPanel07.Controls.Add(Me.Row17Panel)
        Me.LeftSlotPanel07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftSlotPanel07.Location = New System.Drawing.Point(134, 3)
        Me.LeftSlotPanel07.Name = "pnlNSb07"
        Me.LeftSlotPanel07.Size = New System.Drawing.Size(283, 66)
        Me.LeftSlotPanel07.TabIndex = 34
        ' 
        ' RightSlotPanel07
        ' 
        Me.RightSlotPanel07.Controls.Add(Me.lblDnameA17)
        Me.RightSlotPanel07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightSlotPanel07.Location = New System.Drawing.Point(0, 0)
        Me.RightSlotPanel07.Name = "pnlBB07"
        Me.RightSlotPanel07.Size = New System.Drawing.Size(283, 54)
        Me.RightSlotPanel07.TabIndex = 0
        ' 
        ' lblDnameB07
        ' 
        Me.lblDnameB07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ' 
        ' lblDnameA17
        ' 
        Me.lblDnameA17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA17.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA17.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA17.Name = "lblDnameA17"
        Me.lblDnameA17.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA17.TabIndex = 4
        Me.lblDnameA17.Tag = "0"
        Me.lblDnameA17.Text = "홍☆동"
    End Sub
#End Region

End Class
