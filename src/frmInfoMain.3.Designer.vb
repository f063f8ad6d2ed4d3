Partial Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

    'Windows Form 디자이너에 필요합니다.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfoMain))
        'LabelX12
        Me.LabelX12.Location = New System.Drawing.Point(301, 3)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(90, 23)
        Me.LabelX12.TabIndex = 38
        Me.LabelX12.Text = "병원로고등록"
        Me.LabelX12.TextAlignment = System.Drawing.StringAlignment.Far
        Me.LabelX12.Visible = False
        'txtHpName
        Me.txtHpName.Border.Class = "TextBoxBorder"
        Me.txtHpName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtHpName.Enabled = False
        Me.txtHpName.Location = New System.Drawing.Point(119, 32)
        Me.txtHpName.Name = "txtHpName"
        Me.txtHpName.PreventEnterBeep = True
        Me.txtHpName.Size = New System.Drawing.Size(354, 21)
        Me.txtHpName.TabIndex = 37
        'LabelX11
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX11.Location = New System.Drawing.Point(11, 32)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(90, 23)
        Me.LabelX11.TabIndex = 36
        Me.LabelX11.Text = "병원이름"
        Me.LabelX11.TextAlignment = System.Drawing.StringAlignment.Far
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(9, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 28)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "화면 표시 방법"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'PanelEx5
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx5.Controls.Add(Me.chkDaeGi)
        Me.PanelEx5.Controls.Add(Me.chkSayu)
        Me.PanelEx5.Controls.Add(Me.chkdgSound)
        Me.PanelEx5.Controls.Add(Me.chkNameProtect)
        Me.PanelEx5.Controls.Add(Me.LabelX25)
        Me.PanelEx5.Controls.Add(Me.LabelX23)
        Me.PanelEx5.Controls.Add(Me.LabelX3)
        Me.PanelEx5.Controls.Add(Me.LabelX9)
        Me.PanelEx5.Controls.Add(Me.cmbSkin)
        Me.PanelEx5.Controls.Add(Me.chkBR)
        Me.PanelEx5.Controls.Add(Me.LabelX7)
        Me.PanelEx5.Controls.Add(Me.sldDaegi)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Location = New System.Drawing.Point(11, 282)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(587, 153)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 35
        'chkDaeGi
        Me.chkDaeGi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDaeGi.Checked = True
        Me.chkDaeGi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDaeGi.CheckValue = "Y"
        Me.chkDaeGi.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkDaeGi.Location = New System.Drawing.Point(29, 99)
        Me.chkDaeGi.Name = "chkDaeGi"
        Me.chkDaeGi.Size = New System.Drawing.Size(121, 23)
        Me.chkDaeGi.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDaeGi.TabIndex = 62
        Me.chkDaeGi.Text = "대기자호출 여부"
        'chkSayu
        Me.chkSayu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSayu.Location = New System.Drawing.Point(478, 99)
        Me.chkSayu.Name = "chkSayu"
        Me.chkSayu.Size = New System.Drawing.Size(106, 23)
        Me.chkSayu.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkSayu.TabIndex = 61
        Me.chkSayu.Text = "내원사유 표시"
        'chkdgSound
        Me.chkdgSound.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkdgSound.Checked = True
        Me.chkdgSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkdgSound.CheckValue = "Y"
        Me.chkdgSound.Location = New System.Drawing.Point(158, 99)
        Me.chkdgSound.Name = "chkdgSound"
        Me.chkdgSound.Size = New System.Drawing.Size(121, 23)
        Me.chkdgSound.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkdgSound.TabIndex = 60
        Me.chkdgSound.Text = "대기자호출 음성"
        'chkNameProtect
        Me.chkNameProtect.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkNameProtect.Checked = True
        Me.chkNameProtect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkNameProtect.CheckValue = "Y"
        Me.chkNameProtect.Location = New System.Drawing.Point(369, 99)
        Me.chkNameProtect.Name = "chkNameProtect"
        Me.chkNameProtect.Size = New System.Drawing.Size(110, 23)
        Me.chkNameProtect.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkNameProtect.TabIndex = 59
        Me.chkNameProtect.Text = "대기자명 보호"
        'LabelX25
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Location = New System.Drawing.Point(331, 4)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(43, 23)
        Me.LabelX25.TabIndex = 58
        Me.LabelX25.Text = "5초"
        'LabelX23
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(540, 4)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(43, 23)
        Me.LabelX23.TabIndex = 57
        Me.LabelX23.Text = "10초"
        'LabelX3
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(121, 4)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(43, 23)
        Me.LabelX3.TabIndex = 56
        Me.LabelX3.Text = "0초"
        'LabelX9
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(41, 60)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(59, 23)
        Me.LabelX9.TabIndex = 39
        Me.LabelX9.Text = "스킨 설정"
        Me.LabelX9.TextAlignment = System.Drawing.StringAlignment.Far
        'cmbSkin
        Me.cmbSkin.DisplayMember = "Text"
        Me.cmbSkin.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbSkin.FormattingEnabled = True
        Me.cmbSkin.ItemHeight = 15
        Me.cmbSkin.Location = New System.Drawing.Point(120, 62)
        Me.cmbSkin.Name = "cmbSkin"
        Me.cmbSkin.Size = New System.Drawing.Size(119, 21)
        Me.cmbSkin.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmbSkin.TabIndex = 38
        'chkBR
        Me.chkBR.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkBR.Checked = True
        Me.chkBR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBR.CheckValue = "Y"
        Me.chkBR.Location = New System.Drawing.Point(282, 99)
        Me.chkBR.Name = "chkBR"
        Me.chkBR.Size = New System.Drawing.Size(100, 23)
        Me.chkBR.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkBR.TabIndex = 37
        Me.chkBR.Text = "보류표시"
        'LabelX7
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(-1, 25)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(103, 23)
        Me.LabelX7.TabIndex = 33
        Me.LabelX7.Text = "대기자 화면 변경"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Far
        'sldDaegi
        Me.sldDaegi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sldDaegi.LabelVisible = False
        Me.sldDaegi.Location = New System.Drawing.Point(122, 23)
        Me.sldDaegi.Name = "sldDaegi"
        Me.sldDaegi.Size = New System.Drawing.Size(440, 23)
        Me.sldDaegi.Step = 10
        Me.sldDaegi.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.sldDaegi.TabIndex = 0
        Me.sldDaegi.Text = "Slider1"
        Me.sldDaegi.Value = 50
        'tbSet01
        Me.tbSet01.AttachedControl = Me.TabControlPanel1
        Me.tbSet01.Name = "tbSet01"
        Me.tbSet01.Text = "화면 구성"
        'TabControlPanel3
        Me.TabControlPanel3.Controls.Add(Me.Label10)
        Me.TabControlPanel3.Controls.Add(Me.Label9)
        Me.TabControlPanel3.Controls.Add(Me.Label7)
        Me.TabControlPanel3.Controls.Add(Me.AdPanel)
        Me.TabControlPanel3.Controls.Add(Me.TvPanel)
        Me.TabControlPanel3.Controls.Add(Me.pnlVideo)
        Me.TabControlPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel3.Size = New System.Drawing.Size(610, 531)
        Me.TabControlPanel3.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel3.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel3.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel3.Style.GradientAngle = 90
        Me.TabControlPanel3.TabIndex = 9
        Me.TabControlPanel3.TabItem = Me.tbSet03
        'Label10
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label10.Location = New System.Drawing.Point(9, 322)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 28)
        Me.Label10.TabIndex = 89
        Me.Label10.Text = "병원정보 설정"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label9
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label9.Location = New System.Drawing.Point(9, 150)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(111, 28)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "기타영상 설정"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label7
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Location = New System.Drawing.Point(9, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 28)
        Me.Label7.TabIndex = 84
        Me.Label7.Text = "TV 설정"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'AdPanel
        Me.AdPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.AdPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.AdPanel.Controls.Add(Me.btnVimgDel5)
        Me.AdPanel.Controls.Add(Me.btnVimgDel4)
        Me.AdPanel.Controls.Add(Me.btnVimgDel3)
        Me.AdPanel.Controls.Add(Me.btnVimgDel2)
        Me.AdPanel.Controls.Add(Me.btnVimgDel1)
        Me.AdPanel.Controls.Add(Me.cmbadimg)
        Me.AdPanel.Controls.Add(Me.LabelX37)
        Me.AdPanel.Controls.Add(Me.pb_adimg5)
        Me.AdPanel.Controls.Add(Me.pb_adimg4)
        Me.AdPanel.Controls.Add(Me.pb_adimg3)
        Me.AdPanel.Controls.Add(Me.pb_adimg2)
        Me.AdPanel.Controls.Add(Me.btnVimgPath5)
        Me.AdPanel.Controls.Add(Me.txtVimgpath5)
        Me.AdPanel.Controls.Add(Me.LabelX36)
        Me.AdPanel.Controls.Add(Me.btnVimgPath4)
        Me.AdPanel.Controls.Add(Me.txtVimgpath4)
        Me.AdPanel.Controls.Add(Me.LabelX34)
        Me.AdPanel.Controls.Add(Me.btnVimgPath3)
        Me.AdPanel.Controls.Add(Me.txtVimgpath3)
        Me.AdPanel.Controls.Add(Me.LabelX33)
        Me.AdPanel.Controls.Add(Me.btnVimgPath2)
        Me.AdPanel.Controls.Add(Me.txtVimgpath2)
        Me.AdPanel.Controls.Add(Me.LabelX30)
        Me.AdPanel.Controls.Add(Me.pb_adimg1)
        Me.AdPanel.Controls.Add(Me.btnVimgPath1)
        Me.AdPanel.Controls.Add(Me.txtVimgpath1)
        Me.AdPanel.Controls.Add(Me.LabelX35)
        Me.AdPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.AdPanel.Location = New System.Drawing.Point(12, 339)
        Me.AdPanel.Name = "pnlAd"
        Me.AdPanel.Size = New System.Drawing.Size(587, 182)
        Me.AdPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.AdPanel.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.AdPanel.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AdPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.AdPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.AdPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.AdPanel.Style.GradientAngle = 90
        Me.AdPanel.TabIndex = 64
        'btnVimgDel5
        Me.btnVimgDel5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgDel5.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgDel5.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnVimgDel5.Location = New System.Drawing.Point(475, 152)
        Me.btnVimgDel5.Name = "btnVimgDel5"
        Me.btnVimgDel5.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgDel5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnVimgDel5.TabIndex = 66
        Me.btnVimgDel5.Text = "삭제"
        Me.btnVimgDel5.TextColor = System.Drawing.Color.White
        'btnVimgDel4
        Me.btnVimgDel4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgDel4.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgDel4.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnVimgDel4.Location = New System.Drawing.Point(475, 125)
        Me.btnVimgDel4.Name = "btnVimgDel4"
        Me.btnVimgDel4.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgDel4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnVimgDel4.TabIndex = 65
        Me.btnVimgDel4.Text = "삭제"
        Me.btnVimgDel4.TextColor = System.Drawing.Color.White
        'btnVimgDel3
        Me.btnVimgDel3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgDel3.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgDel3.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnVimgDel3.Location = New System.Drawing.Point(475, 98)
        Me.btnVimgDel3.Name = "btnVimgDel3"
        Me.btnVimgDel3.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgDel3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnVimgDel3.TabIndex = 64
        Me.btnVimgDel3.Text = "삭제"
        Me.btnVimgDel3.TextColor = System.Drawing.Color.White
        'btnVimgDel2
        Me.btnVimgDel2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgDel2.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgDel2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnVimgDel2.Location = New System.Drawing.Point(475, 71)
        Me.btnVimgDel2.Name = "btnVimgDel2"
        Me.btnVimgDel2.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgDel2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnVimgDel2.TabIndex = 63
        Me.btnVimgDel2.Text = "삭제"
        Me.btnVimgDel2.TextColor = System.Drawing.Color.White
        'btnVimgDel1
        Me.btnVimgDel1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgDel1.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgDel1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnVimgDel1.Location = New System.Drawing.Point(475, 44)
        Me.btnVimgDel1.Name = "btnVimgDel1"
        Me.btnVimgDel1.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgDel1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnVimgDel1.TabIndex = 62
        Me.btnVimgDel1.Text = "삭제"
        Me.btnVimgDel1.TextColor = System.Drawing.Color.White
        'cmbadimg
        Me.cmbadimg.DisplayMember = "Text"
        Me.cmbadimg.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbadimg.FormattingEnabled = True
        Me.cmbadimg.ItemHeight = 15
        Me.cmbadimg.Location = New System.Drawing.Point(122, 15)
        Me.cmbadimg.Name = "cmbadimg"
        Me.cmbadimg.Size = New System.Drawing.Size(75, 21)
        Me.cmbadimg.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmbadimg.TabIndex = 61
        'LabelX37
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Location = New System.Drawing.Point(19, 16)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(90, 23)
        Me.LabelX37.TabIndex = 60
        Me.LabelX37.Text = "광고교체속도"
        Me.LabelX37.TextAlignment = System.Drawing.StringAlignment.Far
        'pb_adimg5
        Me.pb_adimg5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg5.Location = New System.Drawing.Point(527, 152)
        Me.pb_adimg5.Name = "pb_adimg5"
        Me.pb_adimg5.Size = New System.Drawing.Size(36, 21)
        Me.pb_adimg5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg5.TabIndex = 58
        Me.pb_adimg5.TabStop = False
        'pb_adimg4
        Me.pb_adimg4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg4.Location = New System.Drawing.Point(527, 125)
        Me.pb_adimg4.Name = "pb_adimg4"
        Me.pb_adimg4.Size = New System.Drawing.Size(36, 21)
        Me.pb_adimg4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg4.TabIndex = 57
        Me.pb_adimg4.TabStop = False
        'pb_adimg3
        Me.pb_adimg3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg3.Location = New System.Drawing.Point(527, 98)
        Me.pb_adimg3.Name = "pb_adimg3"
        Me.pb_adimg3.Size = New System.Drawing.Size(36, 21)
        Me.pb_adimg3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg3.TabIndex = 56
        Me.pb_adimg3.TabStop = False
        'pb_adimg2
        Me.pb_adimg2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg2.Location = New System.Drawing.Point(527, 71)
        Me.pb_adimg2.Name = "pb_adimg2"
        Me.pb_adimg2.Size = New System.Drawing.Size(36, 21)
        Me.pb_adimg2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg2.TabIndex = 55
        Me.pb_adimg2.TabStop = False
        'btnVimgPath5
        Me.btnVimgPath5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgPath5.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgPath5.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnVimgPath5.Location = New System.Drawing.Point(428, 152)
        Me.btnVimgPath5.Name = "btnVimgPath5"
        Me.btnVimgPath5.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgPath5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnVimgPath5.TabIndex = 54
        Me.btnVimgPath5.Text = "경로"
        Me.btnVimgPath5.TextColor = System.Drawing.Color.White
        'txtVimgpath5
        Me.txtVimgpath5.Border.Class = "TextBoxBorder"
        Me.txtVimgpath5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVimgpath5.Location = New System.Drawing.Point(122, 152)
        Me.txtVimgpath5.Name = "txtVimgpath5"
        Me.txtVimgpath5.PreventEnterBeep = True
        Me.txtVimgpath5.Size = New System.Drawing.Size(300, 21)
        Me.txtVimgpath5.TabIndex = 53
        'LabelX36
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Location = New System.Drawing.Point(18, 152)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(90, 23)
        Me.LabelX36.TabIndex = 52
        Me.LabelX36.Text = "이미지 경로5"
        Me.LabelX36.TextAlignment = System.Drawing.StringAlignment.Far
        'btnVimgPath4
        Me.btnVimgPath4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgPath4.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgPath4.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnVimgPath4.Location = New System.Drawing.Point(428, 125)
        Me.btnVimgPath4.Name = "btnVimgPath4"
        Me.btnVimgPath4.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgPath4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnVimgPath4.TabIndex = 51
        Me.btnVimgPath4.Text = "경로"
        Me.btnVimgPath4.TextColor = System.Drawing.Color.White
        'txtVimgpath4
        Me.txtVimgpath4.Border.Class = "TextBoxBorder"
        Me.txtVimgpath4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVimgpath4.Location = New System.Drawing.Point(122, 125)
        Me.txtVimgpath4.Name = "txtVimgpath4"
        Me.txtVimgpath4.PreventEnterBeep = True
        Me.txtVimgpath4.Size = New System.Drawing.Size(300, 21)
        Me.txtVimgpath4.TabIndex = 50
        'LabelX34
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Location = New System.Drawing.Point(19, 125)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(90, 23)
        Me.LabelX34.TabIndex = 49
        Me.LabelX34.Text = "이미지 경로4"
        Me.LabelX34.TextAlignment = System.Drawing.StringAlignment.Far
        'btnVimgPath3
        Me.btnVimgPath3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgPath3.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgPath3.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnVimgPath3.Location = New System.Drawing.Point(428, 98)
        Me.btnVimgPath3.Name = "btnVimgPath3"
        Me.btnVimgPath3.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgPath3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnVimgPath3.TabIndex = 48
        Me.btnVimgPath3.Text = "경로"
        Me.btnVimgPath3.TextColor = System.Drawing.Color.White
        'txtVimgpath3
        Me.txtVimgpath3.Border.Class = "TextBoxBorder"
        Me.txtVimgpath3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVimgpath3.Location = New System.Drawing.Point(122, 98)
        Me.txtVimgpath3.Name = "txtVimgpath3"
        Me.txtVimgpath3.PreventEnterBeep = True
        Me.txtVimgpath3.Size = New System.Drawing.Size(300, 21)
        Me.txtVimgpath3.TabIndex = 47
        'LabelX33
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Location = New System.Drawing.Point(19, 98)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(90, 23)
        Me.LabelX33.TabIndex = 46
        Me.LabelX33.Text = "이미지 경로3"
        Me.LabelX33.TextAlignment = System.Drawing.StringAlignment.Far
        'btnVimgPath2
        Me.btnVimgPath2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgPath2.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgPath2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnVimgPath2.Location = New System.Drawing.Point(428, 71)
        Me.btnVimgPath2.Name = "btnVimgPath2"
        Me.btnVimgPath2.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgPath2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnVimgPath2.TabIndex = 45
        Me.btnVimgPath2.Text = "경로"
        Me.btnVimgPath2.TextColor = System.Drawing.Color.White
        'txtVimgpath2
        Me.txtVimgpath2.Border.Class = "TextBoxBorder"
        Me.txtVimgpath2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVimgpath2.Location = New System.Drawing.Point(122, 71)
        Me.txtVimgpath2.Name = "txtVimgpath2"
        Me.txtVimgpath2.PreventEnterBeep = True
        Me.txtVimgpath2.Size = New System.Drawing.Size(300, 21)
        Me.txtVimgpath2.TabIndex = 44
        'LabelX30
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Location = New System.Drawing.Point(19, 71)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(90, 23)
        Me.LabelX30.TabIndex = 43
        Me.LabelX30.Text = "이미지 경로2"
        Me.LabelX30.TextAlignment = System.Drawing.StringAlignment.Far
        'pb_adimg1
        Me.pb_adimg1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg1.Location = New System.Drawing.Point(527, 44)
        Me.pb_adimg1.Name = "pb_adimg1"
        Me.pb_adimg1.Size = New System.Drawing.Size(36, 21)
        Me.pb_adimg1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg1.TabIndex = 42
        Me.pb_adimg1.TabStop = False
        'btnVimgPath1
        Me.btnVimgPath1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgPath1.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgPath1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnVimgPath1.Location = New System.Drawing.Point(428, 44)
        Me.btnVimgPath1.Name = "btnVimgPath1"
        Me.btnVimgPath1.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgPath1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnVimgPath1.TabIndex = 41
        Me.btnVimgPath1.Text = "경로"
        Me.btnVimgPath1.TextColor = System.Drawing.Color.White
        'txtVimgpath1
        Me.txtVimgpath1.Border.Class = "TextBoxBorder"
        Me.txtVimgpath1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVimgpath1.Location = New System.Drawing.Point(122, 44)
        Me.txtVimgpath1.Name = "txtVimgpath1"
        Me.txtVimgpath1.PreventEnterBeep = True
        Me.txtVimgpath1.Size = New System.Drawing.Size(300, 21)
        Me.txtVimgpath1.TabIndex = 36
        'LabelX35
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Location = New System.Drawing.Point(19, 44)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(90, 23)
        Me.LabelX35.TabIndex = 33
        Me.LabelX35.Text = "이미지 경로1"
        Me.LabelX35.TextAlignment = System.Drawing.StringAlignment.Far
        'TvPanel
        Me.TvPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.TvPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TvPanel.Controls.Add(Me.LabelX38)
        Me.TvPanel.Controls.Add(Me.VideoGrabber)
        Me.TvPanel.Controls.Add(Me.cmbVideodevice)
        Me.TvPanel.Controls.Add(Me.btnTVvol)
        Me.TvPanel.Controls.Add(Me.LabelX31)
        Me.TvPanel.Controls.Add(Me.sld_tv)
        Me.TvPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.TvPanel.Location = New System.Drawing.Point(12, 39)
        Me.TvPanel.Name = "pnlTV"
        Me.TvPanel.Size = New System.Drawing.Size(587, 102)
        Me.TvPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.TvPanel.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.TvPanel.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TvPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TvPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.TvPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.TvPanel.Style.GradientAngle = 90
        Me.TvPanel.TabIndex = 53
        'LabelX38
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Location = New System.Drawing.Point(19, 18)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(90, 23)
        Me.LabelX38.TabIndex = 53
        Me.LabelX38.Text = "영상 장치 선택"
        Me.LabelX38.TextAlignment = System.Drawing.StringAlignment.Far
        'VideoGrabber
        Me.VideoGrabber.AdjustOverlayAspectRatio = True
        Me.VideoGrabber.AdjustPixelAspectRatio = True
        Me.VideoGrabber.Aero = VidGrab.TAero.DontCare
        Me.VideoGrabber.AnalogVideoStandard = -1
        Me.VideoGrabber.ApplicationPriority = VidGrab.TApplicationPriority.Normal
        Me.VideoGrabber.ASFAudioBitRate = -1
        Me.VideoGrabber.ASFAudioChannels = -1
        Me.VideoGrabber.ASFDeinterlaceMode = VidGrab.TASFDeinterlaceMode.Auto
        Me.VideoGrabber.ASFFixedFrameRate = False
        Me.VideoGrabber.ASFMediaServerPublishingPoint = ""
        Me.VideoGrabber.ASFMediaServerRemovePublishingPointAfterDisconnect = False
        Me.VideoGrabber.ASFMediaServerTemplatePublishingPoint = ""
        Me.VideoGrabber.ASFNetworkMaxUsers = 5
        Me.VideoGrabber.ASFNetworkPort = 0
        Me.VideoGrabber.ASFProfile = -1
        Me.VideoGrabber.ASFProfileFromCustomFile = ""
        Me.VideoGrabber.ASFProfileVersion = VidGrab.TASFProfileVersion.V8
        Me.VideoGrabber.ASFVideoBitRate = -1
        Me.VideoGrabber.ASFVideoFrameRate = 0.0R
        Me.VideoGrabber.ASFVideoHeight = -1
        Me.VideoGrabber.ASFVideoMaxKeyFrameSpacing = -1
        Me.VideoGrabber.ASFVideoQuality = -1
        Me.VideoGrabber.ASFVideoWidth = -1
        Me.VideoGrabber.AspectRatioToUse = -1.0R
        Me.VideoGrabber.AssociateAudioAndVideoDevices = False
        Me.VideoGrabber.AudioBalance = 0
        Me.VideoGrabber.AudioChannelRenderMode = VidGrab.TAudioChannelRenderMode.Auto
        Me.VideoGrabber.AudioCompressor = 0
        Me.VideoGrabber.AudioDevice = -1
        Me.VideoGrabber.AudioDeviceRendering = False
        Me.VideoGrabber.AudioFormat = VidGrab.TAudioFormat.NTSC
        Me.VideoGrabber.AudioInput = -1
        Me.VideoGrabber.AudioInputBalance = 0
        Me.VideoGrabber.AudioInputLevel = 50000
        Me.VideoGrabber.AudioInputMono = False
        Me.VideoGrabber.AudioPeakEvent = False
        Me.VideoGrabber.AudioRecording = False
        Me.VideoGrabber.AudioRenderer = -1
        Me.VideoGrabber.AudioSource = VidGrab.TAudioSource.Analog
        Me.VideoGrabber.AudioStreamNumber = -1
        Me.VideoGrabber.AudioSyncAdjustment = 0
        Me.VideoGrabber.AudioSyncAdjustmentEnabled = False
        Me.VideoGrabber.AudioVolume = 32767
        Me.VideoGrabber.AutoConnectRelatedPins = True
        Me.VideoGrabber.AutoFileName = VidGrab.TAutoFileName.YearMonthDayHourMinuteSecondsLeadingZero
        Me.VideoGrabber.AutoFileNameMinDigits = 6
        Me.VideoGrabber.AutoFilePrefix = "vg"
        Me.VideoGrabber.AutoRefreshPreview = False
        Me.VideoGrabber.AutoStartPlayer = True
        Me.VideoGrabber.AVIDurationUpdated = True
        Me.VideoGrabber.AVIFormatOpenDML = True
        Me.VideoGrabber.AVIFormatOpenDMLCompatibilityIndex = True
        Me.VideoGrabber.BackColor = System.Drawing.Color.DarkGray
        Me.VideoGrabber.BackgroundColor = 0
        Me.VideoGrabber.BufferCount = -1
        Me.VideoGrabber.BurstCount = 3
        Me.VideoGrabber.BurstInterval = 0
        Me.VideoGrabber.BurstMode = False
        Me.VideoGrabber.BurstType = VidGrab.TFrameCaptureDest.Preview
        Me.VideoGrabber.BusyCursor = VidGrab.TCursors.Busy
        Me.VideoGrabber.CameraControlSettings = True
        Me.VideoGrabber.CaptureFileExt = ""
        Me.VideoGrabber.ColorKey = 1048592
        Me.VideoGrabber.ColorKeyEnabled = False
        Me.VideoGrabber.CompressionMode = VidGrab.TCompressionMode.VOD
        Me.VideoGrabber.CompressionType = VidGrab.TCompressionType.WMV8
        Me.VideoGrabber.Cropping_Enabled = False
        Me.VideoGrabber.Cropping_Height = 120
        Me.VideoGrabber.Cropping_Outbounds = True
        Me.VideoGrabber.Cropping_Width = 160
        Me.VideoGrabber.Cropping_X = 0
        Me.VideoGrabber.Cropping_Y = 0
        Me.VideoGrabber.Cropping_Zoom = 1.0R
        Me.VideoGrabber.Display_Active = True
        Me.VideoGrabber.Display_AlphaBlendEnabled = False
        Me.VideoGrabber.Display_AlphaBlendValue = 180
        Me.VideoGrabber.Display_AspectRatio = VidGrab.TAspectRatio.Preserved
        Me.VideoGrabber.Display_AutoSize = False
        Me.VideoGrabber.Display_Embedded = True
        Me.VideoGrabber.Display_FullScreen = False
        Me.VideoGrabber.Display_Height = 240
        Me.VideoGrabber.Display_Left = 10
        Me.VideoGrabber.Display_Monitor = 0
        Me.VideoGrabber.Display_MouseMovesWindow = True
        Me.VideoGrabber.Display_PanScanRatio = 50
        Me.VideoGrabber.Display_StayOnTop = False
        Me.VideoGrabber.Display_Top = 10
        Me.VideoGrabber.Display_TransparentColorEnabled = False
        Me.VideoGrabber.Display_TransparentColorValue = 255
        Me.VideoGrabber.Display_VideoPortEnabled = True
        Me.VideoGrabber.Display_Visible = True
        Me.VideoGrabber.Display_Width = 320
        Me.VideoGrabber.DoubleBuffered = False
        Me.VideoGrabber.DroppedFramesPollingInterval = -1
        Me.VideoGrabber.DualDisplay_Active = False
        Me.VideoGrabber.DualDisplay_AlphaBlendEnabled = False
        Me.VideoGrabber.DualDisplay_AlphaBlendValue = 180
        Me.VideoGrabber.DualDisplay_AspectRatio = VidGrab.TAspectRatio.Preserved
        Me.VideoGrabber.DualDisplay_AutoSize = False
        Me.VideoGrabber.DualDisplay_Embedded = False
        Me.VideoGrabber.DualDisplay_FullScreen = False
        Me.VideoGrabber.DualDisplay_Height = 240
        Me.VideoGrabber.DualDisplay_Left = 20
        Me.VideoGrabber.DualDisplay_Monitor = 0
        Me.VideoGrabber.DualDisplay_MouseMovesWindow = True
        Me.VideoGrabber.DualDisplay_PanScanRatio = 50
        Me.VideoGrabber.DualDisplay_StayOnTop = False
        Me.VideoGrabber.DualDisplay_Top = 400
        Me.VideoGrabber.DualDisplay_TransparentColorEnabled = False
        Me.VideoGrabber.DualDisplay_TransparentColorValue = 255
        Me.VideoGrabber.DualDisplay_VideoPortEnabled = False
        Me.VideoGrabber.DualDisplay_Visible = True
        Me.VideoGrabber.DualDisplay_Width = 320
        Me.VideoGrabber.DVDateTimeEnabled = True
        Me.VideoGrabber.DVDiscontinuityMinimumInterval = 3
        Me.VideoGrabber.DVDTitle = 0
        Me.VideoGrabber.DVEncoder_VideoFormat = VidGrab.TDVVideoFormat.DV
        Me.VideoGrabber.DVEncoder_VideoResolution = VidGrab.TDVSize.FullSize_720x480
        Me.VideoGrabber.DVEncoder_VideoStandard = VidGrab.TDVVideoStandard.NTSC
        Me.VideoGrabber.DVRecordingInNativeFormatSeparatesStreams = False
        Me.VideoGrabber.DVReduceFrameRate = False
        Me.VideoGrabber.DVRgb219 = False
        Me.VideoGrabber.DVTimeCodeEnabled = True
        Me.VideoGrabber.Enabled = False
        Me.VideoGrabber.EventNotificationSynchrone = True
        Me.VideoGrabber.FixFlickerOrBlackCapture = False
        Me.VideoGrabber.FrameCaptureHeight = -1
        Me.VideoGrabber.FrameCaptureWidth = -1
        Me.VideoGrabber.FrameCaptureWithoutOverlay = False
        Me.VideoGrabber.FrameCaptureZoomSize = 100
        Me.VideoGrabber.FrameGrabber = VidGrab.TFrameGrabber.VideoFrameWizard
        Me.VideoGrabber.FrameGrabberRGBFormat = VidGrab.TFrameGrabberRGBFormat.ColorSpaceConversion
        Me.VideoGrabber.FrameNumberStartsFromZero = False
        Me.VideoGrabber.FrameRate = 0.0R
        Me.VideoGrabber.HoldRecording = False
        Me.VideoGrabber.ImageOverlay_AlphaBlend = False
        Me.VideoGrabber.ImageOverlay_AlphaBlendValue = 180
        Me.VideoGrabber.ImageOverlay_ChromaKey = False
        Me.VideoGrabber.ImageOverlay_ChromaKeyLeewayPercent = 25
        Me.VideoGrabber.ImageOverlay_ChromaKeyRGBColor = 0
        Me.VideoGrabber.ImageOverlay_Height = -1
        Me.VideoGrabber.ImageOverlay_LeftLocation = 10
        Me.VideoGrabber.ImageOverlay_RotationAngle = 0.0R
        Me.VideoGrabber.ImageOverlay_StretchToVideoSize = False
        Me.VideoGrabber.ImageOverlay_TopLocation = 10
        Me.VideoGrabber.ImageOverlay_Transparent = False
        Me.VideoGrabber.ImageOverlay_TransparentColorValue = 0
        Me.VideoGrabber.ImageOverlay_UseTransparentColor = False
        Me.VideoGrabber.ImageOverlay_Width = -1
        Me.VideoGrabber.ImageOverlayEnabled = False
        Me.VideoGrabber.ImageOverlaySelector = 0
        Me.VideoGrabber.IPCameraURL = ""
        Me.VideoGrabber.JPEGPerformance = VidGrab.TJPEGPerformance.Standard
        Me.VideoGrabber.JPEGProgressiveDisplay = False
        Me.VideoGrabber.JPEGQuality = 100
        Me.VideoGrabber.LicenseString = "N/A"
        Me.VideoGrabber.Location = New System.Drawing.Point(506, 14)
        Me.VideoGrabber.LogoDisplayed = False
        Me.VideoGrabber.LogoLayout = VidGrab.TLogoLayout.Mosaic_1_x_1
        Me.VideoGrabber.MixAudioSamples_CurrentSourceLevel = 100
        Me.VideoGrabber.MixAudioSamples_ExternalSourceLevel = 100
        Me.VideoGrabber.Mixer_MosaicColumns = 1
        Me.VideoGrabber.Mixer_MosaicLines = 1
        Me.VideoGrabber.MotionDetector_CompareBlue = True
        Me.VideoGrabber.MotionDetector_CompareGreen = True
        Me.VideoGrabber.MotionDetector_CompareRed = True
        Me.VideoGrabber.MotionDetector_Enabled = False
        Me.VideoGrabber.MotionDetector_GreyScale = False
        Me.VideoGrabber.MotionDetector_Grid = "5555555555 5555555555 5555555555 5555555555 5555555555 5555555555 5555555555 5555555555 5555555555 55" & _
            "55555555"
        Me.VideoGrabber.MotionDetector_MaxDetectionsPerSecond = 0.0R
        Me.VideoGrabber.MotionDetector_ReduceCPULoad = 1
        Me.VideoGrabber.MotionDetector_ReduceVideoNoise = False
        Me.VideoGrabber.MotionDetector_Triggered = False
        Me.VideoGrabber.MouseWheelEventEnabled = False
        Me.VideoGrabber.MpegStreamType = VidGrab.TMpegStreamType.MpegVideo
        Me.VideoGrabber.MultiplexedInputEmulation = True
        Me.VideoGrabber.MultiplexedRole = VidGrab.TMultiplexedRole.None
        Me.VideoGrabber.MultiplexedStabilizationDelay = 100
        Me.VideoGrabber.MultiplexedSwitchDelay = 0
        Me.VideoGrabber.Multiplexer = 0
        Me.VideoGrabber.MuteAudioRendering = False
        Me.VideoGrabber.Name = "VG1"
        Me.VideoGrabber.NetworkStreaming = VidGrab.TNetworkStreaming.None
        Me.VideoGrabber.NetworkStreamingType = VidGrab.TNetworkStreamingType.Custom
        Me.VideoGrabber.NormalCursor = VidGrab.TCursors.Normal
        Me.VideoGrabber.NotificationMethod = VidGrab.TNotificationMethod.OnMainThread
        Me.VideoGrabber.NotificationPriority = VidGrab.TThreadPriority.AboveNormal
        Me.VideoGrabber.NotificationSleepTime = -1
        Me.VideoGrabber.OverlayAfterTransform = False
        Me.VideoGrabber.PlayerAudioRendering = True
        Me.VideoGrabber.PlayerDuration = CType(1, Long)
        Me.VideoGrabber.PlayerDVSize = VidGrab.TDVSize.FullSize_720x480
        Me.VideoGrabber.PlayerFastSeekSpeedRatio = 4
        Me.VideoGrabber.PlayerFileName = ""
        Me.VideoGrabber.PlayerForcedCodec = ""
        Me.VideoGrabber.PlayerFramePosition = CType(1, Long)
        Me.VideoGrabber.PlayerRefreshPausedDisplay = False
        Me.VideoGrabber.PlayerRefreshPausedDisplayFrameRate = 0.0R
        Me.VideoGrabber.PlayerSpeedRatio = 1.0R
        Me.VideoGrabber.PlayerTimePosition = CType(0, Long)
        Me.VideoGrabber.PlayerTrackBarSynchrone = False
        Me.VideoGrabber.PlaylistIndex = 0
        Me.VideoGrabber.PreallocCapFileCopiedAfterRecording = True
        Me.VideoGrabber.PreallocCapFileEnabled = False
        Me.VideoGrabber.PreallocCapFileName = ""
        Me.VideoGrabber.PreallocCapFileSizeInMB = 100
        Me.VideoGrabber.PreviewZoomSize = 100
        Me.VideoGrabber.QuickDeviceInitialization = False
        Me.VideoGrabber.RawAudioSampleCapture = False
        Me.VideoGrabber.RawCaptureAsyncEvent = True
        Me.VideoGrabber.RawSampleCaptureLocation = VidGrab.TRawSampleCaptureLocation.BeforeCompression
        Me.VideoGrabber.RawVideoSampleCapture = False
        Me.VideoGrabber.RecordingAudioBitRate = -1
        Me.VideoGrabber.RecordingBacktimedFramesCount = 0
        Me.VideoGrabber.RecordingCanPause = False
        Me.VideoGrabber.RecordingFileName = ""
        Me.VideoGrabber.RecordingInNativeFormat = True
        Me.VideoGrabber.RecordingMethod = VidGrab.TRecordingMethod.MicrosoftDirectShow
        Me.VideoGrabber.RecordingOnMotion_Enabled = False
        Me.VideoGrabber.RecordingOnMotion_MotionThreshold = 0.0R
        Me.VideoGrabber.RecordingOnMotion_NoMotionPauseDelayMs = 5000
        Me.VideoGrabber.RecordingPauseCreatesNewFile = False
        Me.VideoGrabber.RecordingSize = VidGrab.TRecordingSize.LowestResolution
        Me.VideoGrabber.RecordingTimer = VidGrab.TRecordingTimer.None
        Me.VideoGrabber.RecordingTimerInterval = 0
        Me.VideoGrabber.RecordingVideoBitRate = -1
        Me.VideoGrabber.Reencoding_IncludeAudioStream = True
        Me.VideoGrabber.Reencoding_IncludeVideoStream = True
        Me.VideoGrabber.Reencoding_Method = VidGrab.TRecordingMethod.MicrosoftDirectShow
        Me.VideoGrabber.Reencoding_NewVideoClip = ""
        Me.VideoGrabber.Reencoding_SourceVideoClip = ""
        Me.VideoGrabber.Reencoding_StartFrame = CType(-1, Long)
        Me.VideoGrabber.Reencoding_StartTime = CType(-1, Long)
        Me.VideoGrabber.Reencoding_StopFrame = CType(-1, Long)
        Me.VideoGrabber.Reencoding_StopTime = CType(-1, Long)
        Me.VideoGrabber.Reencoding_UseAudioCompressor = False
        Me.VideoGrabber.Reencoding_UseFrameGrabber = True
        Me.VideoGrabber.Reencoding_UseVideoCompressor = False
        Me.VideoGrabber.Reencoding_WMVOutput = False
        Me.VideoGrabber.ScreenRecordingLayeredWindows = False
        Me.VideoGrabber.ScreenRecordingMonitor = 0
        Me.VideoGrabber.ScreenRecordingNonVisibleWindows = False
        Me.VideoGrabber.ScreenRecordingThroughClipboard = False
        Me.VideoGrabber.ScreenRecordingWithCursor = True
        Me.VideoGrabber.SendToDV_DeviceIndex = -1
        Me.VideoGrabber.Size = New System.Drawing.Size(68, 37)
        Me.VideoGrabber.SpeakerBalance = 1925370160
        Me.VideoGrabber.SpeakerControl = False
        Me.VideoGrabber.SpeakerVolume = CType(1925370160, Long)
        Me.VideoGrabber.StoragePath = "C:\talneTro\cspInfo\cspInfo"
        Me.VideoGrabber.StoreDeviceSettingsInRegistry = True
        Me.VideoGrabber.SyncCommands = True
        Me.VideoGrabber.SynchronizationRole = VidGrab.TSynchronizationRole.None
        Me.VideoGrabber.Synchronized = False
        Me.VideoGrabber.SyncPreview = VidGrab.TSyncPreview.DontCare
        Me.VideoGrabber.TabIndex = 52
        Me.VideoGrabber.TextOverlay_Align = VidGrab.TTextOverlayAlign.TopLeft
        Me.VideoGrabber.TextOverlay_BkColor = 16777215
        Me.VideoGrabber.TextOverlay_Enabled = False
        Me.VideoGrabber.TextOverlay_Font = -2113250686
        Me.VideoGrabber.TextOverlay_FontColor = 16776960
        Me.VideoGrabber.TextOverlay_Left = 0
        Me.VideoGrabber.TextOverlay_Right = -1
        Me.VideoGrabber.TextOverlay_Scrolling = False
        Me.VideoGrabber.TextOverlay_ScrollingSpeed = 1
        Me.VideoGrabber.TextOverlay_Selector = 0
        Me.VideoGrabber.TextOverlay_Shadow = True
        Me.VideoGrabber.TextOverlay_ShadowColor = 0
        Me.VideoGrabber.TextOverlay_ShadowDirection = VidGrab.TCardinalDirection.SE
        Me.VideoGrabber.TextOverlay_String = resources.GetString("VG1.TextOverlay_String")
        Me.VideoGrabber.TextOverlay_Top = 0
        Me.VideoGrabber.TextOverlay_Transparent = True
        Me.VideoGrabber.ThirdPartyDeinterlacer = ""
        Me.VideoGrabber.TranslateMouseCoordinates = True
        Me.VideoGrabber.TunerFrequency = -1
        Me.VideoGrabber.TunerMode = VidGrab.TTunerMode.Cable
        Me.VideoGrabber.TVChannel = 0
        Me.VideoGrabber.TVCountryCode = 0
        Me.VideoGrabber.TVTunerInputType = VidGrab.TTunerInputType.Cable
        Me.VideoGrabber.TVUseFrequencyOverrides = False
        Me.VideoGrabber.UseClock = True
        Me.VideoGrabber.VCRHorizontalLocking = False
        Me.VideoGrabber.Version = "v8.5 build 8.5.2.2 - March 28, 2011 - Copyright ©2002-2011 Datastead"
        Me.VideoGrabber.VideoCompression_DataRate = -1
        Me.VideoGrabber.VideoCompression_KeyFrameRate = 15
        Me.VideoGrabber.VideoCompression_PFramesPerKeyFrame = 0
        Me.VideoGrabber.VideoCompression_Quality = 1.0R
        Me.VideoGrabber.VideoCompression_WindowSize = -1
        Me.VideoGrabber.VideoCompressor = 0
        Me.VideoGrabber.VideoControlSettings = True
        Me.VideoGrabber.VideoCursor = VidGrab.TCursors.Normal
        Me.VideoGrabber.VideoDevice = -1
        Me.VideoGrabber.VideoFormat = -1
        Me.VideoGrabber.VideoFromImages_BitmapsSortedBy = VidGrab.TFileSort.Name
        Me.VideoGrabber.VideoFromImages_RepeatIndefinitely = False
        Me.VideoGrabber.VideoFromImages_SourceDirectory = "C:\talneTro\cspInfo\cspInfo"
        Me.VideoGrabber.VideoFromImages_TemporaryFile = "SetOfBitmaps01.dat"
        Me.VideoGrabber.VideoInput = -1
        Me.VideoGrabber.VideoProcessing_Brightness = 0
        Me.VideoGrabber.VideoProcessing_Contrast = 0
        Me.VideoGrabber.VideoProcessing_Deinterlacing = VidGrab.TVideoDeinterlacing.None
        Me.VideoGrabber.VideoProcessing_FlipHorizontal = False
        Me.VideoGrabber.VideoProcessing_FlipVertical = False
        Me.VideoGrabber.VideoProcessing_GrayScale = False
        Me.VideoGrabber.VideoProcessing_Hue = 0
        Me.VideoGrabber.VideoProcessing_InvertColors = False
        Me.VideoGrabber.VideoProcessing_Pixellization = 1
        Me.VideoGrabber.VideoProcessing_Rotation = VidGrab.TVideoRotation.None
        Me.VideoGrabber.VideoProcessing_RotationCustomAngle = 45.5R
        Me.VideoGrabber.VideoProcessing_Saturation = 0
        Me.VideoGrabber.VideoQualitySettings = True
        Me.VideoGrabber.VideoRenderer = VidGrab.TVideoRenderer.Default
        Me.VideoGrabber.VideoRendererExternal = VidGrab.TVideoRendererExternal.None
        Me.VideoGrabber.VideoRendererExternalIndex = -1
        Me.VideoGrabber.VideoSize = -1
        Me.VideoGrabber.VideoSource = VidGrab.TVideoSource.Analog
        Me.VideoGrabber.VideoSource_FileOrURL = ""
        Me.VideoGrabber.VideoSource_FileOrURL_StartTime = CType(-1, Long)
        Me.VideoGrabber.VideoSource_FileOrURL_StopTime = CType(-1, Long)
        Me.VideoGrabber.VideoSubtype = -1
        Me.VideoGrabber.VideoVisibleWhenStopped = False
        Me.VideoGrabber.VirtualAudioStreamControl = -1
        Me.VideoGrabber.VirtualVideoStreamControl = -1
        Me.VideoGrabber.Visible = False
        Me.VideoGrabber.VuMeter = VidGrab.TVuMeter.Display
        Me.VideoGrabber.WebcamStillCaptureButton = VidGrab.TWebcamStillCaptureButton.TextOverlay
        Me.VideoGrabber.ZoomCoeff = 1000
        Me.VideoGrabber.ZoomXCenter = 0
        Me.VideoGrabber.ZoomYCenter = 0
        'cmbVideodevice
        Me.cmbVideodevice.DisplayMember = "Text"
        Me.cmbVideodevice.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbVideodevice.FormattingEnabled = True
        Me.cmbVideodevice.ItemHeight = 15
        Me.cmbVideodevice.Location = New System.Drawing.Point(121, 18)
        Me.cmbVideodevice.Name = "cmbVideodevice"
        Me.cmbVideodevice.Size = New System.Drawing.Size(377, 21)
        Me.cmbVideodevice.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmbVideodevice.TabIndex = 51
        'btnTVvol
        Me.btnTVvol.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    End Sub

End Class
