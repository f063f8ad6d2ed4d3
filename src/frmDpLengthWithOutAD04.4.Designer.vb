Imports DevComponents.DotNetBar

Partial Class frmDpLengthWithOutAD04
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        'pnlJinTitle1
        Me.pnlJinTitle1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlJinTitle1.Location = New System.Drawing.Point(3, 3)
        Me.pnlJinTitle1.Name = "pnlJinTitle1"
        Me.pnlJinTitle1.Size = New System.Drawing.Size(526, 79)
        Me.pnlJinTitle1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlJinTitle1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.pnlJinTitle1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.pnlJinTitle1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlJinTitle1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlJinTitle1.Style.GradientAngle = 90
        Me.pnlJinTitle1.TabIndex = 4
        '
        'TableLayoutPanel35
        '
        Me.TableLayoutPanel35.ColumnCount = 2
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel35.Controls.Add(Me.lblJinTitle1, 1, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.lblJinTitleNum1, 0, 0)
        Me.TableLayoutPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.TableLayoutPanel35.RowCount = 1
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(526, 79)
        Me.TableLayoutPanel35.TabIndex = 0
        '
        'lblJinTitle1
        '
        '
        '
        '
        Me.lblJinTitle1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinTitle1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinTitle1.Font = New System.Drawing.Font("나눔고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinTitle1.ForeColor = System.Drawing.Color.White
        Me.lblJinTitle1.Location = New System.Drawing.Point(134, 3)
        Me.lblJinTitle1.Name = "lblJinTitle1"
        Me.lblJinTitle1.Size = New System.Drawing.Size(389, 73)
        Me.lblJinTitle1.TabIndex = 1
        Me.lblJinTitle1.Text = "신경외과"
        Me.lblJinTitle1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblJinTitleNum1
        '
        '
        '
        '
        Me.lblJinTitleNum1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinTitleNum1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinTitleNum1.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJinTitleNum1.ForeColor = System.Drawing.Color.White
        Me.lblJinTitleNum1.Location = New System.Drawing.Point(3, 3)
        Me.lblJinTitleNum1.Name = "lblJinTitleNum1"
        Me.lblJinTitleNum1.Size = New System.Drawing.Size(125, 73)
        Me.lblJinTitleNum1.TabIndex = 0
        Me.lblJinTitleNum1.Text = "01"
        Me.lblJinTitleNum1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx3.Controls.Add(Me.SectionTable1)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(3, 88)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 5
        '
        'SectionTable1
        '
        Me.SectionTable1.BackColor = System.Drawing.SystemColors.Control
        Me.SectionTable1.ColumnCount = 3
        Me.SectionTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionTable1.Controls.Add(Me.SectionNotesPanel1, 0, 0)
        Me.SectionTable1.Controls.Add(Me.SectionNumberLabel1, 0, 0)
        Me.SectionTable1.Controls.Add(Me.pnljiningbackA1, 2, 0)
        Me.SectionTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTable1.Location = New System.Drawing.Point(0, 0)
        Me.SectionTable1.Name = "SectionTable1"
        Me.SectionTable1.RowCount = 1
        Me.SectionTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionTable1.Size = New System.Drawing.Size(526, 72)
        Me.SectionTable1.TabIndex = 0
        '
        'SectionNotesPanel1
        '
        Me.SectionNotesPanel1.Controls.Add(Me.SectionAuxPanel1)
        Me.SectionNotesPanel1.Controls.Add(Me.SectionPanel1)
        Me.SectionNotesPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNotesPanel1.Location = New System.Drawing.Point(134, 3)
        Me.SectionNotesPanel1.Name = "SectionNotesPanel1"
        Me.SectionNotesPanel1.Size = New System.Drawing.Size(283, 66)
        Me.SectionNotesPanel1.TabIndex = 8
        '
        'SectionAuxPanel1
        '
        Me.SectionAuxPanel1.Controls.Add(Me.lblDnameA01)
        Me.SectionAuxPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionAuxPanel1.Location = New System.Drawing.Point(0, 0)
        Me.SectionAuxPanel1.Name = "SectionAuxPanel1"
        Me.SectionAuxPanel1.Size = New System.Drawing.Size(283, 54)
        Me.SectionAuxPanel1.TabIndex = 0
        '
        'lblDnameA01
        '
        '
        '
        '
        Me.lblDnameA01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA01.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA01.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA01.Name = "lblDnameA01"
        Me.lblDnameA01.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA01.TabIndex = 4
        Me.lblDnameA01.Tag = "0"
        Me.lblDnameA01.Text = "홍길동"
        Me.lblDnameA01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel1
        '
        Me.SectionPanel1.Controls.Add(Me.SectionNoteLabel1)
        Me.SectionPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel1.Location = New System.Drawing.Point(0, 54)
        Me.SectionPanel1.Name = "SectionPanel1"
        Me.SectionPanel1.Size = New System.Drawing.Size(283, 12)
        Me.SectionPanel1.TabIndex = 1
        '
        'SectionNoteLabel1
        '
        '
        '
        '
        Me.SectionNoteLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNoteLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNoteLabel1.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNoteLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNoteLabel1.Location = New System.Drawing.Point(0, 0)
        Me.SectionNoteLabel1.Name = "SectionNoteLabel1"
        Me.SectionNoteLabel1.Size = New System.Drawing.Size(283, 12)
        Me.SectionNoteLabel1.TabIndex = 5
        Me.SectionNoteLabel1.Tag = "0"
        Me.SectionNoteLabel1.Text = "내원사유"
        '
        'SectionNumberLabel1
        '
        '
        '
        '
        Me.SectionNumberLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel1.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel1.FontBold = True
        Me.SectionNumberLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNumberLabel1.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel1.Name = "SectionNumberLabel1"
        Me.SectionNumberLabel1.Size = New System.Drawing.Size(125, 66)
        Me.SectionNumberLabel1.TabIndex = 0
        Me.SectionNumberLabel1.Text = "1"
        Me.SectionNumberLabel1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA1
        '
        Me.pnljiningbackA1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnljiningbackA1.Controls.Add(Me.lbljinIngA1)
        Me.pnljiningbackA1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA1.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA1.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA1.Name = "pnljiningbackA1"
        Me.pnljiningbackA1.Size = New System.Drawing.Size(100, 60)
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
        '
        '
        '
        Me.lbljinIngA1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA1.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA1.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA1.Name = "lbljinIngA1"
        Me.lbljinIngA1.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA1.TabIndex = 0
        Me.lbljinIngA1.Text = "진료중"
        Me.lbljinIngA1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx18
        '
        Me.PanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx18.Controls.Add(Me.SectionTable4)
        Me.PanelEx18.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx18.Location = New System.Drawing.Point(3, 322)
        Me.PanelEx18.Name = "PanelEx18"
        Me.PanelEx18.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx18.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx18.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx18.Style.GradientAngle = 90
        Me.PanelEx18.TabIndex = 32
        '
        'SectionTable4
        '
        Me.SectionTable4.ColumnCount = 3
        Me.SectionTable4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionTable4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionTable4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionTable4.Controls.Add(Me.SectionNotesPanel4, 0, 0)
        Me.SectionTable4.Controls.Add(Me.SectionNumberLabel4, 0, 0)
        Me.SectionTable4.Controls.Add(Me.pnljiningbackA4, 2, 0)
        Me.SectionTable4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTable4.Location = New System.Drawing.Point(0, 0)
        Me.SectionTable4.Name = "SectionTable4"
        Me.SectionTable4.RowCount = 1
        Me.SectionTable4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionTable4.Size = New System.Drawing.Size(526, 72)
        Me.SectionTable4.TabIndex = 1
        '
        'SectionNotesPanel4
        '
        Me.SectionNotesPanel4.Controls.Add(Me.SectionAuxPanel4)
        Me.SectionNotesPanel4.Controls.Add(Me.SectionPanel4)
        Me.SectionNotesPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNotesPanel4.Location = New System.Drawing.Point(134, 3)
        Me.SectionNotesPanel4.Name = "SectionNotesPanel4"
        Me.SectionNotesPanel4.Size = New System.Drawing.Size(283, 66)
        Me.SectionNotesPanel4.TabIndex = 11
        '
        'SectionAuxPanel4
        '
        Me.SectionAuxPanel4.Controls.Add(Me.lblDnameA04)
        Me.SectionAuxPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionAuxPanel4.Location = New System.Drawing.Point(0, 0)
        Me.SectionAuxPanel4.Name = "SectionAuxPanel4"
        Me.SectionAuxPanel4.Size = New System.Drawing.Size(283, 54)
        Me.SectionAuxPanel4.TabIndex = 0
        '
        'lblDnameA04
        '
        '
        '
        '
        Me.lblDnameA04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA04.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA04.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA04.Name = "lblDnameA04"
        Me.lblDnameA04.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA04.TabIndex = 4
        Me.lblDnameA04.Tag = "0"
        Me.lblDnameA04.Text = "홍길동"
        Me.lblDnameA04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel4
        '
        Me.SectionPanel4.Controls.Add(Me.SectionNoteLabel4)
        Me.SectionPanel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel4.Location = New System.Drawing.Point(0, 54)
        Me.SectionPanel4.Name = "SectionPanel4"
        Me.SectionPanel4.Size = New System.Drawing.Size(283, 12)
        Me.SectionPanel4.TabIndex = 1
        '
        'SectionNoteLabel4
        '
        '
        '
        '
        Me.SectionNoteLabel4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNoteLabel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNoteLabel4.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNoteLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNoteLabel4.Location = New System.Drawing.Point(0, 0)
        Me.SectionNoteLabel4.Name = "SectionNoteLabel4"
        Me.SectionNoteLabel4.Size = New System.Drawing.Size(283, 12)
        Me.SectionNoteLabel4.TabIndex = 5
        Me.SectionNoteLabel4.Tag = "0"
        Me.SectionNoteLabel4.Text = "내원사유"
        '
        'SectionNumberLabel4
        '
        '
        '
        '
        Me.SectionNumberLabel4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel4.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel4.FontBold = True
        Me.SectionNumberLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNumberLabel4.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel4.Name = "SectionNumberLabel4"
        Me.SectionNumberLabel4.Size = New System.Drawing.Size(125, 66)
        Me.SectionNumberLabel4.TabIndex = 0
        Me.SectionNumberLabel4.Text = "4"
        Me.SectionNumberLabel4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA4
        '
        Me.pnljiningbackA4.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnljiningbackA4.Controls.Add(Me.lbljinIngA4)
        Me.pnljiningbackA4.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA4.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA4.Name = "pnljiningbackA4"
        Me.pnljiningbackA4.Size = New System.Drawing.Size(100, 60)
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
        '
        '
        '
        Me.lbljinIngA4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA4.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA4.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA4.Name = "lbljinIngA4"
        Me.lbljinIngA4.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA4.TabIndex = 0
        Me.lbljinIngA4.Text = "진료중"
        Me.lbljinIngA4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx24
        '
        Me.PanelEx24.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx24.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx24.Controls.Add(Me.SectionTable5)
        Me.PanelEx24.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx24.Location = New System.Drawing.Point(3, 400)
        Me.PanelEx24.Name = "PanelEx24"
        Me.PanelEx24.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx24.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx24.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx24.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx24.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx24.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx24.Style.GradientAngle = 90
        Me.PanelEx24.TabIndex = 36
        '
        'SectionTable5
        '
        Me.SectionTable5.BackColor = System.Drawing.SystemColors.Control
        Me.SectionTable5.ColumnCount = 3
        Me.SectionTable5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionTable5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionTable5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionTable5.Controls.Add(Me.SectionNotesPanel5, 0, 0)
        Me.SectionTable5.Controls.Add(Me.SectionNumberLabel5, 0, 0)
        Me.SectionTable5.Controls.Add(Me.pnljiningbackA5, 2, 0)
        Me.SectionTable5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTable5.Location = New System.Drawing.Point(0, 0)
        Me.SectionTable5.Name = "SectionTable5"
        Me.SectionTable5.RowCount = 1
        Me.SectionTable5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionTable5.Size = New System.Drawing.Size(526, 72)
        Me.SectionTable5.TabIndex = 1
        '
        'SectionNotesPanel5
        '
        Me.SectionNotesPanel5.Controls.Add(Me.SectionAuxPanel5)
        Me.SectionNotesPanel5.Controls.Add(Me.SectionPanel5)
        Me.SectionNotesPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNotesPanel5.Location = New System.Drawing.Point(134, 3)
        Me.SectionNotesPanel5.Name = "SectionNotesPanel5"
        Me.SectionNotesPanel5.Size = New System.Drawing.Size(283, 66)
        Me.SectionNotesPanel5.TabIndex = 12
        '
        'SectionAuxPanel5
        '
        Me.SectionAuxPanel5.Controls.Add(Me.lblDnameA05)
        Me.SectionAuxPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionAuxPanel5.Location = New System.Drawing.Point(0, 0)
        Me.SectionAuxPanel5.Name = "SectionAuxPanel5"
        Me.SectionAuxPanel5.Size = New System.Drawing.Size(283, 54)
        Me.SectionAuxPanel5.TabIndex = 0
        '
        'lblDnameA05
        '
        '
        '
        '
        Me.lblDnameA05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA05.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA05.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA05.Name = "lblDnameA05"
        Me.lblDnameA05.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA05.TabIndex = 4
        Me.lblDnameA05.Tag = "0"
        Me.lblDnameA05.Text = "홍길동"
        Me.lblDnameA05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel5
        '
        Me.SectionPanel5.Controls.Add(Me.SectionNoteLabel5)
        Me.SectionPanel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel5.Location = New System.Drawing.Point(0, 54)
        Me.SectionPanel5.Name = "SectionPanel5"
        Me.SectionPanel5.Size = New System.Drawing.Size(283, 12)
        Me.SectionPanel5.TabIndex = 1
        '
        'SectionNoteLabel5
        '
        '
        '
        '
        Me.SectionNoteLabel5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNoteLabel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNoteLabel5.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNoteLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNoteLabel5.Location = New System.Drawing.Point(0, 0)
        Me.SectionNoteLabel5.Name = "SectionNoteLabel5"
        Me.SectionNoteLabel5.Size = New System.Drawing.Size(283, 12)
        Me.SectionNoteLabel5.TabIndex = 5
        Me.SectionNoteLabel5.Tag = "0"
        Me.SectionNoteLabel5.Text = "내원사유"
        '
        'SectionNumberLabel5
        '
        '
        '
        '
        Me.SectionNumberLabel5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel5.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel5.FontBold = True
        Me.SectionNumberLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNumberLabel5.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel5.Name = "SectionNumberLabel5"
        Me.SectionNumberLabel5.Size = New System.Drawing.Size(125, 66)
        Me.SectionNumberLabel5.TabIndex = 0
        Me.SectionNumberLabel5.Text = "5"
        Me.SectionNumberLabel5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA5
        '
        Me.pnljiningbackA5.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnljiningbackA5.Controls.Add(Me.lbljinIngA5)
        Me.pnljiningbackA5.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA5.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA5.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA5.Name = "pnljiningbackA5"
        Me.pnljiningbackA5.Size = New System.Drawing.Size(100, 60)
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
        '
        '
        '
        Me.lbljinIngA5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA5.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA5.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA5.Name = "lbljinIngA5"
        Me.lbljinIngA5.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA5.TabIndex = 0
        Me.lbljinIngA5.Text = "진료중"
        Me.lbljinIngA5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx30
        '
        Me.PanelEx30.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx30.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx30.Controls.Add(Me.SectionTable6)
        Me.PanelEx30.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx30.Location = New System.Drawing.Point(3, 478)
        Me.PanelEx30.Name = "PanelEx30"
        Me.PanelEx30.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx30.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx30.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx30.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx30.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx30.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx30.Style.GradientAngle = 90
        Me.PanelEx30.TabIndex = 40
        '
        'SectionTable6
        '
        Me.SectionTable6.ColumnCount = 3
        Me.SectionTable6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionTable6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionTable6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionTable6.Controls.Add(Me.SectionNotesPanel6, 0, 0)
        Me.SectionTable6.Controls.Add(Me.SectionNumberLabel6, 0, 0)
        Me.SectionTable6.Controls.Add(Me.pnljiningbackA6, 2, 0)
        Me.SectionTable6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTable6.Location = New System.Drawing.Point(0, 0)
        Me.SectionTable6.Name = "SectionTable6"
        Me.SectionTable6.RowCount = 1
        Me.SectionTable6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionTable6.Size = New System.Drawing.Size(526, 72)
        Me.SectionTable6.TabIndex = 1
        '
        'SectionNotesPanel6
        '
        Me.SectionNotesPanel6.Controls.Add(Me.SectionAuxPanel6)
        Me.SectionNotesPanel6.Controls.Add(Me.SectionPanel6)
        Me.SectionNotesPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNotesPanel6.Location = New System.Drawing.Point(134, 3)
        Me.SectionNotesPanel6.Name = "SectionNotesPanel6"
        Me.SectionNotesPanel6.Size = New System.Drawing.Size(283, 66)
        Me.SectionNotesPanel6.TabIndex = 28
        '
        'SectionAuxPanel6
        '
        Me.SectionAuxPanel6.Controls.Add(Me.lblDnameA06)
        Me.SectionAuxPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionAuxPanel6.Location = New System.Drawing.Point(0, 0)
        Me.SectionAuxPanel6.Name = "SectionAuxPanel6"
        Me.SectionAuxPanel6.Size = New System.Drawing.Size(283, 54)
        Me.SectionAuxPanel6.TabIndex = 0
        '
        'lblDnameA06
        '
        '
        '
        '
        Me.lblDnameA06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA06.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA06.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA06.Name = "lblDnameA06"
        Me.lblDnameA06.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA06.TabIndex = 4
        Me.lblDnameA06.Tag = "0"
        Me.lblDnameA06.Text = "홍길동"
        Me.lblDnameA06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel6
        '
        Me.SectionPanel6.Controls.Add(Me.SectionNoteLabel6)
        Me.SectionPanel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel6.Location = New System.Drawing.Point(0, 54)
        Me.SectionPanel6.Name = "SectionPanel6"
        Me.SectionPanel6.Size = New System.Drawing.Size(283, 12)
        Me.SectionPanel6.TabIndex = 1
        '
        'SectionNoteLabel6
        '
        '
        '
        '
        Me.SectionNoteLabel6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNoteLabel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNoteLabel6.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNoteLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNoteLabel6.Location = New System.Drawing.Point(0, 0)
        Me.SectionNoteLabel6.Name = "SectionNoteLabel6"
        Me.SectionNoteLabel6.Size = New System.Drawing.Size(283, 12)
        Me.SectionNoteLabel6.TabIndex = 5
        Me.SectionNoteLabel6.Tag = "0"
        Me.SectionNoteLabel6.Text = "내원사유"
        '
        'SectionNumberLabel6
        '
        '
        '
        '
        Me.SectionNumberLabel6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel6.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel6.FontBold = True
        Me.SectionNumberLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNumberLabel6.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel6.Name = "SectionNumberLabel6"
        Me.SectionNumberLabel6.Size = New System.Drawing.Size(125, 66)
        Me.SectionNumberLabel6.TabIndex = 0
        Me.SectionNumberLabel6.Text = "6"
        Me.SectionNumberLabel6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA6
        '
        Me.pnljiningbackA6.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnljiningbackA6.Controls.Add(Me.lbljinIngA6)
        Me.pnljiningbackA6.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA6.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA6.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA6.Name = "pnljiningbackA6"
        Me.pnljiningbackA6.Size = New System.Drawing.Size(100, 60)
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
        '
        '
        '
        Me.lbljinIngA6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA6.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA6.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA6.Name = "lbljinIngA6"
        Me.lbljinIngA6.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA6.TabIndex = 0
        Me.lbljinIngA6.Text = "진료중"
        Me.lbljinIngA6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx31
        '
        Me.PanelEx31.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx31.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx31.Controls.Add(Me.SectionTable7)
        Me.PanelEx31.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx31.Location = New System.Drawing.Point(3, 556)
        Me.PanelEx31.Name = "PanelEx31"
        Me.PanelEx31.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx31.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx31.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx31.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx31.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx31.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx31.Style.GradientAngle = 90
        Me.PanelEx31.TabIndex = 44
        '
        'SectionTable7
        '
        Me.SectionTable7.BackColor = System.Drawing.SystemColors.Control
        Me.SectionTable7.ColumnCount = 3
        Me.SectionTable7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionTable7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionTable7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionTable7.Controls.Add(Me.SectionNotesPanel7, 0, 0)
        Me.SectionTable7.Controls.Add(Me.SectionNumberLabel7, 0, 0)
        Me.SectionTable7.Controls.Add(Me.pnljiningbackA7, 2, 0)
        Me.SectionTable7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTable7.Location = New System.Drawing.Point(0, 0)
        Me.SectionTable7.Name = "SectionTable7"
        Me.SectionTable7.RowCount = 1
        Me.SectionTable7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionTable7.Size = New System.Drawing.Size(526, 72)
        Me.SectionTable7.TabIndex = 1
        '
        'SectionNotesPanel7
        '
        Me.SectionNotesPanel7.Controls.Add(Me.SectionAuxPanel7)
        Me.SectionNotesPanel7.Controls.Add(Me.SectionPanel7)
        Me.SectionNotesPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNotesPanel7.Location = New System.Drawing.Point(134, 3)
        Me.SectionNotesPanel7.Name = "SectionNotesPanel7"
        Me.SectionNotesPanel7.Size = New System.Drawing.Size(283, 66)
        Me.SectionNotesPanel7.TabIndex = 29
        '
        'SectionAuxPanel7
        '
        Me.SectionAuxPanel7.Controls.Add(Me.lblDnameA07)
        Me.SectionAuxPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionAuxPanel7.Location = New System.Drawing.Point(0, 0)
        Me.SectionAuxPanel7.Name = "SectionAuxPanel7"
        Me.SectionAuxPanel7.Size = New System.Drawing.Size(283, 54)
        Me.SectionAuxPanel7.TabIndex = 0
        '
        'lblDnameA07
        '
        '
        '
        '
        Me.lblDnameA07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA07.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA07.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA07.Name = "lblDnameA07"
        Me.lblDnameA07.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA07.TabIndex = 4
        Me.lblDnameA07.Tag = "0"
        Me.lblDnameA07.Text = "홍길동"
        Me.lblDnameA07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel7
        '
        Me.SectionPanel7.Controls.Add(Me.SectionNoteLabel7)
        Me.SectionPanel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel7.Location = New System.Drawing.Point(0, 54)
        Me.SectionPanel7.Name = "SectionPanel7"
        Me.SectionPanel7.Size = New System.Drawing.Size(283, 12)
        Me.SectionPanel7.TabIndex = 1
        '
        'SectionNoteLabel7
        '
        '
        '
        '
        Me.SectionNoteLabel7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNoteLabel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNoteLabel7.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNoteLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNoteLabel7.Location = New System.Drawing.Point(0, 0)
        Me.SectionNoteLabel7.Name = "SectionNoteLabel7"
        Me.SectionNoteLabel7.Size = New System.Drawing.Size(283, 12)
        Me.SectionNoteLabel7.TabIndex = 5
        Me.SectionNoteLabel7.Tag = "0"
        Me.SectionNoteLabel7.Text = "내원사유"
        '
        'SectionNumberLabel7
        '
        '
        '
        '
        Me.SectionNumberLabel7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel7.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel7.FontBold = True
        Me.SectionNumberLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNumberLabel7.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel7.Name = "SectionNumberLabel7"
        Me.SectionNumberLabel7.Size = New System.Drawing.Size(125, 66)
        Me.SectionNumberLabel7.TabIndex = 0
        Me.SectionNumberLabel7.Text = "7"
        Me.SectionNumberLabel7.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA7
        '
        Me.pnljiningbackA7.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnljiningbackA7.Controls.Add(Me.lbljinIngA7)
        Me.pnljiningbackA7.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA7.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA7.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA7.Name = "pnljiningbackA7"
        Me.pnljiningbackA7.Size = New System.Drawing.Size(100, 60)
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
        '
        '
        '
        Me.lbljinIngA7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA7.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA7.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA7.Name = "lbljinIngA7"
        Me.lbljinIngA7.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA7.TabIndex = 0
        Me.lbljinIngA7.Text = "진료중"
        Me.lbljinIngA7.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx32
        '
        Me.PanelEx32.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx32.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx32.Controls.Add(Me.SectionTable8)
        Me.PanelEx32.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx32.Location = New System.Drawing.Point(3, 634)
        Me.PanelEx32.Name = "PanelEx32"
        Me.PanelEx32.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx32.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx32.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx32.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx32.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx32.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx32.Style.GradientAngle = 90
        Me.PanelEx32.TabIndex = 48
        '
        'SectionTable8
        '
        Me.SectionTable8.ColumnCount = 3
        Me.SectionTable8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionTable8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionTable8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionTable8.Controls.Add(Me.SectionNotesPanel8, 0, 0)
        Me.SectionTable8.Controls.Add(Me.SectionNumberLabel8, 0, 0)
        Me.SectionTable8.Controls.Add(Me.pnljiningbackA8, 2, 0)
        Me.SectionTable8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTable8.Location = New System.Drawing.Point(0, 0)
        Me.SectionTable8.Name = "SectionTable8"
        Me.SectionTable8.RowCount = 1
        Me.SectionTable8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionTable8.Size = New System.Drawing.Size(526, 72)
        Me.SectionTable8.TabIndex = 1
        '
        'SectionNotesPanel8
        '
        Me.SectionNotesPanel8.Controls.Add(Me.SectionAuxPanel8)
        Me.SectionNotesPanel8.Controls.Add(Me.SectionPanel8)
        Me.SectionNotesPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNotesPanel8.Location = New System.Drawing.Point(134, 3)
        Me.SectionNotesPanel8.Name = "SectionNotesPanel8"
        Me.SectionNotesPanel8.Size = New System.Drawing.Size(283, 66)
        Me.SectionNotesPanel8.TabIndex = 30
        '
        'SectionAuxPanel8
        '
        Me.SectionAuxPanel8.Controls.Add(Me.lblDnameA08)
        Me.SectionAuxPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionAuxPanel8.Location = New System.Drawing.Point(0, 0)
        Me.SectionAuxPanel8.Name = "SectionAuxPanel8"
        Me.SectionAuxPanel8.Size = New System.Drawing.Size(283, 54)
        Me.SectionAuxPanel8.TabIndex = 0
        '
        'lblDnameA08
        '
        '
        '
        '
        Me.lblDnameA08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA08.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA08.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA08.Name = "lblDnameA08"
        Me.lblDnameA08.Size = New System.Drawing.Size(283, 54)
        Me.lblDnameA08.TabIndex = 4
        Me.lblDnameA08.Tag = "0"
        Me.lblDnameA08.Text = "홍길동"
        Me.lblDnameA08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel8
        '
        Me.SectionPanel8.Controls.Add(Me.SectionNoteLabel8)
        Me.SectionPanel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel8.Location = New System.Drawing.Point(0, 54)
        Me.SectionPanel8.Name = "SectionPanel8"
        Me.SectionPanel8.Size = New System.Drawing.Size(283, 12)
        Me.SectionPanel8.TabIndex = 1
        '
        'SectionNoteLabel8
        '
        '
        '
        '
        Me.SectionNoteLabel8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNoteLabel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNoteLabel8.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNoteLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNoteLabel8.Location = New System.Drawing.Point(0, 0)
        Me.SectionNoteLabel8.Name = "SectionNoteLabel8"
        Me.SectionNoteLabel8.Size = New System.Drawing.Size(283, 12)
        Me.SectionNoteLabel8.TabIndex = 5
        Me.SectionNoteLabel8.Tag = "0"
        Me.SectionNoteLabel8.Text = "내원사유"
        '
        'SectionNumberLabel8
        '
        '
        '
        '
        Me.SectionNumberLabel8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel8.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel8.FontBold = True
        Me.SectionNumberLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SectionNumberLabel8.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel8.Name = "SectionNumberLabel8"
        Me.SectionNumberLabel8.Size = New System.Drawing.Size(125, 66)
        Me.SectionNumberLabel8.TabIndex = 0
        Me.SectionNumberLabel8.Text = "8"
        Me.SectionNumberLabel8.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA8
        '
        Me.pnljiningbackA8.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnljiningbackA8.Controls.Add(Me.lbljinIngA8)
        Me.pnljiningbackA8.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA8.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA8.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA8.Name = "pnljiningbackA8"
        Me.pnljiningbackA8.Size = New System.Drawing.Size(100, 60)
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
        '
        '
        '
        Me.lbljinIngA8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA8.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA8.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA8.Name = "lbljinIngA8"
        Me.lbljinIngA8.Size = New System.Drawing.Size(100, 60)
        Me.lbljinIngA8.TabIndex = 0
        Me.lbljinIngA8.Text = "진료중"
        Me.lbljinIngA8.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx33
        '
        Me.PanelEx33.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx33.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx33.Controls.Add(Me.SectionTable9)
        Me.PanelEx33.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx33.Location = New System.Drawing.Point(3, 712)
        Me.PanelEx33.Name = "PanelEx33"
        Me.PanelEx33.Size = New System.Drawing.Size(526, 72)
        Me.PanelEx33.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx33.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx33.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx33.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx33.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx33.Style.GradientAngle = 90
        Me.PanelEx33.TabIndex = 52
        '
        'SectionTable9
        '
        Me.SectionTable9.BackColor = System.Drawing.SystemColors.Control
        Me.SectionTable9.ColumnCount = 3
        Me.SectionTable9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
    End Sub
End Class
