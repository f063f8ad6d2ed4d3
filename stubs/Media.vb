' Stand-in for the media devices and renderers the forms use, which no registry serves and which render
' nothing here: the AxWMPLib/WMPLib player control, the VidGrab capture control (its device list read from
' this machine's /dev/video* capture devices), the SpeechLib voice and the pelnodexControls.MediaElementWPF
' video element. Each keeps what it is told.

Namespace WMPLib
    Public Class PlayerSettings
        Public Property volume As Integer
        Public Property mute As Boolean
    End Class
End Namespace

Namespace AxWMPLib
    ''' <summary>
    ''' Inherits a plain Control rather than AxHost, so no Windows Media Player ActiveX control is
    ''' created and the form only gets an empty control; the real generated wrapper derives from
    ''' AxHost and hosts the player, which draws video in that area.
    ''' </summary>
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private closed As Boolean

        ''' <summary>
        ''' The volume and mute values are only stored here and change no sound; on the real player,
        ''' setting them changes the audible output at once.
        ''' </summary>
        Public ReadOnly Property settings As New WMPLib.PlayerSettings
        Public Property uiMode As String
        ''' <summary>
        ''' Setting URL only keeps the string; the real player opens that media and, since its
        ''' autoStart setting is on by default, starts playing it.
        ''' </summary>
        Public Property URL As String
        ''' <summary>
        ''' Kept but never applied here; on an AxHost-based wrapper this property carries the hosted
        ''' control's persisted state and restores it.
        ''' </summary>
        Public Property OcxState As AxHost.State

        ''' <summary>
        ''' Only sets a flag, and URL keeps its value; the real close() stops playback and releases
        ''' the current media.
        ''' </summary>
        Public Sub close()
            closed = True
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace VidGrab
    Public Enum TAero
        [Aero_Supported]
        [auto]
        [DontCare]
    End Enum

    Public Enum TApplicationPriority
        [Normal]
    End Enum

    Public Enum TASFDeinterlaceMode
        [Automatic]
        [AutoFieldCount]
        [Auto]
    End Enum

    Public Enum TASFProfileVersion
        [vWMDefault]
        [asfSecurityVersion1]
        [V8]
    End Enum

    Public Enum TAudioChannelRenderMode
        [Both]
        [Stereo]
        [Auto]
    End Enum

    Public Enum TAudioFormat
        [Stereo]
        [Automatic]
        [NTSC]
    End Enum

    Public Enum TAudioSource
        [audioNone]
        [asNoSpecialFunction]
        [Analog]
    End Enum

    Public Enum TAutoFileName
        [None]
        [afHour]
        [YearMonthDayHourMinuteSecondsLeadingZero]
    End Enum

    Public Enum TFrameCaptureDest
        [fcBitmap]
        [fcToJPEGOrBitmap]
        [Preview]
    End Enum

    Public Enum TCursors
        [crHourGlass]
        [crDefault]
        [Busy]
        [Normal]
    End Enum

    Public Enum TCompressionMode
        [Automatic]
        [cmNoCompression]
        [VOD]
    End Enum

    Public Enum TCompressionType
        [ctNone]
        [ctUncompressed]
        [WMV8]
    End Enum

    Public Enum TAspectRatio
        [arEmbedded]
        [arAuto]
        [Preserved]
    End Enum

    Public Enum TDVVideoFormat
        [dvf_SD_DVSD]
        [VideoType_dvNtsc]
        [DV]
    End Enum

    Public Enum TDVSize
        [dv_SIZE_DEFAULT]
        [d1]
        [FullSize_720x480]
    End Enum

    Public Enum TDVVideoStandard
        [dvs_Default]
        [Ntsc]
    End Enum

    Public Enum TFrameGrabber
        [CaptureFrame]
        [WinformImaging]
        [VideoFrameWizard]
    End Enum

    Public Enum TFrameGrabberRGBFormat
        [d3rgb32]
        [RGB_24bpp]
        [ColorSpaceConversion]
    End Enum

    Public Enum TJPEGPerformance
        [jpHigh]
        [jpPerformance]
        [Standard]
    End Enum

    Public Enum TLogoLayout
        [Standard]
        [loCentered]
        [Mosaic_1_x_1]
    End Enum

    Public Enum TMpegStreamType
        [mpegSystemStream]
        [MPEG1VideoCD]
        [MpegVideo]
    End Enum

    Public Enum TMultiplexedRole
        [mux_None]
        [NonMultiplexed]
        [None]
    End Enum

    Public Enum TNetworkStreaming
        [ns_Disabled]
        [nsNone]
        [None]
    End Enum

    Public Enum TNetworkStreamingType
        [st_UDP]
        [RTP_ASF]
        [Custom]
    End Enum

    Public Enum TNotificationMethod
        [Timer]
        [messages]
        [OnMainThread]
    End Enum

    Public Enum TThreadPriority
        [tpNormal]
        [AboveNormal]
    End Enum

    Public Enum TRawSampleCaptureLocation
        [BeforeRenderer]
        [wsFilter]
        [BeforeCompression]
    End Enum

    Public Enum TRecordingMethod
        [rmSaveToMemory]
        [rmNoTrick]
        [MicrosoftDirectShow]
    End Enum

    Public Enum TRecordingSize
        [Default]
        [UsingCaptureFormat]
        [LowestResolution]
    End Enum

    Public Enum TRecordingTimer
        [None]
        [AtOnce]
    End Enum

    Public Enum TSynchronizationRole
        [syn_Not_Synchronized]
        [AutoSynchronize]
        [None]
    End Enum

    Public Enum TSyncPreview
        [syncOnCapture]
        [OnTimer]
        [DontCare]
    End Enum

    Public Enum TTextOverlayAlign
        [tx_Left]
        [taTopLeft]
        [TopLeft]
    End Enum

    Public Enum TCardinalDirection
        [SE]
        [sdBottomRight]
    End Enum

    Public Enum TTunerMode
        [tm_TUNER_ANALOG_TV]
        [tmFrequency]
        [Cable]
    End Enum

    Public Enum TTunerInputType
        [ti_Cable]
        [tiTVTuner]
        [Cable]
    End Enum

    Public Enum TFileSort
        [fsNone]
        [ascending]
        [Name]
    End Enum

    Public Enum TVideoDeinterlacing
        [vdi_Off]
        [viFrameWeaving]
        [None]
    End Enum

    Public Enum TVideoRotation
        [vrot_None]
        [viNoRotation]
        [None]
    End Enum

    Public Enum TVideoRenderer
        [VMR7_Windowed]
        [rdDirectShow]
        [Default]
    End Enum

    Public Enum TVideoRendererExternal
        [None]
        [rdExtNone]
    End Enum

    Public Enum TVideoSource
        [videoNone]
        [vsVideoInput]
        [Analog]
    End Enum

    Public Enum TVuMeter
        [PostFiltering]
        [vuHorizRightToLeft]
        [Display]
    End Enum

    Public Enum TWebcamStillCaptureButton
        [None]
        [wcNone]
        [TextOverlay]
    End Enum
    Public Class VideoGrabber
        Inherits Control

        Private previewing As Boolean
        Private playerClosed As Boolean

        Public Property AudioVolume As Integer
        Public Property MuteAudioRendering As Boolean
        Public Property VideoDevice As Integer = -1

        Public Shadows Property DoubleBuffered As Boolean
            Get
                Return MyBase.DoubleBuffered
            End Get
            Set(value As Boolean)
                MyBase.DoubleBuffered = value
            End Set
        End Property

        ''' The machine's video capture devices, one per line (CRLF between them), in /dev/videoN order.
        Public ReadOnly Property VideoDevices As String
            Get
                Dim names As New List(Of String)
                If IO.Directory.Exists("/dev") Then
                    Dim devices = IO.Directory.GetFileSystemEntries("/dev", "video*").
                        Where(Function(p) Not IO.Directory.Exists(p) AndAlso IsNumeric(IO.Path.GetFileName(p).Substring(5))).
                        OrderBy(Function(p) CInt(IO.Path.GetFileName(p).Substring(5)))
                    For Each device In devices
                        Dim nameFile = IO.Path.Combine("/sys/class/video4linux", IO.Path.GetFileName(device), "name")
                        names.Add(If(IO.File.Exists(nameFile), IO.File.ReadAllText(nameFile).Trim(), IO.Path.GetFileName(device)))
                    Next
                End If
                Return String.Join(vbCrLf, names)
            End Get
        End Property

        Public Sub StartPreview()
            previewing = True
        End Sub

        Public Sub [Stop]()
            previewing = False
        End Sub

        Public Sub ClosePlayer()
            playerClosed = True
        End Sub

        Public Property AdjustOverlayAspectRatio As Boolean
        Public Property AdjustPixelAspectRatio As Boolean
        Public Property Aero As TAero
        Public Property AnalogVideoStandard As Integer
        Public Property ApplicationPriority As TApplicationPriority
        Public Property ASFAudioBitRate As Integer
        Public Property ASFAudioChannels As Integer
        Public Property ASFDeinterlaceMode As TASFDeinterlaceMode
        Public Property ASFFixedFrameRate As Boolean
        Public Property ASFMediaServerPublishingPoint As String
        Public Property ASFMediaServerRemovePublishingPointAfterDisconnect As Boolean
        Public Property ASFMediaServerTemplatePublishingPoint As String
        Public Property ASFNetworkMaxUsers As Integer
        Public Property ASFNetworkPort As Integer
        Public Property ASFProfile As Integer
        Public Property ASFProfileFromCustomFile As String
        Public Property ASFProfileVersion As TASFProfileVersion
        Public Property ASFVideoBitRate As Integer
        Public Property ASFVideoFrameRate As Double
        Public Property ASFVideoHeight As Integer
        Public Property ASFVideoMaxKeyFrameSpacing As Integer
        Public Property ASFVideoQuality As Integer
        Public Property ASFVideoWidth As Integer
        Public Property AspectRatioToUse As Double
        Public Property AssociateAudioAndVideoDevices As Boolean
        Public Property AudioBalance As Integer
        Public Property AudioChannelRenderMode As TAudioChannelRenderMode
        Public Property AudioCompressor As Integer
        Public Property AudioDevice As Integer
        Public Property AudioDeviceRendering As Boolean
        Public Property AudioFormat As TAudioFormat
        Public Property AudioInput As Integer
        Public Property AudioInputBalance As Integer
        Public Property AudioInputLevel As Integer
        Public Property AudioInputMono As Boolean
        Public Property AudioPeakEvent As Boolean
        Public Property AudioRecording As Boolean
        Public Property AudioRenderer As Integer
        Public Property AudioSource As TAudioSource
        Public Property AudioStreamNumber As Integer
        Public Property AudioSyncAdjustment As Integer
        Public Property AudioSyncAdjustmentEnabled As Boolean
        Public Property AutoConnectRelatedPins As Boolean
        Public Property AutoFileName As TAutoFileName
        Public Property AutoFileNameMinDigits As Integer
        Public Property AutoFilePrefix As String
        Public Property AutoRefreshPreview As Boolean
        Public Property AutoStartPlayer As Boolean
        Public Property AVIDurationUpdated As Boolean
        Public Property AVIFormatOpenDML As Boolean
        Public Property AVIFormatOpenDMLCompatibilityIndex As Boolean
        Public Property BackgroundColor As Integer
        Public Property BufferCount As Integer
        Public Property BurstCount As Integer
        Public Property BurstInterval As Integer
        Public Property BurstMode As Boolean
        Public Property BurstType As TFrameCaptureDest
        Public Property BusyCursor As TCursors
        Public Property CameraControlSettings As Boolean
        Public Property CaptureFileExt As String
        Public Property ColorKey As Integer
        Public Property ColorKeyEnabled As Boolean
        Public Property CompressionMode As TCompressionMode
        Public Property CompressionType As TCompressionType
        Public Property Cropping_Enabled As Boolean
        Public Property Cropping_Height As Integer
        Public Property Cropping_Outbounds As Boolean
        Public Property Cropping_Width As Integer
        Public Property Cropping_X As Integer
        Public Property Cropping_Y As Integer
        Public Property Cropping_Zoom As Double
        Public Property Display_Active As Boolean
        Public Property Display_AlphaBlendEnabled As Boolean
        Public Property Display_AlphaBlendValue As Integer
        Public Property Display_AspectRatio As TAspectRatio
        Public Property Display_AutoSize As Boolean
        Public Property Display_Embedded As Boolean
        Public Property Display_FullScreen As Boolean
        Public Property Display_Height As Integer
        Public Property Display_Left As Integer
        Public Property Display_Monitor As Integer
        Public Property Display_MouseMovesWindow As Boolean
        Public Property Display_PanScanRatio As Integer
        Public Property Display_StayOnTop As Boolean
        Public Property Display_Top As Integer
        Public Property Display_TransparentColorEnabled As Boolean
        Public Property Display_TransparentColorValue As Integer
        Public Property Display_VideoPortEnabled As Boolean
        Public Property Display_Visible As Boolean
        Public Property Display_Width As Integer
        Public Property DroppedFramesPollingInterval As Integer
        Public Property DualDisplay_Active As Boolean
        Public Property DualDisplay_AlphaBlendEnabled As Boolean
        Public Property DualDisplay_AlphaBlendValue As Integer
        Public Property DualDisplay_AspectRatio As TAspectRatio
        Public Property DualDisplay_AutoSize As Boolean
        Public Property DualDisplay_Embedded As Boolean
        Public Property DualDisplay_FullScreen As Boolean
        Public Property DualDisplay_Height As Integer
        Public Property DualDisplay_Left As Integer
        Public Property DualDisplay_Monitor As Integer
        Public Property DualDisplay_MouseMovesWindow As Boolean
        Public Property DualDisplay_PanScanRatio As Integer
        Public Property DualDisplay_StayOnTop As Boolean
        Public Property DualDisplay_Top As Integer
        Public Property DualDisplay_TransparentColorEnabled As Boolean
        Public Property DualDisplay_TransparentColorValue As Integer
        Public Property DualDisplay_VideoPortEnabled As Boolean
        Public Property DualDisplay_Visible As Boolean
        Public Property DualDisplay_Width As Integer
        Public Property DVDateTimeEnabled As Boolean
        Public Property DVDiscontinuityMinimumInterval As Integer
        Public Property DVDTitle As Integer
        Public Property DVEncoder_VideoFormat As TDVVideoFormat
        Public Property DVEncoder_VideoResolution As TDVSize
        Public Property DVEncoder_VideoStandard As TDVVideoStandard
        Public Property DVRecordingInNativeFormatSeparatesStreams As Boolean
        Public Property DVReduceFrameRate As Boolean
        Public Property DVRgb219 As Boolean
        Public Property DVTimeCodeEnabled As Boolean
        Public Property EventNotificationSynchrone As Boolean
        Public Property FixFlickerOrBlackCapture As Boolean
        Public Property FrameCaptureHeight As Integer
        Public Property FrameCaptureWidth As Integer
        Public Property FrameCaptureWithoutOverlay As Boolean
        Public Property FrameCaptureZoomSize As Integer
        Public Property FrameGrabber As TFrameGrabber
        Public Property FrameGrabberRGBFormat As TFrameGrabberRGBFormat
        Public Property FrameNumberStartsFromZero As Boolean
        Public Property FrameRate As Double
        Public Property HoldRecording As Boolean
        Public Property ImageOverlay_AlphaBlend As Boolean
        Public Property ImageOverlay_AlphaBlendValue As Integer
        Public Property ImageOverlay_ChromaKey As Boolean
        Public Property ImageOverlay_ChromaKeyLeewayPercent As Integer
        Public Property ImageOverlay_ChromaKeyRGBColor As Integer
        Public Property ImageOverlay_Height As Integer
        Public Property ImageOverlay_LeftLocation As Integer
        Public Property ImageOverlay_RotationAngle As Double
        Public Property ImageOverlay_StretchToVideoSize As Boolean
        Public Property ImageOverlay_TopLocation As Integer
        Public Property ImageOverlay_Transparent As Boolean
        Public Property ImageOverlay_TransparentColorValue As Integer
        Public Property ImageOverlay_UseTransparentColor As Boolean
        Public Property ImageOverlay_Width As Integer
        Public Property ImageOverlayEnabled As Boolean
        Public Property ImageOverlaySelector As Integer
        Public Property IPCameraURL As String
        Public Property JPEGPerformance As TJPEGPerformance
        Public Property JPEGProgressiveDisplay As Boolean
        Public Property JPEGQuality As Integer
        Public Property LicenseString As String
        Public Property LogoDisplayed As Boolean
        Public Property LogoLayout As TLogoLayout
        Public Property MixAudioSamples_CurrentSourceLevel As Integer
        Public Property MixAudioSamples_ExternalSourceLevel As Integer
        Public Property Mixer_MosaicColumns As Integer
        Public Property Mixer_MosaicLines As Integer
        Public Property MotionDetector_CompareBlue As Boolean
        Public Property MotionDetector_CompareGreen As Boolean
        Public Property MotionDetector_CompareRed As Boolean
        Public Property MotionDetector_Enabled As Boolean
        Public Property MotionDetector_GreyScale As Boolean
        Public Property MotionDetector_Grid As String
        Public Property MotionDetector_MaxDetectionsPerSecond As Double
        Public Property MotionDetector_ReduceCPULoad As Integer
        Public Property MotionDetector_ReduceVideoNoise As Boolean
        Public Property MotionDetector_Triggered As Boolean
        Public Property MouseWheelEventEnabled As Boolean
        Public Property MpegStreamType As TMpegStreamType
        Public Property MultiplexedInputEmulation As Boolean
        Public Property MultiplexedRole As TMultiplexedRole
        Public Property MultiplexedStabilizationDelay As Integer
        Public Property MultiplexedSwitchDelay As Integer
        Public Property Multiplexer As Integer
        Public Property NetworkStreaming As TNetworkStreaming
        Public Property NetworkStreamingType As TNetworkStreamingType
        Public Property NormalCursor As TCursors
        Public Property NotificationMethod As TNotificationMethod
        Public Property NotificationPriority As TThreadPriority
        Public Property NotificationSleepTime As Integer
        Public Property OverlayAfterTransform As Boolean
        Public Property PlayerAudioRendering As Boolean
        Public Property PlayerDuration As Long
        Public Property PlayerDVSize As TDVSize
        Public Property PlayerFastSeekSpeedRatio As Integer
        Public Property PlayerFileName As String
        Public Property PlayerForcedCodec As String
        Public Property PlayerFramePosition As Long
        Public Property PlayerRefreshPausedDisplay As Boolean
        Public Property PlayerRefreshPausedDisplayFrameRate As Double
        Public Property PlayerSpeedRatio As Double
        Public Property PlayerTimePosition As Long
        Public Property PlayerTrackBarSynchrone As Boolean
        Public Property PlaylistIndex As Integer
        Public Property PreallocCapFileCopiedAfterRecording As Boolean
        Public Property PreallocCapFileEnabled As Boolean
        Public Property PreallocCapFileName As String
        Public Property PreallocCapFileSizeInMB As Integer
        Public Property PreviewZoomSize As Integer
        Public Property QuickDeviceInitialization As Boolean
        Public Property RawAudioSampleCapture As Boolean
        Public Property RawCaptureAsyncEvent As Boolean
        Public Property RawSampleCaptureLocation As TRawSampleCaptureLocation
        Public Property RawVideoSampleCapture As Boolean
        Public Property RecordingAudioBitRate As Integer
        Public Property RecordingBacktimedFramesCount As Integer
        Public Property RecordingCanPause As Boolean
        Public Property RecordingFileName As String
        Public Property RecordingInNativeFormat As Boolean
        Public Property RecordingMethod As TRecordingMethod
        Public Property RecordingOnMotion_Enabled As Boolean
        Public Property RecordingOnMotion_MotionThreshold As Double
        Public Property RecordingOnMotion_NoMotionPauseDelayMs As Integer
        Public Property RecordingPauseCreatesNewFile As Boolean
        Public Property RecordingSize As TRecordingSize
        Public Property RecordingTimer As TRecordingTimer
        Public Property RecordingTimerInterval As Integer
        Public Property RecordingVideoBitRate As Integer
        Public Property Reencoding_IncludeAudioStream As Boolean
        Public Property Reencoding_IncludeVideoStream As Boolean
        Public Property Reencoding_Method As TRecordingMethod
        Public Property Reencoding_NewVideoClip As String
        Public Property Reencoding_SourceVideoClip As String
        Public Property Reencoding_StartFrame As Long
        Public Property Reencoding_StartTime As Long
        Public Property Reencoding_StopFrame As Long
        Public Property Reencoding_StopTime As Long
        Public Property Reencoding_UseAudioCompressor As Boolean
        Public Property Reencoding_UseFrameGrabber As Boolean
        Public Property Reencoding_UseVideoCompressor As Boolean
        Public Property Reencoding_WMVOutput As Boolean
        Public Property ScreenRecordingLayeredWindows As Boolean
        Public Property ScreenRecordingMonitor As Integer
        Public Property ScreenRecordingNonVisibleWindows As Boolean
        Public Property ScreenRecordingThroughClipboard As Boolean
        Public Property ScreenRecordingWithCursor As Boolean
        Public Property SendToDV_DeviceIndex As Integer
        Public Property SpeakerBalance As Integer
        Public Property SpeakerControl As Boolean
        Public Property SpeakerVolume As Long
        Public Property StoragePath As String
        Public Property StoreDeviceSettingsInRegistry As Boolean
        Public Property SyncCommands As Boolean
        Public Property SynchronizationRole As TSynchronizationRole
        Public Property Synchronized As Boolean
        Public Property SyncPreview As TSyncPreview
        Public Property TextOverlay_Align As TTextOverlayAlign
        Public Property TextOverlay_BkColor As Integer
        Public Property TextOverlay_Enabled As Boolean
        Public Property TextOverlay_Font As Integer
        Public Property TextOverlay_FontColor As Integer
        Public Property TextOverlay_Left As Integer
        Public Property TextOverlay_Right As Integer
        Public Property TextOverlay_Scrolling As Boolean
        Public Property TextOverlay_ScrollingSpeed As Integer
        Public Property TextOverlay_Selector As Integer
        Public Property TextOverlay_Shadow As Boolean
        Public Property TextOverlay_ShadowColor As Integer
        Public Property TextOverlay_ShadowDirection As TCardinalDirection
        Public Property TextOverlay_String As String
        Public Property TextOverlay_Top As Integer
        Public Property TextOverlay_Transparent As Boolean
        Public Property ThirdPartyDeinterlacer As String
        Public Property TranslateMouseCoordinates As Boolean
        Public Property TunerFrequency As Integer
        Public Property TunerMode As TTunerMode
        Public Property TVChannel As Integer
        Public Property TVCountryCode As Integer
        Public Property TVTunerInputType As TTunerInputType
        Public Property TVUseFrequencyOverrides As Boolean
        Public Property UseClock As Boolean
        Public Property VCRHorizontalLocking As Boolean
        Public Property Version As String
        Public Property VideoCompression_DataRate As Integer
        Public Property VideoCompression_KeyFrameRate As Integer
        Public Property VideoCompression_PFramesPerKeyFrame As Integer
        Public Property VideoCompression_Quality As Double
        Public Property VideoCompression_WindowSize As Integer
        Public Property VideoCompressor As Integer
        Public Property VideoControlSettings As Boolean
        Public Property VideoCursor As TCursors
        Public Property VideoFormat As Integer
        Public Property VideoFromImages_BitmapsSortedBy As TFileSort
        Public Property VideoFromImages_RepeatIndefinitely As Boolean
        Public Property VideoFromImages_SourceDirectory As String
        Public Property VideoFromImages_TemporaryFile As String
        Public Property VideoInput As Integer
        Public Property VideoProcessing_Brightness As Integer
        Public Property VideoProcessing_Contrast As Integer
        Public Property VideoProcessing_Deinterlacing As TVideoDeinterlacing
        Public Property VideoProcessing_FlipHorizontal As Boolean
        Public Property VideoProcessing_FlipVertical As Boolean
        Public Property VideoProcessing_GrayScale As Boolean
        Public Property VideoProcessing_Hue As Integer
        Public Property VideoProcessing_InvertColors As Boolean
        Public Property VideoProcessing_Pixellization As Integer
        Public Property VideoProcessing_Rotation As TVideoRotation
        Public Property VideoProcessing_RotationCustomAngle As Double
        Public Property VideoProcessing_Saturation As Integer
        Public Property VideoQualitySettings As Boolean
        Public Property VideoRenderer As TVideoRenderer
        Public Property VideoRendererExternal As TVideoRendererExternal
        Public Property VideoRendererExternalIndex As Integer
        Public Property VideoSize As Integer
        Public Property VideoSource As TVideoSource
        Public Property VideoSource_FileOrURL As String
        Public Property VideoSource_FileOrURL_StartTime As Long
        Public Property VideoSource_FileOrURL_StopTime As Long
        Public Property VideoSubtype As Integer
        Public Property VideoVisibleWhenStopped As Boolean
        Public Property VirtualAudioStreamControl As Integer
        Public Property VirtualVideoStreamControl As Integer
        Public Property VuMeter As TVuMeter
        Public Property WebcamStillCaptureButton As TWebcamStillCaptureButton
        Public Property ZoomCoeff As Integer
        Public Property ZoomXCenter As Integer
        Public Property ZoomYCenter As Integer
    End Class
End Namespace

Namespace SpeechLib
    Public Enum SpeechVoiceSpeakFlags
        SVSFDefault = 0
    End Enum

    Public Class SpVoice
        Private ReadOnly spoken As New List(Of String)

        ''' <summary>
        ''' Only records the text, with no audio, and returns at once without a value; SAPI's
        ''' SpVoice.Speak with SVSFDefault speaks aloud, blocks until speech ends, and returns a
        ''' stream number.
        ''' </summary>
        Public Sub Speak(text As String, flags As SpeechVoiceSpeakFlags)
            spoken.Add(text)
        End Sub
    End Class
End Namespace

Namespace pelnodexControls
    ''' The WPF video element hosted by an ElementHost.
    Public Class MediaElementWPF
        Private filePaths As String()
        Private playing As Boolean

        Public Property RepeatPlay As Boolean
        Public Property Volumn As Double

        Public Sub SetFIlePaths(paths As String())
            filePaths = paths
        End Sub

        Public Sub Play()
            playing = True
        End Sub
    End Class
End Namespace
