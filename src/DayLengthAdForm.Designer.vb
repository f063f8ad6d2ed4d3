Partial Class DayLengthAdForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DayLengthAdForm))
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.txtInfo = New DevComponents.DotNetBar.LabelX()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.lblDate = New DevComponents.DotNetBar.LabelX()
        Me.pbBack = New System.Windows.Forms.PictureBox()
        Me.lblTime = New DevComponents.DotNetBar.LabelX()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.pbBack2 = New System.Windows.Forms.PictureBox()
        Me.lblHpName = New DevComponents.DotNetBar.LabelX()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlPList = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.PartPanel15 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.lblDnameA10 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA10 = New System.Windows.Forms.Panel()
        Me.lblSayuA10 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA10 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA10 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA10 = New DevComponents.DotNetBar.LabelX()
        Me.PartPanel14 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P09 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.lblDnameA09 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA09 = New System.Windows.Forms.Panel()
        Me.lblSayuA09 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA09 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA9 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA9 = New DevComponents.DotNetBar.LabelX()
        Me.PartPanel13 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P08 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.lblDnameA08 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA08 = New System.Windows.Forms.Panel()
        Me.lblSayuA08 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA08 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA8 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA8 = New DevComponents.DotNetBar.LabelX()
        Me.PartPanel12 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P07 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.lblDnameA07 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA07 = New System.Windows.Forms.Panel()
        Me.lblSayuA07 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA07 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA7 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA7 = New DevComponents.DotNetBar.LabelX()
        Me.PartPanel01 = New DevExpress.XtraEditors.PanelControl()
        Me.PartLayout01 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblDnameA01 = New DevComponents.DotNetBar.LabelX()
        Me.AdPanel01 = New System.Windows.Forms.Panel()
        Me.LeftTextLabel01 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel01 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA1 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA1 = New DevComponents.DotNetBar.LabelX()
        Me.PartPanel11 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P06 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.lblDnameA06 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA06 = New System.Windows.Forms.Panel()
        Me.lblSayuA06 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA06 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA6 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA6 = New DevComponents.DotNetBar.LabelX()
        Me.PartPanel05 = New DevExpress.XtraEditors.PanelControl()
        Me.PartLayout05 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.lblDnameA05 = New DevComponents.DotNetBar.LabelX()
        Me.AdPanel05 = New System.Windows.Forms.Panel()
        Me.LeftTextLabel05 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel05 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA5 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA5 = New DevComponents.DotNetBar.LabelX()
        Me.PartPanel04 = New DevExpress.XtraEditors.PanelControl()
        Me.PartLayout04 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.lblDnameA04 = New DevComponents.DotNetBar.LabelX()
        Me.AdPanel04 = New System.Windows.Forms.Panel()
        Me.LeftTextLabel04 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel04 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA4 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA4 = New DevComponents.DotNetBar.LabelX()
        Me.PartPanel03 = New DevExpress.XtraEditors.PanelControl()
        Me.PartLayout03 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblDnameA03 = New DevComponents.DotNetBar.LabelX()
        Me.AdPanel03 = New System.Windows.Forms.Panel()
        Me.LeftTextLabel03 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel03 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA3 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA3 = New DevComponents.DotNetBar.LabelX()
        Me.PartPanel02 = New DevExpress.XtraEditors.PanelControl()
        Me.PartLayout02 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblDnameA02 = New DevComponents.DotNetBar.LabelX()
        Me.AdPanel02 = New System.Windows.Forms.Panel()
        Me.LeftTextLabel02 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel02 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA2 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA2 = New DevComponents.DotNetBar.LabelX()
        Me.DaegiLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.lbldaegitext1 = New DevComponents.DotNetBar.LabelX()
        Me.DaegiLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnlJinTitle1 = New DevComponents.DotNetBar.PanelEx()
        Me.tplJinTitle = New System.Windows.Forms.TableLayoutPanel()
        Me.lblJinTitleNum1 = New DevComponents.DotNetBar.LabelX()
        Me.lblJinTitle1 = New DevComponents.DotNetBar.LabelX()
        Me.AdPanel = New DevExpress.XtraEditors.PanelControl()
        Me.pnl_video2 = New DevComponents.DotNetBar.PanelEx()
        Me.pb_adimg5 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg4 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg3 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg2 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg1 = New System.Windows.Forms.PictureBox()
        Me.pnl_video1 = New DevComponents.DotNetBar.PanelEx()
        Me.ElementHost1 = New System.Windows.Forms.Integration.ElementHost()
        Me.MediaElementWPF1 = New pelnodexControls.MediaElementWPF()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_img1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlBottom.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.pnlPList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPList.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        CType(Me.PartPanel15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PartPanel15.SuspendLayout()
        Me.TLP_P10.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.pnlA10.SuspendLayout()
        Me.pnljiningbackA10.SuspendLayout()
        CType(Me.PartPanel14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PartPanel14.SuspendLayout()
        Me.TLP_P09.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.pnlA09.SuspendLayout()
        Me.pnljiningbackA9.SuspendLayout()
        CType(Me.PartPanel13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PartPanel13.SuspendLayout()
        Me.TLP_P08.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.pnlA08.SuspendLayout()
        Me.pnljiningbackA8.SuspendLayout()
        CType(Me.PartPanel12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PartPanel12.SuspendLayout()
        Me.TLP_P07.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.pnlA07.SuspendLayout()
        Me.pnljiningbackA7.SuspendLayout()
        CType(Me.PartPanel01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PartPanel01.SuspendLayout()
        Me.PartLayout01.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.AdPanel01.SuspendLayout()
        Me.pnljiningbackA1.SuspendLayout()
        CType(Me.PartPanel11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PartPanel11.SuspendLayout()
        Me.TLP_P06.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.pnlA06.SuspendLayout()
        Me.pnljiningbackA6.SuspendLayout()
        CType(Me.PartPanel05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PartPanel05.SuspendLayout()
        Me.PartLayout05.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.AdPanel05.SuspendLayout()
        Me.pnljiningbackA5.SuspendLayout()
        CType(Me.PartPanel04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PartPanel04.SuspendLayout()
        Me.PartLayout04.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.AdPanel04.SuspendLayout()
        Me.pnljiningbackA4.SuspendLayout()
        CType(Me.PartPanel03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PartPanel03.SuspendLayout()
        Me.PartLayout03.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.AdPanel03.SuspendLayout()
        Me.pnljiningbackA3.SuspendLayout()
        CType(Me.PartPanel02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PartPanel02.SuspendLayout()
        Me.PartLayout02.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.AdPanel02.SuspendLayout()
        Me.pnljiningbackA2.SuspendLayout()
        Me.DaegiLayout.SuspendLayout()
        Me.pnlJinTitle1.SuspendLayout()
        Me.tplJinTitle.SuspendLayout()
        CType(Me.AdPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdPanel.SuspendLayout()
        Me.pnl_video2.SuspendLayout()
        CType(Me.pb_adimg5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_video1.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBottom
        '
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlBottom.Controls.Add(Me.txtInfo)
        Me.pnlBottom.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 1800)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1080, 120)
        Me.pnlBottom.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBottom.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlBottom.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlBottom.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBottom.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBottom.Style.GradientAngle = 90
        Me.pnlBottom.TabIndex = 31
        '
        'txtInfo
        '
        Me.txtInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtInfo.Font = New System.Drawing.Font("굴림", 50.0!)
        Me.txtInfo.ForeColor = System.Drawing.Color.White
        Me.txtInfo.Location = New System.Drawing.Point(12, 3)
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.Size = New System.Drawing.Size(1016, 117)
        Me.txtInfo.TabIndex = 0
        Me.txtInfo.Text = "안녕하세요"
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.lblDate)
        Me.pnlTop.Controls.Add(Me.pbBack)
        Me.pnlTop.Controls.Add(Me.lblTime)
        Me.pnlTop.Controls.Add(Me.btnclose)
        Me.pnlTop.Controls.Add(Me.pbBack2)
        Me.pnlTop.Controls.Add(Me.lblHpName)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1080, 81)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 35
        '
        'lblDate
        '
        Me.lblDate.BackColor = System.Drawing.Color.White
        Me.lblDate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDate.Font = New System.Drawing.Font("맑은 고딕", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDate.Location = New System.Drawing.Point(0, 53)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(129, 27)
        Me.lblDate.TabIndex = 9
        '
        'pbBack
        '
        Me.pbBack.Image = CType(resources.GetObject("pbBack.Image"), System.Drawing.Image)
        Me.pbBack.Location = New System.Drawing.Point(0, 0)
        Me.pbBack.Name = "pbBack"
        Me.pbBack.Size = New System.Drawing.Size(167, 81)
        Me.pbBack.TabIndex = 10
        Me.pbBack.TabStop = False
        '
        'lblTime
        '
        Me.lblTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime.BackColor = System.Drawing.Color.White
        Me.lblTime.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTime.Font = New System.Drawing.Font("맑은 고딕", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblTime.Location = New System.Drawing.Point(945, 53)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(133, 27)
        Me.lblTime.TabIndex = 8
        Me.lblTime.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.White
        Me.btnclose.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.ForeColor = System.Drawing.Color.Gray
        Me.btnclose.Location = New System.Drawing.Point(1051, 3)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(23, 23)
        Me.btnclose.TabIndex = 12
        Me.btnclose.Text = "X"
        Me.btnclose.UseVisualStyleBackColor = False
        Me.btnclose.Visible = False
        '
        'pbBack2
        '
        Me.pbBack2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbBack2.Image = CType(resources.GetObject("pbBack2.Image"), System.Drawing.Image)
        Me.pbBack2.Location = New System.Drawing.Point(912, 0)
        Me.pbBack2.Name = "pbBack2"
        Me.pbBack2.Size = New System.Drawing.Size(167, 81)
        Me.pbBack2.TabIndex = 11
        Me.pbBack2.TabStop = False
        '
        'lblHpName
        '
        Me.lblHpName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHpName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblHpName.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblHpName.FontBold = True
        Me.lblHpName.ForeColor = System.Drawing.Color.White
        Me.lblHpName.Location = New System.Drawing.Point(280, 3)
        Me.lblHpName.Name = "lblHpName"
        Me.lblHpName.Size = New System.Drawing.Size(520, 78)
        Me.lblHpName.TabIndex = 2
        Me.lblHpName.Text = "새봄 의료원"
        Me.lblHpName.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.pnlPList)
        Me.PanelControl1.Controls.Add(Me.AdPanel)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 81)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1080, 1719)
        Me.PanelControl1.TabIndex = 36
        '
        'pnlPList
        '
        Me.pnlPList.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlPList.Appearance.Options.UseBackColor = True
        Me.pnlPList.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPList.Controls.Add(Me.TableLayoutPanel11)
        Me.pnlPList.Controls.Add(Me.DaegiLayout)
        Me.pnlPList.Controls.Add(Me.pnlJinTitle1)
        Me.pnlPList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPList.Location = New System.Drawing.Point(0, 860)
        Me.pnlPList.Name = "pnlPList"
        Me.pnlPList.Size = New System.Drawing.Size(1080, 859)
        Me.pnlPList.TabIndex = 6
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.PartPanel15, 1, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.PartPanel14, 1, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.PartPanel13, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PartPanel12, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.PartPanel01, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.PartPanel11, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.PartPanel05, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.PartPanel04, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.PartPanel03, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PartPanel02, 0, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 73)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 5
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(1080, 734)
        Me.TableLayoutPanel11.TabIndex = 2
        '
        'PartPanel15
        '
        Me.PartPanel15.Appearance.BackColor = System.Drawing.Color.White
        Me.PartPanel15.Appearance.Options.UseBackColor = True
        Me.PartPanel15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PartPanel15.Controls.Add(Me.TLP_P10)
        Me.PartPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartPanel15.Location = New System.Drawing.Point(543, 587)
        Me.PartPanel15.Name = "PartPanel15"
        Me.PartPanel15.Size = New System.Drawing.Size(534, 144)
        Me.PartPanel15.TabIndex = 14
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
        Me.TLP_P10.Size = New System.Drawing.Size(534, 144)
        Me.TLP_P10.TabIndex = 3
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Panel29)
        Me.Panel28.Controls.Add(Me.pnlA10)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(136, 3)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(287, 138)
        Me.Panel28.TabIndex = 8
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.lblDnameA10)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel29.Location = New System.Drawing.Point(0, 0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(287, 126)
        Me.Panel29.TabIndex = 0
        '
        'lblDnameA10
        '
        Me.lblDnameA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA10.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA10.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA10.Name = "lblDnameA10"
        Me.lblDnameA10.Size = New System.Drawing.Size(287, 126)
        Me.lblDnameA10.TabIndex = 4
        Me.lblDnameA10.Tag = "0"
        Me.lblDnameA10.Text = "홍☆동"
        Me.lblDnameA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA10
        '
        Me.pnlA10.Controls.Add(Me.lblSayuA10)
        Me.pnlA10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA10.Location = New System.Drawing.Point(0, 126)
        Me.pnlA10.Name = "pnlA10"
        Me.pnlA10.Size = New System.Drawing.Size(287, 12)
        Me.pnlA10.TabIndex = 1
        '
        'lblSayuA10
        '
        Me.lblSayuA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA10.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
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
        Me.lblDnumA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA10.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA10.FontBold = True
        Me.lblDnumA10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA10.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA10.Name = "lblDnumA10"
        Me.lblDnumA10.Size = New System.Drawing.Size(127, 138)
        Me.lblDnumA10.TabIndex = 0
        Me.lblDnumA10.Text = "10"
        Me.lblDnumA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA10
        '
        Me.pnljiningbackA10.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA10.Controls.Add(Me.lbljinIngA10)
        Me.pnljiningbackA10.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA10.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA10.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA10.Name = "pnljiningbackA10"
        Me.pnljiningbackA10.Size = New System.Drawing.Size(102, 132)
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
        Me.lbljinIngA10.Size = New System.Drawing.Size(102, 132)
        Me.lbljinIngA10.TabIndex = 0
        Me.lbljinIngA10.Text = "진료중"
        Me.lbljinIngA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PartPanel14
        '
        Me.PartPanel14.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.PartPanel14.Appearance.Options.UseBackColor = True
        Me.PartPanel14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PartPanel14.Controls.Add(Me.TLP_P09)
        Me.PartPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartPanel14.Location = New System.Drawing.Point(543, 441)
        Me.PartPanel14.Name = "PartPanel14"
        Me.PartPanel14.Size = New System.Drawing.Size(534, 140)
        Me.PartPanel14.TabIndex = 13
        '
        'TLP_P09
        '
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
        Me.TLP_P09.Size = New System.Drawing.Size(534, 140)
        Me.TLP_P09.TabIndex = 3
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Controls.Add(Me.pnlA09)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel25.Location = New System.Drawing.Point(136, 3)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(287, 134)
        Me.Panel25.TabIndex = 8
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.lblDnameA09)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(0, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(287, 122)
        Me.Panel26.TabIndex = 0
        '
        'lblDnameA09
        '
        Me.lblDnameA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA09.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA09.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA09.Name = "lblDnameA09"
        Me.lblDnameA09.Size = New System.Drawing.Size(287, 122)
        Me.lblDnameA09.TabIndex = 4
        Me.lblDnameA09.Tag = "0"
        Me.lblDnameA09.Text = "홍☆동"
        Me.lblDnameA09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA09
        '
        Me.pnlA09.Controls.Add(Me.lblSayuA09)
        Me.pnlA09.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA09.Location = New System.Drawing.Point(0, 122)
        Me.pnlA09.Name = "pnlA09"
        Me.pnlA09.Size = New System.Drawing.Size(287, 12)
        Me.pnlA09.TabIndex = 1
        '
        'lblSayuA09
        '
        Me.lblSayuA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA09.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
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
        Me.lblDnumA09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA09.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA09.FontBold = True
        Me.lblDnumA09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA09.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA09.Name = "lblDnumA09"
        Me.lblDnumA09.Size = New System.Drawing.Size(127, 134)
        Me.lblDnumA09.TabIndex = 0
        Me.lblDnumA09.Text = "9"
        Me.lblDnumA09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA9
        '
        Me.pnljiningbackA9.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA9.Controls.Add(Me.lbljinIngA9)
        Me.pnljiningbackA9.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA9.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA9.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA9.Name = "pnljiningbackA9"
        Me.pnljiningbackA9.Size = New System.Drawing.Size(102, 128)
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
        Me.lbljinIngA9.Size = New System.Drawing.Size(102, 128)
        Me.lbljinIngA9.TabIndex = 0
        Me.lbljinIngA9.Text = "진료중"
        Me.lbljinIngA9.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PartPanel13
        '
        Me.PartPanel13.Appearance.BackColor = System.Drawing.Color.White
        Me.PartPanel13.Appearance.Options.UseBackColor = True
        Me.PartPanel13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PartPanel13.Controls.Add(Me.TLP_P08)
        Me.PartPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartPanel13.Location = New System.Drawing.Point(543, 295)
        Me.PartPanel13.Name = "PartPanel13"
        Me.PartPanel13.Size = New System.Drawing.Size(534, 140)
        Me.PartPanel13.TabIndex = 12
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
        Me.TLP_P08.Size = New System.Drawing.Size(534, 140)
        Me.TLP_P08.TabIndex = 3
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Panel23)
        Me.Panel22.Controls.Add(Me.pnlA08)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(136, 3)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(287, 134)
        Me.Panel22.TabIndex = 8
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.lblDnameA08)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(287, 122)
        Me.Panel23.TabIndex = 0
        '
        'lblDnameA08
        '
        Me.lblDnameA08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA08.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA08.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA08.Name = "lblDnameA08"
        Me.lblDnameA08.Size = New System.Drawing.Size(287, 122)
        Me.lblDnameA08.TabIndex = 4
        Me.lblDnameA08.Tag = "0"
        Me.lblDnameA08.Text = "홍☆동"
        Me.lblDnameA08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA08
        '
        Me.pnlA08.Controls.Add(Me.lblSayuA08)
        Me.pnlA08.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA08.Location = New System.Drawing.Point(0, 122)
        Me.pnlA08.Name = "pnlA08"
        Me.pnlA08.Size = New System.Drawing.Size(287, 12)
        Me.pnlA08.TabIndex = 1
        '
        'lblSayuA08
        '
        Me.lblSayuA08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA08.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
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
        Me.lblDnumA08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA08.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA08.FontBold = True
        Me.lblDnumA08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA08.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA08.Name = "lblDnumA08"
        Me.lblDnumA08.Size = New System.Drawing.Size(127, 134)
        Me.lblDnumA08.TabIndex = 0
        Me.lblDnumA08.Text = "8"
        Me.lblDnumA08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA8
        '
        Me.pnljiningbackA8.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA8.Controls.Add(Me.lbljinIngA8)
        Me.pnljiningbackA8.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA8.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA8.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA8.Name = "pnljiningbackA8"
        Me.pnljiningbackA8.Size = New System.Drawing.Size(102, 128)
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
        Me.lbljinIngA8.Size = New System.Drawing.Size(102, 128)
        Me.lbljinIngA8.TabIndex = 0
        Me.lbljinIngA8.Text = "진료중"
        Me.lbljinIngA8.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PartPanel12
        '
        Me.PartPanel12.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.PartPanel12.Appearance.Options.UseBackColor = True
        Me.PartPanel12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PartPanel12.Controls.Add(Me.TLP_P07)
        Me.PartPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartPanel12.Location = New System.Drawing.Point(543, 149)
        Me.PartPanel12.Name = "PartPanel12"
        Me.PartPanel12.Size = New System.Drawing.Size(534, 140)
        Me.PartPanel12.TabIndex = 11
        '
        'TLP_P07
        '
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
        Me.TLP_P07.Size = New System.Drawing.Size(534, 140)
        Me.TLP_P07.TabIndex = 3
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Controls.Add(Me.pnlA07)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(136, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(287, 134)
        Me.Panel19.TabIndex = 8
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.lblDnameA07)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(287, 122)
        Me.Panel20.TabIndex = 0
        '
        'lblDnameA07
        '
        Me.lblDnameA07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA07.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA07.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA07.Name = "lblDnameA07"
        Me.lblDnameA07.Size = New System.Drawing.Size(287, 122)
        Me.lblDnameA07.TabIndex = 4
        Me.lblDnameA07.Tag = "0"
        Me.lblDnameA07.Text = "홍☆동"
        Me.lblDnameA07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA07
        '
        Me.pnlA07.Controls.Add(Me.lblSayuA07)
        Me.pnlA07.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA07.Location = New System.Drawing.Point(0, 122)
        Me.pnlA07.Name = "pnlA07"
        Me.pnlA07.Size = New System.Drawing.Size(287, 12)
        Me.pnlA07.TabIndex = 1
        '
        'lblSayuA07
        '
        Me.lblSayuA07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA07.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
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
        Me.lblDnumA07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA07.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA07.FontBold = True
        Me.lblDnumA07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA07.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA07.Name = "lblDnumA07"
        Me.lblDnumA07.Size = New System.Drawing.Size(127, 134)
        Me.lblDnumA07.TabIndex = 0
        Me.lblDnumA07.Text = "7"
        Me.lblDnumA07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA7
        '
        Me.pnljiningbackA7.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA7.Controls.Add(Me.lbljinIngA7)
        Me.pnljiningbackA7.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA7.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA7.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA7.Name = "pnljiningbackA7"
        Me.pnljiningbackA7.Size = New System.Drawing.Size(102, 128)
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
        Me.lbljinIngA7.Size = New System.Drawing.Size(102, 128)
        Me.lbljinIngA7.TabIndex = 0
        Me.lbljinIngA7.Text = "진료중"
        Me.lbljinIngA7.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PartPanel01
        '
        Me.PartPanel01.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.PartPanel01.Appearance.Options.UseBackColor = True
        Me.PartPanel01.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PartPanel01.Controls.Add(Me.PartLayout01)
        Me.PartPanel01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartPanel01.Location = New System.Drawing.Point(3, 3)
        Me.PartPanel01.Name = "PartPanel01"
        Me.PartPanel01.Size = New System.Drawing.Size(534, 140)
        Me.PartPanel01.TabIndex = 10
        '
        'PartLayout01
        '
        Me.PartLayout01.ColumnCount = 3
        Me.PartLayout01.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PartLayout01.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PartLayout01.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PartLayout01.Controls.Add(Me.Panel1, 0, 0)
        Me.PartLayout01.Controls.Add(Me.NumberLabel01, 0, 0)
        Me.PartLayout01.Controls.Add(Me.pnljiningbackA1, 2, 0)
        Me.PartLayout01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartLayout01.Location = New System.Drawing.Point(0, 0)
        Me.PartLayout01.Name = "PartLayout01"
        Me.PartLayout01.RowCount = 1
        Me.PartLayout01.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PartLayout01.Size = New System.Drawing.Size(534, 140)
        Me.PartLayout01.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.AdPanel01)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(136, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(287, 134)
        Me.Panel1.TabIndex = 8
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblDnameA01)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(287, 122)
        Me.Panel2.TabIndex = 0
        '
        'lblDnameA01
        '
        Me.lblDnameA01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA01.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA01.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA01.Name = "lblDnameA01"
        Me.lblDnameA01.Size = New System.Drawing.Size(287, 122)
        Me.lblDnameA01.TabIndex = 4
        Me.lblDnameA01.Tag = "0"
        Me.lblDnameA01.Text = "홍☆동"
        Me.lblDnameA01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'AdPanel01
        '
        Me.AdPanel01.Controls.Add(Me.LeftTextLabel01)
        Me.AdPanel01.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AdPanel01.Location = New System.Drawing.Point(0, 122)
        Me.AdPanel01.Name = "AdPanel01"
        Me.AdPanel01.Size = New System.Drawing.Size(287, 12)
        Me.AdPanel01.TabIndex = 1
        '
        'LeftTextLabel01
        '
        Me.LeftTextLabel01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LeftTextLabel01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftTextLabel01.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LeftTextLabel01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.LeftTextLabel01.Location = New System.Drawing.Point(0, 0)
        Me.LeftTextLabel01.Name = "LeftTextLabel01"
        Me.LeftTextLabel01.Size = New System.Drawing.Size(287, 12)
        Me.LeftTextLabel01.TabIndex = 5
        Me.LeftTextLabel01.Tag = "0"
        Me.LeftTextLabel01.Text = "내원사유"
        '
        'NumberLabel01
        '
        Me.NumberLabel01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel01.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel01.FontBold = True
        Me.NumberLabel01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel01.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel01.Name = "NumberLabel01"
        Me.NumberLabel01.Size = New System.Drawing.Size(127, 134)
        Me.NumberLabel01.TabIndex = 0
        Me.NumberLabel01.Text = "1"
        Me.NumberLabel01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA1
        '
        Me.pnljiningbackA1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA1.Controls.Add(Me.lbljinIngA1)
        Me.pnljiningbackA1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA1.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA1.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA1.Name = "pnljiningbackA1"
        Me.pnljiningbackA1.Size = New System.Drawing.Size(102, 128)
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
        Me.lbljinIngA1.Size = New System.Drawing.Size(102, 128)
        Me.lbljinIngA1.TabIndex = 0
        Me.lbljinIngA1.Text = "진료중"
        Me.lbljinIngA1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PartPanel11
        '
        Me.PartPanel11.Appearance.BackColor = System.Drawing.Color.White
        Me.PartPanel11.Appearance.Options.UseBackColor = True
        Me.PartPanel11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PartPanel11.Controls.Add(Me.TLP_P06)
        Me.PartPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartPanel11.Location = New System.Drawing.Point(543, 3)
        Me.PartPanel11.Name = "PartPanel11"
        Me.PartPanel11.Size = New System.Drawing.Size(534, 140)
        Me.PartPanel11.TabIndex = 9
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
        Me.TLP_P06.Size = New System.Drawing.Size(534, 140)
        Me.TLP_P06.TabIndex = 3
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Controls.Add(Me.pnlA06)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(136, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(287, 134)
        Me.Panel16.TabIndex = 8
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.lblDnameA06)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(287, 122)
        Me.Panel17.TabIndex = 0
        '
        'lblDnameA06
        '
        Me.lblDnameA06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA06.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA06.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA06.Name = "lblDnameA06"
        Me.lblDnameA06.Size = New System.Drawing.Size(287, 122)
        Me.lblDnameA06.TabIndex = 4
        Me.lblDnameA06.Tag = "0"
        Me.lblDnameA06.Text = "홍☆동"
        Me.lblDnameA06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA06
        '
        Me.pnlA06.Controls.Add(Me.lblSayuA06)
        Me.pnlA06.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA06.Location = New System.Drawing.Point(0, 122)
        Me.pnlA06.Name = "pnlA06"
        Me.pnlA06.Size = New System.Drawing.Size(287, 12)
        Me.pnlA06.TabIndex = 1
        '
        'lblSayuA06
        '
        Me.lblSayuA06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA06.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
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
        Me.lblDnumA06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA06.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA06.FontBold = True
        Me.lblDnumA06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA06.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA06.Name = "lblDnumA06"
        Me.lblDnumA06.Size = New System.Drawing.Size(127, 134)
        Me.lblDnumA06.TabIndex = 0
        Me.lblDnumA06.Text = "6"
        Me.lblDnumA06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA6
        '
        Me.pnljiningbackA6.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA6.Controls.Add(Me.lbljinIngA6)
        Me.pnljiningbackA6.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA6.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA6.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA6.Name = "pnljiningbackA6"
        Me.pnljiningbackA6.Size = New System.Drawing.Size(102, 128)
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
        Me.lbljinIngA6.Size = New System.Drawing.Size(102, 128)
        Me.lbljinIngA6.TabIndex = 0
        Me.lbljinIngA6.Text = "진료중"
        Me.lbljinIngA6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PartPanel05
        '
        Me.PartPanel05.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.PartPanel05.Appearance.Options.UseBackColor = True
        Me.PartPanel05.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PartPanel05.Controls.Add(Me.PartLayout05)
        Me.PartPanel05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartPanel05.Location = New System.Drawing.Point(3, 587)
        Me.PartPanel05.Name = "PartPanel05"
        Me.PartPanel05.Size = New System.Drawing.Size(534, 144)
        Me.PartPanel05.TabIndex = 8
        '
        'PartLayout05
        '
        Me.PartLayout05.ColumnCount = 3
        Me.PartLayout05.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PartLayout05.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PartLayout05.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PartLayout05.Controls.Add(Me.Panel13, 0, 0)
        Me.PartLayout05.Controls.Add(Me.NumberLabel05, 0, 0)
        Me.PartLayout05.Controls.Add(Me.pnljiningbackA5, 2, 0)
        Me.PartLayout05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartLayout05.Location = New System.Drawing.Point(0, 0)
        Me.PartLayout05.Name = "PartLayout05"
        Me.PartLayout05.RowCount = 1
        Me.PartLayout05.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PartLayout05.Size = New System.Drawing.Size(534, 144)
        Me.PartLayout05.TabIndex = 2
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.AdPanel05)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(136, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(287, 138)
        Me.Panel13.TabIndex = 8
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.lblDnameA05)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(287, 126)
        Me.Panel14.TabIndex = 0
        '
        'lblDnameA05
        '
        Me.lblDnameA05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA05.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA05.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA05.Name = "lblDnameA05"
        Me.lblDnameA05.Size = New System.Drawing.Size(287, 126)
        Me.lblDnameA05.TabIndex = 4
        Me.lblDnameA05.Tag = "0"
        Me.lblDnameA05.Text = "홍☆동"
        Me.lblDnameA05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'AdPanel05
        '
        Me.AdPanel05.Controls.Add(Me.LeftTextLabel05)
        Me.AdPanel05.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AdPanel05.Location = New System.Drawing.Point(0, 126)
        Me.AdPanel05.Name = "AdPanel05"
        Me.AdPanel05.Size = New System.Drawing.Size(287, 12)
        Me.AdPanel05.TabIndex = 1
        '
        'LeftTextLabel05
        '
        Me.LeftTextLabel05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LeftTextLabel05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftTextLabel05.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LeftTextLabel05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.LeftTextLabel05.Location = New System.Drawing.Point(0, 0)
        Me.LeftTextLabel05.Name = "LeftTextLabel05"
        Me.LeftTextLabel05.Size = New System.Drawing.Size(287, 12)
        Me.LeftTextLabel05.TabIndex = 5
        Me.LeftTextLabel05.Tag = "0"
        Me.LeftTextLabel05.Text = "내원사유"
        '
        'NumberLabel05
        '
        Me.NumberLabel05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel05.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel05.FontBold = True
        Me.NumberLabel05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel05.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel05.Name = "NumberLabel05"
        Me.NumberLabel05.Size = New System.Drawing.Size(127, 138)
        Me.NumberLabel05.TabIndex = 0
        Me.NumberLabel05.Text = "5"
        Me.NumberLabel05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA5
        '
        Me.pnljiningbackA5.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA5.Controls.Add(Me.lbljinIngA5)
        Me.pnljiningbackA5.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA5.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA5.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA5.Name = "pnljiningbackA5"
        Me.pnljiningbackA5.Size = New System.Drawing.Size(102, 132)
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
        Me.lbljinIngA5.Size = New System.Drawing.Size(102, 132)
        Me.lbljinIngA5.TabIndex = 0
        Me.lbljinIngA5.Text = "진료중"
        Me.lbljinIngA5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PartPanel04
        '
        Me.PartPanel04.Appearance.BackColor = System.Drawing.Color.White
        Me.PartPanel04.Appearance.Options.UseBackColor = True
        Me.PartPanel04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PartPanel04.Controls.Add(Me.PartLayout04)
        Me.PartPanel04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartPanel04.Location = New System.Drawing.Point(3, 441)
        Me.PartPanel04.Name = "PartPanel04"
        Me.PartPanel04.Size = New System.Drawing.Size(534, 140)
        Me.PartPanel04.TabIndex = 8
        '
        'PartLayout04
        '
        Me.PartLayout04.ColumnCount = 3
        Me.PartLayout04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PartLayout04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PartLayout04.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PartLayout04.Controls.Add(Me.Panel10, 0, 0)
        Me.PartLayout04.Controls.Add(Me.NumberLabel04, 0, 0)
        Me.PartLayout04.Controls.Add(Me.pnljiningbackA4, 2, 0)
        Me.PartLayout04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartLayout04.Location = New System.Drawing.Point(0, 0)
        Me.PartLayout04.Name = "PartLayout04"
        Me.PartLayout04.RowCount = 1
        Me.PartLayout04.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PartLayout04.Size = New System.Drawing.Size(534, 140)
        Me.PartLayout04.TabIndex = 2
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.AdPanel04)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(136, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(287, 134)
        Me.Panel10.TabIndex = 8
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.lblDnameA04)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(287, 122)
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
        Me.lblDnameA04.Size = New System.Drawing.Size(287, 122)
        Me.lblDnameA04.TabIndex = 4
        Me.lblDnameA04.Tag = "0"
        Me.lblDnameA04.Text = "홍☆동"
        Me.lblDnameA04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'AdPanel04
        '
        Me.AdPanel04.Controls.Add(Me.LeftTextLabel04)
        Me.AdPanel04.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AdPanel04.Location = New System.Drawing.Point(0, 122)
        Me.AdPanel04.Name = "AdPanel04"
        Me.AdPanel04.Size = New System.Drawing.Size(287, 12)
        Me.AdPanel04.TabIndex = 1
        '
        'LeftTextLabel04
        '
        Me.LeftTextLabel04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LeftTextLabel04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftTextLabel04.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LeftTextLabel04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.LeftTextLabel04.Location = New System.Drawing.Point(0, 0)
        Me.LeftTextLabel04.Name = "LeftTextLabel04"
        Me.LeftTextLabel04.Size = New System.Drawing.Size(287, 12)
        Me.LeftTextLabel04.TabIndex = 5
        Me.LeftTextLabel04.Tag = "0"
        Me.LeftTextLabel04.Text = "내원사유"
        '
        'NumberLabel04
        '
        Me.NumberLabel04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel04.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel04.FontBold = True
        Me.NumberLabel04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel04.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel04.Name = "NumberLabel04"
        Me.NumberLabel04.Size = New System.Drawing.Size(127, 134)
        Me.NumberLabel04.TabIndex = 0
        Me.NumberLabel04.Text = "4"
        Me.NumberLabel04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA4
        '
        Me.pnljiningbackA4.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA4.Controls.Add(Me.lbljinIngA4)
        Me.pnljiningbackA4.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA4.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA4.Name = "pnljiningbackA4"
        Me.pnljiningbackA4.Size = New System.Drawing.Size(102, 128)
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
        Me.lbljinIngA4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA4.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA4.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA4.Name = "lbljinIngA4"
        Me.lbljinIngA4.Size = New System.Drawing.Size(102, 128)
        Me.lbljinIngA4.TabIndex = 0
        Me.lbljinIngA4.Text = "진료중"
        Me.lbljinIngA4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PartPanel03
        '
        Me.PartPanel03.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.PartPanel03.Appearance.Options.UseBackColor = True
        Me.PartPanel03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PartPanel03.Controls.Add(Me.PartLayout03)
        Me.PartPanel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartPanel03.Location = New System.Drawing.Point(3, 295)
        Me.PartPanel03.Name = "PartPanel03"
        Me.PartPanel03.Size = New System.Drawing.Size(534, 140)
        Me.PartPanel03.TabIndex = 8
        '
        'PartLayout03
        '
        Me.PartLayout03.ColumnCount = 3
        Me.PartLayout03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PartLayout03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PartLayout03.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PartLayout03.Controls.Add(Me.Panel7, 0, 0)
        Me.PartLayout03.Controls.Add(Me.NumberLabel03, 0, 0)
        Me.PartLayout03.Controls.Add(Me.pnljiningbackA3, 2, 0)
        Me.PartLayout03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartLayout03.Location = New System.Drawing.Point(0, 0)
        Me.PartLayout03.Name = "PartLayout03"
        Me.PartLayout03.RowCount = 1
        Me.PartLayout03.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PartLayout03.Size = New System.Drawing.Size(534, 140)
        Me.PartLayout03.TabIndex = 2
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.AdPanel03)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(136, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(287, 134)
        Me.Panel7.TabIndex = 8
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.lblDnameA03)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(287, 122)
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
        Me.lblDnameA03.Size = New System.Drawing.Size(287, 122)
        Me.lblDnameA03.TabIndex = 4
        Me.lblDnameA03.Tag = "0"
        Me.lblDnameA03.Text = "홍☆동"
        Me.lblDnameA03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'AdPanel03
        '
        Me.AdPanel03.Controls.Add(Me.LeftTextLabel03)
        Me.AdPanel03.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AdPanel03.Location = New System.Drawing.Point(0, 122)
        Me.AdPanel03.Name = "AdPanel03"
        Me.AdPanel03.Size = New System.Drawing.Size(287, 12)
        Me.AdPanel03.TabIndex = 1
        '
        'LeftTextLabel03
        '
        Me.LeftTextLabel03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LeftTextLabel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftTextLabel03.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LeftTextLabel03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.LeftTextLabel03.Location = New System.Drawing.Point(0, 0)
        Me.LeftTextLabel03.Name = "LeftTextLabel03"
        Me.LeftTextLabel03.Size = New System.Drawing.Size(287, 12)
        Me.LeftTextLabel03.TabIndex = 5
        Me.LeftTextLabel03.Tag = "0"
        Me.LeftTextLabel03.Text = "내원사유"
        '
        'NumberLabel03
        '
        Me.NumberLabel03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel03.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel03.FontBold = True
        Me.NumberLabel03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel03.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel03.Name = "NumberLabel03"
        Me.NumberLabel03.Size = New System.Drawing.Size(127, 134)
        Me.NumberLabel03.TabIndex = 0
        Me.NumberLabel03.Text = "3"
        Me.NumberLabel03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA3
        '
        Me.pnljiningbackA3.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA3.Controls.Add(Me.lbljinIngA3)
        Me.pnljiningbackA3.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA3.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA3.Name = "pnljiningbackA3"
        Me.pnljiningbackA3.Size = New System.Drawing.Size(102, 128)
        Me.pnljiningbackA3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA3.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA3.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA3.Style.CornerDiameter = 10
        Me.pnljiningbackA3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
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
        Me.lbljinIngA3.Size = New System.Drawing.Size(102, 128)
        Me.lbljinIngA3.TabIndex = 0
        Me.lbljinIngA3.Text = "진료중"
        Me.lbljinIngA3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PartPanel02
        '
        Me.PartPanel02.Appearance.BackColor = System.Drawing.Color.White
        Me.PartPanel02.Appearance.Options.UseBackColor = True
        Me.PartPanel02.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PartPanel02.Controls.Add(Me.PartLayout02)
        Me.PartPanel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartPanel02.Location = New System.Drawing.Point(3, 149)
        Me.PartPanel02.Name = "PartPanel02"
        Me.PartPanel02.Size = New System.Drawing.Size(534, 140)
        Me.PartPanel02.TabIndex = 6
        '
        'PartLayout02
        '
        Me.PartLayout02.ColumnCount = 3
        Me.PartLayout02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PartLayout02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PartLayout02.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PartLayout02.Controls.Add(Me.Panel4, 0, 0)
        Me.PartLayout02.Controls.Add(Me.NumberLabel02, 0, 0)
        Me.PartLayout02.Controls.Add(Me.pnljiningbackA2, 2, 0)
        Me.PartLayout02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PartLayout02.Location = New System.Drawing.Point(0, 0)
        Me.PartLayout02.Name = "PartLayout02"
        Me.PartLayout02.RowCount = 1
        Me.PartLayout02.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PartLayout02.Size = New System.Drawing.Size(534, 140)
        Me.PartLayout02.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.AdPanel02)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(136, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(287, 134)
        Me.Panel4.TabIndex = 8
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lblDnameA02)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(287, 122)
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
        Me.lblDnameA02.Size = New System.Drawing.Size(287, 122)
        Me.lblDnameA02.TabIndex = 4
        Me.lblDnameA02.Tag = "0"
        Me.lblDnameA02.Text = "홍☆동"
        Me.lblDnameA02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'AdPanel02
        '
        Me.AdPanel02.Controls.Add(Me.LeftTextLabel02)
        Me.AdPanel02.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AdPanel02.Location = New System.Drawing.Point(0, 122)
        Me.AdPanel02.Name = "AdPanel02"
        Me.AdPanel02.Size = New System.Drawing.Size(287, 12)
        Me.AdPanel02.TabIndex = 1
        '
        'LeftTextLabel02
        '
        Me.LeftTextLabel02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LeftTextLabel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftTextLabel02.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LeftTextLabel02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.LeftTextLabel02.Location = New System.Drawing.Point(0, 0)
        Me.LeftTextLabel02.Name = "LeftTextLabel02"
        Me.LeftTextLabel02.Size = New System.Drawing.Size(287, 12)
        Me.LeftTextLabel02.TabIndex = 5
        Me.LeftTextLabel02.Tag = "0"
        Me.LeftTextLabel02.Text = "내원사유"
        '
        'NumberLabel02
        '
        Me.NumberLabel02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel02.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel02.FontBold = True
        Me.NumberLabel02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.NumberLabel02.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel02.Name = "NumberLabel02"
        Me.NumberLabel02.Size = New System.Drawing.Size(127, 134)
        Me.NumberLabel02.TabIndex = 0
        Me.NumberLabel02.Text = "2"
        Me.NumberLabel02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA2
        '
        Me.pnljiningbackA2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA2.Controls.Add(Me.lbljinIngA2)
        Me.pnljiningbackA2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA2.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA2.Name = "pnljiningbackA2"
        Me.pnljiningbackA2.Size = New System.Drawing.Size(102, 128)
        Me.pnljiningbackA2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA2.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA2.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA2.Style.CornerDiameter = 10
        Me.pnljiningbackA2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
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
        Me.lbljinIngA2.Size = New System.Drawing.Size(102, 128)
        Me.lbljinIngA2.TabIndex = 0
        Me.lbljinIngA2.Text = "진료중"
        Me.lbljinIngA2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'DaegiLayout
        '
        Me.DaegiLayout.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DaegiLayout.ColumnCount = 2
        Me.DaegiLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayout.Controls.Add(Me.lbldaegitext1, 0, 0)
        Me.DaegiLayout.Controls.Add(Me.DaegiLabel, 1, 0)
        Me.DaegiLayout.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DaegiLayout.Location = New System.Drawing.Point(0, 807)
        Me.DaegiLayout.Name = "DaegiLayout"
        Me.DaegiLayout.RowCount = 1
        Me.DaegiLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayout.Size = New System.Drawing.Size(1080, 52)
        Me.DaegiLayout.TabIndex = 28
        '
        'lbldaegitext1
        '
        Me.lbldaegitext1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbldaegitext1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldaegitext1.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbldaegitext1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lbldaegitext1.Location = New System.Drawing.Point(3, 3)
        Me.lbldaegitext1.Name = "lbldaegitext1"
        Me.lbldaegitext1.SingleLineColor = System.Drawing.Color.Transparent
        Me.lbldaegitext1.Size = New System.Drawing.Size(534, 46)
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
        Me.DaegiLabel.Location = New System.Drawing.Point(543, 3)
        Me.DaegiLabel.Name = "DaegiLabel"
        Me.DaegiLabel.Size = New System.Drawing.Size(534, 46)
        Me.DaegiLabel.TabIndex = 1
        Me.DaegiLabel.Text = "10"
        Me.DaegiLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlJinTitle1
        '
        Me.pnlJinTitle1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlJinTitle1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlJinTitle1.Controls.Add(Me.tplJinTitle)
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
        '
        'tplJinTitle
        '
        Me.tplJinTitle.ColumnCount = 2
        Me.tplJinTitle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tplJinTitle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 87.5!))
        Me.tplJinTitle.Controls.Add(Me.lblJinTitleNum1, 0, 0)
        Me.tplJinTitle.Controls.Add(Me.lblJinTitle1, 1, 0)
        Me.tplJinTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tplJinTitle.Location = New System.Drawing.Point(0, 0)
        Me.tplJinTitle.Name = "tplJinTitle"
        Me.tplJinTitle.RowCount = 1
        Me.tplJinTitle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tplJinTitle.Size = New System.Drawing.Size(1080, 73)
        Me.tplJinTitle.TabIndex = 2
        '
        'lblJinTitleNum1
        '
        Me.lblJinTitleNum1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinTitleNum1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinTitleNum1.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJinTitleNum1.ForeColor = System.Drawing.Color.White
        Me.lblJinTitleNum1.Location = New System.Drawing.Point(3, 3)
        Me.lblJinTitleNum1.Name = "lblJinTitleNum1"
        Me.lblJinTitleNum1.Size = New System.Drawing.Size(129, 67)
        Me.lblJinTitleNum1.TabIndex = 0
        Me.lblJinTitleNum1.Text = "01"
        Me.lblJinTitleNum1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblJinTitle1
        '
        Me.lblJinTitle1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinTitle1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinTitle1.Font = New System.Drawing.Font("나눔고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinTitle1.ForeColor = System.Drawing.Color.White
        Me.lblJinTitle1.Location = New System.Drawing.Point(138, 3)
        Me.lblJinTitle1.Name = "lblJinTitle1"
        Me.lblJinTitle1.Size = New System.Drawing.Size(939, 67)
        Me.lblJinTitle1.TabIndex = 1
        Me.lblJinTitle1.Text = "신경외과"
        Me.lblJinTitle1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'AdPanel
        '
        Me.AdPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AdPanel.Controls.Add(Me.pnl_video2)
        Me.AdPanel.Controls.Add(Me.pnl_video1)
        Me.AdPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.AdPanel.Location = New System.Drawing.Point(0, 0)
        Me.AdPanel.Name = "AdPanel"
        Me.AdPanel.Size = New System.Drawing.Size(1080, 860)
        Me.AdPanel.TabIndex = 0
        '
        'pnl_video2
        '
        Me.pnl_video2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_video2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_video2.Controls.Add(Me.pb_adimg5)
        Me.pnl_video2.Controls.Add(Me.pb_adimg4)
        Me.pnl_video2.Controls.Add(Me.pb_adimg3)
        Me.pnl_video2.Controls.Add(Me.pb_adimg2)
        Me.pnl_video2.Controls.Add(Me.pb_adimg1)
        Me.pnl_video2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_video2.Location = New System.Drawing.Point(555, 159)
        Me.pnl_video2.Name = "pnl_video2"
        Me.pnl_video2.Size = New System.Drawing.Size(136, 452)
        Me.pnl_video2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_video2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnl_video2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnl_video2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnl_video2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_video2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_video2.Style.GradientAngle = 90
        Me.pnl_video2.TabIndex = 23
        Me.pnl_video2.Visible = False
        '
        'pb_adimg5
        '
        Me.pb_adimg5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pb_adimg5.Location = New System.Drawing.Point(0, 0)
        Me.pb_adimg5.Name = "pb_adimg5"
        Me.pb_adimg5.Size = New System.Drawing.Size(136, 452)
        Me.pb_adimg5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg5.TabIndex = 4
        Me.pb_adimg5.TabStop = False
        '
        'pb_adimg4
        '
        Me.pb_adimg4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pb_adimg4.Location = New System.Drawing.Point(0, 0)
        Me.pb_adimg4.Name = "pb_adimg4"
        Me.pb_adimg4.Size = New System.Drawing.Size(136, 452)
        Me.pb_adimg4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg4.TabIndex = 3
        Me.pb_adimg4.TabStop = False
        '
        'pb_adimg3
        '
        Me.pb_adimg3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pb_adimg3.Location = New System.Drawing.Point(0, 0)
        Me.pb_adimg3.Name = "pb_adimg3"
        Me.pb_adimg3.Size = New System.Drawing.Size(136, 452)
        Me.pb_adimg3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg3.TabIndex = 2
        Me.pb_adimg3.TabStop = False
        '
        'pb_adimg2
        '
        Me.pb_adimg2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pb_adimg2.Location = New System.Drawing.Point(0, 0)
        Me.pb_adimg2.Name = "pb_adimg2"
        Me.pb_adimg2.Size = New System.Drawing.Size(136, 452)
        Me.pb_adimg2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg2.TabIndex = 1
        Me.pb_adimg2.TabStop = False
        '
        'pb_adimg1
        '
        Me.pb_adimg1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pb_adimg1.Location = New System.Drawing.Point(0, 0)
        Me.pb_adimg1.Name = "pb_adimg1"
        Me.pb_adimg1.Size = New System.Drawing.Size(136, 452)
        Me.pb_adimg1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg1.TabIndex = 0
        Me.pb_adimg1.TabStop = False
        '
        'pnl_video1
        '
        Me.pnl_video1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_video1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnl_video1.Controls.Add(Me.ElementHost1)
        Me.pnl_video1.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.pnl_video1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_video1.Location = New System.Drawing.Point(402, 152)
        Me.pnl_video1.Name = "pnl_video1"
        Me.pnl_video1.Size = New System.Drawing.Size(108, 459)
        Me.pnl_video1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_video1.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.pnl_video1.Style.BackColor2.Color = System.Drawing.Color.Transparent
        Me.pnl_video1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_video1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_video1.Style.GradientAngle = 90
        Me.pnl_video1.TabIndex = 9
        Me.pnl_video1.Visible = False
        '
        'ElementHost1
        '
        Me.ElementHost1.BackColor = System.Drawing.Color.Black
        Me.ElementHost1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElementHost1.Location = New System.Drawing.Point(0, 0)
        Me.ElementHost1.Name = "ElementHost1"
        Me.ElementHost1.Size = New System.Drawing.Size(108, 459)
        Me.ElementHost1.TabIndex = 1
        Me.ElementHost1.Text = "ElementHost1"
        Me.ElementHost1.Child = Me.MediaElementWPF1
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(108, 459)
        Me.AxWindowsMediaPlayer1.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        Me.Timer1.Tag = "시계"
        '
        'Timer_img1
        '
        Me.Timer_img1.Interval = 5000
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
        'Timer4
        '
        Me.Timer4.Interval = 10000
        '
        'DayLengthAdForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 1920)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.pnlBottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DayLengthAdForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "DayLengthAdForm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlTop.ResumeLayout(False)
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.pnlPList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPList.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        CType(Me.PartPanel15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PartPanel15.ResumeLayout(False)
        Me.TLP_P10.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.pnlA10.ResumeLayout(False)
        Me.pnljiningbackA10.ResumeLayout(False)
        CType(Me.PartPanel14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PartPanel14.ResumeLayout(False)
        Me.TLP_P09.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.pnlA09.ResumeLayout(False)
        Me.pnljiningbackA9.ResumeLayout(False)
        CType(Me.PartPanel13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PartPanel13.ResumeLayout(False)
        Me.TLP_P08.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.pnlA08.ResumeLayout(False)
        Me.pnljiningbackA8.ResumeLayout(False)
        CType(Me.PartPanel12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PartPanel12.ResumeLayout(False)
        Me.TLP_P07.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.pnlA07.ResumeLayout(False)
        Me.pnljiningbackA7.ResumeLayout(False)
        CType(Me.PartPanel01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PartPanel01.ResumeLayout(False)
        Me.PartLayout01.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.AdPanel01.ResumeLayout(False)
        Me.pnljiningbackA1.ResumeLayout(False)
        CType(Me.PartPanel11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PartPanel11.ResumeLayout(False)
        Me.TLP_P06.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.pnlA06.ResumeLayout(False)
        Me.pnljiningbackA6.ResumeLayout(False)
        CType(Me.PartPanel05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PartPanel05.ResumeLayout(False)
        Me.PartLayout05.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.AdPanel05.ResumeLayout(False)
        Me.pnljiningbackA5.ResumeLayout(False)
        CType(Me.PartPanel04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PartPanel04.ResumeLayout(False)
        Me.PartLayout04.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.AdPanel04.ResumeLayout(False)
        Me.pnljiningbackA4.ResumeLayout(False)
        CType(Me.PartPanel03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PartPanel03.ResumeLayout(False)
        Me.PartLayout03.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.AdPanel03.ResumeLayout(False)
        Me.pnljiningbackA3.ResumeLayout(False)
        CType(Me.PartPanel02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PartPanel02.ResumeLayout(False)
        Me.PartLayout02.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.AdPanel02.ResumeLayout(False)
        Me.pnljiningbackA2.ResumeLayout(False)
        Me.DaegiLayout.ResumeLayout(False)
        Me.pnlJinTitle1.ResumeLayout(False)
        Me.tplJinTitle.ResumeLayout(False)
        CType(Me.AdPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdPanel.ResumeLayout(False)
        Me.pnl_video2.ResumeLayout(False)
        CType(Me.pb_adimg5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_video1.ResumeLayout(False)
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
