Partial Class frmDpLayout03
    Inherits DevComponents.DotNetBar.OfficeForm

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하여 수정합니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDpLayout03))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.lblTime = New DevComponents.DotNetBar.LabelX()
        Me.pbBack2 = New System.Windows.Forms.PictureBox()
        Me.lblDate = New DevComponents.DotNetBar.LabelX()
        Me.pbBack = New System.Windows.Forms.PictureBox()
        Me.lblHpName = New DevComponents.DotNetBar.LabelX()
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.txtInfo = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.tp02 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx13 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlNSb05 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblDnameB05 = New DevComponents.DotNetBar.LabelX()
        Me.pnlB05 = New System.Windows.Forms.Panel()
        Me.lblSayuB05 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumB05 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackB5 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngB5 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlNSb04 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.lblDnameB04 = New DevComponents.DotNetBar.LabelX()
        Me.pnlB04 = New System.Windows.Forms.Panel()
        Me.lblSayuB04 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumB04 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackB4 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngB4 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx15 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlNSb03 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.lblDnameB03 = New DevComponents.DotNetBar.LabelX()
        Me.pnlB03 = New System.Windows.Forms.Panel()
        Me.lblSayuB03 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumB03 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackB3 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngB3 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx16 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlNSb02 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.lblDnameB02 = New DevComponents.DotNetBar.LabelX()
        Me.pnlB02 = New System.Windows.Forms.Panel()
        Me.lblSayuB02 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumB02 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackB2 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngB2 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx17 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlNSb01 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.lblDnameB01 = New DevComponents.DotNetBar.LabelX()
        Me.pnlB01 = New System.Windows.Forms.Panel()
        Me.lblSayuB01 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumB01 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackB1 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngB1 = New DevComponents.DotNetBar.LabelX()
        Me.pnlJinTitle2 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblJinTitle2 = New DevComponents.DotNetBar.LabelX()
        Me.lblJinTitleNum2 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbldaegitext2 = New DevComponents.DotNetBar.LabelX()
        Me.DaegiLabel2 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx10 = New DevComponents.DotNetBar.PanelEx()
        Me.tp01 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlNSa05 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.lblDnameA05 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA05 = New System.Windows.Forms.Panel()
        Me.lblSayuA05 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA05 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA5 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA5 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlNSa04 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblDnameA04 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA04 = New System.Windows.Forms.Panel()
        Me.lblSayuA04 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA04 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA4 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA4 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlNSa03 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblDnameA03 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA03 = New System.Windows.Forms.Panel()
        Me.lblSayuA03 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA03 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA3 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA3 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlNSa02 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblDnameA02 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA02 = New System.Windows.Forms.Panel()
        Me.lblSayuA02 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA02 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA2 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA2 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlNSa01 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblDnameA01 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA01 = New System.Windows.Forms.Panel()
        Me.lblSayuA01 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA01 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA1 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA1 = New DevComponents.DotNetBar.LabelX()
        Me.pnlJinTitle1 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel35 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblJinTitle1 = New DevComponents.DotNetBar.LabelX()
        Me.lblJinTitleNum1 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbldaegitext1 = New DevComponents.DotNetBar.LabelX()
        Me.DaegiLabel1 = New DevComponents.DotNetBar.LabelX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlTop.SuspendLayout()
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.PanelEx9.SuspendLayout()
        Me.tp02.SuspendLayout()
        Me.PanelEx13.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.pnlNSb05.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlB05.SuspendLayout()
        Me.pnljiningbackB5.SuspendLayout()
        Me.PanelEx14.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.pnlNSb04.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.pnlB04.SuspendLayout()
        Me.pnljiningbackB4.SuspendLayout()
        Me.PanelEx15.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.pnlNSb03.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.pnlB03.SuspendLayout()
        Me.pnljiningbackB3.SuspendLayout()
        Me.PanelEx16.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.pnlNSb02.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.pnlB02.SuspendLayout()
        Me.pnljiningbackB2.SuspendLayout()
        Me.PanelEx17.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.pnlNSb01.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.pnlB01.SuspendLayout()
        Me.pnljiningbackB1.SuspendLayout()
        Me.pnlJinTitle2.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.PanelEx10.SuspendLayout()
        Me.tp01.SuspendLayout()
        Me.PanelEx12.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.pnlNSa05.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.pnlA05.SuspendLayout()
        Me.pnljiningbackA5.SuspendLayout()
        Me.PanelEx11.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.pnlNSa04.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.pnlA04.SuspendLayout()
        Me.pnljiningbackA4.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.pnlNSa03.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.pnlA03.SuspendLayout()
        Me.pnljiningbackA3.SuspendLayout()
        Me.PanelEx5.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.pnlNSa02.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.pnlA02.SuspendLayout()
        Me.pnljiningbackA2.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.pnlNSa01.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlA01.SuspendLayout()
        Me.pnljiningbackA1.SuspendLayout()
        Me.pnlJinTitle1.SuspendLayout()
        Me.TableLayoutPanel35.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.btnclose)
        Me.pnlTop.Controls.Add(Me.lblTime)
        Me.pnlTop.Controls.Add(Me.pbBack2)
        Me.pnlTop.Controls.Add(Me.lblDate)
        Me.pnlTop.Controls.Add(Me.pbBack)
        Me.pnlTop.Controls.Add(Me.lblHpName)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(887, 81)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 8
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.White
        Me.btnclose.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.ForeColor = System.Drawing.Color.Gray
        Me.btnclose.Location = New System.Drawing.Point(862, 3)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(23, 23)
        Me.btnclose.TabIndex = 20
        Me.btnclose.Text = "X"
        Me.btnclose.UseVisualStyleBackColor = False
        Me.btnclose.Visible = False
        '
        'lblTime
        '
        Me.lblTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.lblTime.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTime.Font = New System.Drawing.Font("맑은 고딕", 15.0!, System.Drawing.FontStyle.Bold)
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblTime.Location = New System.Drawing.Point(732, 53)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(154, 27)
        Me.lblTime.TabIndex = 16
        Me.lblTime.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'pbBack2
        '
        Me.pbBack2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbBack2.Image = CType(resources.GetObject("pbBack2.Image"), System.Drawing.Image)
        Me.pbBack2.Location = New System.Drawing.Point(720, 0)
        Me.pbBack2.Name = "pbBack2"
        Me.pbBack2.Size = New System.Drawing.Size(167, 81)
        Me.pbBack2.TabIndex = 19
        Me.pbBack2.TabStop = False
        '
        'lblDate
        '
        '
        '
        '
        Me.lblDate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDate.Font = New System.Drawing.Font("맑은 고딕", 15.0!, System.Drawing.FontStyle.Bold)
        Me.lblDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDate.Location = New System.Drawing.Point(2, 53)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(152, 27)
        Me.lblDate.TabIndex = 17
        '
        'pbBack
        '
        Me.pbBack.Image = CType(resources.GetObject("pbBack.Image"), System.Drawing.Image)
        Me.pbBack.Location = New System.Drawing.Point(1, 0)
        Me.pbBack.Name = "pbBack"
        Me.pbBack.Size = New System.Drawing.Size(167, 81)
        Me.pbBack.TabIndex = 18
        Me.pbBack.TabStop = False
        '
        'lblHpName
        '
        Me.lblHpName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.lblHpName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblHpName.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblHpName.FontBold = True
        Me.lblHpName.ForeColor = System.Drawing.Color.White
        Me.lblHpName.Location = New System.Drawing.Point(280, 3)
        Me.lblHpName.Name = "lblHpName"
        Me.lblHpName.Size = New System.Drawing.Size(327, 78)
        Me.lblHpName.TabIndex = 2
        Me.lblHpName.Text = "가람 의원"
        Me.lblHpName.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlBottom
        '
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlBottom.Controls.Add(Me.txtInfo)
        Me.pnlBottom.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 579)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(887, 120)
        Me.pnlBottom.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBottom.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlBottom.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlBottom.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBottom.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBottom.Style.GradientAngle = 90
        Me.pnlBottom.TabIndex = 15
        '
        'txtInfo
        '
        '
        '
        '
        Me.txtInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtInfo.Font = New System.Drawing.Font("굴림", 50.0!)
        Me.txtInfo.ForeColor = System.Drawing.Color.White
        Me.txtInfo.Location = New System.Drawing.Point(12, 0)
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.Size = New System.Drawing.Size(879, 120)
        Me.txtInfo.TabIndex = 0
        Me.txtInfo.Text = "안녕하세요"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.AliceBlue
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx9, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx10, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 81)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(887, 498)
        Me.TableLayoutPanel2.TabIndex = 104
        '
        'PanelEx9
        '
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx9.Controls.Add(Me.tp02)
        Me.PanelEx9.Controls.Add(Me.TableLayoutPanel9)
        Me.PanelEx9.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx9.Location = New System.Drawing.Point(447, 4)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(436, 490)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx9.Style.BackColor2.Color = System.Drawing.Color.Transparent
        Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.TabIndex = 11
        '
        'tp02
        '
        Me.tp02.ColumnCount = 1
        Me.tp02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tp02.Controls.Add(Me.PanelEx13, 0, 5)
        Me.tp02.Controls.Add(Me.PanelEx14, 0, 4)
        Me.tp02.Controls.Add(Me.PanelEx15, 0, 3)
        Me.tp02.Controls.Add(Me.PanelEx16, 0, 2)
        Me.tp02.Controls.Add(Me.PanelEx17, 0, 1)
        Me.tp02.Controls.Add(Me.pnlJinTitle2, 0, 0)
        Me.tp02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tp02.Location = New System.Drawing.Point(0, 0)
        Me.tp02.Name = "tp02"
        Me.tp02.RowCount = 6
        Me.tp02.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tp02.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tp02.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tp02.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tp02.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tp02.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tp02.Size = New System.Drawing.Size(436, 390)
        Me.tp02.TabIndex = 29
        '
        'PanelEx13
        '
        Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx13.Controls.Add(Me.TableLayoutPanel13)
        Me.PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx13.Location = New System.Drawing.Point(3, 323)
        Me.PanelEx13.Name = "PanelEx13"
        Me.PanelEx13.Size = New System.Drawing.Size(430, 64)
        Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx13.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx13.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx13.Style.GradientAngle = 90
        Me.PanelEx13.TabIndex = 23
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 3
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.pnlNSb05, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.lblDnumB05, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.pnljiningbackB5, 2, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(430, 64)
        Me.TableLayoutPanel13.TabIndex = 2
        '
        'pnlNSb05
        '
        Me.pnlNSb05.Controls.Add(Me.Panel3)
        Me.pnlNSb05.Controls.Add(Me.pnlB05)
        Me.pnlNSb05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSb05.Location = New System.Drawing.Point(110, 3)
        Me.pnlNSb05.Name = "pnlNSb05"
        Me.pnlNSb05.Size = New System.Drawing.Size(230, 58)
        Me.pnlNSb05.TabIndex = 17
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblDnameB05)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(230, 32)
        Me.Panel3.TabIndex = 0
        '
        'lblDnameB05
        '
        '
        '
        '
        Me.lblDnameB05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB05.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB05.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB05.Name = "lblDnameB05"
        Me.lblDnameB05.Size = New System.Drawing.Size(230, 32)
        Me.lblDnameB05.TabIndex = 4
        Me.lblDnameB05.Tag = "0"
        Me.lblDnameB05.Text = "김☆민"
        Me.lblDnameB05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlB05
        '
        Me.pnlB05.Controls.Add(Me.lblSayuB05)
        Me.pnlB05.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlB05.Location = New System.Drawing.Point(0, 32)
        Me.pnlB05.Name = "pnlB05"
        Me.pnlB05.Size = New System.Drawing.Size(230, 26)
        Me.pnlB05.TabIndex = 1
        '
        'lblSayuB05
        '
        '
        '
        '
        Me.lblSayuB05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuB05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuB05.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuB05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuB05.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuB05.Name = "lblSayuB05"
        Me.lblSayuB05.Size = New System.Drawing.Size(230, 26)
        Me.lblSayuB05.TabIndex = 5
        Me.lblSayuB05.Tag = "0"
        Me.lblSayuB05.Text = "내원사유"
        '
        'lblDnumB05
        '
        '
        '
        '
        Me.lblDnumB05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumB05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumB05.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnumB05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumB05.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumB05.Name = "lblDnumB05"
        Me.lblDnumB05.Size = New System.Drawing.Size(101, 58)
        Me.lblDnumB05.TabIndex = 0
        Me.lblDnumB05.Text = "5"
        Me.lblDnumB05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB5
        '
        Me.pnljiningbackB5.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB5.Controls.Add(Me.lbljinIngB5)
        Me.pnljiningbackB5.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB5.Location = New System.Drawing.Point(346, 21)
        Me.pnljiningbackB5.Margin = New System.Windows.Forms.Padding(3, 21, 3, 21)
        Me.pnljiningbackB5.Name = "pnljiningbackB5"
        Me.pnljiningbackB5.Size = New System.Drawing.Size(81, 22)
        Me.pnljiningbackB5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB5.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB5.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackB5.Style.CornerDiameter = 10
        Me.pnljiningbackB5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackB5.Style.GradientAngle = 90
        Me.pnljiningbackB5.TabIndex = 2
        Me.pnljiningbackB5.Visible = False
        '
        'lbljinIngB5
        '
        '
        '
        '
        Me.lbljinIngB5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB5.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB5.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB5.Name = "lbljinIngB5"
        Me.lbljinIngB5.Size = New System.Drawing.Size(81, 22)
        Me.lbljinIngB5.TabIndex = 1
        Me.lbljinIngB5.Text = "진료중"
        Me.lbljinIngB5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx14
        '
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx14.Controls.Add(Me.TableLayoutPanel14)
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx14.Location = New System.Drawing.Point(3, 259)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(430, 58)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 19
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 3
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.pnlNSb04, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.lblDnumB04, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.pnljiningbackB4, 2, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(430, 58)
        Me.TableLayoutPanel14.TabIndex = 2
        '
        'pnlNSb04
        '
        Me.pnlNSb04.Controls.Add(Me.Panel9)
        Me.pnlNSb04.Controls.Add(Me.pnlB04)
        Me.pnlNSb04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSb04.Location = New System.Drawing.Point(110, 3)
        Me.pnlNSb04.Name = "pnlNSb04"
        Me.pnlNSb04.Size = New System.Drawing.Size(230, 52)
        Me.pnlNSb04.TabIndex = 16
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.lblDnameB04)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(230, 26)
        Me.Panel9.TabIndex = 0
        '
        'lblDnameB04
        '
        '
        '
        '
        Me.lblDnameB04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB04.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB04.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB04.Name = "lblDnameB04"
        Me.lblDnameB04.Size = New System.Drawing.Size(230, 26)
        Me.lblDnameB04.TabIndex = 4
        Me.lblDnameB04.Tag = "0"
        Me.lblDnameB04.Text = "김☆민"
        Me.lblDnameB04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlB04
        '
        Me.pnlB04.Controls.Add(Me.lblSayuB04)
        Me.pnlB04.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlB04.Location = New System.Drawing.Point(0, 26)
        Me.pnlB04.Name = "pnlB04"
        Me.pnlB04.Size = New System.Drawing.Size(230, 26)
        Me.pnlB04.TabIndex = 1
        '
        'lblSayuB04
        '
        '
        '
        '
        Me.lblSayuB04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuB04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuB04.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuB04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuB04.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuB04.Name = "lblSayuB04"
        Me.lblSayuB04.Size = New System.Drawing.Size(230, 26)
        Me.lblSayuB04.TabIndex = 5
        Me.lblSayuB04.Tag = "0"
        Me.lblSayuB04.Text = "내원사유"
        '
        'lblDnumB04
        '
        '
        '
        '
        Me.lblDnumB04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumB04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumB04.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnumB04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumB04.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumB04.Name = "lblDnumB04"
        Me.lblDnumB04.Size = New System.Drawing.Size(101, 52)
        Me.lblDnumB04.TabIndex = 0
        Me.lblDnumB04.Text = "4"
        Me.lblDnumB04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB4
        '
        Me.pnljiningbackB4.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB4.Controls.Add(Me.lbljinIngB4)
        Me.pnljiningbackB4.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB4.Location = New System.Drawing.Point(346, 20)
        Me.pnljiningbackB4.Margin = New System.Windows.Forms.Padding(3, 20, 3, 20)
        Me.pnljiningbackB4.Name = "pnljiningbackB4"
        Me.pnljiningbackB4.Size = New System.Drawing.Size(81, 18)
        Me.pnljiningbackB4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB4.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB4.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackB4.Style.CornerDiameter = 10
        Me.pnljiningbackB4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackB4.Style.GradientAngle = 90
        Me.pnljiningbackB4.TabIndex = 2
        Me.pnljiningbackB4.Visible = False
        '
        'lbljinIngB4
        '
        '
        '
        '
        Me.lbljinIngB4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB4.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB4.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB4.Name = "lbljinIngB4"
        Me.lbljinIngB4.Size = New System.Drawing.Size(81, 18)
        Me.lbljinIngB4.TabIndex = 1
        Me.lbljinIngB4.Text = "진료중"
        Me.lbljinIngB4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx15
        '
        Me.PanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx15.Controls.Add(Me.TableLayoutPanel15)
        Me.PanelEx15.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx15.Location = New System.Drawing.Point(3, 195)
        Me.PanelEx15.Name = "PanelEx15"
        Me.PanelEx15.Size = New System.Drawing.Size(430, 58)
        Me.PanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx15.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx15.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx15.Style.GradientAngle = 90
        Me.PanelEx15.TabIndex = 15
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 3
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.pnlNSb03, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.lblDnumB03, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.pnljiningbackB3, 2, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(430, 58)
        Me.TableLayoutPanel15.TabIndex = 2
        '
        'pnlNSb03
        '
        Me.pnlNSb03.Controls.Add(Me.Panel13)
        Me.pnlNSb03.Controls.Add(Me.pnlB03)
        Me.pnlNSb03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSb03.Location = New System.Drawing.Point(110, 3)
        Me.pnlNSb03.Name = "pnlNSb03"
        Me.pnlNSb03.Size = New System.Drawing.Size(230, 52)
        Me.pnlNSb03.TabIndex = 15
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.lblDnameB03)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(230, 26)
        Me.Panel13.TabIndex = 0
        '
        'lblDnameB03
        '
        '
        '
        '
        Me.lblDnameB03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB03.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB03.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB03.Name = "lblDnameB03"
        Me.lblDnameB03.Size = New System.Drawing.Size(230, 26)
        Me.lblDnameB03.TabIndex = 4
        Me.lblDnameB03.Tag = "0"
        Me.lblDnameB03.Text = "김☆민"
        Me.lblDnameB03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlB03
        '
        Me.pnlB03.Controls.Add(Me.lblSayuB03)
        Me.pnlB03.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlB03.Location = New System.Drawing.Point(0, 26)
        Me.pnlB03.Name = "pnlB03"
        Me.pnlB03.Size = New System.Drawing.Size(230, 26)
        Me.pnlB03.TabIndex = 1
        '
        'lblSayuB03
        '
        '
        '
        '
        Me.lblSayuB03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuB03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuB03.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuB03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuB03.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuB03.Name = "lblSayuB03"
        Me.lblSayuB03.Size = New System.Drawing.Size(230, 26)
        Me.lblSayuB03.TabIndex = 5
        Me.lblSayuB03.Tag = "0"
        Me.lblSayuB03.Text = "내원사유"
        '
        'lblDnumB03
        '
        '
        '
        '
        Me.lblDnumB03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumB03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumB03.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnumB03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumB03.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumB03.Name = "lblDnumB03"
        Me.lblDnumB03.Size = New System.Drawing.Size(101, 52)
        Me.lblDnumB03.TabIndex = 0
        Me.lblDnumB03.Text = "3"
        Me.lblDnumB03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB3
        '
        Me.pnljiningbackB3.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB3.Controls.Add(Me.lbljinIngB3)
        Me.pnljiningbackB3.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB3.Location = New System.Drawing.Point(346, 20)
        Me.pnljiningbackB3.Margin = New System.Windows.Forms.Padding(3, 20, 3, 20)
        Me.pnljiningbackB3.Name = "pnljiningbackB3"
        Me.pnljiningbackB3.Size = New System.Drawing.Size(81, 18)
        Me.pnljiningbackB3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB3.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB3.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackB3.Style.CornerDiameter = 10
        Me.pnljiningbackB3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackB3.Style.GradientAngle = 90
        Me.pnljiningbackB3.TabIndex = 2
        Me.pnljiningbackB3.Visible = False
        '
        'lbljinIngB3
        '
        '
        '
        '
        Me.lbljinIngB3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB3.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB3.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB3.Name = "lbljinIngB3"
        Me.lbljinIngB3.Size = New System.Drawing.Size(81, 18)
        Me.lbljinIngB3.TabIndex = 1
        Me.lbljinIngB3.Text = "진료중"
        Me.lbljinIngB3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx16
        '
        Me.PanelEx16.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx16.Controls.Add(Me.TableLayoutPanel16)
        Me.PanelEx16.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx16.Location = New System.Drawing.Point(3, 131)
        Me.PanelEx16.Name = "PanelEx16"
        Me.PanelEx16.Size = New System.Drawing.Size(430, 58)
        Me.PanelEx16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx16.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx16.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx16.Style.GradientAngle = 90
        Me.PanelEx16.TabIndex = 11
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 3
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.pnlNSb02, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.lblDnumB02, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.pnljiningbackB2, 2, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(430, 58)
        Me.TableLayoutPanel16.TabIndex = 2
        '
        'pnlNSb02
        '
        Me.pnlNSb02.Controls.Add(Me.Panel16)
        Me.pnlNSb02.Controls.Add(Me.pnlB02)
        Me.pnlNSb02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSb02.Location = New System.Drawing.Point(110, 3)
        Me.pnlNSb02.Name = "pnlNSb02"
        Me.pnlNSb02.Size = New System.Drawing.Size(230, 52)
        Me.pnlNSb02.TabIndex = 14
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.lblDnameB02)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(230, 26)
        Me.Panel16.TabIndex = 0
        '
        'lblDnameB02
        '
        '
        '
        '
        Me.lblDnameB02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB02.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB02.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB02.Name = "lblDnameB02"
        Me.lblDnameB02.Size = New System.Drawing.Size(230, 26)
        Me.lblDnameB02.TabIndex = 4
        Me.lblDnameB02.Tag = "0"
        Me.lblDnameB02.Text = "김☆민"
        Me.lblDnameB02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlB02
        '
        Me.pnlB02.Controls.Add(Me.lblSayuB02)
        Me.pnlB02.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlB02.Location = New System.Drawing.Point(0, 26)
        Me.pnlB02.Name = "pnlB02"
        Me.pnlB02.Size = New System.Drawing.Size(230, 26)
        Me.pnlB02.TabIndex = 1
        '
        'lblSayuB02
        '
        '
        '
        '
        Me.lblSayuB02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuB02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuB02.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuB02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuB02.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuB02.Name = "lblSayuB02"
        Me.lblSayuB02.Size = New System.Drawing.Size(230, 26)
        Me.lblSayuB02.TabIndex = 5
        Me.lblSayuB02.Tag = "0"
        Me.lblSayuB02.Text = "내원사유"
        '
        'lblDnumB02
        '
        '
        '
        '
        Me.lblDnumB02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumB02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumB02.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnumB02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumB02.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumB02.Name = "lblDnumB02"
        Me.lblDnumB02.Size = New System.Drawing.Size(101, 52)
        Me.lblDnumB02.TabIndex = 0
        Me.lblDnumB02.Text = "2"
        Me.lblDnumB02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB2
        '
        Me.pnljiningbackB2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB2.Controls.Add(Me.lbljinIngB2)
        Me.pnljiningbackB2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB2.Location = New System.Drawing.Point(346, 20)
        Me.pnljiningbackB2.Margin = New System.Windows.Forms.Padding(3, 20, 3, 20)
        Me.pnljiningbackB2.Name = "pnljiningbackB2"
        Me.pnljiningbackB2.Size = New System.Drawing.Size(81, 18)
        Me.pnljiningbackB2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB2.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB2.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackB2.Style.CornerDiameter = 10
        Me.pnljiningbackB2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackB2.Style.GradientAngle = 90
        Me.pnljiningbackB2.TabIndex = 2
        Me.pnljiningbackB2.Visible = False
        '
        'lbljinIngB2
        '
        '
        '
        '
        Me.lbljinIngB2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB2.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB2.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB2.Name = "lbljinIngB2"
        Me.lbljinIngB2.Size = New System.Drawing.Size(81, 18)
        Me.lbljinIngB2.TabIndex = 1
        Me.lbljinIngB2.Text = "진료중"
        Me.lbljinIngB2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx17
        '
        Me.PanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx17.Controls.Add(Me.TableLayoutPanel17)
        Me.PanelEx17.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx17.Location = New System.Drawing.Point(3, 67)
        Me.PanelEx17.Name = "PanelEx17"
        Me.PanelEx17.Size = New System.Drawing.Size(430, 58)
        Me.PanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx17.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx17.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx17.Style.GradientAngle = 90
        Me.PanelEx17.TabIndex = 7
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 3
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.pnlNSb01, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.lblDnumB01, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.pnljiningbackB1, 2, 0)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(430, 58)
        Me.TableLayoutPanel17.TabIndex = 1
        '
        'pnlNSb01
        '
        Me.pnlNSb01.Controls.Add(Me.Panel19)
        Me.pnlNSb01.Controls.Add(Me.pnlB01)
        Me.pnlNSb01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSb01.Location = New System.Drawing.Point(110, 3)
        Me.pnlNSb01.Name = "pnlNSb01"
        Me.pnlNSb01.Size = New System.Drawing.Size(230, 52)
        Me.pnlNSb01.TabIndex = 13
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.lblDnameB01)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(230, 26)
        Me.Panel19.TabIndex = 0
        '
        'lblDnameB01
        '
        '
        '
        '
        Me.lblDnameB01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameB01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameB01.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameB01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameB01.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameB01.Name = "lblDnameB01"
        Me.lblDnameB01.Size = New System.Drawing.Size(230, 26)
        Me.lblDnameB01.TabIndex = 4
        Me.lblDnameB01.Tag = "0"
        Me.lblDnameB01.Text = "김☆민"
        Me.lblDnameB01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlB01
        '
        Me.pnlB01.Controls.Add(Me.lblSayuB01)
        Me.pnlB01.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlB01.Location = New System.Drawing.Point(0, 26)
        Me.pnlB01.Name = "pnlB01"
        Me.pnlB01.Size = New System.Drawing.Size(230, 26)
        Me.pnlB01.TabIndex = 1
        '
        'lblSayuB01
        '
        '
        '
        '
        Me.lblSayuB01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuB01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuB01.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuB01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuB01.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuB01.Name = "lblSayuB01"
        Me.lblSayuB01.Size = New System.Drawing.Size(230, 26)
        Me.lblSayuB01.TabIndex = 5
        Me.lblSayuB01.Tag = "0"
        Me.lblSayuB01.Text = "내원사유"
        '
        'lblDnumB01
        '
        '
        '
        '
        Me.lblDnumB01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumB01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumB01.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnumB01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumB01.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumB01.Name = "lblDnumB01"
        Me.lblDnumB01.Size = New System.Drawing.Size(101, 52)
        Me.lblDnumB01.TabIndex = 0
        Me.lblDnumB01.Text = "1"
        Me.lblDnumB01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackB1
        '
        Me.pnljiningbackB1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackB1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackB1.Controls.Add(Me.lbljinIngB1)
        Me.pnljiningbackB1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackB1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackB1.Location = New System.Drawing.Point(346, 20)
        Me.pnljiningbackB1.Margin = New System.Windows.Forms.Padding(3, 20, 3, 20)
        Me.pnljiningbackB1.Name = "pnljiningbackB1"
        Me.pnljiningbackB1.Size = New System.Drawing.Size(81, 18)
        Me.pnljiningbackB1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackB1.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB1.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackB1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackB1.Style.CornerDiameter = 10
        Me.pnljiningbackB1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackB1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackB1.Style.GradientAngle = 90
        Me.pnljiningbackB1.TabIndex = 2
        Me.pnljiningbackB1.Visible = False
        '
        'lbljinIngB1
        '
        '
        '
        '
        Me.lbljinIngB1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngB1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngB1.ForeColor = System.Drawing.Color.White
        Me.lbljinIngB1.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngB1.Name = "lbljinIngB1"
        Me.lbljinIngB1.Size = New System.Drawing.Size(81, 18)
        Me.lbljinIngB1.TabIndex = 0
        Me.lbljinIngB1.Text = "진료중"
        Me.lbljinIngB1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlJinTitle2
        '
        Me.pnlJinTitle2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlJinTitle2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlJinTitle2.Controls.Add(Me.TableLayoutPanel10)
        Me.pnlJinTitle2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlJinTitle2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlJinTitle2.Location = New System.Drawing.Point(3, 3)
        Me.pnlJinTitle2.Name = "pnlJinTitle2"
        Me.pnlJinTitle2.Size = New System.Drawing.Size(430, 58)
        Me.pnlJinTitle2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlJinTitle2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.pnlJinTitle2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.pnlJinTitle2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlJinTitle2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlJinTitle2.Style.GradientAngle = 90
        Me.pnlJinTitle2.TabIndex = 0
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.lblJinTitle2, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.lblJinTitleNum2, 0, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(430, 58)
        Me.TableLayoutPanel10.TabIndex = 2
        '
        'lblJinTitle2
        '
        '
        '
        '
        Me.lblJinTitle2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinTitle2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinTitle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinTitle2.ForeColor = System.Drawing.Color.White
        Me.lblJinTitle2.Location = New System.Drawing.Point(110, 3)
        Me.lblJinTitle2.Name = "lblJinTitle2"
        Me.lblJinTitle2.Size = New System.Drawing.Size(317, 52)
        Me.lblJinTitle2.TabIndex = 1
        Me.lblJinTitle2.Text = "신경외과"
        Me.lblJinTitle2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblJinTitleNum2
        '
        '
        '
        '
        Me.lblJinTitleNum2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinTitleNum2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinTitleNum2.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJinTitleNum2.ForeColor = System.Drawing.Color.White
        Me.lblJinTitleNum2.Location = New System.Drawing.Point(3, 3)
        Me.lblJinTitleNum2.Name = "lblJinTitleNum2"
        Me.lblJinTitleNum2.Size = New System.Drawing.Size(101, 52)
        Me.lblJinTitleNum2.TabIndex = 0
        Me.lblJinTitleNum2.Text = "01"
        Me.lblJinTitleNum2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.7156!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.2844!))
        Me.TableLayoutPanel9.Controls.Add(Me.lbldaegitext2, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.DaegiLabel2, 1, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 390)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(436, 100)
        Me.TableLayoutPanel9.TabIndex = 28
        '
        'lbldaegitext2
        '
        '
        '
        '
        Me.lbldaegitext2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbldaegitext2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldaegitext2.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbldaegitext2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lbldaegitext2.Location = New System.Drawing.Point(3, 3)
        Me.lbldaegitext2.Name = "lbldaegitext2"
        Me.lbldaegitext2.Size = New System.Drawing.Size(250, 94)
        Me.lbldaegitext2.TabIndex = 0
        Me.lbldaegitext2.Text = "대기환자"
        Me.lbldaegitext2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'DaegiLabel2
        '
        '
        '
        '
        Me.DaegiLabel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DaegiLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DaegiLabel2.Font = New System.Drawing.Font("굴림", 24.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.DaegiLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DaegiLabel2.Location = New System.Drawing.Point(259, 3)
        Me.DaegiLabel2.Name = "DaegiLabel2"
        Me.DaegiLabel2.Size = New System.Drawing.Size(174, 94)
        Me.DaegiLabel2.TabIndex = 1
        Me.DaegiLabel2.Text = "10"
        Me.DaegiLabel2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx10
        '
        Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx10.Controls.Add(Me.tp01)
        Me.PanelEx10.Controls.Add(Me.TableLayoutPanel4)
        Me.PanelEx10.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx10.Location = New System.Drawing.Point(4, 4)
        Me.PanelEx10.Name = "PanelEx10"
        Me.PanelEx10.Size = New System.Drawing.Size(436, 490)
        Me.PanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx10.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx10.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx10.Style.GradientAngle = 90
        Me.PanelEx10.TabIndex = 4
        '
        'tp01
        '
        Me.tp01.ColumnCount = 1
        Me.tp01.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tp01.Controls.Add(Me.PanelEx12, 0, 5)
        Me.tp01.Controls.Add(Me.PanelEx11, 0, 4)
        Me.tp01.Controls.Add(Me.PanelEx6, 0, 3)
        Me.tp01.Controls.Add(Me.PanelEx5, 0, 2)
        Me.tp01.Controls.Add(Me.PanelEx4, 0, 1)
        Me.tp01.Controls.Add(Me.pnlJinTitle1, 0, 0)
        Me.tp01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tp01.Location = New System.Drawing.Point(0, 0)
        Me.tp01.Name = "tp01"
        Me.tp01.RowCount = 6
        Me.tp01.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tp01.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tp01.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tp01.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tp01.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tp01.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tp01.Size = New System.Drawing.Size(436, 390)
        Me.tp01.TabIndex = 28
        '
        'PanelEx12
        '
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx12.Controls.Add(Me.TableLayoutPanel8)
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx12.Location = New System.Drawing.Point(3, 323)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Size = New System.Drawing.Size(430, 64)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx12.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.TabIndex = 23
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.pnlNSa05, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.lblDnumA05, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.pnljiningbackA5, 2, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(430, 64)
        Me.TableLayoutPanel8.TabIndex = 4
        '
        'pnlNSa05
        '
        Me.pnlNSa05.Controls.Add(Me.Panel10)
        Me.pnlNSa05.Controls.Add(Me.pnlA05)
        Me.pnlNSa05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSa05.Location = New System.Drawing.Point(110, 3)
        Me.pnlNSa05.Name = "pnlNSa05"
        Me.pnlNSa05.Size = New System.Drawing.Size(230, 58)
        Me.pnlNSa05.TabIndex = 12
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.lblDnameA05)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(230, 32)
        Me.Panel10.TabIndex = 0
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
        Me.lblDnameA05.Size = New System.Drawing.Size(230, 32)
        Me.lblDnameA05.TabIndex = 4
        Me.lblDnameA05.Tag = "0"
        Me.lblDnameA05.Text = "김☆민"
        Me.lblDnameA05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA05
        '
        Me.pnlA05.Controls.Add(Me.lblSayuA05)
        Me.pnlA05.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA05.Location = New System.Drawing.Point(0, 32)
        Me.pnlA05.Name = "pnlA05"
        Me.pnlA05.Size = New System.Drawing.Size(230, 26)
        Me.pnlA05.TabIndex = 1
        '
        'lblSayuA05
        '
        '
        '
        '
        Me.lblSayuA05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA05.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA05.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA05.Name = "lblSayuA05"
        Me.lblSayuA05.Size = New System.Drawing.Size(230, 26)
        Me.lblSayuA05.TabIndex = 5
        Me.lblSayuA05.Tag = "0"
        Me.lblSayuA05.Text = "내원사유"
        '
        'lblDnumA05
        '
        '
        '
        '
        Me.lblDnumA05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA05.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnumA05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA05.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA05.Name = "lblDnumA05"
        Me.lblDnumA05.Size = New System.Drawing.Size(101, 58)
        Me.lblDnumA05.TabIndex = 0
        Me.lblDnumA05.Text = "5"
        Me.lblDnumA05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA5
        '
        Me.pnljiningbackA5.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA5.Controls.Add(Me.lbljinIngA5)
        Me.pnljiningbackA5.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA5.Location = New System.Drawing.Point(346, 21)
        Me.pnljiningbackA5.Margin = New System.Windows.Forms.Padding(3, 21, 3, 21)
        Me.pnljiningbackA5.Name = "pnljiningbackA5"
        Me.pnljiningbackA5.Size = New System.Drawing.Size(81, 22)
        Me.pnljiningbackA5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA5.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA5.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA5.Style.CornerDiameter = 10
        Me.pnljiningbackA5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA5.Style.GradientAngle = 90
        Me.pnljiningbackA5.TabIndex = 2
        Me.pnljiningbackA5.Visible = False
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
        Me.lbljinIngA5.Size = New System.Drawing.Size(81, 22)
        Me.lbljinIngA5.TabIndex = 1
        Me.lbljinIngA5.Text = "진료중"
        Me.lbljinIngA5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx11
        '
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx11.Controls.Add(Me.TableLayoutPanel7)
        Me.PanelEx11.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx11.Location = New System.Drawing.Point(3, 259)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Size = New System.Drawing.Size(430, 58)
        Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx11.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx11.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx11.Style.GradientAngle = 90
        Me.PanelEx11.TabIndex = 19
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.pnlNSa04, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.lblDnumA04, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.pnljiningbackA4, 2, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(430, 58)
        Me.TableLayoutPanel7.TabIndex = 3
        '
        'pnlNSa04
        '
        Me.pnlNSa04.Controls.Add(Me.Panel8)
        Me.pnlNSa04.Controls.Add(Me.pnlA04)
        Me.pnlNSa04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSa04.Location = New System.Drawing.Point(110, 3)
        Me.pnlNSa04.Name = "pnlNSa04"
        Me.pnlNSa04.Size = New System.Drawing.Size(230, 52)
        Me.pnlNSa04.TabIndex = 11
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.lblDnameA04)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(230, 26)
        Me.Panel8.TabIndex = 0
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
        Me.lblDnameA04.Size = New System.Drawing.Size(230, 26)
        Me.lblDnameA04.TabIndex = 4
        Me.lblDnameA04.Tag = "0"
        Me.lblDnameA04.Text = "김☆민"
        Me.lblDnameA04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA04
        '
        Me.pnlA04.Controls.Add(Me.lblSayuA04)
        Me.pnlA04.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA04.Location = New System.Drawing.Point(0, 26)
        Me.pnlA04.Name = "pnlA04"
        Me.pnlA04.Size = New System.Drawing.Size(230, 26)
        Me.pnlA04.TabIndex = 1
        '
        'lblSayuA04
        '
        '
        '
        '
        Me.lblSayuA04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA04.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA04.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA04.Name = "lblSayuA04"
        Me.lblSayuA04.Size = New System.Drawing.Size(230, 26)
        Me.lblSayuA04.TabIndex = 5
        Me.lblSayuA04.Tag = "0"
        Me.lblSayuA04.Text = "내원사유"
        '
        'lblDnumA04
        '
        '
        '
        '
        Me.lblDnumA04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA04.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnumA04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA04.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA04.Name = "lblDnumA04"
        Me.lblDnumA04.Size = New System.Drawing.Size(101, 52)
        Me.lblDnumA04.TabIndex = 0
        Me.lblDnumA04.Text = "4"
        Me.lblDnumA04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA4
        '
        Me.pnljiningbackA4.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA4.Controls.Add(Me.lbljinIngA4)
        Me.pnljiningbackA4.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA4.Location = New System.Drawing.Point(346, 20)
        Me.pnljiningbackA4.Margin = New System.Windows.Forms.Padding(3, 20, 3, 20)
        Me.pnljiningbackA4.Name = "pnljiningbackA4"
        Me.pnljiningbackA4.Size = New System.Drawing.Size(81, 18)
        Me.pnljiningbackA4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA4.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA4.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA4.Style.CornerDiameter = 10
        Me.pnljiningbackA4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA4.Style.GradientAngle = 90
        Me.pnljiningbackA4.TabIndex = 2
        Me.pnljiningbackA4.Visible = False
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
        Me.lbljinIngA4.Size = New System.Drawing.Size(81, 18)
        Me.lbljinIngA4.TabIndex = 1
        Me.lbljinIngA4.Text = "진료중"
        Me.lbljinIngA4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx6.Controls.Add(Me.TableLayoutPanel6)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx6.Location = New System.Drawing.Point(3, 195)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(430, 58)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx6.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 15
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.pnlNSa03, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.lblDnumA03, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.pnljiningbackA3, 2, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(430, 58)
        Me.TableLayoutPanel6.TabIndex = 2
        '
        'pnlNSa03
        '
        Me.pnlNSa03.Controls.Add(Me.Panel6)
        Me.pnlNSa03.Controls.Add(Me.pnlA03)
        Me.pnlNSa03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSa03.Location = New System.Drawing.Point(110, 3)
        Me.pnlNSa03.Name = "pnlNSa03"
        Me.pnlNSa03.Size = New System.Drawing.Size(230, 52)
        Me.pnlNSa03.TabIndex = 10
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.lblDnameA03)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(230, 26)
        Me.Panel6.TabIndex = 0
        '
        'lblDnameA03
        '
        '
        '
        '
        Me.lblDnameA03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA03.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA03.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA03.Name = "lblDnameA03"
        Me.lblDnameA03.Size = New System.Drawing.Size(230, 26)
        Me.lblDnameA03.TabIndex = 4
        Me.lblDnameA03.Tag = "0"
        Me.lblDnameA03.Text = "김☆민"
        Me.lblDnameA03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA03
        '
        Me.pnlA03.Controls.Add(Me.lblSayuA03)
        Me.pnlA03.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA03.Location = New System.Drawing.Point(0, 26)
        Me.pnlA03.Name = "pnlA03"
        Me.pnlA03.Size = New System.Drawing.Size(230, 26)
        Me.pnlA03.TabIndex = 1
        '
        'lblSayuA03
        '
        '
        '
        '
        Me.lblSayuA03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA03.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA03.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA03.Name = "lblSayuA03"
        Me.lblSayuA03.Size = New System.Drawing.Size(230, 26)
        Me.lblSayuA03.TabIndex = 5
        Me.lblSayuA03.Tag = "0"
        Me.lblSayuA03.Text = "내원사유"
        '
        'lblDnumA03
        '
        '
        '
        '
        Me.lblDnumA03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA03.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnumA03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA03.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA03.Name = "lblDnumA03"
        Me.lblDnumA03.Size = New System.Drawing.Size(101, 52)
        Me.lblDnumA03.TabIndex = 0
        Me.lblDnumA03.Text = "3"
        Me.lblDnumA03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA3
        '
        Me.pnljiningbackA3.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA3.Controls.Add(Me.lbljinIngA3)
        Me.pnljiningbackA3.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA3.Location = New System.Drawing.Point(346, 20)
        Me.pnljiningbackA3.Margin = New System.Windows.Forms.Padding(3, 20, 3, 20)
        Me.pnljiningbackA3.Name = "pnljiningbackA3"
        Me.pnljiningbackA3.Size = New System.Drawing.Size(81, 18)
        Me.pnljiningbackA3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA3.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA3.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA3.Style.CornerDiameter = 10
        Me.pnljiningbackA3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA3.Style.GradientAngle = 90
        Me.pnljiningbackA3.TabIndex = 2
        Me.pnljiningbackA3.Visible = False
        '
        'lbljinIngA3
        '
        '
        '
        '
        Me.lbljinIngA3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA3.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA3.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA3.Name = "lbljinIngA3"
        Me.lbljinIngA3.Size = New System.Drawing.Size(81, 18)
        Me.lbljinIngA3.TabIndex = 1
        Me.lbljinIngA3.Text = "진료중"
        Me.lbljinIngA3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.Controls.Add(Me.TableLayoutPanel5)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx5.Location = New System.Drawing.Point(3, 131)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(430, 58)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx5.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 11
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.pnlNSa02, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.lblDnumA02, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.pnljiningbackA2, 2, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(430, 58)
        Me.TableLayoutPanel5.TabIndex = 1
        '
        'pnlNSa02
        '
        Me.pnlNSa02.Controls.Add(Me.Panel4)
        Me.pnlNSa02.Controls.Add(Me.pnlA02)
        Me.pnlNSa02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSa02.Location = New System.Drawing.Point(110, 3)
        Me.pnlNSa02.Name = "pnlNSa02"
        Me.pnlNSa02.Size = New System.Drawing.Size(230, 52)
        Me.pnlNSa02.TabIndex = 9
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblDnameA02)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(230, 26)
        Me.Panel4.TabIndex = 0
        '
        'lblDnameA02
        '
        '
        '
        '
        Me.lblDnameA02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA02.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA02.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA02.Name = "lblDnameA02"
        Me.lblDnameA02.Size = New System.Drawing.Size(230, 26)
        Me.lblDnameA02.TabIndex = 4
        Me.lblDnameA02.Tag = "0"
        Me.lblDnameA02.Text = "김☆민"
        Me.lblDnameA02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA02
        '
        Me.pnlA02.Controls.Add(Me.lblSayuA02)
        Me.pnlA02.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA02.Location = New System.Drawing.Point(0, 26)
        Me.pnlA02.Name = "pnlA02"
        Me.pnlA02.Size = New System.Drawing.Size(230, 26)
        Me.pnlA02.TabIndex = 1
        '
        'lblSayuA02
        '
        '
        '
        '
        Me.lblSayuA02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA02.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA02.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA02.Name = "lblSayuA02"
        Me.lblSayuA02.Size = New System.Drawing.Size(230, 26)
        Me.lblSayuA02.TabIndex = 5
        Me.lblSayuA02.Tag = "0"
        Me.lblSayuA02.Text = "내원사유"
        '
        'lblDnumA02
        '
        '
        '
        '
        Me.lblDnumA02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA02.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnumA02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA02.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA02.Name = "lblDnumA02"
        Me.lblDnumA02.Size = New System.Drawing.Size(101, 52)
        Me.lblDnumA02.TabIndex = 0
        Me.lblDnumA02.Text = "2"
        Me.lblDnumA02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA2
        '
        Me.pnljiningbackA2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA2.Controls.Add(Me.lbljinIngA2)
        Me.pnljiningbackA2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA2.Location = New System.Drawing.Point(346, 20)
        Me.pnljiningbackA2.Margin = New System.Windows.Forms.Padding(3, 20, 3, 20)
        Me.pnljiningbackA2.Name = "pnljiningbackA2"
        Me.pnljiningbackA2.Size = New System.Drawing.Size(81, 18)
        Me.pnljiningbackA2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA2.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA2.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA2.Style.CornerDiameter = 10
        Me.pnljiningbackA2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA2.Style.GradientAngle = 90
        Me.pnljiningbackA2.TabIndex = 2
        Me.pnljiningbackA2.Visible = False
        '
        'lbljinIngA2
        '
        '
        '
        '
        Me.lbljinIngA2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA2.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA2.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA2.Name = "lbljinIngA2"
        Me.lbljinIngA2.Size = New System.Drawing.Size(81, 18)
        Me.lbljinIngA2.TabIndex = 1
        Me.lbljinIngA2.Text = "진료중"
        Me.lbljinIngA2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.TableLayoutPanel3)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx4.Location = New System.Drawing.Point(3, 67)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(430, 58)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 7
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.pnlNSa01, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblDnumA01, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.pnljiningbackA1, 2, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(430, 58)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'pnlNSa01
        '
        Me.pnlNSa01.Controls.Add(Me.Panel1)
        Me.pnlNSa01.Controls.Add(Me.pnlA01)
        Me.pnlNSa01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNSa01.Location = New System.Drawing.Point(110, 3)
        Me.pnlNSa01.Name = "pnlNSa01"
        Me.pnlNSa01.Size = New System.Drawing.Size(230, 52)
        Me.pnlNSa01.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblDnameA01)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(230, 26)
        Me.Panel1.TabIndex = 0
        '
        'lblDnameA01
        '
        '
        '
        '
        Me.lblDnameA01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA01.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnameA01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA01.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA01.Name = "lblDnameA01"
        Me.lblDnameA01.Size = New System.Drawing.Size(230, 26)
        Me.lblDnameA01.TabIndex = 4
        Me.lblDnameA01.Tag = "0"
        Me.lblDnameA01.Text = "김☆민"
        Me.lblDnameA01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA01
        '
        Me.pnlA01.Controls.Add(Me.lblSayuA01)
        Me.pnlA01.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA01.Location = New System.Drawing.Point(0, 26)
        Me.pnlA01.Name = "pnlA01"
        Me.pnlA01.Size = New System.Drawing.Size(230, 26)
        Me.pnlA01.TabIndex = 1
        '
        'lblSayuA01
        '
        '
        '
        '
        Me.lblSayuA01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA01.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA01.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA01.Name = "lblSayuA01"
        Me.lblSayuA01.Size = New System.Drawing.Size(230, 26)
        Me.lblSayuA01.TabIndex = 5
        Me.lblSayuA01.Tag = "0"
        Me.lblSayuA01.Text = "내원사유"
        '
        'lblDnumA01
        '
        '
        '
        '
        Me.lblDnumA01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA01.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnumA01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA01.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA01.Name = "lblDnumA01"
        Me.lblDnumA01.Size = New System.Drawing.Size(101, 52)
        Me.lblDnumA01.TabIndex = 0
        Me.lblDnumA01.Text = "1"
        Me.lblDnumA01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA1
        '
        Me.pnljiningbackA1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA1.Controls.Add(Me.lbljinIngA1)
        Me.pnljiningbackA1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA1.Location = New System.Drawing.Point(346, 20)
        Me.pnljiningbackA1.Margin = New System.Windows.Forms.Padding(3, 20, 3, 20)
        Me.pnljiningbackA1.Name = "pnljiningbackA1"
        Me.pnljiningbackA1.Size = New System.Drawing.Size(81, 18)
        Me.pnljiningbackA1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA1.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA1.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA1.Style.CornerDiameter = 10
        Me.pnljiningbackA1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA1.Style.GradientAngle = 90
        Me.pnljiningbackA1.TabIndex = 2
        Me.pnljiningbackA1.Visible = False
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
        Me.lbljinIngA1.Size = New System.Drawing.Size(81, 18)
        Me.lbljinIngA1.TabIndex = 0
        Me.lbljinIngA1.Text = "진료중"
        Me.lbljinIngA1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlJinTitle1
        '
        Me.pnlJinTitle1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlJinTitle1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlJinTitle1.Controls.Add(Me.TableLayoutPanel35)
        Me.pnlJinTitle1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlJinTitle1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlJinTitle1.Location = New System.Drawing.Point(3, 3)
        Me.pnlJinTitle1.Name = "pnlJinTitle1"
        Me.pnlJinTitle1.Size = New System.Drawing.Size(430, 58)
        Me.pnlJinTitle1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlJinTitle1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.pnlJinTitle1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.pnlJinTitle1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlJinTitle1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlJinTitle1.Style.GradientAngle = 90
        Me.pnlJinTitle1.TabIndex = 0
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
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(430, 58)
        Me.TableLayoutPanel35.TabIndex = 2
        '
        'lblJinTitle1
        '
        '
        '
        '
        Me.lblJinTitle1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinTitle1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinTitle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinTitle1.ForeColor = System.Drawing.Color.White
        Me.lblJinTitle1.Location = New System.Drawing.Point(110, 3)
        Me.lblJinTitle1.Name = "lblJinTitle1"
        Me.lblJinTitle1.Size = New System.Drawing.Size(317, 52)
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
        Me.lblJinTitleNum1.Size = New System.Drawing.Size(101, 52)
        Me.lblJinTitleNum1.TabIndex = 0
        Me.lblJinTitleNum1.Text = "01"
        Me.lblJinTitleNum1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.7156!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.2844!))
        Me.TableLayoutPanel4.Controls.Add(Me.lbldaegitext1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.DaegiLabel1, 1, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 390)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(436, 100)
        Me.TableLayoutPanel4.TabIndex = 27
        '
        'lbldaegitext1
        '
        '
        '
        '
        Me.lbldaegitext1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbldaegitext1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldaegitext1.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbldaegitext1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lbldaegitext1.Location = New System.Drawing.Point(3, 3)
        Me.lbldaegitext1.Name = "lbldaegitext1"
        Me.lbldaegitext1.Size = New System.Drawing.Size(250, 94)
        Me.lbldaegitext1.TabIndex = 0
        Me.lbldaegitext1.Text = "대기환자"
        Me.lbldaegitext1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'DaegiLabel1
        '
        '
        '
        '
        Me.DaegiLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DaegiLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DaegiLabel1.Font = New System.Drawing.Font("굴림", 24.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.DaegiLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DaegiLabel1.Location = New System.Drawing.Point(259, 3)
        Me.DaegiLabel1.Name = "DaegiLabel1"
        Me.DaegiLabel1.Size = New System.Drawing.Size(174, 94)
        Me.DaegiLabel1.TabIndex = 1
        Me.DaegiLabel1.Text = "10"
        Me.DaegiLabel1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        Me.Timer1.Tag = "시계"
        '
        'Timer2
        '
        Me.Timer2.Interval = 5000
        Me.Timer2.Tag = "진료실변경"
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        Me.Timer3.Tag = "대기자번경"
        '
        'frmDpLayout03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BottomLeftCornerSize = 0
        Me.BottomRightCornerSize = 0
        Me.ClientSize = New System.Drawing.Size(887, 699)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDpLayout03"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "대기자 2분할"
        Me.TopLeftCornerSize = 0
        Me.TopMost = True
        Me.TopRightCornerSize = 0
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.PanelEx9.ResumeLayout(False)
        Me.tp02.ResumeLayout(False)
        Me.PanelEx13.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.pnlNSb05.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.pnlB05.ResumeLayout(False)
        Me.pnljiningbackB5.ResumeLayout(False)
        Me.PanelEx14.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.pnlNSb04.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.pnlB04.ResumeLayout(False)
        Me.pnljiningbackB4.ResumeLayout(False)
        Me.PanelEx15.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.pnlNSb03.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.pnlB03.ResumeLayout(False)
        Me.pnljiningbackB3.ResumeLayout(False)
        Me.PanelEx16.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.pnlNSb02.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.pnlB02.ResumeLayout(False)
        Me.pnljiningbackB2.ResumeLayout(False)
        Me.PanelEx17.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.pnlNSb01.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.pnlB01.ResumeLayout(False)
        Me.pnljiningbackB1.ResumeLayout(False)
        Me.pnlJinTitle2.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.PanelEx10.ResumeLayout(False)
        Me.tp01.ResumeLayout(False)
        Me.PanelEx12.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.pnlNSa05.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.pnlA05.ResumeLayout(False)
        Me.pnljiningbackA5.ResumeLayout(False)
        Me.PanelEx11.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.pnlNSa04.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.pnlA04.ResumeLayout(False)
        Me.pnljiningbackA4.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.pnlNSa03.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.pnlA03.ResumeLayout(False)
        Me.pnljiningbackA3.ResumeLayout(False)
        Me.PanelEx5.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.pnlNSa02.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.pnlA02.ResumeLayout(False)
        Me.pnljiningbackA2.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.pnlNSa01.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnlA01.ResumeLayout(False)
        Me.pnljiningbackA1.ResumeLayout(False)
        Me.pnlJinTitle1.ResumeLayout(False)
        Me.TableLayoutPanel35.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
