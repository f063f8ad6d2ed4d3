Imports pelnodexControls
Imports pelnodexModels
Imports System.Runtime.InteropServices

Partial Class DpLengthForm
    Inherits System.Windows.Forms.Form

    'NOTE: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DpLengthForm))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.lblTime = New DevComponents.DotNetBar.LabelX()
        Me.pbBack2 = New System.Windows.Forms.PictureBox()
        Me.lblDate = New DevComponents.DotNetBar.LabelX()
        Me.pbBack = New System.Windows.Forms.PictureBox()
        Me.lblHpName = New DevComponents.DotNetBar.LabelX()
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.txtInfo = New DevComponents.DotNetBar.LabelX()
        Me.pnlBar = New DevExpress.XtraEditors.PanelControl()
        Me.pnlAD = New DevExpress.XtraEditors.PanelControl()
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
        Me.pnlPList = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlP20 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P20 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.lblDnameA20 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA20 = New System.Windows.Forms.Panel()
        Me.lblSayuA20 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA20 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA20 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA20 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP19 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.lblDnameA19 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA19 = New System.Windows.Forms.Panel()
        Me.lblSayuA19 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA19 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA19 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA19 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP18 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P18 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.lblDnameA18 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA18 = New System.Windows.Forms.Panel()
        Me.lblSayuA18 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA18 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA18 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA18 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP17 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P17 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.lblDnameA17 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA17 = New System.Windows.Forms.Panel()
        Me.lblSayuA17 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA17 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA17 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA17 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP16 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.lblDnameA16 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA16 = New System.Windows.Forms.Panel()
        Me.lblSayuA16 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA16 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA16 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA16 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP15 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout15 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.lblDnameA15 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel15 = New System.Windows.Forms.Panel()
        Me.TitleLabel15 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel15 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA15 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA15 = New DevComponents.DotNetBar.LabelX()
        Me.ContainerPanel14 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.lblDnameA14 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel14 = New System.Windows.Forms.Panel()
        Me.TitleLabel14 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel14 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA14 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA14 = New DevComponents.DotNetBar.LabelX()
        Me.ContainerPanel13 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.lblDnameA13 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel13 = New System.Windows.Forms.Panel()
        Me.TitleLabel13 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel13 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA13 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA13 = New DevComponents.DotNetBar.LabelX()
        Me.ContainerPanel12 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout12 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.lblDnameA12 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel12 = New System.Windows.Forms.Panel()
        Me.TitleLabel12 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel12 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA12 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA12 = New DevComponents.DotNetBar.LabelX()
        Me.ContainerPanel01 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout01 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblDnameA01 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel01 = New System.Windows.Forms.Panel()
        Me.TitleLabel01 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel01 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA1 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA1 = New DevComponents.DotNetBar.LabelX()
        Me.ContainerPanel11 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout11 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.lblDnameA11 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel11 = New System.Windows.Forms.Panel()
        Me.TitleLabel11 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel11 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA11 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA11 = New DevComponents.DotNetBar.LabelX()
        Me.ContainerPanel10 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.lblDnameA10 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel10 = New System.Windows.Forms.Panel()
        Me.TitleLabel10 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel10 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA10 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA10 = New DevComponents.DotNetBar.LabelX()
        Me.ContainerPanel09 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout09 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.lblDnameA09 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel09 = New System.Windows.Forms.Panel()
        Me.SayuLabel09 = New DevComponents.DotNetBar.LabelX()
        Me.NumLabel09 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA9 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA9 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel08 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupLayout08 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.lblDnameA08 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel08 = New System.Windows.Forms.Panel()
        Me.SayuLabel08 = New DevComponents.DotNetBar.LabelX()
        Me.NumLabel08 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA8 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA8 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel07 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupLayout07 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.lblDnameA07 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel07 = New System.Windows.Forms.Panel()
        Me.SayuLabel07 = New DevComponents.DotNetBar.LabelX()
        Me.NumLabel07 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA7 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA7 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel06 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupLayout06 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.lblDnameA06 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel06 = New System.Windows.Forms.Panel()
        Me.SayuLabel06 = New DevComponents.DotNetBar.LabelX()
        Me.NumLabel06 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA6 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA6 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel05 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupLayout05 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.lblDnameA05 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel05 = New System.Windows.Forms.Panel()
        Me.SayuLabel05 = New DevComponents.DotNetBar.LabelX()
        Me.NumLabel05 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA5 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA5 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel04 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupLayout04 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.lblDnameA04 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel04 = New System.Windows.Forms.Panel()
        Me.SayuLabel04 = New DevComponents.DotNetBar.LabelX()
        Me.NumLabel04 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA4 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA4 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel03 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupLayout03 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblDnameA03 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel03 = New System.Windows.Forms.Panel()
        Me.SayuLabel03 = New DevComponents.DotNetBar.LabelX()
        Me.NumLabel03 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA3 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA3 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel02 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupLayout02 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblDnameA02 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel02 = New System.Windows.Forms.Panel()
        Me.SayuLabel02 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA02 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA2 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA2 = New DevComponents.DotNetBar.LabelX()
        Me.TLP_Daegi = New System.Windows.Forms.TableLayoutPanel()
        Me.lbldaegitext1 = New DevComponents.DotNetBar.LabelX()
        Me.lbldaegi1 = New DevComponents.DotNetBar.LabelX()
        Me.pnlJinTitle1 = New DevComponents.DotNetBar.PanelEx()
        Me.TlpJin = New System.Windows.Forms.TableLayoutPanel()
        Me.lblJinTitle1 = New DevComponents.DotNetBar.LabelX()
        Me.lblJinTitleNum1 = New DevComponents.DotNetBar.LabelX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_img1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlTop.SuspendLayout()
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.pnlBar, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.pnlP20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP20.SuspendLayout()
        Me.TLP_P20.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.pnlA20.SuspendLayout()
        Me.pnljiningbackA20.SuspendLayout()
        CType(Me.pnlP19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP19.SuspendLayout()
        Me.TLP_P19.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.pnlA19.SuspendLayout()
        Me.pnljiningbackA19.SuspendLayout()
        CType(Me.pnlP18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP18.SuspendLayout()
        Me.TLP_P18.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.pnlA18.SuspendLayout()
        Me.pnljiningbackA18.SuspendLayout()
        CType(Me.pnlP17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP17.SuspendLayout()
        Me.TLP_P17.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.pnlA17.SuspendLayout()
        Me.pnljiningbackA17.SuspendLayout()
        CType(Me.pnlP16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP16.SuspendLayout()
        Me.TLP_P16.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.pnlA16.SuspendLayout()
        Me.pnljiningbackA16.SuspendLayout()
        CType(Me.pnlP15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP15.SuspendLayout()
        Me.RowLayout15.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.ValuePanel15.SuspendLayout()
        Me.pnljiningbackA15.SuspendLayout()
        CType(Me.ContainerPanel14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContainerPanel14.SuspendLayout()
        Me.RowLayout14.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.ValuePanel14.SuspendLayout()
        Me.pnljiningbackA14.SuspendLayout()
        CType(Me.ContainerPanel13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContainerPanel13.SuspendLayout()
        Me.RowLayout13.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.ValuePanel13.SuspendLayout()
        Me.pnljiningbackA13.SuspendLayout()
        CType(Me.ContainerPanel12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContainerPanel12.SuspendLayout()
        Me.RowLayout12.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.ValuePanel12.SuspendLayout()
        Me.pnljiningbackA12.SuspendLayout()
        CType(Me.ContainerPanel01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContainerPanel01.SuspendLayout()
        Me.RowLayout01.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ValuePanel01.SuspendLayout()
        Me.pnljiningbackA1.SuspendLayout()
        CType(Me.ContainerPanel11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContainerPanel11.SuspendLayout()
        Me.RowLayout11.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.ValuePanel11.SuspendLayout()
        Me.pnljiningbackA11.SuspendLayout()
        CType(Me.ContainerPanel10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContainerPanel10.SuspendLayout()
        Me.RowLayout10.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.ValuePanel10.SuspendLayout()
        Me.pnljiningbackA10.SuspendLayout()
        CType(Me.ContainerPanel09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContainerPanel09.SuspendLayout()
        Me.RowLayout09.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.RowPanel09.SuspendLayout()
        Me.pnljiningbackA9.SuspendLayout()
        CType(Me.GroupPanel08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel08.SuspendLayout()
        Me.GroupLayout08.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.RowPanel08.SuspendLayout()
        Me.pnljiningbackA8.SuspendLayout()
        CType(Me.GroupPanel07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel07.SuspendLayout()
        Me.GroupLayout07.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.RowPanel07.SuspendLayout()
        Me.pnljiningbackA7.SuspendLayout()
        CType(Me.GroupPanel06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel06.SuspendLayout()
        Me.GroupLayout06.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.RowPanel06.SuspendLayout()
        Me.pnljiningbackA6.SuspendLayout()
        CType(Me.GroupPanel05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel05.SuspendLayout()
        Me.GroupLayout05.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.RowPanel05.SuspendLayout()
        Me.pnljiningbackA5.SuspendLayout()
        CType(Me.GroupPanel04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel04.SuspendLayout()
        Me.GroupLayout04.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.RowPanel04.SuspendLayout()
        Me.pnljiningbackA4.SuspendLayout()
        CType(Me.GroupPanel03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel03.SuspendLayout()
        Me.GroupLayout03.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.RowPanel03.SuspendLayout()
        Me.pnljiningbackA3.SuspendLayout()
        CType(Me.GroupPanel02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel02.SuspendLayout()
        Me.GroupLayout02.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.RowPanel02.SuspendLayout()
        Me.pnljiningbackA2.SuspendLayout()
        Me.TLP_Daegi.SuspendLayout()
        Me.pnlJinTitle1.SuspendLayout()
        Me.TlpJin.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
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
        Me.pnlTop.Size = New System.Drawing.Size(1080, 81)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 43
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
        Me.lblTime.Location = New System.Drawing.Point(944, 53)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(131, 27)
        Me.lblTime.TabIndex = 8
        Me.lblTime.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'pbBack2
        '
        Me.pbBack2.Image = CType(resources.GetObject("pbBack2.Image"), System.Drawing.Image)
        Me.pbBack2.Location = New System.Drawing.Point(911, 0)
        Me.pbBack2.Name = "pbBack2"
        Me.pbBack2.Size = New System.Drawing.Size(170, 81)
        Me.pbBack2.TabIndex = 11
        Me.pbBack2.TabStop = False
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
        Me.lblDate.Location = New System.Drawing.Point(2, 53)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(129, 27)
        Me.lblDate.TabIndex = 9
        '
        'pbBack
        '
        Me.pbBack.Image = CType(resources.GetObject("pbBack.Image"), System.Drawing.Image)
        Me.pbBack.Location = New System.Drawing.Point(1, 0)
        Me.pbBack.Name = "pbBack"
        Me.pbBack.Size = New System.Drawing.Size(167, 81)
        Me.pbBack.TabIndex = 10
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
        Me.lblHpName.Size = New System.Drawing.Size(520, 78)
        Me.lblHpName.TabIndex = 2
        Me.lblHpName.Text = "예시 의원"
        Me.lblHpName.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlBottom
        '
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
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
        Me.pnlBottom.TabIndex = 47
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
        'pnlBar
        '
        Me.pnlBar.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlBar.Appearance.Options.UseBackColor = True
        Me.pnlBar.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBar.Location = New System.Drawing.Point(0, 81)
        Me.pnlBar.Name = "pnlBar"
        Me.pnlBar.Size = New System.Drawing.Size(1080, 5)
        Me.pnlBar.TabIndex = 53
        '
        'pnlAD
        '
        Me.pnlAD.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlAD.Controls.Add(Me.pnl_video2)
        Me.pnlAD.Controls.Add(Me.pnl_video1)
        Me.pnlAD.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlAD.Location = New System.Drawing.Point(0, 940)
        Me.pnlAD.Name = "pnlAD"
        Me.pnlAD.Size = New System.Drawing.Size(1080, 860)
        Me.pnlAD.TabIndex = 54
        '
        'pnl_video2
        '
        Me.pnl_video2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl_video2.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnl_video2.Controls.Add(Me.pb_adimg5)
        Me.pnl_video2.Controls.Add(Me.pb_adimg4)
        Me.pnl_video2.Controls.Add(Me.pb_adimg3)
        Me.pnl_video2.Controls.Add(Me.pb_adimg2)
        Me.pnl_video2.Controls.Add(Me.pb_adimg1)
        Me.pnl_video2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_video2.Location = New System.Drawing.Point(549, 208)
        Me.pnl_video2.Name = "pnl_video2"
        Me.pnl_video2.Size = New System.Drawing.Size(136, 452)
        Me.pnl_video2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_video2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnl_video2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnl_video2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnl_video2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_video2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_video2.Style.GradientAngle = 90
        Me.pnl_video2.TabIndex = 31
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
        Me.pnl_video1.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnl_video1.Controls.Add(Me.ElementHost1)
        Me.pnl_video1.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.pnl_video1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl_video1.Location = New System.Drawing.Point(396, 201)
        Me.pnl_video1.Name = "pnl_video1"
        Me.pnl_video1.Size = New System.Drawing.Size(108, 459)
        Me.pnl_video1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnl_video1.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.pnl_video1.Style.BackColor2.Color = System.Drawing.Color.Transparent
        Me.pnl_video1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl_video1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl_video1.Style.GradientAngle = 90
        Me.pnl_video1.TabIndex = 30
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
        Me.pnlPList.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPList.Controls.Add(Me.TableLayoutPanel11)
        Me.pnlPList.Controls.Add(Me.TLP_Daegi)
        Me.pnlPList.Controls.Add(Me.pnlJinTitle1)
        Me.pnlPList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPList.Location = New System.Drawing.Point(0, 86)
        Me.pnlPList.Name = "pnlPList"
        Me.pnlPList.Size = New System.Drawing.Size(1080, 854)
        Me.pnlPList.TabIndex = 116
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP20, 1, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP19, 1, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP18, 1, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP17, 1, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP16, 1, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP15, 1, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.ContainerPanel14, 1, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.ContainerPanel13, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.ContainerPanel12, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.ContainerPanel01, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ContainerPanel11, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ContainerPanel10, 0, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.ContainerPanel09, 0, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.GroupPanel08, 0, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.GroupPanel07, 0, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.GroupPanel06, 0, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.GroupPanel05, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.GroupPanel04, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.GroupPanel03, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.GroupPanel02, 0, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 73)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 10
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(1080, 729)
        Me.TableLayoutPanel11.TabIndex = 2
        '
        'pnlP20
        '
        Me.pnlP20.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.pnlP20.Appearance.Options.UseBackColor = True
        Me.pnlP20.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP20.Controls.Add(Me.TLP_P20)
        Me.pnlP20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP20.Location = New System.Drawing.Point(543, 651)
        Me.pnlP20.Name = "pnlP20"
        Me.pnlP20.Size = New System.Drawing.Size(534, 75)
        Me.pnlP20.TabIndex = 19
        '
        'TLP_P20
        '
        Me.TLP_P20.BackColor = System.Drawing.SystemColors.Control
        Me.TLP_P20.ColumnCount = 3
        Me.TLP_P20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P20.Controls.Add(Me.Panel58, 0, 0)
        Me.TLP_P20.Controls.Add(Me.lblDnumA20, 0, 0)
        Me.TLP_P20.Controls.Add(Me.pnljiningbackA20, 2, 0)
        Me.TLP_P20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P20.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P20.Name = "TLP_P20"
        Me.TLP_P20.RowCount = 1
        Me.TLP_P20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P20.Size = New System.Drawing.Size(534, 75)
        Me.TLP_P20.TabIndex = 3
        '
        'Panel58
        '
        Me.Panel58.Controls.Add(Me.Panel59)
        Me.Panel58.Controls.Add(Me.pnlA20)
        Me.Panel58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel58.Location = New System.Drawing.Point(136, 3)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(287, 69)
        Me.Panel58.TabIndex = 8
        '
        'Panel59
        '
        Me.Panel59.Controls.Add(Me.lblDnameA20)
        Me.Panel59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel59.Location = New System.Drawing.Point(0, 0)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(287, 57)
        Me.Panel59.TabIndex = 0
        '
        'lblDnameA20
        '
        '
        '
        '
        Me.lblDnameA20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA20.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA20.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA20.Name = "lblDnameA20"
        Me.lblDnameA20.Size = New System.Drawing.Size(287, 57)
        Me.lblDnameA20.TabIndex = 4
        Me.lblDnameA20.Tag = "0"
        Me.lblDnameA20.Text = "홍☆동"
        Me.lblDnameA20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA20
        '
        Me.pnlA20.Controls.Add(Me.lblSayuA20)
        Me.pnlA20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA20.Location = New System.Drawing.Point(0, 57)
        Me.pnlA20.Name = "pnlA20"
        Me.pnlA20.Size = New System.Drawing.Size(287, 12)
        Me.pnlA20.TabIndex = 1
        '
        'lblSayuA20
        '
        '
        '
        '
        Me.lblSayuA20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA20.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA20.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA20.Name = "lblSayuA20"
        Me.lblSayuA20.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA20.TabIndex = 5
        Me.lblSayuA20.Tag = "0"
        Me.lblSayuA20.Text = "내원사유"
        '
        'lblDnumA20
        '
        '
        '
        '
        Me.lblDnumA20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA20.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA20.FontBold = True
        Me.lblDnumA20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA20.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA20.Name = "lblDnumA20"
        Me.lblDnumA20.Size = New System.Drawing.Size(127, 69)
        Me.lblDnumA20.TabIndex = 0
        Me.lblDnumA20.Text = "20"
        Me.lblDnumA20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA20
        '
        Me.pnljiningbackA20.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA20.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnljiningbackA20.Controls.Add(Me.lbljinIngA20)
        Me.pnljiningbackA20.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA20.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA20.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA20.Name = "pnljiningbackA20"
        Me.pnljiningbackA20.Size = New System.Drawing.Size(102, 63)
        Me.pnljiningbackA20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA20.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA20.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA20.Style.CornerDiameter = 10
        Me.pnljiningbackA20.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA20.Style.GradientAngle = 90
        Me.pnljiningbackA20.TabIndex = 2
        '
        'lbljinIngA20
        '
        '
        '
        '
        Me.lbljinIngA20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA20.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA20.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA20.Name = "lbljinIngA20"
        Me.lbljinIngA20.Size = New System.Drawing.Size(102, 63)
        Me.lbljinIngA20.TabIndex = 0
        Me.lbljinIngA20.Text = "진료중"
        Me.lbljinIngA20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP19
        '
        Me.pnlP19.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlP19.Appearance.Options.UseBackColor = True
        Me.pnlP19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP19.Controls.Add(Me.TLP_P19)
        Me.pnlP19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP19.Location = New System.Drawing.Point(543, 579)
        Me.pnlP19.Name = "pnlP19"
        Me.pnlP19.Size = New System.Drawing.Size(534, 66)
        Me.pnlP19.TabIndex = 18
        '
        'TLP_P19
        '
        Me.TLP_P19.ColumnCount = 3
        Me.TLP_P19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP_P19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TLP_P19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_P19.Controls.Add(Me.Panel55, 0, 0)
        Me.TLP_P19.Controls.Add(Me.lblDnumA19, 0, 0)
        Me.TLP_P19.Controls.Add(Me.pnljiningbackA19, 2, 0)
        Me.TLP_P19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_P19.Location = New System.Drawing.Point(0, 0)
        Me.TLP_P19.Name = "TLP_P19"
        Me.TLP_P19.RowCount = 1
        Me.TLP_P19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_P19.Size = New System.Drawing.Size(534, 66)
        Me.TLP_P19.TabIndex = 3
        '
        'Panel55
        '
        Me.Panel55.Controls.Add(Me.Panel56)
        Me.Panel55.Controls.Add(Me.pnlA19)
        Me.Panel55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel55.Location = New System.Drawing.Point(136, 3)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(287, 60)
        Me.Panel55.TabIndex = 8
        '
        'Panel56
        '
        Me.Panel56.Controls.Add(Me.lblDnameA19)
        Me.Panel56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel56.Location = New System.Drawing.Point(0, 0)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(287, 48)
        Me.Panel56.TabIndex = 0
        '
        'lblDnameA19
        '
        '
        '
        '
        Me.lblDnameA19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA19.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA19.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA19.Name = "lblDnameA19"
        Me.lblDnameA19.Size = New System.Drawing.Size(287, 48)
        Me.lblDnameA19.TabIndex = 4
        Me.lblDnameA19.Tag = "0"
        Me.lblDnameA19.Text = "홍☆동"
        Me.lblDnameA19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlA19
        '
        Me.pnlA19.Controls.Add(Me.lblSayuA19)
        Me.pnlA19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlA19.Location = New System.Drawing.Point(0, 48)
        Me.pnlA19.Name = "pnlA19"
        Me.pnlA19.Size = New System.Drawing.Size(287, 12)
        Me.pnlA19.TabIndex = 1
        '
        'lblSayuA19
        '
        '
        '
        '
        Me.lblSayuA19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSayuA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSayuA19.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSayuA19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSayuA19.Location = New System.Drawing.Point(0, 0)
        Me.lblSayuA19.Name = "lblSayuA19"
        Me.lblSayuA19.Size = New System.Drawing.Size(287, 12)
        Me.lblSayuA19.TabIndex = 5
        Me.lblSayuA19.Tag = "0"
        Me.lblSayuA19.Text = "내원사유"
        '
        'lblDnumA19
        '
        '
        '
        '
        Me.lblDnumA19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnumA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnumA19.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblDnumA19.FontBold = True
        Me.lblDnumA19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnumA19.Location = New System.Drawing.Point(3, 3)
        Me.lblDnumA19.Name = "lblDnumA19"
        Me.lblDnumA19.Size = New System.Drawing.Size(127, 60)
        Me.lblDnumA19.TabIndex = 0
        Me.lblDnumA19.Text = "19"
        Me.lblDnumA19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA19
        '
        Me.pnljiningbackA19.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA19.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
