Partial Class frmDpLengthWithOutAD02
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.lblDnameA22.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA22.TabIndex = 4
        Me.lblDnameA22.Tag = "0"
        Me.lblDnameA22.Text = "홍☆동"
        Me.lblDnameA22.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel22
        '
        Me.RowPanel22.Controls.Add(Me.SayuLabel22)
        Me.RowPanel22.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel22.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel22.Name = "pnlA22"
        Me.RowPanel22.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel22.TabIndex = 1
        '
        'SayuLabel22
        '
        Me.SayuLabel22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel22.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel22.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel22.Name = "lblSayuA22"
        Me.SayuLabel22.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel22.TabIndex = 5
        Me.SayuLabel22.Tag = "0"
        Me.SayuLabel22.Text = "내원사유"
        '
        'NumberLabel22
        '
        Me.NumberLabel22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel22.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel22.FontBold = True
        Me.NumberLabel22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel22.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel22.Name = "lblDnumA22"
        Me.NumberLabel22.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabel22.TabIndex = 0
        Me.NumberLabel22.Text = "22"
        Me.NumberLabel22.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA22
        '
        Me.pnljiningbackA22.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA22.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA22.Controls.Add(Me.lbljinIngA22)
        Me.pnljiningbackA22.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA22.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA22.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA22.Name = "pnljiningbackA22"
        Me.pnljiningbackA22.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA22.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA22.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA22.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA22.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA22.Style.CornerDiameter = 10
        Me.pnljiningbackA22.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA22.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA22.Style.GradientAngle = 90
        Me.pnljiningbackA22.TabIndex = 2
        '
        'lbljinIngA22
        '
        Me.lbljinIngA22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA22.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA22.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA22.Name = "lbljinIngA22"
        Me.lbljinIngA22.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA22.TabIndex = 0
        Me.lbljinIngA22.Text = "진료중"
        Me.lbljinIngA22.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelControl23
        '
        Me.PanelControl23.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanelControl23.Appearance.Options.UseBackColor = True
        Me.PanelControl23.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl23.Controls.Add(Me.TableLayoutPanel23)
        Me.PanelControl23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl23.Location = New System.Drawing.Point(543, 159)
        Me.PanelControl23.Name = "pnlP23"
        Me.PanelControl23.Size = New System.Drawing.Size(534, 72)
        Me.PanelControl23.TabIndex = 22
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel23.ColumnCount = 3
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.Panel21, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.NumberLabel23, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.pnljiningbackA23, 2, 0)
        Me.TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel23.Name = "TLP_P23"
        Me.TableLayoutPanel23.RowCount = 1
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(534, 72)
        Me.TableLayoutPanel23.TabIndex = 3
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.Panel24)

        Me.Panel21.Controls.Add(Me.RowPanel23)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(136, 3)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(287, 66)
        Me.Panel21.TabIndex = 8
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.lblDnameA23)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel24.Location = New System.Drawing.Point(0, 0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(287, 54)
        Me.Panel24.TabIndex = 0
        '
        'lblDnameA23
        '
        Me.lblDnameA23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA23.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA23.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA23.Name = "lblDnameA23"
        Me.lblDnameA23.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA23.TabIndex = 4
        Me.lblDnameA23.Tag = "0"
        Me.lblDnameA23.Text = "홍☆동"
        Me.lblDnameA23.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel23
        '
        Me.RowPanel23.Controls.Add(Me.SayuLabel23)
        Me.RowPanel23.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel23.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel23.Name = "pnlA23"
        Me.RowPanel23.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel23.TabIndex = 1
        '
        'SayuLabel23
        '
        Me.SayuLabel23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel23.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel23.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel23.Name = "lblSayuA23"
        Me.SayuLabel23.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel23.TabIndex = 5
        Me.SayuLabel23.Tag = "0"
        Me.SayuLabel23.Text = "내원사유"
        '
        'NumberLabel23
        '
        Me.NumberLabel23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel23.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel23.FontBold = True
        Me.NumberLabel23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel23.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel23.Name = "lblDnumA23"
        Me.NumberLabel23.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabel23.TabIndex = 0
        Me.NumberLabel23.Text = "23"
        Me.NumberLabel23.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA23
        '
        Me.pnljiningbackA23.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA23.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA23.Controls.Add(Me.lbljinIngA23)
        Me.pnljiningbackA23.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA23.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA23.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA23.Name = "pnljiningbackA23"
        Me.pnljiningbackA23.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA23.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA23.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA23.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA23.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA23.Style.CornerDiameter = 10
        Me.pnljiningbackA23.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA23.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA23.Style.GradientAngle = 90
        Me.pnljiningbackA23.TabIndex = 2
        '
        'lbljinIngA23
        '
        Me.lbljinIngA23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA23.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA23.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA23.Name = "lbljinIngA23"
        Me.lbljinIngA23.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA23.TabIndex = 0
        Me.lbljinIngA23.Text = "진료중"
        Me.lbljinIngA23.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelControl24
        '
        Me.PanelControl24.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanelControl24.Appearance.Options.UseBackColor = True
        Me.PanelControl24.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl24.Controls.Add(Me.TableLayoutPanel24)
        Me.PanelControl24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl24.Location = New System.Drawing.Point(543, 237)
        Me.PanelControl24.Name = "pnlP24"
        Me.PanelControl24.Size = New System.Drawing.Size(534, 72)
        Me.PanelControl24.TabIndex = 23
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel24.ColumnCount = 3
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.Panel30, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.NumberLabel24, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.pnljiningbackA24, 2, 0)
        Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel24.Name = "TLP_P24"
        Me.TableLayoutPanel24.RowCount = 1
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(534, 72)
        Me.TableLayoutPanel24.TabIndex = 3
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.Panel33)

        Me.Panel30.Controls.Add(Me.RowPanel24)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel30.Location = New System.Drawing.Point(136, 3)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(287, 66)
        Me.Panel30.TabIndex = 8
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.lblDnameA24)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel33.Location = New System.Drawing.Point(0, 0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(287, 54)
        Me.Panel33.TabIndex = 0
        '
        'lblDnameA24
        '
        Me.lblDnameA24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA24.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA24.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA24.Name = "lblDnameA24"
        Me.lblDnameA24.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA24.TabIndex = 4
        Me.lblDnameA24.Tag = "0"
        Me.lblDnameA24.Text = "홍☆동"
        Me.lblDnameA24.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel24
        '
        Me.RowPanel24.Controls.Add(Me.SayuLabel24)
        Me.RowPanel24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel24.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel24.Name = "pnlA24"
        Me.RowPanel24.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel24.TabIndex = 1
        '
        'SayuLabel24
        '
        Me.SayuLabel24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel24.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel24.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel24.Name = "lblSayuA24"
        Me.SayuLabel24.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel24.TabIndex = 5
        Me.SayuLabel24.Tag = "0"
        Me.SayuLabel24.Text = "내원사유"
        '
        'NumberLabel24
        '
        Me.NumberLabel24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel24.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel24.FontBold = True
        Me.NumberLabel24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel24.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel24.Name = "lblDnumA24"
        Me.NumberLabel24.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabel24.TabIndex = 0
        Me.NumberLabel24.Text = "24"
        Me.NumberLabel24.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA24
        '
        Me.pnljiningbackA24.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA24.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA24.Controls.Add(Me.lbljinIngA24)
        Me.pnljiningbackA24.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA24.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA24.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA24.Name = "pnljiningbackA24"
        Me.pnljiningbackA24.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA24.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA24.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA24.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA24.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA24.Style.CornerDiameter = 10
        Me.pnljiningbackA24.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA24.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA24.Style.GradientAngle = 90
        Me.pnljiningbackA24.TabIndex = 2
        '
        'lbljinIngA24
        '
        Me.lbljinIngA24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA24.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA24.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA24.Name = "lbljinIngA24"
        Me.lbljinIngA24.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA24.TabIndex = 0
        Me.lbljinIngA24.Text = "진료중"
        Me.lbljinIngA24.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelControl25
        '
        Me.PanelControl25.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanelControl25.Appearance.Options.UseBackColor = True
        Me.PanelControl25.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl25.Controls.Add(Me.TableLayoutPanel25)
        Me.PanelControl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl25.Location = New System.Drawing.Point(543, 315)
        Me.PanelControl25.Name = "pnlP25"
        Me.PanelControl25.Size = New System.Drawing.Size(534, 72)
        Me.PanelControl25.TabIndex = 24
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel25.ColumnCount = 3
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.Panel39, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.NumberLabel25, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.pnljiningbackA25, 2, 0)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel25.Name = "TLP_P25"
        Me.TableLayoutPanel25.RowCount = 1
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(534, 72)
        Me.TableLayoutPanel25.TabIndex = 3
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.Panel42)

        Me.Panel39.Controls.Add(Me.RowPanel25)
        Me.Panel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel39.Location = New System.Drawing.Point(136, 3)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(287, 66)
        Me.Panel39.TabIndex = 8
        '
        'Panel42
        '
        Me.Panel42.Controls.Add(Me.lblDnameA25)
        Me.Panel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel42.Location = New System.Drawing.Point(0, 0)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(287, 54)
        Me.Panel42.TabIndex = 0
        '
        'lblDnameA25
        '
        Me.lblDnameA25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA25.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA25.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA25.Name = "lblDnameA25"
        Me.lblDnameA25.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA25.TabIndex = 4
        Me.lblDnameA25.Tag = "0"
        Me.lblDnameA25.Text = "홍☆동"
        Me.lblDnameA25.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel25
        '
        Me.RowPanel25.Controls.Add(Me.SayuLabel25)
        Me.RowPanel25.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel25.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel25.Name = "pnlA25"
        Me.RowPanel25.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel25.TabIndex = 1
        '
        'SayuLabel25
        '
        Me.SayuLabel25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel25.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel25.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel25.Name = "lblSayuA25"
        Me.SayuLabel25.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel25.TabIndex = 5
        Me.SayuLabel25.Tag = "0"
        Me.SayuLabel25.Text = "내원사유"
        '
        'NumberLabel25
        '
        Me.NumberLabel25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel25.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel25.FontBold = True
        Me.NumberLabel25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel25.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel25.Name = "lblDnumA25"
        Me.NumberLabel25.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabel25.TabIndex = 0
        Me.NumberLabel25.Text = "25"
        Me.NumberLabel25.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA25
        '
        Me.pnljiningbackA25.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA25.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA25.Controls.Add(Me.lbljinIngA25)
        Me.pnljiningbackA25.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA25.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA25.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA25.Name = "pnljiningbackA25"
        Me.pnljiningbackA25.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA25.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA25.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA25.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA25.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA25.Style.CornerDiameter = 10
        Me.pnljiningbackA25.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA25.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA25.Style.GradientAngle = 90
        Me.pnljiningbackA25.TabIndex = 2
        '
        'lbljinIngA25
        '
        Me.lbljinIngA25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA25.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA25.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA25.Name = "lbljinIngA25"
        Me.lbljinIngA25.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA25.TabIndex = 0
        Me.lbljinIngA25.Text = "진료중"
        Me.lbljinIngA25.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelControl26
        '
        Me.PanelControl26.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanelControl26.Appearance.Options.UseBackColor = True
        Me.PanelControl26.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl26.Controls.Add(Me.TableLayoutPanel26)
        Me.PanelControl26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl26.Location = New System.Drawing.Point(543, 393)
        Me.PanelControl26.Name = "pnlP26"
        Me.PanelControl26.Size = New System.Drawing.Size(534, 72)
        Me.PanelControl26.TabIndex = 25
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel26.ColumnCount = 3
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.Panel48, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.NumberLabel26, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.pnljiningbackA26, 2, 0)
        Me.TableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel26.Name = "TLP_P26"
        Me.TableLayoutPanel26.RowCount = 1
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(534, 72)
        Me.TableLayoutPanel26.TabIndex = 3
        '
        'Panel48
        '
        Me.Panel48.Controls.Add(Me.Panel51)

        Me.Panel48.Controls.Add(Me.RowPanel26)
        Me.Panel48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel48.Location = New System.Drawing.Point(136, 3)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(287, 66)
        Me.Panel48.TabIndex = 8
        '
        'Panel51
        '
        Me.Panel51.Controls.Add(Me.lblDnameA26)
        Me.Panel51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel51.Location = New System.Drawing.Point(0, 0)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(287, 54)
        Me.Panel51.TabIndex = 0
        '
        'lblDnameA26
        '
        Me.lblDnameA26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA26.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA26.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA26.Name = "lblDnameA26"
        Me.lblDnameA26.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA26.TabIndex = 4
        Me.lblDnameA26.Tag = "0"
        Me.lblDnameA26.Text = "홍☆동"
        Me.lblDnameA26.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel26
        '
        Me.RowPanel26.Controls.Add(Me.SayuLabel26)
        Me.RowPanel26.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel26.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel26.Name = "pnlA26"
        Me.RowPanel26.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel26.TabIndex = 1
        '
        'SayuLabel26
        '
        Me.SayuLabel26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel26.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel26.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel26.Name = "lblSayuA26"
        Me.SayuLabel26.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel26.TabIndex = 5
        Me.SayuLabel26.Tag = "0"
        Me.SayuLabel26.Text = "내원사유"
        '
        'NumberLabel26
        '
        Me.NumberLabel26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel26.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel26.FontBold = True
        Me.NumberLabel26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel26.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel26.Name = "lblDnumA26"
        Me.NumberLabel26.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabel26.TabIndex = 0
        Me.NumberLabel26.Text = "26"
        Me.NumberLabel26.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA26
        '
        Me.pnljiningbackA26.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA26.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA26.Controls.Add(Me.lbljinIngA26)
        Me.pnljiningbackA26.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA26.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA26.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA26.Name = "pnljiningbackA26"
        Me.pnljiningbackA26.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA26.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA26.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA26.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA26.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA26.Style.CornerDiameter = 10
        Me.pnljiningbackA26.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA26.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA26.Style.GradientAngle = 90
        Me.pnljiningbackA26.TabIndex = 2
        '
        'lbljinIngA26
        '
        Me.lbljinIngA26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA26.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA26.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA26.Name = "lbljinIngA26"
        Me.lbljinIngA26.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA26.TabIndex = 0
        Me.lbljinIngA26.Text = "진료중"
        Me.lbljinIngA26.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelControl27
        '
        Me.PanelControl27.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanelControl27.Appearance.Options.UseBackColor = True
        Me.PanelControl27.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl27.Controls.Add(Me.TableLayoutPanel27)
        Me.PanelControl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl27.Location = New System.Drawing.Point(543, 471)
        Me.PanelControl27.Name = "pnlP27"
        Me.PanelControl27.Size = New System.Drawing.Size(534, 72)
        Me.PanelControl27.TabIndex = 26
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel27.ColumnCount = 3
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.Panel57, 0, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.NumberLabel27, 0, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.pnljiningbackA27, 2, 0)
        Me.TableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel27.Name = "TLP_P27"
        Me.TableLayoutPanel27.RowCount = 1
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(534, 72)
        Me.TableLayoutPanel27.TabIndex = 3
        '
        'Panel57
        '
        Me.Panel57.Controls.Add(Me.Panel60)

        Me.Panel57.Controls.Add(Me.RowPanel27)
        Me.Panel57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel57.Location = New System.Drawing.Point(136, 3)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(287, 66)
        Me.Panel57.TabIndex = 8
        '
        'Panel60
        '
        Me.Panel60.Controls.Add(Me.lblDnameA27)
        Me.Panel60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel60.Location = New System.Drawing.Point(0, 0)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(287, 54)
        Me.Panel60.TabIndex = 0
        '
        'lblDnameA27
        '
        Me.lblDnameA27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA27.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA27.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA27.Name = "lblDnameA27"
        Me.lblDnameA27.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA27.TabIndex = 4
        Me.lblDnameA27.Tag = "0"
        Me.lblDnameA27.Text = "홍☆동"
        Me.lblDnameA27.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel27
        '
        Me.RowPanel27.Controls.Add(Me.SayuLabel27)
        Me.RowPanel27.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel27.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel27.Name = "pnlA27"
        Me.RowPanel27.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel27.TabIndex = 1
        '
        'SayuLabel27
        '
        Me.SayuLabel27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel27.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel27.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel27.Name = "lblSayuA27"
        Me.SayuLabel27.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel27.TabIndex = 5
        Me.SayuLabel27.Tag = "0"
        Me.SayuLabel27.Text = "내원사유"
        '
        'NumberLabel27
        '
        Me.NumberLabel27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel27.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel27.FontBold = True
        Me.NumberLabel27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel27.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel27.Name = "lblDnumA27"
        Me.NumberLabel27.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabel27.TabIndex = 0
        Me.NumberLabel27.Text = "27"
        Me.NumberLabel27.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA27
        '
        Me.pnljiningbackA27.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA27.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA27.Controls.Add(Me.lbljinIngA27)
        Me.pnljiningbackA27.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA27.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA27.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA27.Name = "pnljiningbackA27"
        Me.pnljiningbackA27.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA27.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA27.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA27.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA27.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA27.Style.CornerDiameter = 10
        Me.pnljiningbackA27.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA27.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA27.Style.GradientAngle = 90
        Me.pnljiningbackA27.TabIndex = 2
        '
        'lbljinIngA27
        '
        Me.lbljinIngA27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA27.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA27.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA27.Name = "lbljinIngA27"
        Me.lbljinIngA27.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA27.TabIndex = 0
        Me.lbljinIngA27.Text = "진료중"
        Me.lbljinIngA27.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelControl28
        '
        Me.PanelControl28.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanelControl28.Appearance.Options.UseBackColor = True
        Me.PanelControl28.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl28.Controls.Add(Me.TableLayoutPanel28)
        Me.PanelControl28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl28.Location = New System.Drawing.Point(543, 549)
        Me.PanelControl28.Name = "pnlP28"
        Me.PanelControl28.Size = New System.Drawing.Size(534, 72)
        Me.PanelControl28.TabIndex = 27
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel28.ColumnCount = 3
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.Panel62, 0, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.NumberLabel28, 0, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.pnljiningbackA28, 2, 0)
        Me.TableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel28.Name = "TLP_P28"
        Me.TableLayoutPanel28.RowCount = 1
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(534, 72)
        Me.TableLayoutPanel28.TabIndex = 3
        '
        'Panel62
        '
        Me.Panel62.Controls.Add(Me.Panel63)

        Me.Panel62.Controls.Add(Me.RowPanel28)
        Me.Panel62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel62.Location = New System.Drawing.Point(136, 3)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(287, 66)
        Me.Panel62.TabIndex = 8
        '
        'Panel63
        '
        Me.Panel63.Controls.Add(Me.lblDnameA28)
        Me.Panel63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel63.Location = New System.Drawing.Point(0, 0)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(287, 54)
        Me.Panel63.TabIndex = 0
        '
        'lblDnameA28
        '
        Me.lblDnameA28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA28.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA28.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA28.Name = "lblDnameA28"
        Me.lblDnameA28.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA28.TabIndex = 4
        Me.lblDnameA28.Tag = "0"
        Me.lblDnameA28.Text = "홍☆동"
        Me.lblDnameA28.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel28
        '
        Me.RowPanel28.Controls.Add(Me.SayuLabel28)
        Me.RowPanel28.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel28.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel28.Name = "pnlA28"
        Me.RowPanel28.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel28.TabIndex = 1
        '
        'SayuLabel28
        '
        Me.SayuLabel28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel28.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel28.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel28.Name = "lblSayuA28"
        Me.SayuLabel28.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel28.TabIndex = 5
        Me.SayuLabel28.Tag = "0"
        Me.SayuLabel28.Text = "내원사유"
        '
        'NumberLabel28
        '
        Me.NumberLabel28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel28.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel28.FontBold = True
        Me.NumberLabel28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel28.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel28.Name = "lblDnumA28"
        Me.NumberLabel28.Size = New System.Drawing.Size(127, 66)
        Me.NumberLabel28.TabIndex = 0
        Me.NumberLabel28.Text = "28"
        Me.NumberLabel28.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA28
        '
        Me.pnljiningbackA28.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA28.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA28.Controls.Add(Me.lbljinIngA28)
        Me.pnljiningbackA28.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA28.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA28.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA28.Name = "pnljiningbackA28"
        Me.pnljiningbackA28.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA28.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA28.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA28.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA28.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA28.Style.CornerDiameter = 10
        Me.pnljiningbackA28.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA28.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA28.Style.GradientAngle = 90
        Me.pnljiningbackA28.TabIndex = 2
        '
        'lbljinIngA28
        '
        Me.lbljinIngA28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA28.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA28.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA28.Name = "lbljinIngA28"
        Me.lbljinIngA28.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA28.TabIndex = 0
        Me.lbljinIngA28.Text = "진료중"
        Me.lbljinIngA28.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel29
        '
        Me.SectionPanel29.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SectionPanel29.Appearance.Options.UseBackColor = True
        Me.SectionPanel29.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel29.Controls.Add(Me.SectionLayout29)
        Me.SectionPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel29.Location = New System.Drawing.Point(543, 627)
        Me.SectionPanel29.Name = "pnlP29"
        Me.SectionPanel29.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel29.TabIndex = 28
        '
        'SectionLayout29
        '
        Me.SectionLayout29.BackColor = System.Drawing.Color.White
        Me.SectionLayout29.ColumnCount = 3
        Me.SectionLayout29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout29.Controls.Add(Me.Panel65, 0, 0)
        Me.SectionLayout29.Controls.Add(Me.NumberLabelA29, 0, 0)
        Me.SectionLayout29.Controls.Add(Me.pnljiningbackA29, 2, 0)
        Me.SectionLayout29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout29.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout29.Name = "TLP_P29"
        Me.SectionLayout29.RowCount = 1
        Me.SectionLayout29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout29.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout29.TabIndex = 3
        '
        'Panel65
        '
        Me.Panel65.Controls.Add(Me.Panel66)

        Me.Panel65.Controls.Add(Me.ContentPanelA29)
        Me.Panel65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel65.Location = New System.Drawing.Point(136, 3)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(287, 66)
        Me.Panel65.TabIndex = 8
        '
        'Panel66
        '
        Me.Panel66.Controls.Add(Me.lblDnameA29)
        Me.Panel66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel66.Location = New System.Drawing.Point(0, 0)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(287, 54)
        Me.Panel66.TabIndex = 0
        '
        'lblDnameA29
        '
        Me.lblDnameA29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA29.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA29.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA29.Name = "lblDnameA29"
        Me.lblDnameA29.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA29.TabIndex = 4
        Me.lblDnameA29.Tag = "0"
        Me.lblDnameA29.Text = "홍☆동"
        Me.lblDnameA29.TextAlignment = System.Drawing.StringAlignment.Center

    End Sub


End Class
