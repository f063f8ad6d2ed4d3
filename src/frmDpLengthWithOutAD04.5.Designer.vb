Partial Class frmDpLengthWithOutAD04
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.SectionTable9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionTable9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionTable9.Controls.Add(Me.SectionNotesPanel9, 0, 0)
        Me.SectionTable9.Controls.Add(Me.SectionNumberLabel9, 0, 0)
        Me.SectionTable9.Controls.Add(Me.pnljiningbackA9, 2, 0)
        Me.SectionTable9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTable9.Location = New System.Drawing.Point(0, 0)
        Me.SectionTable9.Name = "TLP_P09"
        Me.SectionTable9.RowCount = 1
        Me.SectionTable9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionTable9.Size = New System.Drawing.Size(526, 72)
        Me.SectionTable9.TabIndex = 1
        '
        'SectionNotesPanel9
        '
        Me.SectionNotesPanel9.Controls.Add(Me.SectionAuxPanel9)
        Me.SectionNotesPanel9.Controls.Add(Me.SectionPanel9)
        Me.SectionNotesPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNotesPanel9.Location = New System.Drawing.Point(134, 3)
        Me.SectionNotesPanel9.Name = "pnlNSa09"
        Me.SectionNotesPanel9.Size = New System.Drawing.Size(283, 66)
        Me.SectionNotesPanel9.TabIndex = 31
        '
        'SectionAuxPanel9
        '
        Me.SectionAuxPanel9.Controls.Add(Me.lblDnameA09)
        Me.SectionAuxPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionAuxPanel9.Location = New System.Drawing.Point(0, 0)
        Me.SectionAuxPanel9.Name = "pnlAA09"
        Me.SectionAuxPanel9.Size = New System.Drawing.Size(283, 54)
        Me.SectionAuxPanel9.TabIndex = 0
        '
        'lblDnameA09
        '
        Me.lblDnameA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA09.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA09.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA09.Name = "lblDnameA09"
        Me.lblDnameA09.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA09.TabIndex = 4
        Me.lblDnameA09.Tag = "0"
        Me.lblDnameA09.Text = "홍☆동"
        Me.lblDnameA09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel9
        '
        Me.SectionPanel9.Controls.Add(Me.SectionNoteLabel9)
        Me.SectionPanel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel9.Location = New System.Drawing.Point(0, 54)
        Me.SectionPanel9.Name = "pnlA09"
        Me.SectionPanel9.Size = New System.Drawing.Size(283, 12)
        Me.SectionPanel9.TabIndex = 1
        '
        'SectionNoteLabel9
        '
        Me.SectionNoteLabel9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNoteLabel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNoteLabel9.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNoteLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNoteLabel9.Location = New System.Drawing.Point(0, 0)
        Me.SectionNoteLabel9.Name = "lblSayuA09"
        Me.SectionNoteLabel9.Size = New System.Drawing.Size(283, 12)
        Me.SectionNoteLabel9.TabIndex = 5
        Me.SectionNoteLabel9.Tag = "0"
        Me.SectionNoteLabel9.Text = "내원사유"
        '
        'SectionNumberLabel9
        '
        Me.SectionNumberLabel9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel9.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel9.FontBold = True
        Me.SectionNumberLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNumberLabel9.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel9.Name = "lblDnumA09"
        Me.SectionNumberLabel9.Size = New System.Drawing.Size(125, 66)
        Me.SectionNumberLabel9.TabIndex = 0
        Me.SectionNumberLabel9.Text = "9"
        Me.SectionNumberLabel9.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA9
        '
        Me.pnljiningbackA9.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA9.Controls.Add(Me.lbljinIngA9)
        Me.pnljiningbackA9.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA9.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA9.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA9.Name = "pnljiningbackA9"
        Me.pnljiningbackA9.Size = New System.Drawing.Size(100, 60)
        Me.pnljiningbackA9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA9.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA9.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.pnljiningbackA9.Style.CornerDiameter = 10
        Me.pnljiningbackA9.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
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
        Me.lbljinIngA9.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA9.TabIndex = 0
        Me.lbljinIngA9.Text = "진료중"
        Me.lbljinIngA9.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.7156!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.2844!))
        Me.TableLayoutPanel4.Controls.Add(Me.lbldaegitext1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.DaegiLabel, 1, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 1649)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(532, 62)
        Me.TableLayoutPanel4.TabIndex = 27
        '
        'lbldaegitext1
        '
        Me.lbldaegitext1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbldaegitext1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldaegitext1.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbldaegitext1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lbldaegitext1.Location = New System.Drawing.Point(3, 3)
        Me.lbldaegitext1.Name = "lbldaegitext1"
        Me.lbldaegitext1.Size = New System.Drawing.Size(306, 56)
        Me.lbldaegitext1.TabIndex = 0
        Me.lbldaegitext1.Text = "대기환자"
        Me.lbldaegitext1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'DaegiLabel
        '
        Me.DaegiLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DaegiLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DaegiLabel.Font = New System.Drawing.Font("굴림", 24.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.DaegiLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DaegiLabel.Location = New System.Drawing.Point(315, 3)
        Me.DaegiLabel.Name = "lbldaegi1"
        Me.DaegiLabel.Size = New System.Drawing.Size(214, 56)
        Me.DaegiLabel.TabIndex = 1
        Me.DaegiLabel.Text = "10"
        Me.DaegiLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'DaegiLayoutPanel
        '
        Me.DaegiLayoutPanel.ColumnCount = 3
        Me.DaegiLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DaegiLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.DaegiLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DaegiLayoutPanel.Controls.Add(Me.NsaPanelA10, 0, 0)
        Me.DaegiLayoutPanel.Controls.Add(Me.NumberLabelA10, 0, 0)
        Me.DaegiLayoutPanel.Controls.Add(Me.pnljiningbackA10, 2, 0)
        Me.DaegiLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DaegiLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.DaegiLayoutPanel.Name = "TLP_P10"
        Me.DaegiLayoutPanel.RowCount = 1
        Me.DaegiLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DaegiLayoutPanel.Size = New System.Drawing.Size(526, 72)
        Me.DaegiLayoutPanel.TabIndex = 1
        '
        'pnljiningbackA10
        '
        Me.pnljiningbackA10.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA10.Controls.Add(Me.lbljinIngA10)
        Me.pnljiningbackA10.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA10.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA10.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA10.Name = "pnljiningbackA10"
        Me.pnljiningbackA10.Size = New System.Drawing.Size(100, 60)
        Me.pnljiningbackA10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA10.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA10.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.pnljiningbackA10.Style.CornerDiameter = 10
        Me.pnljiningbackA10.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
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
        Me.lbljinIngA10.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA10.TabIndex = 0
        Me.lbljinIngA10.Text = "진료중"
        Me.lbljinIngA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'NumberLabelA10
        '
        Me.NumberLabelA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabelA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabelA10.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabelA10.FontBold = True
        Me.NumberLabelA10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabelA10.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabelA10.Name = "lblDnumA10"
        Me.NumberLabelA10.Size = New System.Drawing.Size(125, 66)
        Me.NumberLabelA10.TabIndex = 0
        Me.NumberLabelA10.Text = "10"
        Me.NumberLabelA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'NsaPanelA10
        '
        Me.NsaPanelA10.Controls.Add(Me.AaPanelA10)
        Me.NsaPanelA10.Controls.Add(Me.ContentPanelA10)
        Me.NsaPanelA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NsaPanelA10.Location = New System.Drawing.Point(134, 3)
        Me.NsaPanelA10.Name = "pnlNSa10"
        Me.NsaPanelA10.Size = New System.Drawing.Size(283, 66)
        Me.NsaPanelA10.TabIndex = 32
        '
        'ContentPanelA10
        '
        Me.ContentPanelA10.Controls.Add(Me.DescriptionLabelA10)
        Me.ContentPanelA10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanelA10.Location = New System.Drawing.Point(0, 54)
        Me.ContentPanelA10.Name = "pnlA10"
        Me.ContentPanelA10.Size = New System.Drawing.Size(283, 12)
        Me.ContentPanelA10.TabIndex = 1
        '
        'DescriptionLabelA10
        '
        Me.DescriptionLabelA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DescriptionLabelA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DescriptionLabelA10.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DescriptionLabelA10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DescriptionLabelA10.Location = New System.Drawing.Point(0, 0)
        Me.DescriptionLabelA10.Name = "lblSayuA10"
        Me.DescriptionLabelA10.Size = New System.Drawing.Size(283, 12)
        Me.DescriptionLabelA10.TabIndex = 5
        Me.DescriptionLabelA10.Tag = "0"
        Me.DescriptionLabelA10.Text = "내원사유"
        '
        'AaPanelA10
        '
        Me.AaPanelA10.Controls.Add(Me.lblDnameA10)
        Me.AaPanelA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AaPanelA10.Location = New System.Drawing.Point(0, 0)
        Me.AaPanelA10.Name = "pnlAA10"
        Me.AaPanelA10.Size = New System.Drawing.Size(283, 54)
        Me.AaPanelA10.TabIndex = 0
        '
        'lblDnameA10
        '
        Me.lblDnameA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA10.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA10.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA10.Name = "lblDnameA10"
        Me.lblDnameA10.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA10.TabIndex = 4
        Me.lblDnameA10.Tag = "0"
        Me.lblDnameA10.Text = "홍☆동"
        Me.lblDnameA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx34
        '
        Me.PanelEx34.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx34.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx34.Controls.Add(Me.DaegiLayoutPanel)
        Me.PanelEx34.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx34.Location = New System.Drawing.Point(3, 790)
        Me.PanelEx34.Name = "PanelEx34"
        Me.PanelEx34.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx34.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx34.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx34.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx34.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.PanelEx34.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx34.Style.GradientAngle = 90
        Me.PanelEx34.TabIndex = 56
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.HostLayoutPanel21)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(3, 88)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(527, 72)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 29
        '
        'HostLayoutPanel21
        '
        Me.HostLayoutPanel21.BackColor = System.Drawing.SystemColors.Control
        Me.HostLayoutPanel21.ColumnCount = 3
        Me.HostLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.HostLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.HostLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.HostLayoutPanel21.Controls.Add(Me.Panel1, 0, 0)
        Me.HostLayoutPanel21.Controls.Add(Me.NumberLabelB01, 0, 0)
        Me.HostLayoutPanel21.Controls.Add(Me.pnljiningbackB01, 2, 0)
        Me.HostLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HostLayoutPanel21.Location = New System.Drawing.Point(0, 0)
        Me.HostLayoutPanel21.Name = "TLP_P21"
        Me.HostLayoutPanel21.RowCount = 1
        Me.HostLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HostLayoutPanel21.Size = New System.Drawing.Size(527, 72)
        Me.HostLayoutPanel21.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.ContentPanelB01)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(134, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(283, 66)
        Me.Panel1.TabIndex = 13
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblDnameB01)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(283, 54)
        Me.Panel2.TabIndex = 0
        '
        'lblDnameB01
        '
        Me.lblDnameB01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB01.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB01.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB01.Name = "lblDnameB01"
        Me.lblDnameB01.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameB01.TabIndex = 4
        Me.lblDnameB01.Tag = "0"
        Me.lblDnameB01.Text = "홍☆동"
        Me.lblDnameB01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelB01
        '
        Me.ContentPanelB01.Controls.Add(Me.DescriptionLabelB01)
        Me.ContentPanelB01.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanelB01.Location = New System.Drawing.Point(0, 54)
        Me.ContentPanelB01.Name = "pnlB01"
        Me.ContentPanelB01.Size = New System.Drawing.Size(283, 12)
        Me.ContentPanelB01.TabIndex = 1
        '
        'DescriptionLabelB01
        '
        Me.DescriptionLabelB01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DescriptionLabelB01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DescriptionLabelB01.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DescriptionLabelB01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DescriptionLabelB01.Location = New System.Drawing.Point(0, 0)
        Me.DescriptionLabelB01.Name = "lblSayuB01"
        Me.DescriptionLabelB01.Size = New System.Drawing.Size(283, 12)
        Me.DescriptionLabelB01.TabIndex = 5
        Me.DescriptionLabelB01.Tag = "0"
        Me.DescriptionLabelB01.Text = "내원사유"
        '
        'NumberLabelB01
        '
        Me.NumberLabelB01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabelB01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabelB01.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabelB01.FontBold = True
        Me.NumberLabelB01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabelB01.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabelB01.Name = "lblDnumB01"
        Me.NumberLabelB01.Size = New System.Drawing.Size(125, 66)
        Me.NumberLabelB01.TabIndex = 0
        Me.NumberLabelB01.Text = "1"
        Me.NumberLabelB01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB01
        '
        Me.pnljiningbackB01.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB01.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB01.Controls.Add(Me.lbljinIngB01)
        Me.pnljiningbackB01.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB01.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackB01.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackB01.Name = "pnljiningbackB01"
        Me.pnljiningbackB01.Size = New System.Drawing.Size(101, 60)
        Me.pnljiningbackB01.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB01.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB01.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB01.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.pnljiningbackB01.Style.CornerDiameter = 10
        Me.pnljiningbackB01.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB01.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnljiningbackB01.Style.GradientAngle = 90
        Me.pnljiningbackB01.TabIndex = 2
        '
        'lbljinIngB01
        '
        Me.lbljinIngB01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB01.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB01.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB01.Name = "lbljinIngB01"
        Me.lbljinIngB01.Size = New System.Drawing.Size(101, 60)
        Me.lbljinIngB01.TabIndex = 0
        Me.lbljinIngB01.Text = "진료중"
        Me.lbljinIngB01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx6.Controls.Add(Me.HostLayoutPanel22)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx6.Location = New System.Drawing.Point(3, 166)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(527, 72)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx6.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 33
        '
        'HostLayoutPanel22
        '
        Me.HostLayoutPanel22.BackColor = System.Drawing.Color.White
        Me.HostLayoutPanel22.ColumnCount = 3
        Me.HostLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.HostLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.HostLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.HostLayoutPanel22.Controls.Add(Me.Panel4, 0, 0)
        Me.HostLayoutPanel22.Controls.Add(Me.NumberLabelB02, 0, 0)
        Me.HostLayoutPanel22.Controls.Add(Me.pnljiningbackB02, 2, 0)
        Me.HostLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HostLayoutPanel22.Location = New System.Drawing.Point(0, 0)
        Me.HostLayoutPanel22.Name = "TLP_P22"
        Me.HostLayoutPanel22.RowCount = 1
        Me.HostLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HostLayoutPanel22.Size = New System.Drawing.Size(527, 72)
        Me.HostLayoutPanel22.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.ContentPanelB02)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(134, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(283, 66)
        Me.Panel4.TabIndex = 13
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lblDnameB02)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(283, 54)
        Me.Panel5.TabIndex = 0
        '
        'lblDnameB02
        '
        Me.lblDnameB02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB02.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB02.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB02.Name = "lblDnameB02"
        Me.lblDnameB02.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameB02.TabIndex = 4
        Me.lblDnameB02.Tag = "0"
        Me.lblDnameB02.Text = "홍☆동"
        Me.lblDnameB02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelB02
        '
        Me.ContentPanelB02.Controls.Add(Me.DescriptionLabelB02)
        Me.ContentPanelB02.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanelB02.Location = New System.Drawing.Point(0, 54)
        Me.ContentPanelB02.Name = "pnlB02"
        Me.ContentPanelB02.Size = New System.Drawing.Size(283, 12)
        Me.ContentPanelB02.TabIndex = 1
        '
        'DescriptionLabelB02
        '
        Me.DescriptionLabelB02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DescriptionLabelB02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DescriptionLabelB02.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DescriptionLabelB02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DescriptionLabelB02.Location = New System.Drawing.Point(0, 0)
        Me.DescriptionLabelB02.Name = "lblSayuB02"
        Me.DescriptionLabelB02.Size = New System.Drawing.Size(283, 12)
        Me.DescriptionLabelB02.TabIndex = 5
        Me.DescriptionLabelB02.Tag = "0"
        Me.DescriptionLabelB02.Text = "내원사유"
        '
        'NumberLabelB02
        '
        Me.NumberLabelB02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabelB02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabelB02.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabelB02.FontBold = True
        Me.NumberLabelB02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabelB02.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabelB02.Name = "lblDnumB02"
        Me.NumberLabelB02.Size = New System.Drawing.Size(125, 66)
        Me.NumberLabelB02.TabIndex = 0
        Me.NumberLabelB02.Text = "2"
        Me.NumberLabelB02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB02
        '
        Me.pnljiningbackB02.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB02.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB02.Controls.Add(Me.lbljinIngB02)
        Me.pnljiningbackB02.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB02.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackB02.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackB02.Name = "pnljiningbackB02"
        Me.pnljiningbackB02.Size = New System.Drawing.Size(101, 60)
        Me.pnljiningbackB02.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB02.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB02.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB02.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.pnljiningbackB02.Style.CornerDiameter = 10
        Me.pnljiningbackB02.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB02.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnljiningbackB02.Style.GradientAngle = 90
        Me.pnljiningbackB02.TabIndex = 2
        '
        'lbljinIngB02
        '
        Me.lbljinIngB02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB02.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB02.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB02.Name = "lbljinIngB02"
        Me.lbljinIngB02.Size = New System.Drawing.Size(101, 60)
        Me.lbljinIngB02.TabIndex = 0
        Me.lbljinIngB02.Text = "진료중"
        Me.lbljinIngB02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx8.Controls.Add(Me.HostLayoutPanel23)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx8.Location = New System.Drawing.Point(3, 244)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(527, 72)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx8.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 37
        '
        'HostLayoutPanel23
        '
        Me.HostLayoutPanel23.BackColor = System.Drawing.SystemColors.Control
        Me.HostLayoutPanel23.ColumnCount = 3
        Me.HostLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.HostLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.HostLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.HostLayoutPanel23.Controls.Add(Me.Panel7, 0, 0)
        Me.HostLayoutPanel23.Controls.Add(Me.NumberLabelB03, 0, 0)
        Me.HostLayoutPanel23.Controls.Add(Me.pnljiningbackB03, 2, 0)
        Me.HostLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HostLayoutPanel23.Location = New System.Drawing.Point(0, 0)
        Me.HostLayoutPanel23.Name = "TLP_P23"
        Me.HostLayoutPanel23.RowCount = 1
        Me.HostLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HostLayoutPanel23.Size = New System.Drawing.Size(527, 72)
        Me.HostLayoutPanel23.TabIndex = 0
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.ContentPanelB03)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(134, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(283, 66)
        Me.Panel7.TabIndex = 13
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.lblDnameB03)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(283, 54)
        Me.Panel8.TabIndex = 0
        '
        'lblDnameB03
        '
        Me.lblDnameB03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB03.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB03.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB03.Name = "lblDnameB03"
        Me.lblDnameB03.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameB03.TabIndex = 4
        Me.lblDnameB03.Tag = "0"
        Me.lblDnameB03.Text = "홍☆동"
        Me.lblDnameB03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelB03
        '
        Me.ContentPanelB03.Controls.Add(Me.DescriptionLabelB03)
        Me.ContentPanelB03.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanelB03.Location = New System.Drawing.Point(0, 54)
        Me.ContentPanelB03.Name = "pnlB03"
        Me.ContentPanelB03.Size = New System.Drawing.Size(283, 12)
        Me.ContentPanelB03.TabIndex = 1
        '
        'DescriptionLabelB03
        '
        Me.DescriptionLabelB03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DescriptionLabelB03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DescriptionLabelB03.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DescriptionLabelB03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DescriptionLabelB03.Location = New System.Drawing.Point(0, 0)
        Me.DescriptionLabelB03.Name = "lblSayuB03"
        Me.DescriptionLabelB03.Size = New System.Drawing.Size(283, 12)
        Me.DescriptionLabelB03.TabIndex = 5
        Me.DescriptionLabelB03.Tag = "0"
        Me.DescriptionLabelB03.Text = "내원사유"
        '
        'NumberLabelB03
        '
        Me.NumberLabelB03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabelB03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabelB03.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabelB03.FontBold = True
        Me.NumberLabelB03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabelB03.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabelB03.Name = "lblDnumB03"
        Me.NumberLabelB03.Size = New System.Drawing.Size(125, 66)
        Me.NumberLabelB03.TabIndex = 0
        Me.NumberLabelB03.Text = "3"
        Me.NumberLabelB03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB03
        '
        Me.pnljiningbackB03.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB03.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB03.Controls.Add(Me.lbljinIngB03)
        Me.pnljiningbackB03.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB03.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackB03.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackB03.Name = "pnljiningbackB03"
        Me.pnljiningbackB03.Size = New System.Drawing.Size(101, 60)
        Me.pnljiningbackB03.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB03.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB03.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB03.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.pnljiningbackB03.Style.CornerDiameter = 10
        Me.pnljiningbackB03.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB03.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnljiningbackB03.Style.GradientAngle = 90
        Me.pnljiningbackB03.TabIndex = 2
        '
        'lbljinIngB03
        '
        Me.lbljinIngB03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB03.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB03.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB03.Name = "lbljinIngB03"
        Me.lbljinIngB03.Size = New System.Drawing.Size(101, 60)
        Me.lbljinIngB03.TabIndex = 0
        Me.lbljinIngB03.Text = "진료중"
        Me.lbljinIngB03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx13
        '
        Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx13.Controls.Add(Me.HostLayoutPanel24)
        Me.PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx13.Location = New System.Drawing.Point(3, 322)
        Me.PanelEx13.Name = "PanelEx13"
        Me.PanelEx13.Size = New System.Drawing.Size(527, 72)
        Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx13.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx13.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx13.Style.GradientAngle = 90
        Me.PanelEx13.TabIndex = 41
        '
        'HostLayoutPanel24
        '
        Me.HostLayoutPanel24.BackColor = System.Drawing.Color.White
        Me.HostLayoutPanel24.ColumnCount = 3
        Me.HostLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.HostLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.HostLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.HostLayoutPanel24.Controls.Add(Me.Panel10, 0, 0)
        Me.HostLayoutPanel24.Controls.Add(Me.NumberLabelB04, 0, 0)
        Me.HostLayoutPanel24.Controls.Add(Me.pnljiningbackB04, 2, 0)
        Me.HostLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HostLayoutPanel24.Location = New System.Drawing.Point(0, 0)
        Me.HostLayoutPanel24.Name = "TLP_P24"
        Me.HostLayoutPanel24.RowCount = 1
        Me.HostLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HostLayoutPanel24.Size = New System.Drawing.Size(527, 72)
        Me.HostLayoutPanel24.TabIndex = 0
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.ContentPanelB04)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(134, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(283, 66)
        Me.Panel10.TabIndex = 13
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.lblDnameB04)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(283, 54)
        Me.Panel11.TabIndex = 0
        '
        'lblDnameB04
        '
        Me.lblDnameB04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB04.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB04.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB04.Name = "lblDnameB04"
        Me.lblDnameB04.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameB04.TabIndex = 4
        Me.lblDnameB04.Tag = "0"
        Me.lblDnameB04.Text = "홍☆동"
        Me.lblDnameB04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelB04
        '
        Me.ContentPanelB04.Controls.Add(Me.DescriptionLabelB04)
        Me.ContentPanelB04.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanelB04.Location = New System.Drawing.Point(0, 54)
        Me.ContentPanelB04.Name = "pnlB04"
        Me.ContentPanelB04.Size = New System.Drawing.Size(283, 12)
        Me.ContentPanelB04.TabIndex = 1
        '
        'DescriptionLabelB04
        '
        Me.DescriptionLabelB04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DescriptionLabelB04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DescriptionLabelB04.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DescriptionLabelB04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DescriptionLabelB04.Location = New System.Drawing.Point(0, 0)
        Me.DescriptionLabelB04.Name = "lblSayuB04"
        Me.DescriptionLabelB04.Size = New System.Drawing.Size(283, 12)
        Me.DescriptionLabelB04.TabIndex = 5
        Me.DescriptionLabelB04.Tag = "0"
        Me.DescriptionLabelB04.Text = "내원사유"
        '
        'NumberLabelB04
        '
        Me.NumberLabelB04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabelB04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabelB04.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabelB04.FontBold = True
        Me.NumberLabelB04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabelB04.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabelB04.Name = "lblDnumB04"
        Me.NumberLabelB04.Size = New System.Drawing.Size(125, 66)
        Me.NumberLabelB04.TabIndex = 0
        Me.NumberLabelB04.Text = "4"
        Me.NumberLabelB04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB04
        '
        Me.pnljiningbackB04.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB04.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB04.Controls.Add(Me.lbljinIngB04)
        Me.pnljiningbackB04.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB04.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackB04.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackB04.Name = "pnljiningbackB04"
        Me.pnljiningbackB04.Size = New System.Drawing.Size(101, 60)
        Me.pnljiningbackB04.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB04.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB04.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB04.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.pnljiningbackB04.Style.CornerDiameter = 10
        Me.pnljiningbackB04.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB04.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnljiningbackB04.Style.GradientAngle = 90
        Me.pnljiningbackB04.TabIndex = 2
        '
        'lbljinIngB04
        '
        Me.lbljinIngB04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB04.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB04.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB04.Name = "lbljinIngB04"
        Me.lbljinIngB04.Size = New System.Drawing.Size(101, 60)
        Me.lbljinIngB04.TabIndex = 0
        Me.lbljinIngB04.Text = "진료중"
        Me.lbljinIngB04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx16
        '
        Me.PanelEx16.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx16.Controls.Add(Me.HostLayoutPanel25)
        Me.PanelEx16.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx16.Location = New System.Drawing.Point(3, 400)
        Me.PanelEx16.Name = "PanelEx16"
        Me.PanelEx16.Size = New System.Drawing.Size(527, 72)
        Me.PanelEx16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx16.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx16.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.PanelEx16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx16.Style.GradientAngle = 90
        Me.PanelEx16.TabIndex = 45
        '
        'HostLayoutPanel25
        '
        Me.HostLayoutPanel25.BackColor = System.Drawing.SystemColors.Control
        Me.HostLayoutPanel25.ColumnCount = 3
        Me.HostLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.HostLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.HostLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.HostLayoutPanel25.Controls.Add(Me.Panel13, 0, 0)
        Me.HostLayoutPanel25.Controls.Add(Me.NumberLabelB05, 0, 0)
        Me.HostLayoutPanel25.Controls.Add(Me.pnljiningbackB05, 2, 0)
        Me.HostLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HostLayoutPanel25.Location = New System.Drawing.Point(0, 0)
        Me.HostLayoutPanel25.Name = "TLP_P25"
        Me.HostLayoutPanel25.RowCount = 1
        Me.HostLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HostLayoutPanel25.Size = New System.Drawing.Size(527, 72)
        Me.HostLayoutPanel25.TabIndex = 0
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.ContentPanelB05)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(134, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(283, 66)
        Me.Panel13.TabIndex = 13
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.lblDnameB05)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(283, 54)
        Me.Panel14.TabIndex = 0
        '
        'lblDnameB05
        '
        Me.lblDnameB05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB05.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB05.Location = New System.Drawing.Point(0, 0)
    End Sub

End Class
