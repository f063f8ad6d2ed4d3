Partial Class frmDpLengthWithOutAD02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Method required for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(136, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(287, 66)
        Me.Panel10.TabIndex = 8
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.lblDnameA04)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(287, 54)
        Me.Panel11.TabIndex = 0
        '
        'lblDnameA04
        '
        Me.lblDnameA04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA04.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA04.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA04.Name = "lblDnameA04"
        Me.lblDnameA04.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA04.TabIndex = 4
        Me.lblDnameA04.Tag = "0"
        Me.lblDnameA04.Text = "홍☆동"
        Me.lblDnameA04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemPanel04
        '
        Me.ItemPanel04.Controls.Add(Me.SayuLabel04)
        Me.ItemPanel04.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ItemPanel04.Location = New System.Drawing.Point(0, 54)
        Me.ItemPanel04.Name = "pnlA04"
        Me.ItemPanel04.Size = New System.Drawing.Size(287, 12)
        Me.ItemPanel04.TabIndex = 1
        '
        'SayuLabel04
        '
        Me.SayuLabel04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel04.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel04.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel04.Name = "lblSayuA04"
        Me.SayuLabel04.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel04.TabIndex = 5
        Me.SayuLabel04.Tag = "0"
        Me.SayuLabel04.Text = "내원사유"
        '
        'DnumLabel04
        '
        Me.DnumLabel04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DnumLabel04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DnumLabel04.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.DnumLabel04.FontBold = True
        Me.DnumLabel04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DnumLabel04.Location = New System.Drawing.Point(3, 3)
        Me.DnumLabel04.Name = "lblDnumA04"
        Me.DnumLabel04.Size = New System.Drawing.Size(127, 66)
        Me.DnumLabel04.TabIndex = 0
        Me.DnumLabel04.Text = "4"
        Me.DnumLabel04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA4
        '
        Me.pnljiningbackA4.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnljiningbackA4.Controls.Add(Me.lbljinIngA4)
        Me.pnljiningbackA4.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA4.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA4.Name = "pnljiningbackA4"
        Me.pnljiningbackA4.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA4.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA4.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.pnljiningbackA4.Style.CornerDiameter = 10
        Me.pnljiningbackA4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.pnljiningbackA4.Style.GradientAngle = 90
        Me.pnljiningbackA4.TabIndex = 2
        '
        'lbljinIngA4
        '
        Me.lbljinIngA4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA4.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA4.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA4.Name = "lbljinIngA4"
        Me.lbljinIngA4.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA4.TabIndex = 0
        Me.lbljinIngA4.Text = "진료중"
        Me.lbljinIngA4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanel03
        '
        Me.ContentPanel03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentPanel03.Controls.Add(Me.TableLayout03)
        Me.ContentPanel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel03.Location = New System.Drawing.Point(3, 159)
        Me.ContentPanel03.Name = "pnlP03"
        Me.ContentPanel03.Size = New System.Drawing.Size(534, 72)
        Me.ContentPanel03.TabIndex = 8
        '
        'TableLayout03
        '
        Me.TableLayout03.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayout03.ColumnCount = 3
        Me.TableLayout03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayout03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayout03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayout03.Controls.Add(Me.Panel7, 0, 0)
        Me.TableLayout03.Controls.Add(Me.DnumLabel03, 0, 0)
        Me.TableLayout03.Controls.Add(Me.pnljiningbackA3, 2, 0)
        Me.TableLayout03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayout03.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout03.Name = "TLP_P03"
        Me.TableLayout03.RowCount = 1
        Me.TableLayout03.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout03.Size = New System.Drawing.Size(534, 72)
        Me.TableLayout03.TabIndex = 2
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.ItemPanel03)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(136, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(287, 66)
        Me.Panel7.TabIndex = 8
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.lblDnameA03)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(287, 54)
        Me.Panel8.TabIndex = 0
        '
        'lblDnameA03
        '
        Me.lblDnameA03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA03.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA03.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA03.Name = "lblDnameA03"
        Me.lblDnameA03.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA03.TabIndex = 4
        Me.lblDnameA03.Tag = "0"
        Me.lblDnameA03.Text = "홍☆동"
        Me.lblDnameA03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemPanel03
        '
        Me.ItemPanel03.Controls.Add(Me.SayuLabel03)
        Me.ItemPanel03.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ItemPanel03.Location = New System.Drawing.Point(0, 54)
        Me.ItemPanel03.Name = "pnlA03"
        Me.ItemPanel03.Size = New System.Drawing.Size(287, 12)
        Me.ItemPanel03.TabIndex = 1
        '
        'SayuLabel03
        '
        Me.SayuLabel03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel03.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel03.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel03.Name = "lblSayuA03"
        Me.SayuLabel03.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel03.TabIndex = 5
        Me.SayuLabel03.Tag = "0"
        Me.SayuLabel03.Text = "내원사유"
        '
        'DnumLabel03
        '
        Me.DnumLabel03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DnumLabel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DnumLabel03.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.DnumLabel03.FontBold = True
        Me.DnumLabel03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DnumLabel03.Location = New System.Drawing.Point(3, 3)
        Me.DnumLabel03.Name = "lblDnumA03"
        Me.DnumLabel03.Size = New System.Drawing.Size(127, 66)
        Me.DnumLabel03.TabIndex = 0
        Me.DnumLabel03.Text = "3"
        Me.DnumLabel03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA3
        '
        Me.pnljiningbackA3.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnljiningbackA3.Controls.Add(Me.lbljinIngA3)
        Me.pnljiningbackA3.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA3.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA3.Name = "pnljiningbackA3"
        Me.pnljiningbackA3.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA3.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA3.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.pnljiningbackA3.Style.CornerDiameter = 10
        Me.pnljiningbackA3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.pnljiningbackA3.Style.GradientAngle = 90
        Me.pnljiningbackA3.TabIndex = 2
        '
        'lbljinIngA3
        '
        Me.lbljinIngA3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA3.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA3.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA3.Name = "lbljinIngA3"
        Me.lbljinIngA3.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA3.TabIndex = 0
        Me.lbljinIngA3.Text = "진료중"
        Me.lbljinIngA3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanel02
        '
        Me.ContentPanel02.Appearance.BackColor = System.Drawing.Color.White
        Me.ContentPanel02.Appearance.Options.UseBackColor = True
        Me.ContentPanel02.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentPanel02.Controls.Add(Me.TableLayout02)
        Me.ContentPanel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel02.Location = New System.Drawing.Point(3, 81)
        Me.ContentPanel02.Name = "pnlP02"
        Me.ContentPanel02.Size = New System.Drawing.Size(534, 72)
        Me.ContentPanel02.TabIndex = 6
        '
        'TableLayout02
        '
        Me.TableLayout02.ColumnCount = 3
        Me.TableLayout02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayout02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayout02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayout02.Controls.Add(Me.Panel4, 0, 0)
        Me.TableLayout02.Controls.Add(Me.DnumLabel02, 0, 0)
        Me.TableLayout02.Controls.Add(Me.pnljiningbackA2, 2, 0)
        Me.TableLayout02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayout02.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout02.Name = "TLP_P02"
        Me.TableLayout02.RowCount = 1
        Me.TableLayout02.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout02.Size = New System.Drawing.Size(534, 72)
        Me.TableLayout02.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.ItemPanel02)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(136, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(287, 66)
        Me.Panel4.TabIndex = 8
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lblDnameA02)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(287, 54)
        Me.Panel5.TabIndex = 0
        '
        'lblDnameA02
        '
        Me.lblDnameA02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA02.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA02.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA02.Name = "lblDnameA02"
        Me.lblDnameA02.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA02.TabIndex = 4
        Me.lblDnameA02.Tag = "0"
        Me.lblDnameA02.Text = "홍☆동"
        Me.lblDnameA02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemPanel02
        '
        Me.ItemPanel02.Controls.Add(Me.SayuLabel02)
        Me.ItemPanel02.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ItemPanel02.Location = New System.Drawing.Point(0, 54)
        Me.ItemPanel02.Name = "pnlA02"
        Me.ItemPanel02.Size = New System.Drawing.Size(287, 12)
        Me.ItemPanel02.TabIndex = 1
        '
        'SayuLabel02
        '
        Me.SayuLabel02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel02.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel02.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel02.Name = "lblSayuA02"
        Me.SayuLabel02.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel02.TabIndex = 5
        Me.SayuLabel02.Tag = "0"
        Me.SayuLabel02.Text = "내원사유"
        '
        'DnumLabel02
        '
        Me.DnumLabel02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DnumLabel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DnumLabel02.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.DnumLabel02.FontBold = True
        Me.DnumLabel02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DnumLabel02.Location = New System.Drawing.Point(3, 3)
        Me.DnumLabel02.Name = "lblDnumA02"
        Me.DnumLabel02.Size = New System.Drawing.Size(127, 66)
        Me.DnumLabel02.TabIndex = 0
        Me.DnumLabel02.Text = "2"
        Me.DnumLabel02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA2
        '
        Me.pnljiningbackA2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnljiningbackA2.Controls.Add(Me.lbljinIngA2)
        Me.pnljiningbackA2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA2.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA2.Name = "pnljiningbackA2"
        Me.pnljiningbackA2.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA2.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA2.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.pnljiningbackA2.Style.CornerDiameter = 10
        Me.pnljiningbackA2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.pnljiningbackA2.Style.GradientAngle = 90
        Me.pnljiningbackA2.TabIndex = 2
        '
        'lbljinIngA2
        '
        Me.lbljinIngA2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA2.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA2.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA2.Name = "lbljinIngA2"
        Me.lbljinIngA2.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA2.TabIndex = 0
        Me.lbljinIngA2.Text = "진료중"
        Me.lbljinIngA2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanel11
        '
        Me.ContentPanel11.Appearance.BackColor = System.Drawing.Color.White
        Me.ContentPanel11.Appearance.Options.UseBackColor = True
        Me.ContentPanel11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentPanel11.Controls.Add(Me.TableLayout11)
        Me.ContentPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel11.Location = New System.Drawing.Point(3, 783)
        Me.ContentPanel11.Name = "pnlP11"
        Me.ContentPanel11.Size = New System.Drawing.Size(534, 72)
        Me.ContentPanel11.TabIndex = 9
        '
        'TableLayout11
        '
        Me.TableLayout11.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayout11.ColumnCount = 3
        Me.TableLayout11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayout11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayout11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayout11.Controls.Add(Me.Panel31, 0, 0)
        Me.TableLayout11.Controls.Add(Me.DnumLabel11, 0, 0)
        Me.TableLayout11.Controls.Add(Me.pnljiningbackA11, 2, 0)
        Me.TableLayout11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayout11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout11.Name = "TLP_P11"
        Me.TableLayout11.RowCount = 1
        Me.TableLayout11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout11.Size = New System.Drawing.Size(534, 72)
        Me.TableLayout11.TabIndex = 2
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.Panel32)
        Me.Panel31.Controls.Add(Me.ItemPanel11)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(136, 3)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(287, 66)
        Me.Panel31.TabIndex = 8
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.lblDnameA11)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel32.Location = New System.Drawing.Point(0, 0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(287, 54)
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
        Me.lblDnameA11.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA11.TabIndex = 4
        Me.lblDnameA11.Tag = "0"
        Me.lblDnameA11.Text = "홍☆동"
        Me.lblDnameA11.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemPanel11
        '
        Me.ItemPanel11.Controls.Add(Me.SayuLabel11)
        Me.ItemPanel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ItemPanel11.Location = New System.Drawing.Point(0, 54)
        Me.ItemPanel11.Name = "pnlA11"
        Me.ItemPanel11.Size = New System.Drawing.Size(287, 12)
        Me.ItemPanel11.TabIndex = 1
        '
        'SayuLabel11
        '
        Me.SayuLabel11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel11.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel11.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel11.Name = "lblSayuA11"
        Me.SayuLabel11.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel11.TabIndex = 5
        Me.SayuLabel11.Tag = "0"
        Me.SayuLabel11.Text = "내원사유"
        '
        'DnumLabel11
        '
        Me.DnumLabel11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DnumLabel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DnumLabel11.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.DnumLabel11.FontBold = True
        Me.DnumLabel11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DnumLabel11.Location = New System.Drawing.Point(3, 3)
        Me.DnumLabel11.Name = "lblDnumA11"
        Me.DnumLabel11.Size = New System.Drawing.Size(127, 66)
        Me.DnumLabel11.TabIndex = 0
        Me.DnumLabel11.Text = "11"
        Me.DnumLabel11.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA11
        '
        Me.pnljiningbackA11.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnljiningbackA11.Controls.Add(Me.lbljinIngA11)
        Me.pnljiningbackA11.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA11.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA11.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA11.Name = "pnljiningbackA11"
        Me.pnljiningbackA11.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA11.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA11.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.pnljiningbackA11.Style.CornerDiameter = 10
        Me.pnljiningbackA11.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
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
        Me.lbljinIngA11.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA11.TabIndex = 0
        Me.lbljinIngA11.Text = "진료중"
        Me.lbljinIngA11.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanel12
        '
        Me.ContentPanel12.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ContentPanel12.Appearance.Options.UseBackColor = True
        Me.ContentPanel12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentPanel12.Controls.Add(Me.TableLayout12)
        Me.ContentPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel12.Location = New System.Drawing.Point(3, 861)
        Me.ContentPanel12.Name = "pnlP12"
        Me.ContentPanel12.Size = New System.Drawing.Size(534, 72)
        Me.ContentPanel12.TabIndex = 11
        '
        'TableLayout12
        '
        Me.TableLayout12.BackColor = System.Drawing.Color.White
        Me.TableLayout12.ColumnCount = 3
        Me.TableLayout12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayout12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayout12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayout12.Controls.Add(Me.Panel34, 0, 0)
        Me.TableLayout12.Controls.Add(Me.DnumLabel12, 0, 0)
        Me.TableLayout12.Controls.Add(Me.pnljiningbackA12, 2, 0)
        Me.TableLayout12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayout12.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout12.Name = "TLP_P12"
        Me.TableLayout12.RowCount = 1
        Me.TableLayout12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout12.Size = New System.Drawing.Size(534, 72)
        Me.TableLayout12.TabIndex = 3
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.Panel35)
        Me.Panel34.Controls.Add(Me.ItemPanel12)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel34.Location = New System.Drawing.Point(136, 3)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(287, 66)
        Me.Panel34.TabIndex = 8
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.lblDnameA12)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel35.Location = New System.Drawing.Point(0, 0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(287, 54)
        Me.Panel35.TabIndex = 0
        '
        'lblDnameA12
        '
        Me.lblDnameA12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA12.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA12.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA12.Name = "lblDnameA12"
        Me.lblDnameA12.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA12.TabIndex = 4
        Me.lblDnameA12.Tag = "0"
        Me.lblDnameA12.Text = "홍☆동"
        Me.lblDnameA12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemPanel12
        '
        Me.ItemPanel12.Controls.Add(Me.SayuLabel12)
        Me.ItemPanel12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ItemPanel12.Location = New System.Drawing.Point(0, 54)
        Me.ItemPanel12.Name = "pnlA12"
        Me.ItemPanel12.Size = New System.Drawing.Size(287, 12)
        Me.ItemPanel12.TabIndex = 1
        '
        'SayuLabel12
        '
        Me.SayuLabel12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel12.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel12.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel12.Name = "lblSayuA12"
        Me.SayuLabel12.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel12.TabIndex = 5
        Me.SayuLabel12.Tag = "0"
        Me.SayuLabel12.Text = "내원사유"
        '
        'DnumLabel12
        '
        Me.DnumLabel12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DnumLabel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DnumLabel12.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.DnumLabel12.FontBold = True
        Me.DnumLabel12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DnumLabel12.Location = New System.Drawing.Point(3, 3)
        Me.DnumLabel12.Name = "lblDnumA12"
        Me.DnumLabel12.Size = New System.Drawing.Size(127, 66)
        Me.DnumLabel12.TabIndex = 0
        Me.DnumLabel12.Text = "12"
        Me.DnumLabel12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA12
        '
        Me.pnljiningbackA12.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnljiningbackA12.Controls.Add(Me.lbljinIngA12)
        Me.pnljiningbackA12.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA12.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA12.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA12.Name = "pnljiningbackA12"
        Me.pnljiningbackA12.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA12.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA12.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.pnljiningbackA12.Style.CornerDiameter = 10
        Me.pnljiningbackA12.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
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
        Me.lbljinIngA12.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA12.TabIndex = 0
        Me.lbljinIngA12.Text = "진료중"
        Me.lbljinIngA12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanel13
        '
        Me.ContentPanel13.Appearance.BackColor = System.Drawing.Color.White
        Me.ContentPanel13.Appearance.Options.UseBackColor = True
        Me.ContentPanel13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentPanel13.Controls.Add(Me.TableLayout13)
        Me.ContentPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel13.Location = New System.Drawing.Point(3, 939)
        Me.ContentPanel13.Name = "pnlP13"
        Me.ContentPanel13.Size = New System.Drawing.Size(534, 72)
        Me.ContentPanel13.TabIndex = 12
        '
        'TableLayout13
        '
        Me.TableLayout13.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayout13.ColumnCount = 3
        Me.TableLayout13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayout13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayout13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayout13.Controls.Add(Me.Panel37, 0, 0)
        Me.TableLayout13.Controls.Add(Me.DnumLabel13, 0, 0)
        Me.TableLayout13.Controls.Add(Me.pnljiningbackA13, 2, 0)
        Me.TableLayout13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayout13.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout13.Name = "TLP_P13"
        Me.TableLayout13.RowCount = 1
        Me.TableLayout13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout13.Size = New System.Drawing.Size(534, 72)
        Me.TableLayout13.TabIndex = 3
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Panel38)
        Me.Panel37.Controls.Add(Me.ItemPanel13)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel37.Location = New System.Drawing.Point(136, 3)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(287, 66)
        Me.Panel37.TabIndex = 8
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.lblDnameA13)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel38.Location = New System.Drawing.Point(0, 0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(287, 54)
        Me.Panel38.TabIndex = 0
        '
        'lblDnameA13
        '
        Me.lblDnameA13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA13.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA13.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA13.Name = "lblDnameA13"
        Me.lblDnameA13.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA13.TabIndex = 4
        Me.lblDnameA13.Tag = "0"
        Me.lblDnameA13.Text = "홍☆동"
        Me.lblDnameA13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemPanel13
        '
        Me.ItemPanel13.Controls.Add(Me.SayuLabel13)
        Me.ItemPanel13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ItemPanel13.Location = New System.Drawing.Point(0, 54)
        Me.ItemPanel13.Name = "pnlA13"
        Me.ItemPanel13.Size = New System.Drawing.Size(287, 12)
        Me.ItemPanel13.TabIndex = 1
        '
        'SayuLabel13
        '
        Me.SayuLabel13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabel13.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabel13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabel13.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabel13.Name = "lblSayuA13"
        Me.SayuLabel13.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabel13.TabIndex = 5
        Me.SayuLabel13.Tag = "0"
        Me.SayuLabel13.Text = "내원사유"
        '
        'DnumLabel13
        '
        Me.DnumLabel13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DnumLabel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DnumLabel13.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.DnumLabel13.FontBold = True
        Me.DnumLabel13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DnumLabel13.Location = New System.Drawing.Point(3, 3)
        Me.DnumLabel13.Name = "lblDnumA13"
        Me.DnumLabel13.Size = New System.Drawing.Size(127, 66)
        Me.DnumLabel13.TabIndex = 0
        Me.DnumLabel13.Text = "13"
        Me.DnumLabel13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA13
        '
        Me.pnljiningbackA13.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnljiningbackA13.Controls.Add(Me.lbljinIngA13)
        Me.pnljiningbackA13.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA13.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA13.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA13.Name = "pnljiningbackA13"
        Me.pnljiningbackA13.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA13.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA13.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.pnljiningbackA13.Style.CornerDiameter = 10
        Me.pnljiningbackA13.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.pnljiningbackA13.Style.GradientAngle = 90
        Me.pnljiningbackA13.TabIndex = 2
        '
        'lbljinIngA13
        '
        Me.lbljinIngA13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA13.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA13.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA13.Name = "lbljinIngA13"
        Me.lbljinIngA13.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA13.TabIndex = 0
        Me.lbljinIngA13.Text = "진료중"
        Me.lbljinIngA13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanel14
        '
        Me.ContentPanel14.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ContentPanel14.Appearance.Options.UseBackColor = True
        Me.ContentPanel14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentPanel14.Controls.Add(Me.TableLayout14)
        Me.ContentPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel14.Location = New System.Drawing.Point(3, 1017)
        Me.ContentPanel14.Name = "pnlP14"
        Me.ContentPanel14.Size = New System.Drawing.Size(534, 72)
        Me.ContentPanel14.TabIndex = 13
        '
        'TableLayout14
        '
        Me.TableLayout14.BackColor = System.Drawing.Color.White
        Me.TableLayout14.ColumnCount = 3
        Me.TableLayout14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayout14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayout14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayout14.Controls.Add(Me.Panel40, 0, 0)
        Me.TableLayout14.Controls.Add(Me.CountLabel14, 0, 0)
        Me.TableLayout14.Controls.Add(Me.pnljiningbackA14, 2, 0)
        Me.TableLayout14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayout14.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout14.Name = "TLP_P14"
        Me.TableLayout14.RowCount = 1
        Me.TableLayout14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout14.Size = New System.Drawing.Size(534, 72)
        Me.TableLayout14.TabIndex = 3
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.Panel41)
        Me.Panel40.Controls.Add(Me.RowPanel14)
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel40.Location = New System.Drawing.Point(136, 3)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(287, 66)
        Me.Panel40.TabIndex = 8
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.lblDnameA14)
        Me.Panel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel41.Location = New System.Drawing.Point(0, 0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(287, 54)
        Me.Panel41.TabIndex = 0
        '
        'lblDnameA14
        '
        Me.lblDnameA14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA14.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA14.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA14.Name = "lblDnameA14"
        Me.lblDnameA14.Size = New System.Drawing.Size(287, 54)
        Me.lblDnameA14.TabIndex = 4
        Me.lblDnameA14.Tag = "0"
        Me.lblDnameA14.Text = "홍☆동"
        Me.lblDnameA14.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanel14
        '
        Me.RowPanel14.Controls.Add(Me.DetailLabel14)
        Me.RowPanel14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanel14.Location = New System.Drawing.Point(0, 54)
        Me.RowPanel14.Name = "pnlA14"
        Me.RowPanel14.Size = New System.Drawing.Size(287, 12)
        Me.RowPanel14.TabIndex = 1
        '
        'DetailLabel14
        '
        Me.DetailLabel14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DetailLabel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailLabel14.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DetailLabel14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DetailLabel14.Location = New System.Drawing.Point(0, 0)
        Me.DetailLabel14.Name = "lblSayuA14"
        Me.DetailLabel14.Size = New System.Drawing.Size(287, 12)
        Me.DetailLabel14.TabIndex = 5
        Me.DetailLabel14.Tag = "0"
        Me.DetailLabel14.Text = "내원사유"
        '
        'CountLabel14
        '
        Me.CountLabel14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CountLabel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CountLabel14.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.CountLabel14.FontBold = True
        Me.CountLabel14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.CountLabel14.Location = New System.Drawing.Point(3, 3)
        Me.CountLabel14.Name = "lblDnumA14"
        Me.CountLabel14.Size = New System.Drawing.Size(127, 66)
        Me.CountLabel14.TabIndex = 0
        Me.CountLabel14.Text = "14"
        Me.CountLabel14.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA14
        '
        Me.pnljiningbackA14.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnljiningbackA14.Controls.Add(Me.lbljinIngA14)
        Me.pnljiningbackA14.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA14.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA14.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA14.Name = "pnljiningbackA14"
        Me.pnljiningbackA14.Size = New System.Drawing.Size(102, 60)
        Me.pnljiningbackA14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA14.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA14.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.pnljiningbackA14.Style.CornerDiameter = 10
        Me.pnljiningbackA14.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.pnljiningbackA14.Style.GradientAngle = 90
        Me.pnljiningbackA14.TabIndex = 2
        '
        'lbljinIngA14
        '
        Me.lbljinIngA14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA14.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA14.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA14.Name = "lbljinIngA14"
        Me.lbljinIngA14.Size = New System.Drawing.Size(102, 60)
        Me.lbljinIngA14.TabIndex = 0
        Me.lbljinIngA14.Text = "진료중"
        Me.lbljinIngA14.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel15
        '
        Me.SectionPanel15.Appearance.BackColor = System.Drawing.Color.White
        Me.SectionPanel15.Appearance.Options.UseBackColor = True
        Me.SectionPanel15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SectionPanel15.Controls.Add(Me.SectionLayout15)
        Me.SectionPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionPanel15.Location = New System.Drawing.Point(3, 1095)
        Me.SectionPanel15.Name = "pnlP15"
        Me.SectionPanel15.Size = New System.Drawing.Size(534, 72)
        Me.SectionPanel15.TabIndex = 14
        '
        'SectionLayout15
        '
        Me.SectionLayout15.BackColor = System.Drawing.SystemColors.Control
        Me.SectionLayout15.ColumnCount = 3
        Me.SectionLayout15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SectionLayout15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SectionLayout15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SectionLayout15.Controls.Add(Me.Panel43, 0, 0)
        Me.SectionLayout15.Controls.Add(Me.CountLabel15, 0, 0)
        Me.SectionLayout15.Controls.Add(Me.pnljiningbackA15, 2, 0)
        Me.SectionLayout15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionLayout15.Location = New System.Drawing.Point(0, 0)
        Me.SectionLayout15.Name = "TLP_P15"
        Me.SectionLayout15.RowCount = 1
        Me.SectionLayout15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SectionLayout15.Size = New System.Drawing.Size(534, 72)
        Me.SectionLayout15.TabIndex = 3
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.Panel44)
        Me.Panel43.Controls.Add(Me.RowPanel15)
        Me.Panel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel43.Location = New System.Drawing.Point(136, 3)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(287, 66)
        Me.Panel43.TabIndex = 8
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.lblDnameA15)
        Me.Panel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel44.Location = New System.Drawing.Point(0, 0)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(287, 54)
        Me.Panel44.TabIndex = 0
        '
        'lblDnameA15
        '
        Me.lblDnameA15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA15.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
