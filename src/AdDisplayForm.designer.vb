Partial Class AdDisplayForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdDisplayForm))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.lblDate = New DevComponents.DotNetBar.LabelX()
        Me.pbBack = New System.Windows.Forms.PictureBox()
        Me.lblTime = New DevComponents.DotNetBar.LabelX()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.pbBack2 = New System.Windows.Forms.PictureBox()
        Me.lblHpName = New DevComponents.DotNetBar.LabelX()
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.txtInfo = New DevComponents.DotNetBar.LabelX()
        Me.pnlAD = New DevExpress.XtraEditors.PanelControl()
        Me.pnl_video2 = New DevComponents.DotNetBar.PanelEx()
        Me.pb_adimg5 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg4 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg3 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg2 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg1 = New System.Windows.Forms.PictureBox()
        Me.pnl_video1 = New DevComponents.DotNetBar.PanelEx()
        Me.ElementHost1 = New System.Windows.Forms.Integration.ElementHost()
        Me.MediaElementWPF1 = New evleVan.MediaElementWPF()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.pnlPList = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.ContentPanelP15 = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutP10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.lblDnameA10 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanelA10 = New System.Windows.Forms.Panel()
        Me.ReasonLabelA10 = New DevComponents.DotNetBar.LabelX()
        Me.CodeLabelA10 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA10 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA10 = New DevComponents.DotNetBar.LabelX()
        Me.ContentPanelP14 = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutP09 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.lblDnameA09 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanelA09 = New System.Windows.Forms.Panel()
        Me.ReasonLabelA09 = New DevComponents.DotNetBar.LabelX()
        Me.CodeLabelA09 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA9 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA9 = New DevComponents.DotNetBar.LabelX()
        Me.ContentPanelP13 = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutP08 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.lblDnameA08 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanelA08 = New System.Windows.Forms.Panel()
        Me.ReasonLabelA08 = New DevComponents.DotNetBar.LabelX()
        Me.CodeLabelA08 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA8 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA8 = New DevComponents.DotNetBar.LabelX()
        Me.ContentPanelP12 = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutP07 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.lblDnameA07 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanelA07 = New System.Windows.Forms.Panel()
        Me.ReasonLabelA07 = New DevComponents.DotNetBar.LabelX()
        Me.CodeLabelA07 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA7 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA7 = New DevComponents.DotNetBar.LabelX()
        Me.ContentPanelP01 = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutP01 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblDnameA01 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanelA01 = New System.Windows.Forms.Panel()
        Me.ReasonLabelA01 = New DevComponents.DotNetBar.LabelX()
        Me.CodeLabelA01 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA1 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA1 = New DevComponents.DotNetBar.LabelX()
        Me.ContentPanelP11 = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutP06 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.lblDnameA06 = New DevComponents.DotNetBar.LabelX()
        Me.SixthSlotPanel = New System.Windows.Forms.Panel()
        Me.SixthSlotDirectionLabel = New DevComponents.DotNetBar.LabelX()
        Me.SixthSlotNumberLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA6 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA6 = New DevComponents.DotNetBar.LabelX()
        Me.FifthPagePanel = New DevExpress.XtraEditors.PanelControl()
        Me.FifthPageLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.lblDnameA05 = New DevComponents.DotNetBar.LabelX()
        Me.FifthSlotPanel = New System.Windows.Forms.Panel()
        Me.FifthSlotDirectionLabel = New DevComponents.DotNetBar.LabelX()
        Me.FifthSlotNumberLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA5 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA5 = New DevComponents.DotNetBar.LabelX()
        Me.FourthPagePanel = New DevExpress.XtraEditors.PanelControl()
        Me.FourthPageLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.lblDnameA04 = New DevComponents.DotNetBar.LabelX()
        Me.FourthSlotPanel = New System.Windows.Forms.Panel()
        Me.FourthSlotDirectionLabel = New DevComponents.DotNetBar.LabelX()
        Me.FourthSlotNumberLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA4 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA4 = New DevComponents.DotNetBar.LabelX()
        Me.ThirdPagePanel = New DevExpress.XtraEditors.PanelControl()
        Me.ThirdPageLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblDnameA03 = New DevComponents.DotNetBar.LabelX()
        Me.ThirdSlotPanel = New System.Windows.Forms.Panel()
        Me.ThirdSlotDirectionLabel = New DevComponents.DotNetBar.LabelX()
        Me.ThirdSlotNumberLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA3 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA3 = New DevComponents.DotNetBar.LabelX()
        Me.SecondPagePanel = New DevExpress.XtraEditors.PanelControl()
        Me.SecondPageLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblDnameA02 = New DevComponents.DotNetBar.LabelX()
        Me.SecondSlotPanel = New System.Windows.Forms.Panel()
        Me.SecondSlotDirectionLabel = New DevComponents.DotNetBar.LabelX()
        Me.SecondSlotNumberLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA2 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA2 = New DevComponents.DotNetBar.LabelX()
        Me.DaegiLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.lbldaegitext1 = New DevComponents.DotNetBar.LabelX()
        Me.DaegiLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnlJinTitle1 = New DevComponents.DotNetBar.PanelEx()
        Me.tplJinTitle = New System.Windows.Forms.TableLayoutPanel()
        Me.lblJinTitleNum1 = New DevComponents.DotNetBar.LabelX()
        Me.lblJinTitle1 = New DevComponents.DotNetBar.LabelX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_img1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlBar = New DevExpress.XtraEditors.PanelControl()
        Me.pnlTop.SuspendLayout()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.pnlAD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAD.SuspendLayout()
        Me.pnl_video2.SuspendLayout()
        CType(Me.pb_adimg5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_video1.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlPList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPList.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        CType(Me.ContentPanelP15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentPanelP15.SuspendLayout()
        Me.LayoutP10.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.RowPanelA10.SuspendLayout()
        Me.pnljiningbackA10.SuspendLayout()
        CType(Me.ContentPanelP14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentPanelP14.SuspendLayout()
        Me.LayoutP09.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.RowPanelA09.SuspendLayout()
        Me.pnljiningbackA9.SuspendLayout()
        CType(Me.ContentPanelP13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentPanelP13.SuspendLayout()
        Me.LayoutP08.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.RowPanelA08.SuspendLayout()
        Me.pnljiningbackA8.SuspendLayout()
        CType(Me.ContentPanelP12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentPanelP12.SuspendLayout()
        Me.LayoutP07.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.RowPanelA07.SuspendLayout()
        Me.pnljiningbackA7.SuspendLayout()
        CType(Me.ContentPanelP01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentPanelP01.SuspendLayout()
        Me.LayoutP01.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.RowPanelA01.SuspendLayout()
        Me.pnljiningbackA1.SuspendLayout()
        CType(Me.ContentPanelP11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentPanelP11.SuspendLayout()
        Me.LayoutP06.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.SixthSlotPanel.SuspendLayout()
        Me.pnljiningbackA6.SuspendLayout()
        CType(Me.FifthPagePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FifthPagePanel.SuspendLayout()
        Me.FifthPageLayout.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.FifthSlotPanel.SuspendLayout()
        Me.pnljiningbackA5.SuspendLayout()
        CType(Me.FourthPagePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FourthPagePanel.SuspendLayout()
        Me.FourthPageLayout.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.FourthSlotPanel.SuspendLayout()
        Me.pnljiningbackA4.SuspendLayout()
        CType(Me.ThirdPagePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ThirdPagePanel.SuspendLayout()
        Me.ThirdPageLayout.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.ThirdSlotPanel.SuspendLayout()
        Me.pnljiningbackA3.SuspendLayout()
        CType(Me.SecondPagePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SecondPagePanel.SuspendLayout()
        Me.SecondPageLayout.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SecondSlotPanel.SuspendLayout()
        Me.pnljiningbackA2.SuspendLayout()
        Me.DaegiLayout.SuspendLayout()
        Me.pnlJinTitle1.SuspendLayout()
        Me.tplJinTitle.SuspendLayout()
        CType(Me.pnlBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.pnlTop.Size = New System.Drawing.Size(1064, 81)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 39
        '
        'lblDate
        '
        Me.lblDate.BackColor = System.Drawing.Color.White
        '
        '
        '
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
        '
        '
        '
        Me.lblTime.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTime.Font = New System.Drawing.Font("맑은 고딕", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblTime.Location = New System.Drawing.Point(929, 53)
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
        Me.pbBack2.Location = New System.Drawing.Point(896, 0)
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
        '
        '
        '
        Me.lblHpName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblHpName.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblHpName.FontBold = True
        Me.lblHpName.ForeColor = System.Drawing.Color.White
        Me.lblHpName.Location = New System.Drawing.Point(280, 3)
        Me.lblHpName.Name = "lblHpName"
        Me.lblHpName.Size = New System.Drawing.Size(504, 78)
        Me.lblHpName.TabIndex = 2
        Me.lblHpName.Text = "샘플 메디컬 센터"
        Me.lblHpName.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlBottom
        '
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlBottom.Controls.Add(Me.txtInfo)
        Me.pnlBottom.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 1761)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1064, 120)
        Me.pnlBottom.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBottom.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlBottom.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlBottom.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBottom.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBottom.Style.GradientAngle = 90
        Me.pnlBottom.TabIndex = 43
        '
        'txtInfo
        '
        '
        '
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
        'pnlAD
        '
        Me.pnlAD.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlAD.Controls.Add(Me.pnl_video2)
        Me.pnlAD.Controls.Add(Me.pnl_video1)
        Me.pnlAD.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlAD.Location = New System.Drawing.Point(0, 901)
        Me.pnlAD.Name = "pnlAD"
        Me.pnlAD.Size = New System.Drawing.Size(1064, 860)
        Me.pnlAD.TabIndex = 44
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
        'pnlPList
        '
        Me.pnlPList.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlPList.Appearance.Options.UseBackColor = True
        Me.pnlPList.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPList.Controls.Add(Me.TableLayoutPanel11)
        Me.pnlPList.Controls.Add(Me.DaegiLayout)
        Me.pnlPList.Controls.Add(Me.pnlJinTitle1)
        Me.pnlPList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPList.Location = New System.Drawing.Point(0, 86)
        Me.pnlPList.Name = "pnlPList"
        Me.pnlPList.Size = New System.Drawing.Size(1064, 815)
        Me.pnlPList.TabIndex = 45
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.ContentPanelP15, 1, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.ContentPanelP14, 1, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.ContentPanelP13, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.ContentPanelP12, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.ContentPanelP01, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ContentPanelP11, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.FifthPagePanel, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.FourthPagePanel, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.ThirdPagePanel, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.SecondPagePanel, 0, 1)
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
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(1064, 690)
        Me.TableLayoutPanel11.TabIndex = 2
        '
        'ContentPanelP15
        '
        Me.ContentPanelP15.Appearance.BackColor = System.Drawing.Color.White
        Me.ContentPanelP15.Appearance.Options.UseBackColor = True
        Me.ContentPanelP15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentPanelP15.Controls.Add(Me.LayoutP10)
        Me.ContentPanelP15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanelP15.Location = New System.Drawing.Point(535, 555)
        Me.ContentPanelP15.Name = "pnlP15"
        Me.ContentPanelP15.Size = New System.Drawing.Size(526, 132)
        Me.ContentPanelP15.TabIndex = 14
        '
        'LayoutP10
        '
        Me.LayoutP10.ColumnCount = 3
        Me.LayoutP10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.LayoutP10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.LayoutP10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.LayoutP10.Controls.Add(Me.Panel28, 0, 0)
        Me.LayoutP10.Controls.Add(Me.CodeLabelA10, 0, 0)
        Me.LayoutP10.Controls.Add(Me.pnljiningbackA10, 2, 0)
        Me.LayoutP10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutP10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutP10.Name = "TLP_P10"
        Me.LayoutP10.RowCount = 1
        Me.LayoutP10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutP10.Size = New System.Drawing.Size(526, 132)
        Me.LayoutP10.TabIndex = 3
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Panel29)
        Me.Panel28.Controls.Add(Me.RowPanelA10)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(134, 3)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(283, 126)
        Me.Panel28.TabIndex = 8
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.lblDnameA10)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel29.Location = New System.Drawing.Point(0, 0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(283, 114)
        Me.Panel29.TabIndex = 0
        '
        'lblDnameA10
        '
        '
        '
        '
        Me.lblDnameA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA10.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA10.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA10.Name = "lblDnameA10"
        Me.lblDnameA10.Size = New System.Drawing.Size(283, 114)
        Me.lblDnameA10.TabIndex = 4
        Me.lblDnameA10.Tag = "0"
        Me.lblDnameA10.Text = "홍☆동"
        Me.lblDnameA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanelA10
        '
        Me.RowPanelA10.Controls.Add(Me.ReasonLabelA10)
        Me.RowPanelA10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanelA10.Location = New System.Drawing.Point(0, 114)
        Me.RowPanelA10.Name = "pnlA10"
        Me.RowPanelA10.Size = New System.Drawing.Size(283, 12)
        Me.RowPanelA10.TabIndex = 1
        '
        'ReasonLabelA10
        '
        '
        '
        '
        Me.ReasonLabelA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReasonLabelA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReasonLabelA10.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ReasonLabelA10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ReasonLabelA10.Location = New System.Drawing.Point(0, 0)
        Me.ReasonLabelA10.Name = "lblSayuA10"
        Me.ReasonLabelA10.Size = New System.Drawing.Size(283, 12)
        Me.ReasonLabelA10.TabIndex = 5
        Me.ReasonLabelA10.Tag = "0"
        Me.ReasonLabelA10.Text = "내원사유"
        '
        'CodeLabelA10
        '
        '
        '
        '
        Me.CodeLabelA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CodeLabelA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CodeLabelA10.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.CodeLabelA10.FontBold = True
        Me.CodeLabelA10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.CodeLabelA10.Location = New System.Drawing.Point(3, 3)
        Me.CodeLabelA10.Name = "lblDnumA10"
        Me.CodeLabelA10.Size = New System.Drawing.Size(125, 126)
        Me.CodeLabelA10.TabIndex = 0
        Me.CodeLabelA10.Text = "10"
        Me.CodeLabelA10.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.pnljiningbackA10.Size = New System.Drawing.Size(100, 120)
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
        '
        '
        '
        Me.lbljinIngA10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA10.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA10.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA10.Name = "lbljinIngA10"
        Me.lbljinIngA10.Size = New System.Drawing.Size(100, 120)
        Me.lbljinIngA10.TabIndex = 0
        Me.lbljinIngA10.Text = "진료중"
        Me.lbljinIngA10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelP14
        '
        Me.ContentPanelP14.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.ContentPanelP14.Appearance.Options.UseBackColor = True
        Me.ContentPanelP14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentPanelP14.Controls.Add(Me.LayoutP09)
        Me.ContentPanelP14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanelP14.Location = New System.Drawing.Point(535, 417)
        Me.ContentPanelP14.Name = "pnlP14"
        Me.ContentPanelP14.Size = New System.Drawing.Size(526, 132)
        Me.ContentPanelP14.TabIndex = 13
        '
        'LayoutP09
        '
        Me.LayoutP09.ColumnCount = 3
        Me.LayoutP09.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.LayoutP09.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.LayoutP09.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.LayoutP09.Controls.Add(Me.Panel25, 0, 0)
        Me.LayoutP09.Controls.Add(Me.CodeLabelA09, 0, 0)
        Me.LayoutP09.Controls.Add(Me.pnljiningbackA9, 2, 0)
        Me.LayoutP09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutP09.Location = New System.Drawing.Point(0, 0)
        Me.LayoutP09.Name = "TLP_P09"
        Me.LayoutP09.RowCount = 1
        Me.LayoutP09.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutP09.Size = New System.Drawing.Size(526, 132)
        Me.LayoutP09.TabIndex = 3
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Controls.Add(Me.RowPanelA09)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel25.Location = New System.Drawing.Point(134, 3)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(283, 126)
        Me.Panel25.TabIndex = 8
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.lblDnameA09)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(0, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(283, 114)
        Me.Panel26.TabIndex = 0
        '
        'lblDnameA09
        '
        '
        '
        '
        Me.lblDnameA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA09.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA09.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA09.Name = "lblDnameA09"
        Me.lblDnameA09.Size = New System.Drawing.Size(283, 114)
        Me.lblDnameA09.TabIndex = 4
        Me.lblDnameA09.Tag = "0"
        Me.lblDnameA09.Text = "홍☆동"
        Me.lblDnameA09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanelA09
        '
        Me.RowPanelA09.Controls.Add(Me.ReasonLabelA09)
        Me.RowPanelA09.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanelA09.Location = New System.Drawing.Point(0, 114)
        Me.RowPanelA09.Name = "pnlA09"
        Me.RowPanelA09.Size = New System.Drawing.Size(283, 12)
        Me.RowPanelA09.TabIndex = 1
        '
        'ReasonLabelA09
        '
        '
        '
        '
        Me.ReasonLabelA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReasonLabelA09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReasonLabelA09.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ReasonLabelA09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ReasonLabelA09.Location = New System.Drawing.Point(0, 0)
        Me.ReasonLabelA09.Name = "lblSayuA09"
        Me.ReasonLabelA09.Size = New System.Drawing.Size(283, 12)
        Me.ReasonLabelA09.TabIndex = 5
        Me.ReasonLabelA09.Tag = "0"
        Me.ReasonLabelA09.Text = "내원사유"
        '
        'CodeLabelA09
        '
        '
        '
        '
        Me.CodeLabelA09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CodeLabelA09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CodeLabelA09.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.CodeLabelA09.FontBold = True
        Me.CodeLabelA09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.CodeLabelA09.Location = New System.Drawing.Point(3, 3)
        Me.CodeLabelA09.Name = "lblDnumA09"
        Me.CodeLabelA09.Size = New System.Drawing.Size(125, 126)
        Me.CodeLabelA09.TabIndex = 0
        Me.CodeLabelA09.Text = "9"
        Me.CodeLabelA09.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.pnljiningbackA9.Size = New System.Drawing.Size(100, 120)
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
        '
        '
        '
        Me.lbljinIngA9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA9.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA9.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA9.Name = "lbljinIngA9"
        Me.lbljinIngA9.Size = New System.Drawing.Size(100, 120)
        Me.lbljinIngA9.TabIndex = 0
        Me.lbljinIngA9.Text = "진료중"
        Me.lbljinIngA9.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelP13
        '
        Me.ContentPanelP13.Appearance.BackColor = System.Drawing.Color.White
        Me.ContentPanelP13.Appearance.Options.UseBackColor = True
        Me.ContentPanelP13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentPanelP13.Controls.Add(Me.LayoutP08)
        Me.ContentPanelP13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanelP13.Location = New System.Drawing.Point(535, 279)
        Me.ContentPanelP13.Name = "pnlP13"
        Me.ContentPanelP13.Size = New System.Drawing.Size(526, 132)
        Me.ContentPanelP13.TabIndex = 12
        '
        'LayoutP08
        '
        Me.LayoutP08.ColumnCount = 3
        Me.LayoutP08.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.LayoutP08.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.LayoutP08.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.LayoutP08.Controls.Add(Me.Panel22, 0, 0)
        Me.LayoutP08.Controls.Add(Me.CodeLabelA08, 0, 0)
        Me.LayoutP08.Controls.Add(Me.pnljiningbackA8, 2, 0)
        Me.LayoutP08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutP08.Location = New System.Drawing.Point(0, 0)
        Me.LayoutP08.Name = "TLP_P08"
        Me.LayoutP08.RowCount = 1
        Me.LayoutP08.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutP08.Size = New System.Drawing.Size(526, 132)
        Me.LayoutP08.TabIndex = 3
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Panel23)
        Me.Panel22.Controls.Add(Me.RowPanelA08)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(134, 3)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(283, 126)
        Me.Panel22.TabIndex = 8
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.lblDnameA08)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(283, 114)
        Me.Panel23.TabIndex = 0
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
        Me.lblDnameA08.Size = New System.Drawing.Size(283, 114)
        Me.lblDnameA08.TabIndex = 4
        Me.lblDnameA08.Tag = "0"
        Me.lblDnameA08.Text = "홍☆동"
        Me.lblDnameA08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanelA08
        '
        Me.RowPanelA08.Controls.Add(Me.ReasonLabelA08)
        Me.RowPanelA08.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanelA08.Location = New System.Drawing.Point(0, 114)
        Me.RowPanelA08.Name = "pnlA08"
        Me.RowPanelA08.Size = New System.Drawing.Size(283, 12)
        Me.RowPanelA08.TabIndex = 1
        '
        'ReasonLabelA08
        '
        '
        '
        '
        Me.ReasonLabelA08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReasonLabelA08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReasonLabelA08.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ReasonLabelA08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ReasonLabelA08.Location = New System.Drawing.Point(0, 0)
        Me.ReasonLabelA08.Name = "lblSayuA08"
        Me.ReasonLabelA08.Size = New System.Drawing.Size(283, 12)
        Me.ReasonLabelA08.TabIndex = 5
        Me.ReasonLabelA08.Tag = "0"
        Me.ReasonLabelA08.Text = "내원사유"
        '
        'CodeLabelA08
        '
        '
        '
        '
        Me.CodeLabelA08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CodeLabelA08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CodeLabelA08.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.CodeLabelA08.FontBold = True
        Me.CodeLabelA08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.CodeLabelA08.Location = New System.Drawing.Point(3, 3)
        Me.CodeLabelA08.Name = "lblDnumA08"
        Me.CodeLabelA08.Size = New System.Drawing.Size(125, 126)
        Me.CodeLabelA08.TabIndex = 0
        Me.CodeLabelA08.Text = "8"
        Me.CodeLabelA08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA8
        '
        Me.pnljiningbackA8.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA8.Controls.Add(Me.lbljinIngA8)
        Me.pnljiningbackA8.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA8.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA8.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA8.Name = "pnljiningbackA8"
        Me.pnljiningbackA8.Size = New System.Drawing.Size(100, 120)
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
        Me.lbljinIngA8.Size = New System.Drawing.Size(100, 120)
        Me.lbljinIngA8.TabIndex = 0
        Me.lbljinIngA8.Text = "진료중"
        Me.lbljinIngA8.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelP12
        '
        Me.ContentPanelP12.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.ContentPanelP12.Appearance.Options.UseBackColor = True
        Me.ContentPanelP12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentPanelP12.Controls.Add(Me.LayoutP07)
        Me.ContentPanelP12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanelP12.Location = New System.Drawing.Point(535, 141)
        Me.ContentPanelP12.Name = "pnlP12"
        Me.ContentPanelP12.Size = New System.Drawing.Size(526, 132)
        Me.ContentPanelP12.TabIndex = 11
        '
        'LayoutP07
        '
        Me.LayoutP07.ColumnCount = 3
        Me.LayoutP07.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.LayoutP07.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.LayoutP07.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.LayoutP07.Controls.Add(Me.Panel19, 0, 0)
        Me.LayoutP07.Controls.Add(Me.CodeLabelA07, 0, 0)
        Me.LayoutP07.Controls.Add(Me.pnljiningbackA7, 2, 0)
        Me.LayoutP07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutP07.Location = New System.Drawing.Point(0, 0)
        Me.LayoutP07.Name = "TLP_P07"
        Me.LayoutP07.RowCount = 1
        Me.LayoutP07.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutP07.Size = New System.Drawing.Size(526, 132)
        Me.LayoutP07.TabIndex = 3
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Controls.Add(Me.RowPanelA07)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(134, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(283, 126)
        Me.Panel19.TabIndex = 8
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.lblDnameA07)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(283, 114)
        Me.Panel20.TabIndex = 0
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
        Me.lblDnameA07.Size = New System.Drawing.Size(283, 114)
        Me.lblDnameA07.TabIndex = 4
        Me.lblDnameA07.Tag = "0"
        Me.lblDnameA07.Text = "홍☆동"
        Me.lblDnameA07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanelA07
        '
        Me.RowPanelA07.Controls.Add(Me.ReasonLabelA07)
        Me.RowPanelA07.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanelA07.Location = New System.Drawing.Point(0, 114)
        Me.RowPanelA07.Name = "pnlA07"
        Me.RowPanelA07.Size = New System.Drawing.Size(283, 12)
        Me.RowPanelA07.TabIndex = 1
        '
        'ReasonLabelA07
        '
        '
        '
        '
        Me.ReasonLabelA07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReasonLabelA07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReasonLabelA07.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ReasonLabelA07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ReasonLabelA07.Location = New System.Drawing.Point(0, 0)
        Me.ReasonLabelA07.Name = "lblSayuA07"
        Me.ReasonLabelA07.Size = New System.Drawing.Size(283, 12)
        Me.ReasonLabelA07.TabIndex = 5
        Me.ReasonLabelA07.Tag = "0"
        Me.ReasonLabelA07.Text = "내원사유"
        '
        'CodeLabelA07
        '
        '
        '
        '
        Me.CodeLabelA07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CodeLabelA07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CodeLabelA07.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.CodeLabelA07.FontBold = True
        Me.CodeLabelA07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.CodeLabelA07.Location = New System.Drawing.Point(3, 3)
        Me.CodeLabelA07.Name = "lblDnumA07"
        Me.CodeLabelA07.Size = New System.Drawing.Size(125, 126)
        Me.CodeLabelA07.TabIndex = 0
        Me.CodeLabelA07.Text = "7"
        Me.CodeLabelA07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA7
        '
        Me.pnljiningbackA7.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA7.Controls.Add(Me.lbljinIngA7)
        Me.pnljiningbackA7.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA7.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA7.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA7.Name = "pnljiningbackA7"
        Me.pnljiningbackA7.Size = New System.Drawing.Size(100, 120)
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
        Me.lbljinIngA7.Size = New System.Drawing.Size(100, 120)
        Me.lbljinIngA7.TabIndex = 0
        Me.lbljinIngA7.Text = "진료중"
        Me.lbljinIngA7.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelP01
        '
        Me.ContentPanelP01.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.ContentPanelP01.Appearance.Options.UseBackColor = True
        Me.ContentPanelP01.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentPanelP01.Controls.Add(Me.LayoutP01)
        Me.ContentPanelP01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanelP01.Location = New System.Drawing.Point(3, 3)
        Me.ContentPanelP01.Name = "pnlP01"
        Me.ContentPanelP01.Size = New System.Drawing.Size(526, 132)
        Me.ContentPanelP01.TabIndex = 10
        '
        'LayoutP01
        '
        Me.LayoutP01.ColumnCount = 3
        Me.LayoutP01.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.LayoutP01.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.LayoutP01.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.LayoutP01.Controls.Add(Me.Panel1, 0, 0)
        Me.LayoutP01.Controls.Add(Me.CodeLabelA01, 0, 0)
        Me.LayoutP01.Controls.Add(Me.pnljiningbackA1, 2, 0)
        Me.LayoutP01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutP01.Location = New System.Drawing.Point(0, 0)
        Me.LayoutP01.Name = "TLP_P01"
        Me.LayoutP01.RowCount = 1
        Me.LayoutP01.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutP01.Size = New System.Drawing.Size(526, 132)
        Me.LayoutP01.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.RowPanelA01)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(134, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(283, 126)
        Me.Panel1.TabIndex = 8
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblDnameA01)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(283, 114)
        Me.Panel2.TabIndex = 0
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
        Me.lblDnameA01.Size = New System.Drawing.Size(283, 114)
        Me.lblDnameA01.TabIndex = 4
        Me.lblDnameA01.Tag = "0"
        Me.lblDnameA01.Text = "홍☆동"
        Me.lblDnameA01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RowPanelA01
        '
        Me.RowPanelA01.Controls.Add(Me.ReasonLabelA01)
        Me.RowPanelA01.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RowPanelA01.Location = New System.Drawing.Point(0, 114)
        Me.RowPanelA01.Name = "pnlA01"
        Me.RowPanelA01.Size = New System.Drawing.Size(283, 12)
        Me.RowPanelA01.TabIndex = 1
        '
        'ReasonLabelA01
        '
        '
        '
        '
        Me.ReasonLabelA01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReasonLabelA01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReasonLabelA01.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ReasonLabelA01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ReasonLabelA01.Location = New System.Drawing.Point(0, 0)
        Me.ReasonLabelA01.Name = "lblSayuA01"
        Me.ReasonLabelA01.Size = New System.Drawing.Size(283, 12)
        Me.ReasonLabelA01.TabIndex = 5
        Me.ReasonLabelA01.Tag = "0"
        Me.ReasonLabelA01.Text = "내원사유"
        '
        'CodeLabelA01
        '
        '
        '
        '
        Me.CodeLabelA01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CodeLabelA01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CodeLabelA01.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.CodeLabelA01.FontBold = True
        Me.CodeLabelA01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.CodeLabelA01.Location = New System.Drawing.Point(3, 3)
        Me.CodeLabelA01.Name = "lblDnumA01"
        Me.CodeLabelA01.Size = New System.Drawing.Size(125, 126)
        Me.CodeLabelA01.TabIndex = 0
        Me.CodeLabelA01.Text = "1"
        Me.CodeLabelA01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA1
        '
        Me.pnljiningbackA1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA1.Controls.Add(Me.lbljinIngA1)
        Me.pnljiningbackA1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA1.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA1.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA1.Name = "pnljiningbackA1"
        Me.pnljiningbackA1.Size = New System.Drawing.Size(100, 120)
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
        Me.lbljinIngA1.Size = New System.Drawing.Size(100, 120)
        Me.lbljinIngA1.TabIndex = 0
        Me.lbljinIngA1.Text = "진료중"
        Me.lbljinIngA1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ContentPanelP11
        '
        Me.ContentPanelP11.Appearance.BackColor = System.Drawing.Color.White
        Me.ContentPanelP11.Appearance.Options.UseBackColor = True
        Me.ContentPanelP11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentPanelP11.Controls.Add(Me.LayoutP06)
        Me.ContentPanelP11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanelP11.Location = New System.Drawing.Point(535, 3)
        Me.ContentPanelP11.Name = "pnlP11"
        Me.ContentPanelP11.Size = New System.Drawing.Size(526, 132)
        Me.ContentPanelP11.TabIndex = 9
        '
        'LayoutP06
        '
        Me.LayoutP06.ColumnCount = 3
        Me.LayoutP06.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.LayoutP06.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.LayoutP06.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.LayoutP06.Controls.Add(Me.Panel16, 0, 0)
        Me.LayoutP06.Controls.Add(Me.SixthSlotNumberLabel, 0, 0)
        Me.LayoutP06.Controls.Add(Me.pnljiningbackA6, 2, 0)
        Me.LayoutP06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutP06.Location = New System.Drawing.Point(0, 0)
        Me.LayoutP06.Name = "TLP_P06"
        Me.LayoutP06.RowCount = 1
        Me.LayoutP06.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutP06.Size = New System.Drawing.Size(526, 132)
        Me.LayoutP06.TabIndex = 3
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Controls.Add(Me.SixthSlotPanel)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(134, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(283, 126)
        Me.Panel16.TabIndex = 8
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.lblDnameA06)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(283, 114)
        Me.Panel17.TabIndex = 0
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
        Me.lblDnameA06.Size = New System.Drawing.Size(283, 114)
        Me.lblDnameA06.TabIndex = 4
        Me.lblDnameA06.Tag = "0"
        Me.lblDnameA06.Text = "홍☆동"
        Me.lblDnameA06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SixthSlotPanel
        '
        Me.SixthSlotPanel.Controls.Add(Me.SixthSlotDirectionLabel)
        Me.SixthSlotPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SixthSlotPanel.Location = New System.Drawing.Point(0, 114)
        Me.SixthSlotPanel.Name = "pnlA06"
        Me.SixthSlotPanel.Size = New System.Drawing.Size(283, 12)
        Me.SixthSlotPanel.TabIndex = 1
        '
        'SixthSlotDirectionLabel
        '
        '
        '
        '
        Me.SixthSlotDirectionLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SixthSlotDirectionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SixthSlotDirectionLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SixthSlotDirectionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SixthSlotDirectionLabel.Location = New System.Drawing.Point(0, 0)
        Me.SixthSlotDirectionLabel.Name = "lblSayuA06"
        Me.SixthSlotDirectionLabel.Size = New System.Drawing.Size(283, 12)
        Me.SixthSlotDirectionLabel.TabIndex = 5
        Me.SixthSlotDirectionLabel.Tag = "0"
        Me.SixthSlotDirectionLabel.Text = "내원사유"
        '
        'SixthSlotNumberLabel
        '
        '
        '
        '
        Me.SixthSlotNumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SixthSlotNumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SixthSlotNumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SixthSlotNumberLabel.FontBold = True
        Me.SixthSlotNumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SixthSlotNumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.SixthSlotNumberLabel.Name = "lblDnumA06"
        Me.SixthSlotNumberLabel.Size = New System.Drawing.Size(125, 126)
        Me.SixthSlotNumberLabel.TabIndex = 0
        Me.SixthSlotNumberLabel.Text = "6"
        Me.SixthSlotNumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA6
        '
        Me.pnljiningbackA6.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA6.Controls.Add(Me.lbljinIngA6)
        Me.pnljiningbackA6.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA6.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA6.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA6.Name = "pnljiningbackA6"
        Me.pnljiningbackA6.Size = New System.Drawing.Size(100, 120)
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
        Me.lbljinIngA6.Size = New System.Drawing.Size(100, 120)
        Me.lbljinIngA6.TabIndex = 0
        Me.lbljinIngA6.Text = "진료중"
        Me.lbljinIngA6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'FifthPagePanel
        '
        Me.FifthPagePanel.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.FifthPagePanel.Appearance.Options.UseBackColor = True
        Me.FifthPagePanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FifthPagePanel.Controls.Add(Me.FifthPageLayout)
        Me.FifthPagePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FifthPagePanel.Location = New System.Drawing.Point(3, 555)
        Me.FifthPagePanel.Name = "pnlP05"
        Me.FifthPagePanel.Size = New System.Drawing.Size(526, 132)
        Me.FifthPagePanel.TabIndex = 8
        '
        'FifthPageLayout
        '
        Me.FifthPageLayout.ColumnCount = 3
        Me.FifthPageLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FifthPageLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.FifthPageLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.FifthPageLayout.Controls.Add(Me.Panel13, 0, 0)
        Me.FifthPageLayout.Controls.Add(Me.FifthSlotNumberLabel, 0, 0)
        Me.FifthPageLayout.Controls.Add(Me.pnljiningbackA5, 2, 0)
        Me.FifthPageLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FifthPageLayout.Location = New System.Drawing.Point(0, 0)
        Me.FifthPageLayout.Name = "TLP_P05"
        Me.FifthPageLayout.RowCount = 1
        Me.FifthPageLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.FifthPageLayout.Size = New System.Drawing.Size(526, 132)
        Me.FifthPageLayout.TabIndex = 2
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.FifthSlotPanel)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(134, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(283, 126)
        Me.Panel13.TabIndex = 8
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.lblDnameA05)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(283, 114)
        Me.Panel14.TabIndex = 0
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
        Me.lblDnameA05.Size = New System.Drawing.Size(283, 114)
        Me.lblDnameA05.TabIndex = 4
        Me.lblDnameA05.Tag = "0"
        Me.lblDnameA05.Text = "홍☆동"
        Me.lblDnameA05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'FifthSlotPanel
        '
        Me.FifthSlotPanel.Controls.Add(Me.FifthSlotDirectionLabel)
        Me.FifthSlotPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FifthSlotPanel.Location = New System.Drawing.Point(0, 114)
        Me.FifthSlotPanel.Name = "pnlA05"
        Me.FifthSlotPanel.Size = New System.Drawing.Size(283, 12)
        Me.FifthSlotPanel.TabIndex = 1
        '
        'FifthSlotDirectionLabel
        '
        '
        '
        '
        Me.FifthSlotDirectionLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FifthSlotDirectionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FifthSlotDirectionLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.FifthSlotDirectionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.FifthSlotDirectionLabel.Location = New System.Drawing.Point(0, 0)
        Me.FifthSlotDirectionLabel.Name = "lblSayuA05"
        Me.FifthSlotDirectionLabel.Size = New System.Drawing.Size(283, 12)
        Me.FifthSlotDirectionLabel.TabIndex = 5
        Me.FifthSlotDirectionLabel.Tag = "0"
        Me.FifthSlotDirectionLabel.Text = "내원사유"
        '
        'FifthSlotNumberLabel
        '
        '
        '
        '
        Me.FifthSlotNumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FifthSlotNumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FifthSlotNumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.FifthSlotNumberLabel.FontBold = True
        Me.FifthSlotNumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.FifthSlotNumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.FifthSlotNumberLabel.Name = "lblDnumA05"
        Me.FifthSlotNumberLabel.Size = New System.Drawing.Size(125, 126)
        Me.FifthSlotNumberLabel.TabIndex = 0
        Me.FifthSlotNumberLabel.Text = "5"
        Me.FifthSlotNumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA5
        '
        Me.pnljiningbackA5.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA5.Controls.Add(Me.lbljinIngA5)
        Me.pnljiningbackA5.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA5.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA5.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA5.Name = "pnljiningbackA5"
        Me.pnljiningbackA5.Size = New System.Drawing.Size(100, 120)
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
        Me.lbljinIngA5.Size = New System.Drawing.Size(100, 120)
        Me.lbljinIngA5.TabIndex = 0
        Me.lbljinIngA5.Text = "진료중"
        Me.lbljinIngA5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'FourthPagePanel
        '
        Me.FourthPagePanel.Appearance.BackColor = System.Drawing.Color.White
        Me.FourthPagePanel.Appearance.Options.UseBackColor = True
        Me.FourthPagePanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FourthPagePanel.Controls.Add(Me.FourthPageLayout)
        Me.FourthPagePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FourthPagePanel.Location = New System.Drawing.Point(3, 417)
        Me.FourthPagePanel.Name = "pnlP04"
        Me.FourthPagePanel.Size = New System.Drawing.Size(526, 132)
        Me.FourthPagePanel.TabIndex = 8
        '
        'FourthPageLayout
        '
        Me.FourthPageLayout.ColumnCount = 3
        Me.FourthPageLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FourthPageLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.FourthPageLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.FourthPageLayout.Controls.Add(Me.Panel10, 0, 0)
        Me.FourthPageLayout.Controls.Add(Me.FourthSlotNumberLabel, 0, 0)
        Me.FourthPageLayout.Controls.Add(Me.pnljiningbackA4, 2, 0)
        Me.FourthPageLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FourthPageLayout.Location = New System.Drawing.Point(0, 0)
        Me.FourthPageLayout.Name = "TLP_P04"
        Me.FourthPageLayout.RowCount = 1
        Me.FourthPageLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.FourthPageLayout.Size = New System.Drawing.Size(526, 132)
        Me.FourthPageLayout.TabIndex = 2
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.FourthSlotPanel)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(134, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(283, 126)
        Me.Panel10.TabIndex = 8
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.lblDnameA04)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(283, 114)
        Me.Panel11.TabIndex = 0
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
        Me.lblDnameA04.Size = New System.Drawing.Size(283, 114)
        Me.lblDnameA04.TabIndex = 4
        Me.lblDnameA04.Tag = "0"
        Me.lblDnameA04.Text = "홍☆동"
        Me.lblDnameA04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'FourthSlotPanel
        '
        Me.FourthSlotPanel.Controls.Add(Me.FourthSlotDirectionLabel)
        Me.FourthSlotPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FourthSlotPanel.Location = New System.Drawing.Point(0, 114)
        Me.FourthSlotPanel.Name = "pnlA04"
        Me.FourthSlotPanel.Size = New System.Drawing.Size(283, 12)
        Me.FourthSlotPanel.TabIndex = 1
        '
        'FourthSlotDirectionLabel
        '
        '
        '
        '
        Me.FourthSlotDirectionLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FourthSlotDirectionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FourthSlotDirectionLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.FourthSlotDirectionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.FourthSlotDirectionLabel.Location = New System.Drawing.Point(0, 0)
        Me.FourthSlotDirectionLabel.Name = "lblSayuA04"
        Me.FourthSlotDirectionLabel.Size = New System.Drawing.Size(283, 12)
        Me.FourthSlotDirectionLabel.TabIndex = 5
        Me.FourthSlotDirectionLabel.Tag = "0"
        Me.FourthSlotDirectionLabel.Text = "내원사유"
        '
        'FourthSlotNumberLabel
        '
        '
        '
        '
        Me.FourthSlotNumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FourthSlotNumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FourthSlotNumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.FourthSlotNumberLabel.FontBold = True
        Me.FourthSlotNumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.FourthSlotNumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.FourthSlotNumberLabel.Name = "lblDnumA04"
        Me.FourthSlotNumberLabel.Size = New System.Drawing.Size(125, 126)
        Me.FourthSlotNumberLabel.TabIndex = 0
        Me.FourthSlotNumberLabel.Text = "4"
        Me.FourthSlotNumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA4
        '
        Me.pnljiningbackA4.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA4.Controls.Add(Me.lbljinIngA4)
        Me.pnljiningbackA4.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA4.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA4.Name = "pnljiningbackA4"
        Me.pnljiningbackA4.Size = New System.Drawing.Size(100, 120)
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
        Me.lbljinIngA4.Size = New System.Drawing.Size(100, 120)
        Me.lbljinIngA4.TabIndex = 0
        Me.lbljinIngA4.Text = "진료중"
        Me.lbljinIngA4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ThirdPagePanel
        '
        Me.ThirdPagePanel.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.ThirdPagePanel.Appearance.Options.UseBackColor = True
        Me.ThirdPagePanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ThirdPagePanel.Controls.Add(Me.ThirdPageLayout)
        Me.ThirdPagePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThirdPagePanel.Location = New System.Drawing.Point(3, 279)
        Me.ThirdPagePanel.Name = "pnlP03"
        Me.ThirdPagePanel.Size = New System.Drawing.Size(526, 132)
        Me.ThirdPagePanel.TabIndex = 8
        '
        'ThirdPageLayout
        '
        Me.ThirdPageLayout.ColumnCount = 3
        Me.ThirdPageLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.ThirdPageLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.ThirdPageLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.ThirdPageLayout.Controls.Add(Me.Panel7, 0, 0)
        Me.ThirdPageLayout.Controls.Add(Me.ThirdSlotNumberLabel, 0, 0)
        Me.ThirdPageLayout.Controls.Add(Me.pnljiningbackA3, 2, 0)
        Me.ThirdPageLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThirdPageLayout.Location = New System.Drawing.Point(0, 0)
        Me.ThirdPageLayout.Name = "TLP_P03"
        Me.ThirdPageLayout.RowCount = 1
        Me.ThirdPageLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ThirdPageLayout.Size = New System.Drawing.Size(526, 132)
        Me.ThirdPageLayout.TabIndex = 2
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.ThirdSlotPanel)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(134, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(283, 126)
        Me.Panel7.TabIndex = 8
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.lblDnameA03)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(283, 114)
        Me.Panel8.TabIndex = 0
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
        Me.lblDnameA03.Size = New System.Drawing.Size(283, 114)
        Me.lblDnameA03.TabIndex = 4
        Me.lblDnameA03.Tag = "0"
        Me.lblDnameA03.Text = "홍☆동"
        Me.lblDnameA03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ThirdSlotPanel
        '
        Me.ThirdSlotPanel.Controls.Add(Me.ThirdSlotDirectionLabel)
        Me.ThirdSlotPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ThirdSlotPanel.Location = New System.Drawing.Point(0, 114)
        Me.ThirdSlotPanel.Name = "pnlA03"
        Me.ThirdSlotPanel.Size = New System.Drawing.Size(283, 12)
        Me.ThirdSlotPanel.TabIndex = 1
        '
        'ThirdSlotDirectionLabel
        '
        '
        '
        '
        Me.ThirdSlotDirectionLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ThirdSlotDirectionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThirdSlotDirectionLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ThirdSlotDirectionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ThirdSlotDirectionLabel.Location = New System.Drawing.Point(0, 0)
        Me.ThirdSlotDirectionLabel.Name = "lblSayuA03"
        Me.ThirdSlotDirectionLabel.Size = New System.Drawing.Size(283, 12)
        Me.ThirdSlotDirectionLabel.TabIndex = 5
        Me.ThirdSlotDirectionLabel.Tag = "0"
        Me.ThirdSlotDirectionLabel.Text = "내원사유"
        '
        'ThirdSlotNumberLabel
        '
        '
        '
        '
        Me.ThirdSlotNumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ThirdSlotNumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThirdSlotNumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.ThirdSlotNumberLabel.FontBold = True
        Me.ThirdSlotNumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ThirdSlotNumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.ThirdSlotNumberLabel.Name = "lblDnumA03"
        Me.ThirdSlotNumberLabel.Size = New System.Drawing.Size(125, 126)
        Me.ThirdSlotNumberLabel.TabIndex = 0
        Me.ThirdSlotNumberLabel.Text = "3"
        Me.ThirdSlotNumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA3
        '
        Me.pnljiningbackA3.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA3.Controls.Add(Me.lbljinIngA3)
        Me.pnljiningbackA3.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA3.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA3.Name = "pnljiningbackA3"
        Me.pnljiningbackA3.Size = New System.Drawing.Size(100, 120)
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
        '
        '
        '
        Me.lbljinIngA3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA3.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA3.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA3.Name = "lbljinIngA3"
        Me.lbljinIngA3.Size = New System.Drawing.Size(100, 120)
        Me.lbljinIngA3.TabIndex = 0
        Me.lbljinIngA3.Text = "진료중"
        Me.lbljinIngA3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SecondPagePanel
        '
        Me.SecondPagePanel.Appearance.BackColor = System.Drawing.Color.White
        Me.SecondPagePanel.Appearance.Options.UseBackColor = True
        Me.SecondPagePanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SecondPagePanel.Controls.Add(Me.SecondPageLayout)
        Me.SecondPagePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SecondPagePanel.Location = New System.Drawing.Point(3, 141)
        Me.SecondPagePanel.Name = "pnlP02"
        Me.SecondPagePanel.Size = New System.Drawing.Size(526, 132)
        Me.SecondPagePanel.TabIndex = 6
        '
        'SecondPageLayout
        '
        Me.SecondPageLayout.ColumnCount = 3
        Me.SecondPageLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SecondPageLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.SecondPageLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SecondPageLayout.Controls.Add(Me.Panel4, 0, 0)
        Me.SecondPageLayout.Controls.Add(Me.SecondSlotNumberLabel, 0, 0)
        Me.SecondPageLayout.Controls.Add(Me.pnljiningbackA2, 2, 0)
        Me.SecondPageLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SecondPageLayout.Location = New System.Drawing.Point(0, 0)
        Me.SecondPageLayout.Name = "TLP_P02"
        Me.SecondPageLayout.RowCount = 1
        Me.SecondPageLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SecondPageLayout.Size = New System.Drawing.Size(526, 132)
        Me.SecondPageLayout.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.SecondSlotPanel)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(134, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(283, 126)
        Me.Panel4.TabIndex = 8
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lblDnameA02)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(283, 114)
        Me.Panel5.TabIndex = 0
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
        Me.lblDnameA02.Size = New System.Drawing.Size(283, 114)
        Me.lblDnameA02.TabIndex = 4
        Me.lblDnameA02.Tag = "0"
        Me.lblDnameA02.Text = "홍☆동"
        Me.lblDnameA02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SecondSlotPanel
        '
        Me.SecondSlotPanel.Controls.Add(Me.SecondSlotDirectionLabel)
        Me.SecondSlotPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SecondSlotPanel.Location = New System.Drawing.Point(0, 114)
        Me.SecondSlotPanel.Name = "pnlA02"
        Me.SecondSlotPanel.Size = New System.Drawing.Size(283, 12)
        Me.SecondSlotPanel.TabIndex = 1
        '
        'SecondSlotDirectionLabel
        '
        '
        '
        '
        Me.SecondSlotDirectionLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SecondSlotDirectionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SecondSlotDirectionLabel.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SecondSlotDirectionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SecondSlotDirectionLabel.Location = New System.Drawing.Point(0, 0)
        Me.SecondSlotDirectionLabel.Name = "lblSayuA02"
        Me.SecondSlotDirectionLabel.Size = New System.Drawing.Size(283, 12)
        Me.SecondSlotDirectionLabel.TabIndex = 5
        Me.SecondSlotDirectionLabel.Tag = "0"
        Me.SecondSlotDirectionLabel.Text = "내원사유"
        '
        'SecondSlotNumberLabel
        '
        '
        '
        '
        Me.SecondSlotNumberLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SecondSlotNumberLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SecondSlotNumberLabel.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SecondSlotNumberLabel.FontBold = True
        Me.SecondSlotNumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SecondSlotNumberLabel.Location = New System.Drawing.Point(3, 3)
        Me.SecondSlotNumberLabel.Name = "lblDnumA02"
        Me.SecondSlotNumberLabel.Size = New System.Drawing.Size(125, 126)
        Me.SecondSlotNumberLabel.TabIndex = 0
        Me.SecondSlotNumberLabel.Text = "2"
        Me.SecondSlotNumberLabel.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA2
        '
        Me.pnljiningbackA2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA2.Controls.Add(Me.lbljinIngA2)
        Me.pnljiningbackA2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA2.Location = New System.Drawing.Point(423, 6)
        Me.pnljiningbackA2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA2.Name = "pnljiningbackA2"
        Me.pnljiningbackA2.Size = New System.Drawing.Size(100, 120)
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
        '
        '
        '
        Me.lbljinIngA2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA2.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA2.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA2.Name = "lbljinIngA2"
        Me.lbljinIngA2.Size = New System.Drawing.Size(100, 120)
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
        Me.DaegiLayout.Location = New System.Drawing.Point(0, 763)
        Me.DaegiLayout.Name = "TLP_Daegi"
        Me.DaegiLayout.RowCount = 1
        Me.DaegiLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DaegiLayout.Size = New System.Drawing.Size(1064, 52)
        Me.DaegiLayout.TabIndex = 28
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
        Me.lbldaegitext1.SingleLineColor = System.Drawing.Color.Transparent
        Me.lbldaegitext1.Size = New System.Drawing.Size(526, 46)
        Me.lbldaegitext1.TabIndex = 0
        Me.lbldaegitext1.Text = "대기환자"
        Me.lbldaegitext1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'DaegiLabel
        '
        '
        '
        '
        Me.DaegiLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DaegiLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DaegiLabel.Font = New System.Drawing.Font("굴림", 24.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.DaegiLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DaegiLabel.Location = New System.Drawing.Point(535, 3)
        Me.DaegiLabel.Name = "lbldaegi1"
        Me.DaegiLabel.Size = New System.Drawing.Size(526, 46)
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
        Me.pnlJinTitle1.Size = New System.Drawing.Size(1064, 73)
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
        Me.tplJinTitle.Size = New System.Drawing.Size(1064, 73)
        Me.tplJinTitle.TabIndex = 2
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
        Me.lblJinTitleNum1.Size = New System.Drawing.Size(127, 67)
        Me.lblJinTitleNum1.TabIndex = 0
        Me.lblJinTitleNum1.Text = "01"
        Me.lblJinTitleNum1.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.lblJinTitle1.Location = New System.Drawing.Point(136, 3)
        Me.lblJinTitle1.Name = "lblJinTitle1"
        Me.lblJinTitle1.Size = New System.Drawing.Size(925, 67)
        Me.lblJinTitle1.TabIndex = 1
        Me.lblJinTitle1.Text = "신경외과"
        Me.lblJinTitle1.TextAlignment = System.Drawing.StringAlignment.Center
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
        'pnlBar
        '
        Me.pnlBar.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlBar.Appearance.Options.UseBackColor = True
        Me.pnlBar.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBar.Location = New System.Drawing.Point(0, 81)
        Me.pnlBar.Name = "pnlBar"
        Me.pnlBar.Size = New System.Drawing.Size(1064, 5)
        Me.pnlBar.TabIndex = 52
        '
        'AdDisplayForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 1881)
        Me.Controls.Add(Me.pnlPList)
        Me.Controls.Add(Me.pnlAD)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlBar)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDpLengthWithAD05"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmDpLengthWithAD05"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.pnlAD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAD.ResumeLayout(False)
        Me.pnl_video2.ResumeLayout(False)
        CType(Me.pb_adimg5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_video1.ResumeLayout(False)
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlPList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPList.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        CType(Me.ContentPanelP15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentPanelP15.ResumeLayout(False)
        Me.LayoutP10.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.RowPanelA10.ResumeLayout(False)
        Me.pnljiningbackA10.ResumeLayout(False)
        CType(Me.ContentPanelP14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentPanelP14.ResumeLayout(False)
        Me.LayoutP09.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.RowPanelA09.ResumeLayout(False)
        Me.pnljiningbackA9.ResumeLayout(False)
        CType(Me.ContentPanelP13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentPanelP13.ResumeLayout(False)
        Me.LayoutP08.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.RowPanelA08.ResumeLayout(False)
        Me.pnljiningbackA8.ResumeLayout(False)
        CType(Me.ContentPanelP12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentPanelP12.ResumeLayout(False)
        Me.LayoutP07.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.RowPanelA07.ResumeLayout(False)
        Me.pnljiningbackA7.ResumeLayout(False)
        CType(Me.ContentPanelP01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentPanelP01.ResumeLayout(False)
        Me.LayoutP01.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.RowPanelA01.ResumeLayout(False)
        Me.pnljiningbackA1.ResumeLayout(False)
        CType(Me.ContentPanelP11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentPanelP11.ResumeLayout(False)
        Me.LayoutP06.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.SixthSlotPanel.ResumeLayout(False)
        Me.pnljiningbackA6.ResumeLayout(False)
        CType(Me.FifthPagePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FifthPagePanel.ResumeLayout(False)
        Me.FifthPageLayout.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.FifthSlotPanel.ResumeLayout(False)
        Me.pnljiningbackA5.ResumeLayout(False)
        CType(Me.FourthPagePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FourthPagePanel.ResumeLayout(False)
        Me.FourthPageLayout.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.FourthSlotPanel.ResumeLayout(False)
        Me.pnljiningbackA4.ResumeLayout(False)
        CType(Me.ThirdPagePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ThirdPagePanel.ResumeLayout(False)
        Me.ThirdPageLayout.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.ThirdSlotPanel.ResumeLayout(False)
        Me.pnljiningbackA3.ResumeLayout(False)
        CType(Me.SecondPagePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SecondPagePanel.ResumeLayout(False)
        Me.SecondPageLayout.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.SecondSlotPanel.ResumeLayout(False)
        Me.pnljiningbackA2.ResumeLayout(False)
        Me.DaegiLayout.ResumeLayout(False)
        Me.pnlJinTitle1.ResumeLayout(False)
        Me.tplJinTitle.ResumeLayout(False)
        CType(Me.pnlBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
