Partial Class frmDpLengthWithOutAD01
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.PagePanel04.Name = "pnlP04"
        Me.PagePanel04.Size = New System.Drawing.Size(534, 152)
        Me.PagePanel04.TabIndex = 8
        'PageTable04
        Me.PageTable04.BackColor = System.Drawing.Color.White
        Me.PageTable04.ColumnCount = 3
        Me.PageTable04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PageTable04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PageTable04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PageTable04.Controls.Add(Me.Panel10, 0, 0)
        Me.PageTable04.Controls.Add(Me.Row4NumberLabel, 0, 0)
        Me.PageTable04.Controls.Add(Me.pnljiningbackA4, 2, 0)
        Me.PageTable04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageTable04.Location = New System.Drawing.Point(0, 0)
        Me.PageTable04.Name = "TLP_P04"
        Me.PageTable04.RowCount = 1
        Me.PageTable04.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PageTable04.Size = New System.Drawing.Size(534, 152)
        Me.PageTable04.TabIndex = 2
        'Panel10
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.Row4Panel)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(136, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(287, 146)
        Me.Panel10.TabIndex = 8
        'Panel11
        Me.Panel11.Controls.Add(Me.lblDnameA04)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(287, 134)
        Me.Panel11.TabIndex = 0
        'lblDnameA04
        Me.lblDnameA04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA04.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA04.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA04.Name = "lblDnameA04"
        Me.lblDnameA04.Size = New System.Drawing.Size(287, 134)
        Me.lblDnameA04.TabIndex = 4
        Me.lblDnameA04.Tag = "0"
        Me.lblDnameA04.Text = "홍☆동"
        Me.lblDnameA04.TextAlignment = System.Drawing.StringAlignment.Center
        'Row4Panel
        Me.Row4Panel.Controls.Add(Me.Row4SayuLabel)
        Me.Row4Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Row4Panel.Location = New System.Drawing.Point(0, 134)
        Me.Row4Panel.Name = "pnlA04"
        Me.Row4Panel.Size = New System.Drawing.Size(287, 12)
        Me.Row4Panel.TabIndex = 1
        'Row4SayuLabel
        Me.Row4SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row4SayuLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row4SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Row4SayuLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row4SayuLabel.Location = New System.Drawing.Point(0, 0)
        Me.Row4SayuLabel.Name = "lblSayuA04"
        Me.Row4SayuLabel.Size = New System.Drawing.Size(287, 12)
        Me.Row4SayuLabel.TabIndex = 5
        Me.Row4SayuLabel.Tag = "0"
        Me.Row4SayuLabel.Text = "내원사유"
        'Row4NumberLabel
        Me.Row4NumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row4NumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row4NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Row4NumberLabel.FontBold = True
        Me.Row4NumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row4NumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.Row4NumberLabel.Name = "lblDnumA04"
        Me.Row4NumberLabel.Size = New System.Drawing.Size(127, 146)
        Me.Row4NumberLabel.TabIndex = 0
        Me.Row4NumberLabel.Text = "4"
        Me.Row4NumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        'pnljiningbackA4
        Me.pnljiningbackA4.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA4.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnljiningbackA4.Controls.Add(Me.lbljinIngA4)
        Me.pnljiningbackA4.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA4.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA4.Name = "pnljiningbackA4"
        Me.pnljiningbackA4.Size = New System.Drawing.Size(102, 140)
        Me.pnljiningbackA4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA4.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA4.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA4.Style.CornerDiameter = 10
        Me.pnljiningbackA4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA4.Style.GradientAngle = 90
        Me.pnljiningbackA4.TabIndex = 2
        'lbljinIngA4
        Me.lbljinIngA4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA4.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA4.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA4.Name = "lbljinIngA4"
        Me.lbljinIngA4.Size = New System.Drawing.Size(102, 140)
        Me.lbljinIngA4.TabIndex = 0
        Me.lbljinIngA4.Text = "진료중"
        Me.lbljinIngA4.TextAlignment = System.Drawing.StringAlignment.Center
        'PagePanel03
        Me.PagePanel03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PagePanel03.Controls.Add(Me.PageTable03)
        Me.PagePanel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PagePanel03.Location = New System.Drawing.Point(3, 319)
        Me.PagePanel03.Name = "pnlP03"
        Me.PagePanel03.Size = New System.Drawing.Size(534, 152)
        Me.PagePanel03.TabIndex = 8
        'PageTable03
        Me.PageTable03.BackColor = System.Drawing.SystemColors.Control
        Me.PageTable03.ColumnCount = 3
        Me.PageTable03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PageTable03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PageTable03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PageTable03.Controls.Add(Me.Panel7, 0, 0)
        Me.PageTable03.Controls.Add(Me.Row3NumberLabel, 0, 0)
        Me.PageTable03.Controls.Add(Me.pnljiningbackA3, 2, 0)
        Me.PageTable03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageTable03.Location = New System.Drawing.Point(0, 0)
        Me.PageTable03.Name = "TLP_P03"
        Me.PageTable03.RowCount = 1
        Me.PageTable03.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PageTable03.Size = New System.Drawing.Size(534, 152)
        Me.PageTable03.TabIndex = 2
        'Panel7
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.Row3Panel)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(136, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(287, 146)
        Me.Panel7.TabIndex = 8
        'Panel8
        Me.Panel8.Controls.Add(Me.lblDnameA03)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(287, 134)
        Me.Panel8.TabIndex = 0
        'lblDnameA03
        Me.lblDnameA03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA03.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA03.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA03.Name = "lblDnameA03"
        Me.lblDnameA03.Size = New System.Drawing.Size(287, 134)
        Me.lblDnameA03.TabIndex = 4
        Me.lblDnameA03.Tag = "0"
        Me.lblDnameA03.Text = "홍☆동"
        Me.lblDnameA03.TextAlignment = System.Drawing.StringAlignment.Center
        'Row3Panel
        Me.Row3Panel.Controls.Add(Me.Row3SayuLabel)
        Me.Row3Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Row3Panel.Location = New System.Drawing.Point(0, 134)
        Me.Row3Panel.Name = "pnlA03"
        Me.Row3Panel.Size = New System.Drawing.Size(287, 12)
        Me.Row3Panel.TabIndex = 1
        'Row3SayuLabel
        Me.Row3SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row3SayuLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row3SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Row3SayuLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row3SayuLabel.Location = New System.Drawing.Point(0, 0)
        Me.Row3SayuLabel.Name = "lblSayuA03"
        Me.Row3SayuLabel.Size = New System.Drawing.Size(287, 12)
        Me.Row3SayuLabel.TabIndex = 5
        Me.Row3SayuLabel.Tag = "0"
        Me.Row3SayuLabel.Text = "내원사유"
        'Row3NumberLabel
        Me.Row3NumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row3NumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row3NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Row3NumberLabel.FontBold = True
        Me.Row3NumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row3NumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.Row3NumberLabel.Name = "lblDnumA03"
        Me.Row3NumberLabel.Size = New System.Drawing.Size(127, 146)
        Me.Row3NumberLabel.TabIndex = 0
        Me.Row3NumberLabel.Text = "3"
        Me.Row3NumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        'pnljiningbackA3
        Me.pnljiningbackA3.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA3.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnljiningbackA3.Controls.Add(Me.lbljinIngA3)
        Me.pnljiningbackA3.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA3.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA3.Name = "pnljiningbackA3"
        Me.pnljiningbackA3.Size = New System.Drawing.Size(102, 140)
        Me.pnljiningbackA3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA3.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA3.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA3.Style.CornerDiameter = 10
        Me.pnljiningbackA3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA3.Style.GradientAngle = 90
        Me.pnljiningbackA3.TabIndex = 2
        'lbljinIngA3
        Me.lbljinIngA3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA3.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA3.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA3.Name = "lbljinIngA3"
        Me.lbljinIngA3.Size = New System.Drawing.Size(102, 140)
        Me.lbljinIngA3.TabIndex = 0
        Me.lbljinIngA3.Text = "진료중"
        Me.lbljinIngA3.TextAlignment = System.Drawing.StringAlignment.Center
        'PagePanel02
        Me.PagePanel02.Appearance.BackColor = System.Drawing.Color.White
        Me.PagePanel02.Appearance.Options.UseBackColor = True
        Me.PagePanel02.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PagePanel02.Controls.Add(Me.PageTable02)
        Me.PagePanel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PagePanel02.Location = New System.Drawing.Point(3, 161)
        Me.PagePanel02.Name = "pnlP02"
        Me.PagePanel02.Size = New System.Drawing.Size(534, 152)
        Me.PagePanel02.TabIndex = 6
        'PageTable02
        Me.PageTable02.ColumnCount = 3
        Me.PageTable02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PageTable02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PageTable02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PageTable02.Controls.Add(Me.Panel4, 0, 0)
        Me.PageTable02.Controls.Add(Me.Row2NumberLabel, 0, 0)
        Me.PageTable02.Controls.Add(Me.pnljiningbackA2, 2, 0)
        Me.PageTable02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageTable02.Location = New System.Drawing.Point(0, 0)
        Me.PageTable02.Name = "TLP_P02"
        Me.PageTable02.RowCount = 1
        Me.PageTable02.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PageTable02.Size = New System.Drawing.Size(534, 152)
        Me.PageTable02.TabIndex = 2
        'Panel4
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.Row2Panel)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(136, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(287, 146)
        Me.Panel4.TabIndex = 8
        'Panel5
        Me.Panel5.Controls.Add(Me.lblDnameA02)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(287, 134)
        Me.Panel5.TabIndex = 0
        'lblDnameA02
        Me.lblDnameA02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA02.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA02.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA02.Name = "lblDnameA02"
        Me.lblDnameA02.Size = New System.Drawing.Size(287, 134)
        Me.lblDnameA02.TabIndex = 4
        Me.lblDnameA02.Tag = "0"
        Me.lblDnameA02.Text = "홍☆동"
        Me.lblDnameA02.TextAlignment = System.Drawing.StringAlignment.Center
        'Row2Panel
        Me.Row2Panel.Controls.Add(Me.Row2SayuLabel)
        Me.Row2Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Row2Panel.Location = New System.Drawing.Point(0, 134)
        Me.Row2Panel.Name = "pnlA02"
        Me.Row2Panel.Size = New System.Drawing.Size(287, 12)
        Me.Row2Panel.TabIndex = 1
        'Row2SayuLabel
        Me.Row2SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row2SayuLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row2SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Row2SayuLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row2SayuLabel.Location = New System.Drawing.Point(0, 0)
        Me.Row2SayuLabel.Name = "lblSayuA02"
        Me.Row2SayuLabel.Size = New System.Drawing.Size(287, 12)
        Me.Row2SayuLabel.TabIndex = 5
        Me.Row2SayuLabel.Tag = "0"
        Me.Row2SayuLabel.Text = "내원사유"
        'Row2NumberLabel
        Me.Row2NumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Row2NumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Row2NumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Row2NumberLabel.FontBold = True
        Me.Row2NumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Row2NumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.Row2NumberLabel.Name = "lblDnumA02"
        Me.Row2NumberLabel.Size = New System.Drawing.Size(127, 146)
        Me.Row2NumberLabel.TabIndex = 0
        Me.Row2NumberLabel.Text = "2"
        Me.Row2NumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        'pnljiningbackA2
        Me.pnljiningbackA2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA2.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnljiningbackA2.Controls.Add(Me.lbljinIngA2)
        Me.pnljiningbackA2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA2.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA2.Name = "pnljiningbackA2"
        Me.pnljiningbackA2.Size = New System.Drawing.Size(102, 140)
        Me.pnljiningbackA2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA2.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA2.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA2.Style.CornerDiameter = 10
        Me.pnljiningbackA2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA2.Style.GradientAngle = 90
        Me.pnljiningbackA2.TabIndex = 2
        'lbljinIngA2
        Me.lbljinIngA2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA2.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA2.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA2.Name = "lbljinIngA2"
        Me.lbljinIngA2.Size = New System.Drawing.Size(102, 140)
        Me.lbljinIngA2.TabIndex = 0
        Me.lbljinIngA2.Text = "진료중"
        Me.lbljinIngA2.TextAlignment = System.Drawing.StringAlignment.Center
        'DaegiTablePanel
        Me.DaegiTablePanel.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DaegiTablePanel.ColumnCount = 2
        Me.DaegiTablePanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiTablePanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiTablePanel.Controls.Add(Me.lbldaegitext1, 0, 0)
        Me.DaegiTablePanel.Controls.Add(Me.DaegiLabel, 1, 0)
        Me.DaegiTablePanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DaegiTablePanel.Location = New System.Drawing.Point(0, 1662)
        Me.DaegiTablePanel.Name = "TLP_Daegi"
        Me.DaegiTablePanel.RowCount = 1
        Me.DaegiTablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiTablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiTablePanel.Size = New System.Drawing.Size(1080, 52)
        Me.DaegiTablePanel.TabIndex = 28
        'lbldaegitext1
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
        'DaegiLabel
        Me.DaegiLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DaegiLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DaegiLabel.Font = New System.Drawing.Font("굴림", 24.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.DaegiLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DaegiLabel.Location = New System.Drawing.Point(543, 3)
        Me.DaegiLabel.Name = "lbldaegi1"
        Me.DaegiLabel.Size = New System.Drawing.Size(534, 46)
        Me.DaegiLabel.TabIndex = 1
        Me.DaegiLabel.Text = "10"
        Me.DaegiLabel.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlJinTitle1
        Me.pnlJinTitle1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlJinTitle1.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlJinTitle1.Controls.Add(Me.JinTablePanel)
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
        'JinTablePanel
        Me.JinTablePanel.BackColor = System.Drawing.Color.Transparent
        Me.JinTablePanel.ColumnCount = 2
        Me.JinTablePanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.JinTablePanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.JinTablePanel.Controls.Add(Me.lblJinTitle1, 1, 0)
        Me.JinTablePanel.Controls.Add(Me.lblJinTitleNum1, 0, 0)
        Me.JinTablePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JinTablePanel.Location = New System.Drawing.Point(0, 0)
        Me.JinTablePanel.Name = "TlpJin"
        Me.JinTablePanel.RowCount = 1
        Me.JinTablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.JinTablePanel.Size = New System.Drawing.Size(1080, 73)
        Me.JinTablePanel.TabIndex = 1
        'lblJinTitle1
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
        'lblJinTitleNum1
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
        'Timer1
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        Me.Timer1.Tag = "시계"
        'Timer3
        Me.Timer3.Interval = 1000
        Me.Timer3.Tag = "대기자번경"
        'Timer2
        Me.Timer2.Interval = 5000
        Me.Timer2.Tag = "진료실변경"
        'frmDpLengthWithOutAD01
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 1920)
        Me.Controls.Add(Me.pnlPList)
        Me.Controls.Add(Me.pnlBar)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDpLengthWithOutAD01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmDpLengthWithAD09"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.pnlBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlPList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPList.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        CType(Me.RowPanel20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RowPanel20.ResumeLayout(False)
        Me.RowLayout20.ResumeLayout(False)
        Me.Panel58.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.ItemPanelA20.ResumeLayout(False)
        Me.pnljiningbackA20.ResumeLayout(False)
        CType(Me.RowPanel19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RowPanel19.ResumeLayout(False)
        Me.RowLayout19.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.Panel56.ResumeLayout(False)
        Me.ItemPanelA19.ResumeLayout(False)
        Me.pnljiningbackA19.ResumeLayout(False)
        CType(Me.RowPanel18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RowPanel18.ResumeLayout(False)
        Me.RowLayout18.ResumeLayout(False)
        Me.Panel52.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.ItemPanelA18.ResumeLayout(False)
        Me.pnljiningbackA18.ResumeLayout(False)
        CType(Me.RowPanel17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RowPanel17.ResumeLayout(False)
        Me.RowLayout17.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.ItemPanelA17.ResumeLayout(False)
        Me.pnljiningbackA17.ResumeLayout(False)
        CType(Me.RowPanel16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RowPanel16.ResumeLayout(False)
        Me.RowLayout16.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.ItemPanelA16.ResumeLayout(False)
        Me.pnljiningbackA16.ResumeLayout(False)
        CType(Me.RowPanel15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RowPanel15.ResumeLayout(False)
        Me.RowLayout15.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.ItemPanelA15.ResumeLayout(False)
        Me.pnljiningbackA15.ResumeLayout(False)
        CType(Me.RowPanel14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RowPanel14.ResumeLayout(False)
        Me.TLP_P14.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.pnlA14.ResumeLayout(False)
        Me.pnljiningbackA14.ResumeLayout(False)
        CType(Me.pnlP13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP13.ResumeLayout(False)
        Me.TLP_P13.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.pnlA13.ResumeLayout(False)
        Me.pnljiningbackA13.ResumeLayout(False)
        CType(Me.pnlP12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlP12.ResumeLayout(False)
        Me.TLP_P12.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.pnlA12.ResumeLayout(False)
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
        Me.Row8Panel.ResumeLayout(False)
        Me.pnljiningbackA8.ResumeLayout(False)
        CType(Me.PagePanel07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePanel07.ResumeLayout(False)
        Me.PageTable07.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Row7Panel.ResumeLayout(False)
        Me.pnljiningbackA7.ResumeLayout(False)
        CType(Me.PagePanel06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePanel06.ResumeLayout(False)
        Me.PageTable06.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Row6Panel.ResumeLayout(False)
        Me.pnljiningbackA6.ResumeLayout(False)
        CType(Me.PagePanel05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePanel05.ResumeLayout(False)
        Me.PageTable05.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Row5Panel.ResumeLayout(False)
        Me.pnljiningbackA5.ResumeLayout(False)
        CType(Me.PagePanel04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePanel04.ResumeLayout(False)
        Me.PageTable04.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Row4Panel.ResumeLayout(False)
        Me.pnljiningbackA4.ResumeLayout(False)
        CType(Me.PagePanel03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePanel03.ResumeLayout(False)
        Me.PageTable03.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Row3Panel.ResumeLayout(False)
        Me.pnljiningbackA3.ResumeLayout(False)
        CType(Me.PagePanel02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePanel02.ResumeLayout(False)
        Me.PageTable02.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Row2Panel.ResumeLayout(False)
        Me.pnljiningbackA2.ResumeLayout(False)
        Me.DaegiTablePanel.ResumeLayout(False)
        Me.pnlJinTitle1.ResumeLayout(False)
        Me.JinTablePanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
