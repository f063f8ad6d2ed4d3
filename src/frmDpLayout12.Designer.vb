<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDpLayout12
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDpLayout12))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.lblTime = New DevComponents.DotNetBar.LabelX()
        Me.pbBack2 = New System.Windows.Forms.PictureBox()
        Me.lblDate = New DevComponents.DotNetBar.LabelX()
        Me.pbBack = New System.Windows.Forms.PictureBox()
        Me.lblHpName = New DevComponents.DotNetBar.LabelX()
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.txtInfo = New DevComponents.DotNetBar.LabelX()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.pnl_video3 = New DevComponents.DotNetBar.PanelEx()
        Me.pb_adimg5 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg4 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg3 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg2 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg1 = New System.Windows.Forms.PictureBox()
        Me.pnl_video2 = New DevComponents.DotNetBar.PanelEx()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.pnl_video1 = New DevComponents.DotNetBar.PanelEx()
        Me.VideoGrabber1 = New VidGrab.VideoGrabber()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_img1 = New System.Windows.Forms.Timer(Me.components)
        Me.ElementHost1 = New System.Windows.Forms.Integration.ElementHost()
        Me.MediaElementWPF1 = New cspControls.MediaElementWPF()
        Me.pnlTop.SuspendLayout()
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.pnl_video3.SuspendLayout()
        CType(Me.pb_adimg5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_video2.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_video1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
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
        Me.pnlTop.Size = New System.Drawing.Size(871, 81)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 32
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.White
        Me.btnclose.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.ForeColor = System.Drawing.Color.Gray
        Me.btnclose.Location = New System.Drawing.Point(845, 3)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(23, 23)
        Me.btnclose.TabIndex = 4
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
        Me.lblTime.Location = New System.Drawing.Point(719, 53)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(151, 27)
        Me.lblTime.TabIndex = 3
        Me.lblTime.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'pbBack2
        '
        Me.pbBack2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbBack2.Image = CType(resources.GetObject("pbBack2.Image"), System.Drawing.Image)
        Me.pbBack2.Location = New System.Drawing.Point(704, 0)
        Me.pbBack2.Name = "pbBack2"
        Me.pbBack2.Size = New System.Drawing.Size(167, 81)
        Me.pbBack2.TabIndex = 7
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
        Me.lblDate.Location = New System.Drawing.Point(1, 53)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(152, 27)
        Me.lblDate.TabIndex = 5
        '
        'pbBack
        '
        Me.pbBack.Image = CType(resources.GetObject("pbBack.Image"), System.Drawing.Image)
        Me.pbBack.Location = New System.Drawing.Point(0, 0)
        Me.pbBack.Name = "pbBack"
        Me.pbBack.Size = New System.Drawing.Size(167, 81)
        Me.pbBack.TabIndex = 6
        Me.pbBack.TabStop = False
        '
        'lblHpName
        '
        Me.lblHpName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.lblHpName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblHpName.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblHpName.FontBold = True
        Me.lblHpName.ForeColor = System.Drawing.Color.White
        Me.lblHpName.Location = New System.Drawing.Point(280, 3)
        Me.lblHpName.Name = "lblHpName"
        Me.lblHpName.Size = New System.Drawing.Size(311, 78)
        Me.lblHpName.TabIndex = 2
        Me.lblHpName.Text = "하늘 의료원"
        Me.lblHpName.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlBottom
        '
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlBottom.Controls.Add(Me.txtInfo)
        Me.pnlBottom.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 540)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(871, 120)
        Me.pnlBottom.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBottom.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlBottom.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlBottom.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBottom.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBottom.Style.GradientAngle = 90
        Me.pnlBottom.TabIndex = 39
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
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 81)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnl_video3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnl_video2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnl_video1)
        Me.SplitContainer1.Size = New System.Drawing.Size(871, 459)
        Me.SplitContainer1.SplitterDistance = 435
        Me.SplitContainer1.TabIndex = 40
        '
        'pnl_video3
        '
        Me.pnl_video3.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_video3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnl_video3.Controls.Add(Me.pb_adimg5)
        Me.pnl_video3.Controls.Add(Me.pb_adimg4)
        Me.pnl_video3.Controls.Add(Me.pb_adimg3)
        Me.pnl_video3.Controls.Add(Me.pb_adimg2)
        Me.pnl_video3.Controls.Add(Me.pb_adimg1)
        Me.pnl_video3.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_video3.Location = New System.Drawing.Point(133, 4)
        Me.pnl_video3.Name = "pnl_video3"
        Me.pnl_video3.Size = New System.Drawing.Size(137, 452)
        Me.pnl_video3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_video3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnl_video3.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnl_video3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnl_video3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_video3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_video3.Style.GradientAngle = 90
        Me.pnl_video3.TabIndex = 47
        Me.pnl_video3.Visible = False
        '
        'pb_adimg5
        '
        Me.pb_adimg5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pb_adimg5.Location = New System.Drawing.Point(0, 0)
        Me.pb_adimg5.Name = "pb_adimg5"
        Me.pb_adimg5.Size = New System.Drawing.Size(137, 452)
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
        Me.pb_adimg4.Size = New System.Drawing.Size(137, 452)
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
        Me.pb_adimg3.Size = New System.Drawing.Size(137, 452)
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
        Me.pb_adimg2.Size = New System.Drawing.Size(137, 452)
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
        Me.pb_adimg1.Size = New System.Drawing.Size(137, 452)
        Me.pb_adimg1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg1.TabIndex = 0
        Me.pb_adimg1.TabStop = False
        '
        'pnl_video2
        '
        Me.pnl_video2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_video2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnl_video2.Controls.Add(Me.ElementHost1)
        Me.pnl_video2.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.pnl_video2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_video2.Location = New System.Drawing.Point(238, 7)
        Me.pnl_video2.Name = "pnl_video2"
        Me.pnl_video2.Size = New System.Drawing.Size(108, 435)
        Me.pnl_video2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_video2.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.pnl_video2.Style.BackColor2.Color = System.Drawing.Color.Transparent
        Me.pnl_video2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_video2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_video2.Style.GradientAngle = 90
        Me.pnl_video2.TabIndex = 49
        Me.pnl_video2.Visible = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(108, 435)
        Me.AxWindowsMediaPlayer1.TabIndex = 0
        '
        'pnl_video1
        '
        Me.pnl_video1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_video1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnl_video1.Controls.Add(Me.VideoGrabber1)
        Me.pnl_video1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_video1.Location = New System.Drawing.Point(26, 7)
        Me.pnl_video1.Name = "pnl_video1"
        Me.pnl_video1.Size = New System.Drawing.Size(150, 446)
        Me.pnl_video1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_video1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnl_video1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnl_video1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnl_video1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_video1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_video1.Style.GradientAngle = 90
        Me.pnl_video1.TabIndex = 50
        Me.pnl_video1.Text = "PanelEx1"
        Me.pnl_video1.Visible = False
        '
        'VideoGrabber1
        '
        Me.VideoGrabber1.AdjustOverlayAspectRatio = True
        Me.VideoGrabber1.AdjustPixelAspectRatio = True
        Me.VideoGrabber1.Aero = VidGrab.TAero.auto
        Me.VideoGrabber1.AnalogVideoStandard = -1
        Me.VideoGrabber1.ApplicationPriority = VidGrab.TApplicationPriority.Normal
        Me.VideoGrabber1.ASFAudioBitRate = -1
        Me.VideoGrabber1.ASFAudioChannels = -1
        Me.VideoGrabber1.ASFDeinterlaceMode = VidGrab.TASFDeinterlaceMode.AutoFieldCount
        Me.VideoGrabber1.ASFFixedFrameRate = False
        Me.VideoGrabber1.ASFMediaServerPublishingPoint = ""
        Me.VideoGrabber1.ASFMediaServerRemovePublishingPointAfterDisconnect = False
        Me.VideoGrabber1.ASFMediaServerTemplatePublishingPoint = ""
        Me.VideoGrabber1.ASFNetworkMaxUsers = 5
        Me.VideoGrabber1.ASFNetworkPort = 0
        Me.VideoGrabber1.ASFProfile = -1
        Me.VideoGrabber1.ASFProfileFromCustomFile = ""
        Me.VideoGrabber1.ASFProfileVersion = VidGrab.TASFProfileVersion.asfSecurityVersion1
        Me.VideoGrabber1.ASFVideoBitRate = -1
        Me.VideoGrabber1.ASFVideoFrameRate = 0.0R
        Me.VideoGrabber1.ASFVideoHeight = -1
        Me.VideoGrabber1.ASFVideoMaxKeyFrameSpacing = -1
        Me.VideoGrabber1.ASFVideoQuality = -1
        Me.VideoGrabber1.ASFVideoWidth = -1
        Me.VideoGrabber1.AspectRatioToUse = -1.0R
        Me.VideoGrabber1.AssociateAudioAndVideoDevices = False
        Me.VideoGrabber1.AudioBalance = 0
        Me.VideoGrabber1.AudioChannelRenderMode = VidGrab.TAudioChannelRenderMode.Stereo
        Me.VideoGrabber1.AudioCompressor = 0
        Me.VideoGrabber1.AudioDevice = -1
        Me.VideoGrabber1.AudioDeviceRendering = True
        Me.VideoGrabber1.AudioFormat = VidGrab.TAudioFormat.Automatic
        Me.VideoGrabber1.AudioInput = -1
        Me.VideoGrabber1.AudioInputBalance = 0
        Me.VideoGrabber1.AudioInputLevel = 50000
        Me.VideoGrabber1.AudioInputMono = False
        Me.VideoGrabber1.AudioPeakEvent = False
        Me.VideoGrabber1.AudioRecording = False
        Me.VideoGrabber1.AudioRenderer = -1
        Me.VideoGrabber1.AudioSource = VidGrab.TAudioSource.asNoSpecialFunction
        Me.VideoGrabber1.AudioStreamNumber = -1
        Me.VideoGrabber1.AudioSyncAdjustment = 0
        Me.VideoGrabber1.AudioSyncAdjustmentEnabled = False
        Me.VideoGrabber1.AudioVolume = 32767
        Me.VideoGrabber1.AutoConnectRelatedPins = True
        Me.VideoGrabber1.AutoFileName = VidGrab.TAutoFileName.afHour
        Me.VideoGrabber1.AutoFileNameMinDigits = 6
        Me.VideoGrabber1.AutoFilePrefix = "vg"
        Me.VideoGrabber1.AutoRefreshPreview = False
        Me.VideoGrabber1.AutoStartPlayer = True
        Me.VideoGrabber1.AVIDurationUpdated = True
        Me.VideoGrabber1.AVIFormatOpenDML = True
        Me.VideoGrabber1.AVIFormatOpenDMLCompatibilityIndex = True
        Me.VideoGrabber1.BackColor = System.Drawing.Color.DarkGray
        Me.VideoGrabber1.BackgroundColor = 0
        Me.VideoGrabber1.BufferCount = -1
        Me.VideoGrabber1.BurstCount = 3
        Me.VideoGrabber1.BurstInterval = 0
        Me.VideoGrabber1.BurstMode = False
        Me.VideoGrabber1.BurstType = VidGrab.TFrameCaptureDest.fcToJPEGOrBitmap
        Me.VideoGrabber1.BusyCursor = VidGrab.TCursors.crHourGlass
        Me.VideoGrabber1.CameraControlSettings = True
        Me.VideoGrabber1.CaptureFileExt = ""
        Me.VideoGrabber1.ColorKey = 1048592
        Me.VideoGrabber1.ColorKeyEnabled = False
        Me.VideoGrabber1.CompressionMode = VidGrab.TCompressionMode.cmNoCompression
        Me.VideoGrabber1.CompressionType = VidGrab.TCompressionType.ctUncompressed
        Me.VideoGrabber1.Cropping_Enabled = False
        Me.VideoGrabber1.Cropping_Height = 120
        Me.VideoGrabber1.Cropping_Outbounds = True
        Me.VideoGrabber1.Cropping_Width = 160
        Me.VideoGrabber1.Cropping_X = 0
        Me.VideoGrabber1.Cropping_Y = 0
        Me.VideoGrabber1.Cropping_Zoom = 1.0R
        Me.VideoGrabber1.Display_Active = True
        Me.VideoGrabber1.Display_AlphaBlendEnabled = False
        Me.VideoGrabber1.Display_AlphaBlendValue = 180
        Me.VideoGrabber1.Display_AspectRatio = VidGrab.TAspectRatio.arAuto
        Me.VideoGrabber1.Display_AutoSize = False
        Me.VideoGrabber1.Display_Embedded = True
        Me.VideoGrabber1.Display_FullScreen = False
        Me.VideoGrabber1.Display_Height = 240
        Me.VideoGrabber1.Display_Left = 10
        Me.VideoGrabber1.Display_Monitor = 0
        Me.VideoGrabber1.Display_MouseMovesWindow = True
        Me.VideoGrabber1.Display_PanScanRatio = 50
        Me.VideoGrabber1.Display_StayOnTop = False
        Me.VideoGrabber1.Display_Top = 10
        Me.VideoGrabber1.Display_TransparentColorEnabled = False
        Me.VideoGrabber1.Display_TransparentColorValue = 255
        Me.VideoGrabber1.Display_VideoPortEnabled = True
        Me.VideoGrabber1.Display_Visible = True
        Me.VideoGrabber1.Display_Width = 320
        Me.VideoGrabber1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VideoGrabber1.DoubleBuffered = False
        Me.VideoGrabber1.DroppedFramesPollingInterval = -1
        Me.VideoGrabber1.DualDisplay_Active = False
        Me.VideoGrabber1.DualDisplay_AlphaBlendEnabled = False
        Me.VideoGrabber1.DualDisplay_AlphaBlendValue = 180
        Me.VideoGrabber1.DualDisplay_AspectRatio = VidGrab.TAspectRatio.arAuto
        Me.VideoGrabber1.DualDisplay_AutoSize = False
        Me.VideoGrabber1.DualDisplay_Embedded = False
        Me.VideoGrabber1.DualDisplay_FullScreen = False
        Me.VideoGrabber1.DualDisplay_Height = 240
        Me.VideoGrabber1.DualDisplay_Left = 20
        Me.VideoGrabber1.DualDisplay_Monitor = 0
        Me.VideoGrabber1.DualDisplay_MouseMovesWindow = True
        Me.VideoGrabber1.DualDisplay_PanScanRatio = 50
        Me.VideoGrabber1.DualDisplay_StayOnTop = False
        Me.VideoGrabber1.DualDisplay_Top = 400
        Me.VideoGrabber1.DualDisplay_TransparentColorEnabled = False
        Me.VideoGrabber1.DualDisplay_TransparentColorValue = 255
        Me.VideoGrabber1.DualDisplay_VideoPortEnabled = False
        Me.VideoGrabber1.DualDisplay_Visible = True
        Me.VideoGrabber1.DualDisplay_Width = 320
        Me.VideoGrabber1.DVDateTimeEnabled = True
        Me.VideoGrabber1.DVDiscontinuityMinimumInterval = 3
        Me.VideoGrabber1.DVDTitle = 0
        Me.VideoGrabber1.DVEncoder_VideoFormat = VidGrab.TDVVideoFormat.VideoType_dvNtsc
        Me.VideoGrabber1.DVEncoder_VideoResolution = VidGrab.TDVSize.d1
        Me.VideoGrabber1.DVEncoder_VideoStandard = VidGrab.TDVVideoStandard.Ntsc
        Me.VideoGrabber1.DVRecordingInNativeFormatSeparatesStreams = False
        Me.VideoGrabber1.DVReduceFrameRate = False
        Me.VideoGrabber1.DVRgb219 = False
        Me.VideoGrabber1.DVTimeCodeEnabled = True
        Me.VideoGrabber1.EventNotificationSynchrone = True
        Me.VideoGrabber1.FixFlickerOrBlackCapture = False
        Me.VideoGrabber1.FrameCaptureHeight = -1
        Me.VideoGrabber1.FrameCaptureWidth = -1
        Me.VideoGrabber1.FrameCaptureWithoutOverlay = False
        Me.VideoGrabber1.FrameCaptureZoomSize = 100
        Me.VideoGrabber1.FrameGrabber = VidGrab.TFrameGrabber.WinformImaging
        Me.VideoGrabber1.FrameGrabberRGBFormat = VidGrab.TFrameGrabberRGBFormat.RGB_24bpp
        Me.VideoGrabber1.FrameNumberStartsFromZero = False
        Me.VideoGrabber1.FrameRate = 0.0R
        Me.VideoGrabber1.HoldRecording = False
        Me.VideoGrabber1.ImageOverlay_AlphaBlend = False
        Me.VideoGrabber1.ImageOverlay_AlphaBlendValue = 180
        Me.VideoGrabber1.ImageOverlay_ChromaKey = False
        Me.VideoGrabber1.ImageOverlay_ChromaKeyLeewayPercent = 25
        Me.VideoGrabber1.ImageOverlay_ChromaKeyRGBColor = 0
        Me.VideoGrabber1.ImageOverlay_Height = -1
        Me.VideoGrabber1.ImageOverlay_LeftLocation = 10
        Me.VideoGrabber1.ImageOverlay_RotationAngle = 0.0R
        Me.VideoGrabber1.ImageOverlay_StretchToVideoSize = False
        Me.VideoGrabber1.ImageOverlay_TopLocation = 10
        Me.VideoGrabber1.ImageOverlay_Transparent = False
        Me.VideoGrabber1.ImageOverlay_TransparentColorValue = 0
        Me.VideoGrabber1.ImageOverlay_UseTransparentColor = False
        Me.VideoGrabber1.ImageOverlay_Width = -1
        Me.VideoGrabber1.ImageOverlayEnabled = False
        Me.VideoGrabber1.ImageOverlaySelector = 0
        Me.VideoGrabber1.IPCameraURL = ""
        Me.VideoGrabber1.JPEGPerformance = VidGrab.TJPEGPerformance.jpPerformance
        Me.VideoGrabber1.JPEGProgressiveDisplay = False
        Me.VideoGrabber1.JPEGQuality = 100
        Me.VideoGrabber1.LicenseString = "VIDEOGRABBER_LICENSE_KEY"
        Me.VideoGrabber1.Location = New System.Drawing.Point(0, 0)
        Me.VideoGrabber1.LogoDisplayed = False
        Me.VideoGrabber1.LogoLayout = VidGrab.TLogoLayout.loCentered
        Me.VideoGrabber1.MixAudioSamples_CurrentSourceLevel = 100
        Me.VideoGrabber1.MixAudioSamples_ExternalSourceLevel = 100
        Me.VideoGrabber1.Mixer_MosaicColumns = 1
        Me.VideoGrabber1.Mixer_MosaicLines = 1
        Me.VideoGrabber1.MotionDetector_CompareBlue = True
        Me.VideoGrabber1.MotionDetector_CompareGreen = True
        Me.VideoGrabber1.MotionDetector_CompareRed = True
        Me.VideoGrabber1.MotionDetector_Enabled = False
        Me.VideoGrabber1.MotionDetector_GreyScale = False
        Me.VideoGrabber1.MotionDetector_Grid = "5555555555 5555555555 5555555555 5555555555 5555555555 5555555555 5555555555 55555" & _
    "55555 5555555555 5555555555"
        Me.VideoGrabber1.MotionDetector_MaxDetectionsPerSecond = 0.0R
        Me.VideoGrabber1.MotionDetector_ReduceCPULoad = 1
        Me.VideoGrabber1.MotionDetector_ReduceVideoNoise = False
        Me.VideoGrabber1.MotionDetector_Triggered = False
        Me.VideoGrabber1.MouseWheelEventEnabled = False
        Me.VideoGrabber1.MpegStreamType = VidGrab.TMpegStreamType.MPEG1VideoCD
        Me.VideoGrabber1.MultiplexedInputEmulation = True
        Me.VideoGrabber1.MultiplexedRole = VidGrab.TMultiplexedRole.NonMultiplexed
        Me.VideoGrabber1.MultiplexedStabilizationDelay = 100
        Me.VideoGrabber1.MultiplexedSwitchDelay = 0
        Me.VideoGrabber1.Multiplexer = 0
        Me.VideoGrabber1.MuteAudioRendering = False
        Me.VideoGrabber1.Name = "VideoGrabber1"
        Me.VideoGrabber1.NetworkStreaming = VidGrab.TNetworkStreaming.nsNone
        Me.VideoGrabber1.NetworkStreamingType = VidGrab.TNetworkStreamingType.RTP_ASF
        Me.VideoGrabber1.NormalCursor = VidGrab.TCursors.crDefault
        Me.VideoGrabber1.NotificationMethod = VidGrab.TNotificationMethod.messages
        Me.VideoGrabber1.NotificationPriority = VidGrab.TThreadPriority.tpNormal
        Me.VideoGrabber1.NotificationSleepTime = -1
        Me.VideoGrabber1.OverlayAfterTransform = False
        Me.VideoGrabber1.PlayerAudioRendering = True
        Me.VideoGrabber1.PlayerDuration = CType(1, Long)
        Me.VideoGrabber1.PlayerDVSize = VidGrab.TDVSize.d1
        Me.VideoGrabber1.PlayerFastSeekSpeedRatio = 4
        Me.VideoGrabber1.PlayerFileName = ""
        Me.VideoGrabber1.PlayerForcedCodec = ""
        Me.VideoGrabber1.PlayerFramePosition = CType(1, Long)
        Me.VideoGrabber1.PlayerRefreshPausedDisplay = False
        Me.VideoGrabber1.PlayerRefreshPausedDisplayFrameRate = 0.0R
        Me.VideoGrabber1.PlayerSpeedRatio = 1.0R
        Me.VideoGrabber1.PlayerTimePosition = CType(0, Long)
        Me.VideoGrabber1.PlayerTrackBarSynchrone = False
        Me.VideoGrabber1.PlaylistIndex = 0
        Me.VideoGrabber1.PreallocCapFileCopiedAfterRecording = True
        Me.VideoGrabber1.PreallocCapFileEnabled = False
        Me.VideoGrabber1.PreallocCapFileName = ""
        Me.VideoGrabber1.PreallocCapFileSizeInMB = 100
        Me.VideoGrabber1.PreviewZoomSize = 100
        Me.VideoGrabber1.QuickDeviceInitialization = False
        Me.VideoGrabber1.RawAudioSampleCapture = False
        Me.VideoGrabber1.RawCaptureAsyncEvent = True
        Me.VideoGrabber1.RawSampleCaptureLocation = VidGrab.TRawSampleCaptureLocation.wsFilter
        Me.VideoGrabber1.RawVideoSampleCapture = False
        Me.VideoGrabber1.RecordingAudioBitRate = -1
        Me.VideoGrabber1.RecordingBacktimedFramesCount = 0
        Me.VideoGrabber1.RecordingCanPause = False
        Me.VideoGrabber1.RecordingFileName = ""
        Me.VideoGrabber1.RecordingInNativeFormat = True
        Me.VideoGrabber1.RecordingMethod = VidGrab.TRecordingMethod.rmNoTrick
        Me.VideoGrabber1.RecordingOnMotion_Enabled = False
        Me.VideoGrabber1.RecordingOnMotion_MotionThreshold = 0.0R
        Me.VideoGrabber1.RecordingOnMotion_NoMotionPauseDelayMs = 5000
        Me.VideoGrabber1.RecordingPauseCreatesNewFile = False
        Me.VideoGrabber1.RecordingSize = VidGrab.TRecordingSize.UsingCaptureFormat
        Me.VideoGrabber1.RecordingTimer = VidGrab.TRecordingTimer.AtOnce
        Me.VideoGrabber1.RecordingTimerInterval = 0
        Me.VideoGrabber1.RecordingVideoBitRate = -1
        Me.VideoGrabber1.Reencoding_IncludeAudioStream = True
        Me.VideoGrabber1.Reencoding_IncludeVideoStream = True
        Me.VideoGrabber1.Reencoding_Method = VidGrab.TRecordingMethod.rmNoTrick
        Me.VideoGrabber1.Reencoding_NewVideoClip = ""
        Me.VideoGrabber1.Reencoding_SourceVideoClip = ""
        Me.VideoGrabber1.Reencoding_StartFrame = CType(-1, Long)
        Me.VideoGrabber1.Reencoding_StartTime = CType(-1, Long)
        Me.VideoGrabber1.Reencoding_StopFrame = CType(-1, Long)
        Me.VideoGrabber1.Reencoding_StopTime = CType(-1, Long)
        Me.VideoGrabber1.Reencoding_UseAudioCompressor = False
        Me.VideoGrabber1.Reencoding_UseFrameGrabber = True
        Me.VideoGrabber1.Reencoding_UseVideoCompressor = False
        Me.VideoGrabber1.Reencoding_WMVOutput = False
        Me.VideoGrabber1.ScreenRecordingLayeredWindows = False
        Me.VideoGrabber1.ScreenRecordingMonitor = 0
        Me.VideoGrabber1.ScreenRecordingNonVisibleWindows = False
        Me.VideoGrabber1.ScreenRecordingThroughClipboard = False
        Me.VideoGrabber1.ScreenRecordingWithCursor = True
        Me.VideoGrabber1.SendToDV_DeviceIndex = -1
        Me.VideoGrabber1.Size = New System.Drawing.Size(150, 446)
        Me.VideoGrabber1.SpeakerBalance = 82257382
        Me.VideoGrabber1.SpeakerControl = False
        Me.VideoGrabber1.SpeakerVolume = 82257382
        Me.VideoGrabber1.StoragePath = "C:\talneTro\cspInfo\cspInfo"
        Me.VideoGrabber1.StoreDeviceSettingsInRegistry = True
        Me.VideoGrabber1.SyncCommands = True
        Me.VideoGrabber1.SynchronizationRole = VidGrab.TSynchronizationRole.AutoSynchronize
        Me.VideoGrabber1.Synchronized = False
        Me.VideoGrabber1.SyncPreview = VidGrab.TSyncPreview.OnTimer
        Me.VideoGrabber1.TabIndex = 0
        Me.VideoGrabber1.TextOverlay_Align = VidGrab.TTextOverlayAlign.taTopLeft
        Me.VideoGrabber1.TextOverlay_BkColor = 16777215
        Me.VideoGrabber1.TextOverlay_Enabled = False
        Me.VideoGrabber1.TextOverlay_Font = -133554440
        Me.VideoGrabber1.TextOverlay_FontColor = 16776960
        Me.VideoGrabber1.TextOverlay_Left = 0
        Me.VideoGrabber1.TextOverlay_Right = -1
        Me.VideoGrabber1.TextOverlay_Scrolling = False
        Me.VideoGrabber1.TextOverlay_ScrollingSpeed = 1
        Me.VideoGrabber1.TextOverlay_Selector = 0
        Me.VideoGrabber1.TextOverlay_Shadow = True
        Me.VideoGrabber1.TextOverlay_ShadowColor = 0
        Me.VideoGrabber1.TextOverlay_ShadowDirection = VidGrab.TCardinalDirection.sdBottomRight
        Me.VideoGrabber1.TextOverlay_String = resources.GetString("VideoGrabber1.TextOverlay_String")
        Me.VideoGrabber1.TextOverlay_Top = 0
        Me.VideoGrabber1.TextOverlay_Transparent = True
        Me.VideoGrabber1.ThirdPartyDeinterlacer = ""
        Me.VideoGrabber1.TranslateMouseCoordinates = True
        Me.VideoGrabber1.TunerFrequency = -1
        Me.VideoGrabber1.TunerMode = VidGrab.TTunerMode.tmFrequency
        Me.VideoGrabber1.TVChannel = 0
        Me.VideoGrabber1.TVCountryCode = 0
        Me.VideoGrabber1.TVTunerInputType = VidGrab.TTunerInputType.tiTVTuner
        Me.VideoGrabber1.TVUseFrequencyOverrides = False
        Me.VideoGrabber1.UseClock = True
        Me.VideoGrabber1.VCRHorizontalLocking = False
        Me.VideoGrabber1.Version = "v8.5 build 8.5.2.2 - March 28, 2011 - Copyright ©2002-2011 Datastead"
        Me.VideoGrabber1.VideoCompression_DataRate = -1
        Me.VideoGrabber1.VideoCompression_KeyFrameRate = 15
        Me.VideoGrabber1.VideoCompression_PFramesPerKeyFrame = 0
        Me.VideoGrabber1.VideoCompression_Quality = 1.0R
        Me.VideoGrabber1.VideoCompression_WindowSize = -1
        Me.VideoGrabber1.VideoCompressor = 0
        Me.VideoGrabber1.VideoControlSettings = True
        Me.VideoGrabber1.VideoCursor = VidGrab.TCursors.crDefault
        Me.VideoGrabber1.VideoDevice = -1
        Me.VideoGrabber1.VideoFormat = -1
        Me.VideoGrabber1.VideoFromImages_BitmapsSortedBy = VidGrab.TFileSort.ascending
        Me.VideoGrabber1.VideoFromImages_RepeatIndefinitely = False
        Me.VideoGrabber1.VideoFromImages_SourceDirectory = "C:\talneTro\cspInfo\cspInfo"
        Me.VideoGrabber1.VideoFromImages_TemporaryFile = "SetOfBitmaps01.dat"
        Me.VideoGrabber1.VideoInput = -1
        Me.VideoGrabber1.VideoProcessing_Brightness = 0
        Me.VideoGrabber1.VideoProcessing_Contrast = 0
        Me.VideoGrabber1.VideoProcessing_Deinterlacing = VidGrab.TVideoDeinterlacing.viFrameWeaving
        Me.VideoGrabber1.VideoProcessing_FlipHorizontal = False
        Me.VideoGrabber1.VideoProcessing_FlipVertical = False
        Me.VideoGrabber1.VideoProcessing_GrayScale = False
        Me.VideoGrabber1.VideoProcessing_Hue = 0
        Me.VideoGrabber1.VideoProcessing_InvertColors = False
        Me.VideoGrabber1.VideoProcessing_Pixellization = 1
        Me.VideoGrabber1.VideoProcessing_Rotation = VidGrab.TVideoRotation.viNoRotation
        Me.VideoGrabber1.VideoProcessing_RotationCustomAngle = 45.5R
        Me.VideoGrabber1.VideoProcessing_Saturation = 0
        Me.VideoGrabber1.VideoQualitySettings = True
        Me.VideoGrabber1.VideoRenderer = VidGrab.TVideoRenderer.rdDirectShow
        Me.VideoGrabber1.VideoRendererExternal = VidGrab.TVideoRendererExternal.rdExtNone
        Me.VideoGrabber1.VideoRendererExternalIndex = -1
        Me.VideoGrabber1.VideoSize = -1
        Me.VideoGrabber1.VideoSource = VidGrab.TVideoSource.vsVideoInput
        Me.VideoGrabber1.VideoSource_FileOrURL = ""
        Me.VideoGrabber1.VideoSource_FileOrURL_StartTime = CType(-1, Long)
        Me.VideoGrabber1.VideoSource_FileOrURL_StopTime = CType(-1, Long)
        Me.VideoGrabber1.VideoSubtype = -1
        Me.VideoGrabber1.VideoVisibleWhenStopped = False
        Me.VideoGrabber1.VirtualAudioStreamControl = -1
        Me.VideoGrabber1.VirtualVideoStreamControl = -1
        Me.VideoGrabber1.VuMeter = VidGrab.TVuMeter.vuHorizRightToLeft
        Me.VideoGrabber1.WebcamStillCaptureButton = VidGrab.TWebcamStillCaptureButton.wcNone
        Me.VideoGrabber1.ZoomCoeff = 1000
        Me.VideoGrabber1.ZoomXCenter = 0
        Me.VideoGrabber1.ZoomYCenter = 0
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
        'Timer4
        '
        Me.Timer4.Interval = 10000
        '
        'Timer_img1
        '
        Me.Timer_img1.Interval = 5000
        '
        'ElementHost1
        '
        Me.ElementHost1.BackColor = System.Drawing.Color.Black
        Me.ElementHost1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElementHost1.Location = New System.Drawing.Point(0, 0)
        Me.ElementHost1.Name = "ElementHost1"
        Me.ElementHost1.Size = New System.Drawing.Size(108, 435)
        Me.ElementHost1.TabIndex = 1
        Me.ElementHost1.Text = "ElementHost1"
        Me.ElementHost1.Child = Me.MediaElementWPF1
        '
        'frmDpLayout12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BottomLeftCornerSize = 0
        Me.BottomRightCornerSize = 0
        Me.ClientSize = New System.Drawing.Size(871, 660)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDpLayout12"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "병원정보 + 영상"
        Me.TopLeftCornerSize = 0
        Me.TopMost = True
        Me.TopRightCornerSize = 0
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.pnl_video3.ResumeLayout(False)
        CType(Me.pb_adimg5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_video2.ResumeLayout(False)
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_video1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents lblTime As DevComponents.DotNetBar.LabelX
    Friend WithEvents pbBack2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDate As DevComponents.DotNetBar.LabelX
    Friend WithEvents pbBack As System.Windows.Forms.PictureBox
    Friend WithEvents lblHpName As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlBottom As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents pnl_video3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pb_adimg1 As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_video2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnl_video1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents VideoGrabber1 As VidGrab.VideoGrabber
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents pb_adimg5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_adimg4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_adimg3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_adimg2 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer_img1 As System.Windows.Forms.Timer
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents ElementHost1 As System.Windows.Forms.Integration.ElementHost
    Friend MediaElementWPF1 As cspControls.MediaElementWPF

End Class
