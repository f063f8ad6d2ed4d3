Partial Class frmDpLengthWithOutAD04
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'Block18SayuLabel
        '
        Me.Block18SayuLabel.Location = New System.Drawing.Point(0, 0)
        Me.Block18SayuLabel.Name = "lblSayuB18"
        Me.Block18SayuLabel.Size = New System.Drawing.Size(283, 12)
        Me.Block18SayuLabel.TabIndex = 5
        Me.Block18SayuLabel.Tag = "0"
        Me.Block18SayuLabel.Text = "내원사유"
        '
        'Block18NumLabel
        '
        Me.Block18NumLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block18NumLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block18NumLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Block18NumLabel.FontBold = True
        Me.Block18NumLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Block18NumLabel.Location = New System.Drawing.Point(3, 3)
        Me.Block18NumLabel.Name = "lblDnumB18"
        Me.Block18NumLabel.Size = New System.Drawing.Size(125, 66)
        Me.Block18NumLabel.TabIndex = 0
        Me.Block18NumLabel.Text = "18"
        Me.Block18NumLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB18
        '
        Me.pnljiningbackB18.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB18.Controls.Add(Me.lbljinIngB18)
        Me.pnljiningbackB18.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB18.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackB18.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackB18.Name = "pnljiningbackB18"
        Me.pnljiningbackB18.Size = New System.Drawing.Size(101, 60)
        Me.pnljiningbackB18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB18.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB18.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnljiningbackB18.Style.CornerDiameter = 10
        Me.pnljiningbackB18.Style.CornerType = DevComponents.DotNetBar.eCornerType.Round
        Me.pnljiningbackB18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnljiningbackB18.Style.GradientAngle = 90
        Me.pnljiningbackB18.TabIndex = 2
        '
        'lbljinIngB18
        '
        Me.lbljinIngB18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB18.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB18.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB18.Name = "lbljinIngB18"
        Me.lbljinIngB18.Size = New System.Drawing.Size(101, 60)
        Me.lbljinIngB18.TabIndex = 0
        Me.lbljinIngB18.Text = "진료중"
        Me.lbljinIngB18.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx59
        '
        Me.PanelEx59.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx59.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx59.Controls.Add(Me.Group18Layout)
        Me.PanelEx59.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx59.Location = New System.Drawing.Point(3, 1492)
        Me.PanelEx59.Name = "PanelEx59"
        Me.PanelEx59.Size = New System.Drawing.Size(527, 72)
        Me.PanelEx59.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx59.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx59.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx59.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx59.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx59.Style.GradientAngle = 90
        Me.PanelEx59.TabIndex = 101
        '
        'Group18Layout
        '
        Me.Group18Layout.BackColor = System.Drawing.SystemColors.Control
        Me.Group18Layout.ColumnCount = 3
        Me.Group18Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Group18Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.Group18Layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.Group18Layout.Controls.Add(Me.Panel55, 0, 0)
        Me.Group18Layout.Controls.Add(Me.Block19NumLabel, 0, 0)
        Me.Group18Layout.Controls.Add(Me.pnljiningbackB19, 2, 0)
        Me.Group18Layout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Group18Layout.Location = New System.Drawing.Point(0, 0)
        Me.Group18Layout.Name = "TLP_P39"
        Me.Group18Layout.RowCount = 1
        Me.Group18Layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Group18Layout.Size = New System.Drawing.Size(527, 72)
        Me.Group18Layout.TabIndex = 0
        '
        'Panel55
        '
        Me.Panel55.Controls.Add(Me.Panel56)
        Me.Panel55.Controls.Add(Me.Block19Panel)
        Me.Panel55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel55.Location = New System.Drawing.Point(134, 3)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(283, 66)
        Me.Panel55.TabIndex = 13
        '
        'Panel56
        '
        Me.Panel56.Controls.Add(Me.lblDnameB19)
        Me.Panel56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel56.Location = New System.Drawing.Point(0, 0)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(283, 54)
        Me.Panel56.TabIndex = 0
        '
        'lblDnameB19
        '
        Me.lblDnameB19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB19.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB19.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB19.Name = "lblDnameB19"
        Me.lblDnameB19.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameB19.TabIndex = 4
        Me.lblDnameB19.Tag = "0"
        Me.lblDnameB19.Text = "홍길동"
        Me.lblDnameB19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Block19Panel
        '
        Me.Block19Panel.Controls.Add(Me.Block19SayuLabel)
        Me.Block19Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Block19Panel.Location = New System.Drawing.Point(0, 54)
        Me.Block19Panel.Name = "pnlB19"
        Me.Block19Panel.Size = New System.Drawing.Size(283, 12)
        Me.Block19Panel.TabIndex = 1
        '
        'Block19SayuLabel
        '
        Me.Block19SayuLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block19SayuLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block19SayuLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Block19SayuLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Block19SayuLabel.Location = New System.Drawing.Point(0, 0)
        Me.Block19SayuLabel.Name = "lblSayuB19"
        Me.Block19SayuLabel.Size = New System.Drawing.Size(283, 12)
        Me.Block19SayuLabel.TabIndex = 5
        Me.Block19SayuLabel.Tag = "0"
        Me.Block19SayuLabel.Text = "내원사유"
        '
        'Block19NumLabel
        '
        Me.Block19NumLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Block19NumLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block19NumLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Block19NumLabel.FontBold = True
        Me.Block19NumLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Block19NumLabel.Location = New System.Drawing.Point(3, 3)
        Me.Block19NumLabel.Name = "lblDnumB19"
        Me.Block19NumLabel.Size = New System.Drawing.Size(125, 66)
        Me.Block19NumLabel.TabIndex = 0
        Me.Block19NumLabel.Text = "19"
        Me.Block19NumLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB19
        '
        Me.pnljiningbackB19.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB19.Controls.Add(Me.lbljinIngB19)
        Me.pnljiningbackB19.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB19.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackB19.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackB19.Name = "pnljiningbackB19"
        Me.pnljiningbackB19.Size = New System.Drawing.Size(101, 60)
        Me.pnljiningbackB19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB19.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB19.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnljiningbackB19.Style.CornerDiameter = 10
        Me.pnljiningbackB19.Style.CornerType = DevComponents.DotNetBar.eCornerType.Round
        Me.pnljiningbackB19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnljiningbackB19.Style.GradientAngle = 90
        Me.pnljiningbackB19.TabIndex = 2
        '
        'lbljinIngB19
        '
        Me.lbljinIngB19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB19.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB19.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB19.Name = "lbljinIngB19"
        Me.lbljinIngB19.Size = New System.Drawing.Size(101, 60)
        Me.lbljinIngB19.TabIndex = 0
        Me.lbljinIngB19.Text = "진료중"
        Me.lbljinIngB19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx61
        '
        Me.PanelEx61.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx61.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx61.Controls.Add(Me.HostLayoutPanel40)
        Me.PanelEx61.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx61.Location = New System.Drawing.Point(3, 1570)
        Me.PanelEx61.Name = "PanelEx61"
        Me.PanelEx61.Size = New System.Drawing.Size(527, 76)
        Me.PanelEx61.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx61.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx61.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx61.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx61.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx61.Style.GradientAngle = 90
        Me.PanelEx61.TabIndex = 105
        '
        'HostLayoutPanel40
        '
        Me.HostLayoutPanel40.BackColor = System.Drawing.Color.White
        Me.HostLayoutPanel40.ColumnCount = 3
        Me.HostLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.HostLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.HostLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.HostLayoutPanel40.Controls.Add(Me.Panel58, 0, 0)
        Me.HostLayoutPanel40.Controls.Add(Me.NumberLabelB20, 0, 0)
        Me.HostLayoutPanel40.Controls.Add(Me.pnljiningbackB20, 2, 0)
        Me.HostLayoutPanel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HostLayoutPanel40.Location = New System.Drawing.Point(0, 0)
        Me.HostLayoutPanel40.Name = "TLP_P40"
        Me.HostLayoutPanel40.RowCount = 1
        Me.HostLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HostLayoutPanel40.Size = New System.Drawing.Size(527, 76)
        Me.HostLayoutPanel40.TabIndex = 0
        '
        'Panel58
        '
        Me.Panel58.Controls.Add(Me.Panel59)
        Me.Panel58.Controls.Add(Me.ContentPanelB20)
        Me.Panel58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel58.Location = New System.Drawing.Point(134, 3)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(283, 70)
        Me.Panel58.TabIndex = 13
        '
        'Panel59
        '
        Me.Panel59.Controls.Add(Me.lblDnameB20)
        Me.Panel59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel59.Location = New System.Drawing.Point(0, 0)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(283, 58)
        Me.Panel59.TabIndex = 0
        '
        'lblDnameB20
        '
        Me.lblDnameB20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB20.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB20.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB20.Name = "lblDnameB20"
        Me.lblDnameB20.Size = New System.Drawing.Size(283, 58)
        Me.lblDnameB20.TabIndex = 4
        Me.lblDnameB20.Tag = "0"
        Me.lblDnameB20.Text = "홍길동"
        Me.lblDnameB20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelB20
        '
        Me.ContentPanelB20.Controls.Add(Me.DescriptionLabelB20)
        Me.ContentPanelB20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanelB20.Location = New System.Drawing.Point(0, 58)
        Me.ContentPanelB20.Name = "pnlB20"
        Me.ContentPanelB20.Size = New System.Drawing.Size(283, 12)
        Me.ContentPanelB20.TabIndex = 1
        '
        'DescriptionLabelB20
        '
        Me.DescriptionLabelB20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DescriptionLabelB20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DescriptionLabelB20.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DescriptionLabelB20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DescriptionLabelB20.Location = New System.Drawing.Point(0, 0)
        Me.DescriptionLabelB20.Name = "lblSayuB20"
        Me.DescriptionLabelB20.Size = New System.Drawing.Size(283, 12)
        Me.DescriptionLabelB20.TabIndex = 5
        Me.DescriptionLabelB20.Tag = "0"
        Me.DescriptionLabelB20.Text = "내원사유"
        '
        'NumberLabelB20
        '
        Me.NumberLabelB20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabelB20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabelB20.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabelB20.FontBold = True
        Me.NumberLabelB20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabelB20.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabelB20.Name = "lblDnumB20"
        Me.NumberLabelB20.Size = New System.Drawing.Size(125, 70)
        Me.NumberLabelB20.TabIndex = 0
        Me.NumberLabelB20.Text = "20"
        Me.NumberLabelB20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB20
        '
        Me.pnljiningbackB20.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB20.Controls.Add(Me.lbljinIngB20)
        Me.pnljiningbackB20.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB20.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackB20.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackB20.Name = "pnljiningbackB20"
        Me.pnljiningbackB20.Size = New System.Drawing.Size(101, 64)
        Me.pnljiningbackB20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB20.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB20.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnljiningbackB20.Style.CornerDiameter = 10
        Me.pnljiningbackB20.Style.CornerType = DevComponents.DotNetBar.eCornerType.Round
        Me.pnljiningbackB20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnljiningbackB20.Style.GradientAngle = 90
        Me.pnljiningbackB20.TabIndex = 2
        '
        'lbljinIngB20
        '
        Me.lbljinIngB20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB20.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB20.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB20.Name = "lbljinIngB20"
        Me.lbljinIngB20.Size = New System.Drawing.Size(101, 64)
        Me.lbljinIngB20.TabIndex = 0
        Me.lbljinIngB20.Text = "진료중"
        Me.lbljinIngB20.TextAlignment = System.Drawing.StringAlignment.Center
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
        'frmDpLengthWithOutAD04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 1920)
        Me.Controls.Add(Me.pnlPList)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDpLengthWithOutAD04"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmDpLengthWithAD12"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlPList.ResumeLayout(False)
        Me.PanelEx9.ResumeLayout(False)
        Me.TLPRigth.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.TLP_P13.ResumeLayout(False)
        Me.pnlNSb03.ResumeLayout(False)
        Me.pnlBB03.ResumeLayout(False)
        Me.pnlA13.ResumeLayout(False)
        Me.pnljiningbackA13.ResumeLayout(False)
        Me.PanelEx14.ResumeLayout(False)
        Me.TLP_P12.ResumeLayout(False)
        Me.pnlNSb02.ResumeLayout(False)
        Me.pnlBB02.ResumeLayout(False)
        Me.pnlA12.ResumeLayout(False)
        Me.pnljiningbackA12.ResumeLayout(False)
        Me.pnlJinTitle2.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.PanelEx17.ResumeLayout(False)
        Me.TLP_P11.ResumeLayout(False)
        Me.pnlNSb01.ResumeLayout(False)
        Me.pnlBB01.ResumeLayout(False)
        Me.pnlA11.ResumeLayout(False)
        Me.pnljiningbackA11.ResumeLayout(False)
        Me.PanelEx43.ResumeLayout(False)
        Me.TLP_P14.ResumeLayout(False)
        Me.pnlNSb04.ResumeLayout(False)
        Me.pnlBB04.ResumeLayout(False)
        Me.pnlA14.ResumeLayout(False)
        Me.pnljiningbackA14.ResumeLayout(False)
        Me.PanelEx45.ResumeLayout(False)
        Me.TLP_P15.ResumeLayout(False)
        Me.pnlNSb05.ResumeLayout(False)
        Me.pnlBB05.ResumeLayout(False)
        Me.pnlA15.ResumeLayout(False)
        Me.pnljiningbackA15.ResumeLayout(False)
        Me.PanelEx47.ResumeLayout(False)
        Me.TLP_P16.ResumeLayout(False)
        Me.pnlNSb06.ResumeLayout(False)
        Me.pnlBB06.ResumeLayout(False)
        Me.pnlA16.ResumeLayout(False)
        Me.pnljiningbackA16.ResumeLayout(False)
        Me.PanelEx49.ResumeLayout(False)
        Me.SlotTablePanel17.ResumeLayout(False)
        Me.LeftSlotPanel07.ResumeLayout(False)
        Me.RightSlotPanel07.ResumeLayout(False)
        Me.Row17Panel.ResumeLayout(False)
        Me.pnljiningbackA17.ResumeLayout(False)
        Me.PanelEx51.ResumeLayout(False)
        Me.SlotTablePanel18.ResumeLayout(False)
        Me.LeftSlotPanel08.ResumeLayout(False)
        Me.RightSlotPanel08.ResumeLayout(False)
        Me.Row18Panel.ResumeLayout(False)
        Me.pnljiningbackA18.ResumeLayout(False)
        Me.PanelEx53.ResumeLayout(False)
        Me.SlotTablePanel19.ResumeLayout(False)
        Me.LeftSlotPanel09.ResumeLayout(False)
        Me.RightSlotPanel09.ResumeLayout(False)
        Me.Row19Panel.ResumeLayout(False)
        Me.pnljiningbackA19.ResumeLayout(False)
        Me.PanelEx55.ResumeLayout(False)
        Me.SlotTablePanel20.ResumeLayout(False)
        Me.LeftSlotPanel10.ResumeLayout(False)
        Me.RightSlotPanel10.ResumeLayout(False)
        Me.Row20Panel.ResumeLayout(False)
        Me.pnljiningbackA20.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.PanelEx10.ResumeLayout(False)
        Me.TLPLeft.ResumeLayout(False)
        Me.PanelEx11.ResumeLayout(False)
        Me.SlotTablePanel03.ResumeLayout(False)
        Me.LeftSlotPanel03.ResumeLayout(False)
        Me.RightSlotPanel03.ResumeLayout(False)
        Me.Row03Panel.ResumeLayout(False)
        Me.pnljiningbackA3.ResumeLayout(False)
        Me.PanelEx5.ResumeLayout(False)
        Me.SlotTablePanel02.ResumeLayout(False)
        Me.LeftSlotPanel02.ResumeLayout(False)
        Me.RightSlotPanel02.ResumeLayout(False)
        Me.Row02Panel.ResumeLayout(False)
        Me.pnljiningbackA2.ResumeLayout(False)
        Me.pnlJinTitle1.ResumeLayout(False)
        Me.TableLayoutPanel35.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.SectionTable1.ResumeLayout(False)
        Me.SectionNotesPanel1.ResumeLayout(False)
        Me.SectionAuxPanel1.ResumeLayout(False)
        Me.SectionPanel1.ResumeLayout(False)
        Me.pnljiningbackA1.ResumeLayout(False)
        Me.PanelEx18.ResumeLayout(False)
        Me.SectionTable4.ResumeLayout(False)
        Me.SectionNotesPanel4.ResumeLayout(False)
        Me.SectionAuxPanel4.ResumeLayout(False)
        Me.SectionPanel4.ResumeLayout(False)
        Me.pnljiningbackA4.ResumeLayout(False)
        Me.PanelEx24.ResumeLayout(False)
        Me.SectionTable5.ResumeLayout(False)
        Me.SectionNotesPanel5.ResumeLayout(False)
        Me.SectionAuxPanel5.ResumeLayout(False)
        Me.SectionPanel5.ResumeLayout(False)
        Me.pnljiningbackA5.ResumeLayout(False)
        Me.PanelEx30.ResumeLayout(False)
        Me.SectionTable6.ResumeLayout(False)
        Me.SectionNotesPanel6.ResumeLayout(False)
        Me.SectionAuxPanel6.ResumeLayout(False)
        Me.SectionPanel6.ResumeLayout(False)
        Me.pnljiningbackA6.ResumeLayout(False)
        Me.PanelEx31.ResumeLayout(False)
        Me.SectionTable7.ResumeLayout(False)
        Me.SectionNotesPanel7.ResumeLayout(False)
        Me.SectionAuxPanel7.ResumeLayout(False)
        Me.SectionPanel7.ResumeLayout(False)
        Me.pnljiningbackA7.ResumeLayout(False)
        Me.PanelEx32.ResumeLayout(False)
        Me.SectionTable8.ResumeLayout(False)
        Me.SectionNotesPanel8.ResumeLayout(False)
        Me.SectionAuxPanel8.ResumeLayout(False)
        Me.SectionPanel8.ResumeLayout(False)
        Me.pnljiningbackA8.ResumeLayout(False)
        Me.PanelEx33.ResumeLayout(False)
        Me.SectionTable9.ResumeLayout(False)
        Me.SectionNotesPanel9.ResumeLayout(False)
        Me.SectionAuxPanel9.ResumeLayout(False)
        Me.SectionPanel9.ResumeLayout(False)
        Me.pnljiningbackA9.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.DaegiLayoutPanel.ResumeLayout(False)
        Me.pnljiningbackA10.ResumeLayout(False)
        Me.NsaPanelA10.ResumeLayout(False)
        Me.ContentPanelA10.ResumeLayout(False)
        Me.AaPanelA10.ResumeLayout(False)
        Me.PanelEx34.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.HostLayoutPanel21.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ContentPanelB01.ResumeLayout(False)
        Me.pnljiningbackB01.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        Me.HostLayoutPanel22.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.ContentPanelB02.ResumeLayout(False)
        Me.pnljiningbackB02.ResumeLayout(False)
        Me.PanelEx8.ResumeLayout(False)
        Me.HostLayoutPanel23.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.ContentPanelB03.ResumeLayout(False)
        Me.pnljiningbackB03.ResumeLayout(False)
        Me.PanelEx13.ResumeLayout(False)
        Me.HostLayoutPanel24.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.ContentPanelB04.ResumeLayout(False)
        Me.pnljiningbackB04.ResumeLayout(False)
        Me.PanelEx16.ResumeLayout(False)
        Me.HostLayoutPanel25.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.ContentPanelB05.ResumeLayout(False)
        Me.pnljiningbackB05.ResumeLayout(False)
        Me.PanelEx20.ResumeLayout(False)
        Me.HostLayoutPanel26.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.pnlB06.ResumeLayout(False)
        Me.pnljiningbackB06.ResumeLayout(False)
        Me.PanelEx22.ResumeLayout(False)
        Me.TLP_P27.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.pnlB07.ResumeLayout(False)
        Me.pnljiningbackB07.ResumeLayout(False)
        Me.PanelEx25.ResumeLayout(False)
        Me.TLP_P28.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.pnlB08.ResumeLayout(False)
        Me.pnljiningbackB08.ResumeLayout(False)
        Me.PanelEx27.ResumeLayout(False)
        Me.TLP_P29.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.pnlB09.ResumeLayout(False)
        Me.pnljiningbackB09.ResumeLayout(False)
        Me.PanelEx29.ResumeLayout(False)
        Me.TLP_P30.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.pnlB10.ResumeLayout(False)
        Me.pnljiningbackB10.ResumeLayout(False)
        Me.PanelEx36.ResumeLayout(False)
        Me.TLP_P31.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.pnlB11.ResumeLayout(False)
        Me.pnljiningbackB11.ResumeLayout(False)
        Me.PanelEx38.ResumeLayout(False)
        Me.TLP_P32.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.pnlB12.ResumeLayout(False)
        Me.pnljiningbackB12.ResumeLayout(False)
        Me.PanelEx40.ResumeLayout(False)
        Me.TLP_P33.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Block13Panel.ResumeLayout(False)
        Me.pnljiningbackB13.ResumeLayout(False)
        Me.PanelEx42.ResumeLayout(False)
        Me.Group13Layout.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Block14Panel.ResumeLayout(False)
        Me.pnljiningbackB14.ResumeLayout(False)
        Me.PanelEx46.ResumeLayout(False)
        Me.Group14Layout.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Block15Panel.ResumeLayout(False)
        Me.pnljiningbackB15.ResumeLayout(False)
        Me.PanelEx50.ResumeLayout(False)
        Me.Group15Layout.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.Block16Panel.ResumeLayout(False)
        Me.pnljiningbackB16.ResumeLayout(False)
        Me.PanelEx54.ResumeLayout(False)
        Me.Group16Layout.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Block17Panel.ResumeLayout(False)
        Me.pnljiningbackB17.ResumeLayout(False)
        Me.PanelEx57.ResumeLayout(False)
        Me.Group17Layout.ResumeLayout(False)
        Me.Panel52.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.Block18Panel.ResumeLayout(False)
        Me.pnljiningbackB18.ResumeLayout(False)
        Me.PanelEx59.ResumeLayout(False)
        Me.Group18Layout.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.Panel56.ResumeLayout(False)
        Me.Block19Panel.ResumeLayout(False)
        Me.pnljiningbackB19.ResumeLayout(False)
        Me.PanelEx61.ResumeLayout(False)
        Me.HostLayoutPanel40.ResumeLayout(False)
        Me.Panel58.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.ContentPanelB20.ResumeLayout(False)
        Me.pnljiningbackB20.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
