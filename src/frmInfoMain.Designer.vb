Partial Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnOpen = New DevComponents.DotNetBar.ButtonX()
        Me.btnSave = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.btndpend = New DevComponents.DotNetBar.ButtonX()
        Me.cmbComputer = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.chkThird = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkSingle = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDual = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PnlDpUse = New DevComponents.DotNetBar.PanelEx()
        Me.chkUseHpInfo = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkUseGita = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkUseTV = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TabSet = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel5 = New DevComponents.DotNetBar.TabControlPanel()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlDPconfig = New DevComponents.DotNetBar.PanelEx()
        Me.chkDpLayout27 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.chkDpLayout28 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout26 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout25 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.chkDpLayout32 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout31 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout30 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout29 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout23 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout24 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout22 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout21 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.chkVertical = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout01 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout06 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout09 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout03 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.pnlDaegi = New DevComponents.DotNetBar.PanelEx()
        Me.chkdgNum1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkdgNum2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout10 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout00 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout08 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout04 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout11 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout05 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout02 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout07 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpLayout12 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.cmbDfontSize = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.txtDfontCus_I = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontCus_H = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontCus_G = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontCus_F = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontCus_E = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontCus_D = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontCus_C = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontCus_B = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontCus_A = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontB_I = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontB_H = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontB_G = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontB_F = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.txtDfontB_E = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontB_D = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontB_C = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDfontB_B = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.txtDfontB_A = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.cmbDFontFam = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.chkdFontBasic = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkdFontCustom = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.OphChkBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.pbLogo = New System.Windows.Forms.PictureBox()
        Me.btnHpLogo = New DevComponents.DotNetBar.ButtonX()
        Me.txtHpLogo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.txtHpName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.chkDaeGi = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkSayu = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkdgSound = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkNameProtect = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.cmbSkin = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.chkBR = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.sldDaegi = New DevComponents.DotNetBar.Controls.Slider()
        Me.tbSet01 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AdPanel = New DevComponents.DotNetBar.PanelEx()
        Me.btnVimgDel5 = New DevComponents.DotNetBar.ButtonX()
        Me.btnVimgDel4 = New DevComponents.DotNetBar.ButtonX()
        Me.btnVimgDel3 = New DevComponents.DotNetBar.ButtonX()
        Me.btnVimgDel2 = New DevComponents.DotNetBar.ButtonX()
        Me.btnVimgDel1 = New DevComponents.DotNetBar.ButtonX()
        Me.cmbadimg = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.pb_adimg5 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg4 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg3 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg2 = New System.Windows.Forms.PictureBox()
        Me.btnVimgPath5 = New DevComponents.DotNetBar.ButtonX()
        Me.txtVimgpath5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.btnVimgPath4 = New DevComponents.DotNetBar.ButtonX()
        Me.txtVimgpath4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.btnVimgPath3 = New DevComponents.DotNetBar.ButtonX()
        Me.txtVimgpath3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.btnVimgPath2 = New DevComponents.DotNetBar.ButtonX()
        Me.txtVimgpath2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.pb_adimg1 = New System.Windows.Forms.PictureBox()
        Me.btnVimgPath1 = New DevComponents.DotNetBar.ButtonX()
        Me.txtVimgpath1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.TvPanel = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.VideoGrabber = New VidGrab.VideoGrabber()
        Me.cmbVideodevice = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.btnTVvol = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.sld_tv = New DevComponents.DotNetBar.Controls.Slider()
        Me.pnlVideo = New DevComponents.DotNetBar.PanelEx()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVideoFile2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.addPlaylist2 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.txtVideok2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.btnVideoVol = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.sldVideoVol = New DevComponents.DotNetBar.Controls.Slider()
        Me.txtVideoFile = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.addPlaylist = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.txtVideok = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.tbSet03 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.cmbFontFam = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.chkFontBold = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.cmbFontSize = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.chkam = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.cpbColor = New DevComponents.DotNetBar.ColorPickerButton()
        Me.btnMentDel = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.sprAneList = New FarPoint.Win.Spread.FpSpread()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.삭제ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sprAneList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.btnMentSave = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.txtAneCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtAneMent = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.sldAne = New DevComponents.DotNetBar.Controls.Slider()
        Me.tbSet02 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.JcLabel = New DevComponents.DotNetBar.LabelX()
        Me.btnJRreset = New DevComponents.DotNetBar.ButtonX()
        Me.JcButton = New DevComponents.DotNetBar.ButtonX()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pnlJinHOrg = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.sprJinRyoList = New FarPoint.Win.Spread.FpSpread()
        Me.sprJinRyoList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.tbSet04 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog4 = New System.Windows.Forms.OpenFileDialog()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.PnlDpUse.SuspendLayout()
        CType(Me.TabSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSet.SuspendLayout()
        Me.TabControlPanel5.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.pnlDPconfig.SuspendLayout()
        Me.pnlDaegi.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx4.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx5.SuspendLayout()
        Me.TabControlPanel3.SuspendLayout()
        Me.AdPanel.SuspendLayout()
        CType(Me.pb_adimg5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TvPanel.SuspendLayout()
        Me.pnlVideo.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.PanelEx7.SuspendLayout()
        CType(Me.sprAneList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.sprAneList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel4.SuspendLayout()
        Me.pnlJinHOrg.SuspendLayout()
        CType(Me.sprJinRyoList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprJinRyoList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOpen
        '
        Me.btnOpen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOpen.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnOpen.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnOpen.Enabled = False
        Me.btnOpen.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnOpen.ImageTextSpacing = -4
        Me.btnOpen.Location = New System.Drawing.Point(337, 11)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(98, 37)
        Me.btnOpen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnOpen.SubItemsExpandWidth = 4
        Me.btnOpen.Symbol = "57399"
        Me.btnOpen.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnOpen.TabIndex = 0
        Me.btnOpen.Text = "화면 띄움"
        Me.btnOpen.TextColor = System.Drawing.Color.Yellow
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSave.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnSave.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnSave.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSave.ImageTextSpacing = -4
        Me.btnSave.Location = New System.Drawing.Point(437, 11)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(98, 37)
        Me.btnSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSave.SubItemsExpandWidth = 4
        Me.btnSave.Symbol = "57673"
        Me.btnSave.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "설정 저장"
        Me.btnSave.TextColor = System.Drawing.Color.White
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnExit.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnExit.ImageTextSpacing = -4
        Me.btnExit.Location = New System.Drawing.Point(537, 11)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(67, 37)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.SubItemsExpandWidth = 4
        Me.btnExit.Symbol = "57395"
        Me.btnExit.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "종료"
        Me.btnExit.TextColor = System.Drawing.Color.White
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx1.Controls.Add(Me.btnOpen)
        Me.PanelEx1.Controls.Add(Me.btndpend)
        Me.PanelEx1.Controls.Add(Me.cmbComputer)
        Me.PanelEx1.Controls.Add(Me.LabelX5)
        Me.PanelEx1.Controls.Add(Me.btnExit)
        Me.PanelEx1.Controls.Add(Me.btnSave)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(610, 58)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 3
        '
        'btndpend
        '
        Me.btndpend.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btndpend.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btndpend.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btndpend.Enabled = False
        Me.btndpend.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btndpend.ImageTextSpacing = -4
        Me.btndpend.Location = New System.Drawing.Point(337, 11)
        Me.btndpend.Name = "btndpend"
        Me.btndpend.Size = New System.Drawing.Size(98, 37)
        Me.btndpend.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btndpend.SubItemsExpandWidth = 4
        Me.btndpend.Symbol = "57395"
        Me.btndpend.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btndpend.TabIndex = 34
        Me.btndpend.Text = "화면 종료"
        Me.btndpend.TextColor = System.Drawing.Color.Pink
        '
        'cmbComputer
        '
        Me.cmbComputer.DisplayMember = "Text"
        Me.cmbComputer.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbComputer.FormattingEnabled = True
        Me.cmbComputer.ItemHeight = 15
        Me.cmbComputer.Location = New System.Drawing.Point(133, 19)
        Me.cmbComputer.Name = "cmbComputer"
        Me.cmbComputer.Size = New System.Drawing.Size(121, 21)
        Me.cmbComputer.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmbComputer.TabIndex = 33
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(11, 18)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(119, 23)
        Me.LabelX5.TabIndex = 32
        Me.LabelX5.Text = "대기자 설정 컴퓨터"
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx3.Controls.Add(Me.chkThird)
        Me.PanelEx3.Controls.Add(Me.chkSingle)
        Me.PanelEx3.Controls.Add(Me.chkDual)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(12, 130)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(586, 40)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 25
        '
        'chkThird
        '
        Me.chkThird.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkThird.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkThird.Enabled = False
        Me.chkThird.Location = New System.Drawing.Point(352, 9)
        Me.chkThird.Name = "chkThird"
        Me.chkThird.Size = New System.Drawing.Size(171, 21)
        Me.chkThird.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkThird.TabIndex = 24
        Me.chkThird.Text = "3번(세로모니터만 가능)"
        '
        'chkSingle
        '
        Me.chkSingle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSingle.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkSingle.Checked = True
        Me.chkSingle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSingle.CheckValue = "Y"
        Me.chkSingle.Location = New System.Drawing.Point(121, 9)
        Me.chkSingle.Name = "chkSingle"
        Me.chkSingle.Size = New System.Drawing.Size(86, 21)
        Me.chkSingle.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkSingle.TabIndex = 21
        Me.chkSingle.Text = "모니터 1번"
        '
        'chkDual
        '
        Me.chkDual.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDual.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDual.Location = New System.Drawing.Point(235, 9)
        Me.chkDual.Name = "chkDual"
        Me.chkDual.Size = New System.Drawing.Size(89, 21)
        Me.chkDual.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDual.TabIndex = 23
        Me.chkDual.Text = "모니터 2번"
        '
        'PnlDpUse
        '
        Me.PnlDpUse.CanvasColor = System.Drawing.SystemColors.Control
        Me.PnlDpUse.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PnlDpUse.Controls.Add(Me.chkUseHpInfo)
        Me.PnlDpUse.Controls.Add(Me.chkUseGita)
        Me.PnlDpUse.Controls.Add(Me.chkUseTV)
        Me.PnlDpUse.DisabledBackColor = System.Drawing.Color.Empty
        Me.PnlDpUse.Enabled = False
        Me.PnlDpUse.Location = New System.Drawing.Point(11, 205)
        Me.PnlDpUse.Name = "PnlDpUse"
        Me.PnlDpUse.Size = New System.Drawing.Size(587, 40)
        Me.PnlDpUse.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PnlDpUse.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PnlDpUse.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PnlDpUse.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PnlDpUse.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PnlDpUse.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PnlDpUse.Style.GradientAngle = 90
        Me.PnlDpUse.TabIndex = 30
        '
        'chkUseHpInfo
        '
        Me.chkUseHpInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseHpInfo.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseHpInfo.Location = New System.Drawing.Point(402, 9)
        Me.chkUseHpInfo.Name = "chkUseHpInfo"
        Me.chkUseHpInfo.Size = New System.Drawing.Size(171, 21)
        Me.chkUseHpInfo.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkUseHpInfo.TabIndex = 25
        Me.chkUseHpInfo.Text = "병원정보(광고이미지)"
        '
        'chkUseGita
        '
        Me.chkUseGita.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseGita.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseGita.Location = New System.Drawing.Point(262, 9)
        Me.chkUseGita.Name = "chkUseGita"
        Me.chkUseGita.Size = New System.Drawing.Size(80, 21)
        Me.chkUseGita.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkUseGita.TabIndex = 24
        Me.chkUseGita.Text = "기타 영상"
        '
        'chkUseTV
        '
        Me.chkUseTV.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseTV.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseTV.Location = New System.Drawing.Point(122, 9)
        Me.chkUseTV.Name = "chkUseTV"
        Me.chkUseTV.Size = New System.Drawing.Size(100, 21)
        Me.chkUseTV.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkUseTV.TabIndex = 21
        Me.chkUseTV.Text = "TV 영상"
        '
        'TabSet
        '
        Me.TabSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabSet.CanReorderTabs = False
        Me.TabSet.Controls.Add(Me.TabControlPanel5)
        Me.TabSet.Controls.Add(Me.TabControlPanel4)
        Me.TabSet.Controls.Add(Me.TabControlPanel3)
        Me.TabSet.Controls.Add(Me.TabControlPanel2)
        Me.TabSet.Controls.Add(Me.TabControlPanel1)
        Me.TabSet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabSet.Location = New System.Drawing.Point(0, 58)
        Me.TabSet.Name = "TabSet"
        Me.TabSet.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabSet.SelectedTabIndex = 1
        Me.TabSet.Size = New System.Drawing.Size(610, 556)
        Me.TabSet.Style = DevComponents.DotNetBar.eTabStripStyle.Office2007
        Me.TabSet.TabIndex = 31
        Me.TabSet.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabSet.Tabs.Add(Me.tbSet01)
        Me.TabSet.Tabs.Add(Me.TabItem1)
        Me.TabSet.Tabs.Add(Me.tbSet02)
        Me.TabSet.Tabs.Add(Me.tbSet03)
        Me.TabSet.Tabs.Add(Me.tbSet04)
        Me.TabSet.Text = "TabControl1"
        '
        'TabControlPanel5
        '
        Me.TabControlPanel5.Controls.Add(Me.XtraTabControl1)
        Me.TabControlPanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel5.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel5.Name = "TabControlPanel5"
        Me.TabControlPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel5.Size = New System.Drawing.Size(610, 531)
        Me.TabControlPanel5.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel5.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel5.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel5.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel5.Style.GradientAngle = 90
        Me.TabControlPanel5.TabIndex = 20
        Me.TabControlPanel5.TabItem = Me.TabItem1
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.PageClient.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.PageClient.Options.UseFont = True
        Me.XtraTabControl1.Location = New System.Drawing.Point(11, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(585, 490)
        Me.XtraTabControl1.TabIndex = 118
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.HeaderActive.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.HeaderActive.Options.UseFont = True
        Me.XtraTabPage1.Appearance.HeaderDisabled.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.HeaderDisabled.Options.UseFont = True
        Me.XtraTabPage1.Appearance.HeaderHotTracked.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.HeaderHotTracked.Options.UseFont = True
        Me.XtraTabPage1.Appearance.PageClient.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.PageClient.Options.UseFont = True
        Me.XtraTabPage1.Controls.Add(Me.pnlDPconfig)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(583, 463)
        Me.XtraTabPage1.Text = "화면구성설정"
        '
        'pnlDPconfig
        '
        Me.pnlDPconfig.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlDPconfig.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout27)
        Me.pnlDPconfig.Controls.Add(Me.LabelX43)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout28)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout26)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout25)
        Me.pnlDPconfig.Controls.Add(Me.LabelX44)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout32)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout31)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout30)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout29)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout23)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout24)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout22)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout21)
        Me.pnlDPconfig.Controls.Add(Me.Label12)
        Me.pnlDPconfig.Controls.Add(Me.Label4)
        Me.pnlDPconfig.Controls.Add(Me.Label13)
        Me.pnlDPconfig.Controls.Add(Me.chkVertical)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout01)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout06)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout09)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout03)
        Me.pnlDPconfig.Controls.Add(Me.pnlDaegi)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout10)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout00)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout08)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout04)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout11)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout05)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout02)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout07)
        Me.pnlDPconfig.Controls.Add(Me.chkDpLayout12)
        Me.pnlDPconfig.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlDPconfig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDPconfig.Location = New System.Drawing.Point(0, 0)
        Me.pnlDPconfig.Name = "pnlDPconfig"
        Me.pnlDPconfig.Size = New System.Drawing.Size(583, 463)
        Me.pnlDPconfig.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlDPconfig.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlDPconfig.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlDPconfig.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlDPconfig.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlDPconfig.Style.GradientAngle = 90
        Me.pnlDPconfig.TabIndex = 91
        '
        'chkDpLayout27
        '
        Me.chkDpLayout27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout27.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout27.Location = New System.Drawing.Point(290, 292)
        Me.chkDpLayout27.Name = "chkDpLayout27"
        Me.chkDpLayout27.Size = New System.Drawing.Size(276, 21)
        Me.chkDpLayout27.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDpLayout27.TabIndex = 139
        Me.chkDpLayout27.Text = "하단광고형, 상단대기자, 진료실 2개(각 5명씩)"
        '
        'LabelX43
        '
        Me.LabelX43.BackColor = System.Drawing.Color.Transparent
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.ForeColor = System.Drawing.Color.Crimson
        Me.LabelX43.Location = New System.Drawing.Point(105, 432)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(367, 26)
        Me.LabelX43.TabIndex = 128
        Me.LabelX43.Text = "※ 화면구성은 가로형과 세로형 중에 하나만 선택할 수 있습니다."
        Me.LabelX43.WordWrap = True
        '
        'chkDpLayout28
        '
        Me.chkDpLayout28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout28.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout28.Location = New System.Drawing.Point(290, 321)
        Me.chkDpLayout28.Name = "chkDpLayout28"
        Me.chkDpLayout28.Size = New System.Drawing.Size(281, 21)
        Me.chkDpLayout28.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDpLayout28.TabIndex = 138
        Me.chkDpLayout28.Text = "하단광고형, 상단대기자, 진료실 2개(각 10명씩)"
        '
        'chkDpLayout26
        '
        Me.chkDpLayout26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout26.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout26.Location = New System.Drawing.Point(290, 265)
        Me.chkDpLayout26.Name = "chkDpLayout26"
        Me.chkDpLayout26.Size = New System.Drawing.Size(286, 21)
        Me.chkDpLayout26.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDpLayout26.TabIndex = 137
        Me.chkDpLayout26.Text = "하단광고형, 상단대기자, 진료실 1개(20인)"
        '
        'chkDpLayout25
        '
        Me.chkDpLayout25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout25.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout25.Location = New System.Drawing.Point(290, 239)
        Me.chkDpLayout25.Name = "chkDpLayout25"
        Me.chkDpLayout25.Size = New System.Drawing.Size(286, 21)
        Me.chkDpLayout25.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDpLayout25.TabIndex = 136
        Me.chkDpLayout25.Text = "하단광고형, 상단대기자, 진료실 1개(10인)"
        '
        'LabelX44
        '
        Me.LabelX44.BackColor = System.Drawing.Color.Transparent
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelX44.Location = New System.Drawing.Point(71, 199)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(339, 28)
        Me.LabelX44.TabIndex = 132
        Me.LabelX44.Text = "※ 세로형은 동영상(기타영상) 및 이미지 광고만 가능합니다."
        Me.LabelX44.WordWrap = True
        '
        'chkDpLayout32
        '
        Me.chkDpLayout32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout32.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout32.Location = New System.Drawing.Point(290, 378)
        Me.chkDpLayout32.Name = "chkDpLayout32"
        Me.chkDpLayout32.Size = New System.Drawing.Size(247, 21)
        Me.chkDpLayout32.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDpLayout32.TabIndex = 127
        Me.chkDpLayout32.Text = "비광고형, 진료실 2개, 진료실당 20명씩 "
        '
        'chkDpLayout31
        '
        Me.chkDpLayout31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout31.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout31.Location = New System.Drawing.Point(290, 351)
        Me.chkDpLayout31.Name = "chkDpLayout31"
        Me.chkDpLayout31.Size = New System.Drawing.Size(247, 21)
        Me.chkDpLayout31.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDpLayout31.TabIndex = 126
        Me.chkDpLayout31.Text = "비광고형, 진료실 2개, 진료실당 10명씩 "
        '
        'chkDpLayout30
        '
        Me.chkDpLayout30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout30.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout30.Location = New System.Drawing.Point(6, 377)
        Me.chkDpLayout30.Name = "chkDpLayout30"
        Me.chkDpLayout30.Size = New System.Drawing.Size(228, 21)
        Me.chkDpLayout30.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDpLayout30.TabIndex = 125
        Me.chkDpLayout30.Text = "비광고형, 진료실 1개 40인"
        '
        'chkDpLayout29
        '
        Me.chkDpLayout29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout29.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout29.Location = New System.Drawing.Point(6, 350)
        Me.chkDpLayout29.Name = "chkDpLayout29"
        Me.chkDpLayout29.Size = New System.Drawing.Size(228, 21)
        Me.chkDpLayout29.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDpLayout29.TabIndex = 124
        Me.chkDpLayout29.Text = "비광고형, 진료실 1개 20인"
        '
        'chkDpLayout23
        '
        Me.chkDpLayout23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout23.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout23.Location = New System.Drawing.Point(6, 292)
        Me.chkDpLayout23.Name = "chkDpLayout23"
        Me.chkDpLayout23.Size = New System.Drawing.Size(278, 21)
        Me.chkDpLayout23.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDpLayout23.TabIndex = 123
        Me.chkDpLayout23.Text = "상단광고형, 하단대기자, 진료실 2개(각 5명씩)"
        '
        'chkDpLayout24
        '
        Me.chkDpLayout24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout24.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout24.Location = New System.Drawing.Point(6, 321)
        Me.chkDpLayout24.Name = "chkDpLayout24"
        Me.chkDpLayout24.Size = New System.Drawing.Size(287, 21)
        Me.chkDpLayout24.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDpLayout24.TabIndex = 122
        Me.chkDpLayout24.Text = "상단광고형, 하단대기자, 진료실 2개(각 10명씩)"
        '
        'chkDpLayout22
        '
        Me.chkDpLayout22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout22.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout22.Location = New System.Drawing.Point(6, 265)
        Me.chkDpLayout22.Name = "chkDpLayout22"
        Me.chkDpLayout22.Size = New System.Drawing.Size(292, 21)
        Me.chkDpLayout22.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDpLayout22.TabIndex = 121
        Me.chkDpLayout22.Text = "상단광고형, 하단대기자, 진료실 1개(20인)"
        '
        'chkDpLayout21
        '
        Me.chkDpLayout21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpLayout21.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpLayout21.Location = New System.Drawing.Point(6, 238)
        Me.chkDpLayout21.Name = "chkDpLayout21"
        Me.chkDpLayout21.Size = New System.Drawing.Size(292, 21)
        Me.chkDpLayout21.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDpLayout21.TabIndex = 120
        Me.chkDpLayout21.Text = "상단광고형, 하단대기자, 진료실 1개(10인)"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label12.Location = New System.Drawing.Point(6, 199)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 28)
        Me.Label12.TabIndex = 116
        Me.Label12.Text = "세로형"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label4.Location = New System.Drawing.Point(6, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 28)
        Me.Label4.TabIndex = 115
        Me.Label4.Text = "가로형"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.MistyRose
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label13.Location = New System.Drawing.Point(452, 74)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(119, 28)
        Me.Label13.TabIndex = 113
        Me.Label13.Text = "가로형 대기자인원"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkVertical
        '
        Me.chkVertical.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkVertical.Enabled = False
        Me.chkVertical.Location = New System.Drawing.Point(137, 44)
        Me.chkVertical.Name = "chkVertical"
        Me.chkVertical.Size = New System.Drawing.Size(99, 23)
        Me.chkVertical.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkVertical.TabIndex = 112
        Me.chkVertical.Text = "세로모니터 )"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
