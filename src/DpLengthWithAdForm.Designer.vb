Partial Class DpLengthWithAdForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnclose As Button
    Friend WithEvents lblTime As DevComponents.DotNetBar.LabelX
    Friend WithEvents pbBack2 As PictureBox
    Friend WithEvents lblDate As DevComponents.DotNetBar.LabelX
    Friend WithEvents pbBack As PictureBox
    Friend WithEvents lblHpName As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlBottom As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlAD As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnl_video2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pb_adimg5 As PictureBox
    Friend WithEvents pb_adimg4 As PictureBox
    Friend WithEvents pb_adimg3 As PictureBox
    Friend WithEvents pb_adimg2 As PictureBox
    Friend WithEvents pb_adimg1 As PictureBox
    Friend WithEvents pnl_video1 As DevComponents.DotNetBar.PanelEx
    Private WithEvents ElementHost1 As Integration.ElementHost
    Private WithEvents MediaElementWPF1 As cspControls.MediaElementWPF
    Private WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents pnlPList As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TableLayoutPanel11 As TableLayoutPanel
    Friend WithEvents pnlP20 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PageLayoutPanel20 As TableLayoutPanel
    Friend WithEvents Panel58 As Panel
    Friend WithEvents Panel59 As Panel
    Friend WithEvents lblDnameA20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionPanel20B As Panel
    Friend WithEvents SectionTextLabel20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionNumberLabel20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA20 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP19 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RowLayout19 As TableLayoutPanel
    Friend WithEvents Panel55 As Panel
    Friend WithEvents Panel56 As Panel
    Friend WithEvents lblDnameA19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ValuePanel19 As Panel
    Friend WithEvents ReasonLabel19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA19 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RowLayout18 As TableLayoutPanel
    Friend WithEvents Panel52 As Panel
    Friend WithEvents Panel53 As Panel
    Friend WithEvents lblDnameA18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ValuePanel18 As Panel
    Friend WithEvents ReasonLabel18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA18 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RowLayout17 As TableLayoutPanel
    Friend WithEvents Panel49 As Panel
    Friend WithEvents Panel50 As Panel
    Friend WithEvents lblDnameA17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ValuePanel17 As Panel
    Friend WithEvents ReasonLabel17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA17 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RowLayout16 As TableLayoutPanel
    Friend WithEvents Panel46 As Panel
    Friend WithEvents Panel47 As Panel
    Friend WithEvents lblDnameA16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ValuePanel16 As Panel
    Friend WithEvents ReasonLabel16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA16 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RowLayout15 As TableLayoutPanel
    Friend WithEvents Panel43 As Panel
    Friend WithEvents Panel44 As Panel
    Friend WithEvents lblDnameA15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ValuePanel15 As Panel
    Friend WithEvents ReasonLabel15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA15 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RowLayout14 As TableLayoutPanel
    Friend WithEvents Panel40 As Panel
    Friend WithEvents Panel41 As Panel
    Friend WithEvents lblDnameA14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ValuePanel14 As Panel
    Friend WithEvents ReasonLabel14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA14 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RowLayout13 As TableLayoutPanel
    Friend WithEvents Panel37 As Panel
    Friend WithEvents Panel38 As Panel
    Friend WithEvents lblDnameA13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ValuePanel13 As Panel
    Friend WithEvents ReasonLabel13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA13 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RowLayout12 As TableLayoutPanel
    Friend WithEvents Panel34 As Panel
    Friend WithEvents Panel35 As Panel
    Friend WithEvents lblDnameA12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ValuePanel12 As Panel
    Friend WithEvents ReasonLabel12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA12 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP01 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TLP_P01 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents lblDnameA01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA01 As Panel
    Friend WithEvents lblSayuA01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDnumA01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TLP_P11 As TableLayoutPanel
    Friend WithEvents Panel31 As Panel
    Friend WithEvents Panel32 As Panel
    Friend WithEvents lblDnameA11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA11 As Panel
    Friend WithEvents lblSayuA11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDnumA11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA11 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TLP_P10 As TableLayoutPanel
    Friend WithEvents Panel28 As Panel
    Friend WithEvents Panel29 As Panel
    Friend WithEvents lblDnameA10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA10 As Panel
    Friend WithEvents lblSayuA10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDnumA10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP09 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TLP_P09 As TableLayoutPanel
    Friend WithEvents Panel25 As Panel
    Friend WithEvents Panel26 As Panel
    Friend WithEvents lblDnameA09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA09 As Panel
    Friend WithEvents lblSayuA09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDnumA09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA9 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP08 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TLP_P08 As TableLayoutPanel
    Friend WithEvents Panel22 As Panel
    Friend WithEvents Panel23 As Panel
    Friend WithEvents lblDnameA08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA08 As Panel
    Friend WithEvents lblSayuA08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDnumA08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA8 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlP07 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TLP_P07 As TableLayoutPanel
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel20 As Panel
    Friend WithEvents lblDnameA07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionPanel07 As Panel
    Friend WithEvents SectionTextLabel07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionNumberLabel07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA7 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PagePanel06 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PageLayoutPanel06 As TableLayoutPanel
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Panel17 As Panel
    Friend WithEvents lblDnameA06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionPanel06 As Panel
    Friend WithEvents SectionTextLabel06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionNumberLabel06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PagePanel05 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PageLayoutPanel05 As TableLayoutPanel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Panel14 As Panel
    Friend WithEvents lblDnameA05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionPanel05 As Panel
    Friend WithEvents SectionTextLabel05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionNumberLabel05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PagePanel04 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PageLayoutPanel04 As TableLayoutPanel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents lblDnameA04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionPanel04 As Panel
    Friend WithEvents SectionTextLabel04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionNumberLabel04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PagePanel03 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PageLayoutPanel03 As TableLayoutPanel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents lblDnameA03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionPanel03 As Panel
    Friend WithEvents SectionTextLabel03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionNumberLabel03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PagePanel02 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PageLayoutPanel02 As TableLayoutPanel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents lblDnameA02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionPanel02 As Panel
    Friend WithEvents SectionTextLabel02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionNumberLabel02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DaegiLayoutPanel As TableLayoutPanel
    Friend WithEvents lbldaegitext1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DaegiLabel1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlJinTitle1 As DevComponents.DotNetBar.PanelEx
    Private WithEvents JinLayoutPanel As TableLayoutPanel
    Friend WithEvents lblJinTitle1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinTitleNum1 As DevComponents.DotNetBar.LabelX
    Private WithEvents Timer1 As Timer
    Private WithEvents Timer_img1 As Timer
    Private WithEvents Timer2 As Timer
    Private WithEvents Timer3 As Timer
    Private WithEvents Timer4 As Timer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DpLengthWithAdForm))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.lblTime = New DevComponents.DotNetBar.LabelX()
        Me.pbBack2 = New System.Windows.Forms.PictureBox()
        Me.lblDate = New DevComponents.DotNetBar.LabelX()
        Me.pbBack = New System.Windows.Forms.PictureBox()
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
        Me.MediaElementWPF1 = New cspControls.MediaElementWPF()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.pnlPList = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlP20 = New DevExpress.XtraEditors.PanelControl()
        Me.PageLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.lblDnameA20 = New DevComponents.DotNetBar.LabelX()
        Me.SectionPanel20B = New System.Windows.Forms.Panel()
        Me.SectionTextLabel20 = New DevComponents.DotNetBar.LabelX()
        Me.SectionNumberLabel20 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA20 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA20 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP19 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.lblDnameA19 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel19 = New System.Windows.Forms.Panel()
        Me.ReasonLabel19 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel19 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA19 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA19 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP18 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout18 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.lblDnameA18 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel18 = New System.Windows.Forms.Panel()
        Me.ReasonLabel18 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel18 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA18 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA18 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP17 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout17 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.lblDnameA17 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel17 = New System.Windows.Forms.Panel()
        Me.ReasonLabel17 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel17 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA17 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA17 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP16 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.lblDnameA16 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel16 = New System.Windows.Forms.Panel()
        Me.ReasonLabel16 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel16 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA16 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA16 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP15 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout15 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.lblDnameA15 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel15 = New System.Windows.Forms.Panel()
        Me.ReasonLabel15 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel15 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA15 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA15 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP14 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.lblDnameA14 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel14 = New System.Windows.Forms.Panel()
        Me.ReasonLabel14 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel14 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA14 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA14 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP13 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.lblDnameA13 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel13 = New System.Windows.Forms.Panel()
        Me.ReasonLabel13 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel13 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA13 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA13 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP12 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout12 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.lblDnameA12 = New DevComponents.DotNetBar.LabelX()
        Me.ValuePanel12 = New System.Windows.Forms.Panel()
        Me.ReasonLabel12 = New DevComponents.DotNetBar.LabelX()
        Me.NumberLabel12 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA12 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA12 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP01 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P01 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblDnameA01 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA01 = New System.Windows.Forms.Panel()
        Me.lblSayuA01 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA01 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA1 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA1 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP11 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P11 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.lblDnameA11 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA11 = New System.Windows.Forms.Panel()
        Me.lblSayuA11 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA11 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA11 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA11 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP10 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.lblDnameA10 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA10 = New System.Windows.Forms.Panel()
        Me.lblSayuA10 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA10 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA10 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA10 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP09 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P09 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.lblDnameA09 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA09 = New System.Windows.Forms.Panel()
        Me.lblSayuA09 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA09 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA9 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA9 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP08 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P08 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.lblDnameA08 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA08 = New System.Windows.Forms.Panel()
        Me.lblSayuA08 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA08 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA8 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA8 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP07 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P07 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.lblDnameA07 = New DevComponents.DotNetBar.LabelX()
        Me.SectionPanel07 = New System.Windows.Forms.Panel()
        Me.SectionTextLabel07 = New DevComponents.DotNetBar.LabelX()
        Me.SectionNumberLabel07 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA7 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA7 = New DevComponents.DotNetBar.LabelX()
        Me.PagePanel06 = New DevExpress.XtraEditors.PanelControl()
        Me.PageLayoutPanel06 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.lblDnameA06 = New DevComponents.DotNetBar.LabelX()
        Me.SectionPanel06 = New System.Windows.Forms.Panel()
        Me.SectionTextLabel06 = New DevComponents.DotNetBar.LabelX()
        Me.SectionNumberLabel06 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA6 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA6 = New DevComponents.DotNetBar.LabelX()
        Me.PagePanel05 = New DevExpress.XtraEditors.PanelControl()
        Me.PageLayoutPanel05 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.lblDnameA05 = New DevComponents.DotNetBar.LabelX()
        Me.SectionPanel05 = New System.Windows.Forms.Panel()
        Me.SectionTextLabel05 = New DevComponents.DotNetBar.LabelX()
        Me.SectionNumberLabel05 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA5 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA5 = New DevComponents.DotNetBar.LabelX()
        Me.PagePanel04 = New DevExpress.XtraEditors.PanelControl()
        Me.PageLayoutPanel04 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.lblDnameA04 = New DevComponents.DotNetBar.LabelX()
        Me.SectionPanel04 = New System.Windows.Forms.Panel()
        Me.SectionTextLabel04 = New DevComponents.DotNetBar.LabelX()
        Me.SectionNumberLabel04 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA4 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA4 = New DevComponents.DotNetBar.LabelX()
        Me.PagePanel03 = New DevExpress.XtraEditors.PanelControl()
        Me.PageLayoutPanel03 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblDnameA03 = New DevComponents.DotNetBar.LabelX()
        Me.SectionPanel03 = New System.Windows.Forms.Panel()
        Me.SectionTextLabel03 = New DevComponents.DotNetBar.LabelX()
        Me.SectionNumberLabel03 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA3 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA3 = New DevComponents.DotNetBar.LabelX()
        Me.PagePanel02 = New DevExpress.XtraEditors.PanelControl()
        Me.PageLayoutPanel02 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblDnameA02 = New DevComponents.DotNetBar.LabelX()
        Me.SectionPanel02 = New System.Windows.Forms.Panel()
        Me.SectionTextLabel02 = New DevComponents.DotNetBar.LabelX()
        Me.SectionNumberLabel02 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA2 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA2 = New DevComponents.DotNetBar.LabelX()
        Me.DaegiLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.lbldaegitext1 = New DevComponents.DotNetBar.LabelX()
        Me.DaegiLabel1 = New DevComponents.DotNetBar.LabelX()
        Me.pnlJinTitle1 = New DevComponents.DotNetBar.PanelEx()
        Me.JinLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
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
        Me.PageLayoutPanel20.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.SectionPanel20B.SuspendLayout()
        Me.pnljiningbackA20.SuspendLayout()
        CType(Me.pnlP19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP19.SuspendLayout()
        Me.RowLayout19.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.ValuePanel19.SuspendLayout()
        Me.pnljiningbackA19.SuspendLayout()
        CType(Me.pnlP18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP18.SuspendLayout()
        Me.RowLayout18.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.ValuePanel18.SuspendLayout()
        Me.pnljiningbackA18.SuspendLayout()
        CType(Me.pnlP17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP17.SuspendLayout()
        Me.RowLayout17.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.ValuePanel17.SuspendLayout()
        Me.pnljiningbackA17.SuspendLayout()
        CType(Me.pnlP16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP16.SuspendLayout()
        Me.RowLayout16.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.ValuePanel16.SuspendLayout()
        Me.pnljiningbackA16.SuspendLayout()
        CType(Me.pnlP15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP15.SuspendLayout()
        Me.RowLayout15.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.ValuePanel15.SuspendLayout()
        Me.pnljiningbackA15.SuspendLayout()
        CType(Me.pnlP14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP14.SuspendLayout()
        Me.RowLayout14.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.ValuePanel14.SuspendLayout()
        Me.pnljiningbackA14.SuspendLayout()
        CType(Me.pnlP13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP13.SuspendLayout()
        Me.RowLayout13.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.ValuePanel13.SuspendLayout()
        Me.pnljiningbackA13.SuspendLayout()
        CType(Me.pnlP12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP12.SuspendLayout()
        Me.RowLayout12.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.ValuePanel12.SuspendLayout()
        Me.pnljiningbackA12.SuspendLayout()
        CType(Me.pnlP01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP01.SuspendLayout()
        Me.TLP_P01.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlA01.SuspendLayout()
        Me.pnljiningbackA1.SuspendLayout()
        CType(Me.pnlP11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP11.SuspendLayout()
        Me.TLP_P11.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.pnlA11.SuspendLayout()
        Me.pnljiningbackA11.SuspendLayout()
        CType(Me.pnlP10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP10.SuspendLayout()
        Me.TLP_P10.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.pnlA10.SuspendLayout()
        Me.pnljiningbackA10.SuspendLayout()
        CType(Me.pnlP09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP09.SuspendLayout()
        Me.TLP_P09.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.pnlA09.SuspendLayout()
        Me.pnljiningbackA9.SuspendLayout()
        CType(Me.pnlP08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP08.SuspendLayout()
        Me.TLP_P08.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.pnlA08.SuspendLayout()
        Me.pnljiningbackA8.SuspendLayout()
        CType(Me.pnlP07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP07.SuspendLayout()
        Me.TLP_P07.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.SectionPanel07.SuspendLayout()
        Me.pnljiningbackA7.SuspendLayout()
        CType(Me.PagePanel06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PagePanel06.SuspendLayout()
        Me.PageLayoutPanel06.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.SectionPanel06.SuspendLayout()
        Me.pnljiningbackA6.SuspendLayout()
        CType(Me.PagePanel05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PagePanel05.SuspendLayout()
        Me.PageLayoutPanel05.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.SectionPanel05.SuspendLayout()
        Me.pnljiningbackA5.SuspendLayout()
        CType(Me.PagePanel04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PagePanel04.SuspendLayout()
        Me.PageLayoutPanel04.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.SectionPanel04.SuspendLayout()
        Me.pnljiningbackA4.SuspendLayout()
        CType(Me.PagePanel03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PagePanel03.SuspendLayout()
        Me.PageLayoutPanel03.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SectionPanel03.SuspendLayout()
        Me.pnljiningbackA3.SuspendLayout()
        CType(Me.PagePanel02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PagePanel02.SuspendLayout()
        Me.PageLayoutPanel02.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SectionPanel02.SuspendLayout()
        Me.pnljiningbackA2.SuspendLayout()
        Me.DaegiLayoutPanel.SuspendLayout()
        Me.pnlJinTitle1.SuspendLayout()
        Me.JinLayoutPanel.SuspendLayout()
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
        Me.pnlTop.Size = New System.Drawing.Size(1080, 81)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.Color = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 39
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
        Me.lblTime.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTime.Font = New System.Drawing.Font("맑은 고딕", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(45, 45, 48)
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
        Me.lblDate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDate.Font = New System.Drawing.Font("맑은 고딕", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblDate.ForeColor = System.Drawing.Color.FromArgb(45, 45, 48)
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
        Me.lblHpName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblHpName.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblHpName.FontBold = True
        Me.lblHpName.ForeColor = System.Drawing.Color.White
        Me.lblHpName.Location = New System.Drawing.Point(280, 3)
        Me.lblHpName.Name = "lblHpName"
        Me.lblHpName.Size = New System.Drawing.Size(520, 78)
        Me.lblHpName.TabIndex = 2
        Me.lblHpName.Text = "한결 의원"
        Me.lblHpName.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.pnlBottom.Style.BackColor1.Color = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.pnlBottom.Style.BackColor2.Color = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.pnlBottom.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBottom.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBottom.Style.GradientAngle = 90
        Me.pnlBottom.TabIndex = 43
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
        'pnlAD
        '
        Me.pnlAD.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlAD.Controls.Add(Me.pnl_video2)
        Me.pnlAD.Controls.Add(Me.pnl_video1)
        Me.pnlAD.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlAD.Location = New System.Drawing.Point(0, 81)
        Me.pnlAD.Name = "pnlAD"
        Me.pnlAD.Size = New System.Drawing.Size(1080, 860)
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
        Me.pnl_video1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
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
        Me.pnlPList.Controls.Add(Me.DaegiLayoutPanel)
        Me.pnlPList.Controls.Add(Me.pnlJinTitle1)
        Me.pnlPList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPList.Location = New System.Drawing.Point(0, 941)
        Me.pnlPList.Name = "pnlPList"
        Me.pnlPList.Size = New System.Drawing.Size(1080, 859)
        Me.pnlPList.TabIndex = 115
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
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP14, 1, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP13, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP12, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP01, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP11, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP10, 0, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP09, 0, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP08, 0, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP07, 0, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.PagePanel06, 0, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.PagePanel05, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.PagePanel04, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.PagePanel03, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PagePanel02, 0, 1)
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
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(1080, 734)
        Me.TableLayoutPanel11.TabIndex = 2
        '
        'pnlP20
        '
        Me.pnlP20.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.pnlP20.Appearance.Options.UseBackColor = True
        Me.pnlP20.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP20.Controls.Add(Me.PageLayoutPanel20)
        Me.pnlP20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP20.Location = New System.Drawing.Point(543, 660)
        Me.pnlP20.Name = "pnlP20"
        Me.pnlP20.Size = New System.Drawing.Size(534, 71)
        Me.pnlP20.TabIndex = 19
        '
        'PageLayoutPanel20
        '
        Me.PageLayoutPanel20.BackColor = System.Drawing.SystemColors.Control
        Me.PageLayoutPanel20.ColumnCount = 3
        Me.PageLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PageLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.PageLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PageLayoutPanel20.Controls.Add(Me.Panel58, 0, 0)
        Me.PageLayoutPanel20.Controls.Add(Me.SectionNumberLabel20, 0, 0)
        Me.PageLayoutPanel20.Controls.Add(Me.pnljiningbackA20, 2, 0)
        Me.PageLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageLayoutPanel20.Location = New System.Drawing.Point(0, 0)
        Me.PageLayoutPanel20.Name = "TLP_P20"
        Me.PageLayoutPanel20.RowCount = 1
        Me.PageLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PageLayoutPanel20.Size = New System.Drawing.Size(534, 71)
        Me.PageLayoutPanel20.TabIndex = 3
        '
        'Panel58
        '
        Me.Panel58.Controls.Add(Me.Panel59)
        Me.Panel58.Controls.Add(Me.SectionPanel20B)
        Me.Panel58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel58.Location = New System.Drawing.Point(136, 3)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(287, 65)
        Me.Panel58.TabIndex = 8
        '
        'Panel59
        '
        Me.Panel59.Controls.Add(Me.lblDnameA20)
        Me.Panel59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel59.Location = New System.Drawing.Point(0, 0)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(287, 53)
        Me.Panel59.TabIndex = 0
        '
        'lblDnameA20
        '
        Me.lblDnameA20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA20.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA20.ForeColor = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.lblDnameA20.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA20.Name = "lblDnameA20"
        Me.lblDnameA20.Size = New System.Drawing.Size(287, 53)
        Me.lblDnameA20.TabIndex = 4
        Me.lblDnameA20.Tag = "0"
        Me.lblDnameA20.Text = "홍☆동"
        Me.lblDnameA20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SectionPanel20B
        '
        Me.SectionPanel20B.Controls.Add(Me.SectionTextLabel20)
        Me.SectionPanel20B.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SectionPanel20B.Location = New System.Drawing.Point(0, 53)
        Me.SectionPanel20B.Name = "pnlA20"
        Me.SectionPanel20B.Size = New System.Drawing.Size(287, 12)
        Me.SectionPanel20B.TabIndex = 1
        '
        'SectionTextLabel20
        '
        Me.SectionTextLabel20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionTextLabel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTextLabel20.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SectionTextLabel20.ForeColor = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.SectionTextLabel20.Location = New System.Drawing.Point(0, 0)
        Me.SectionTextLabel20.Name = "lblSayuA20"
        Me.SectionTextLabel20.Size = New System.Drawing.Size(287, 12)
        Me.SectionTextLabel20.TabIndex = 5
        Me.SectionTextLabel20.Tag = "0"
        Me.SectionTextLabel20.Text = "내원사유"
        '
        'SectionNumberLabel20
        '
        Me.SectionNumberLabel20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionNumberLabel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionNumberLabel20.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SectionNumberLabel20.FontBold = True
        Me.SectionNumberLabel20.ForeColor = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.SectionNumberLabel20.Location = New System.Drawing.Point(3, 3)
        Me.SectionNumberLabel20.Name = "lblDnumA20"
        Me.SectionNumberLabel20.Size = New System.Drawing.Size(127, 65)
        Me.SectionNumberLabel20.TabIndex = 0
        Me.SectionNumberLabel20.Text = "20"
        Me.SectionNumberLabel20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA20
        '
        Me.pnljiningbackA20.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA20.Controls.Add(Me.lbljinIngA20)
        Me.pnljiningbackA20.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA20.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA20.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA20.Name = "pnljiningbackA20"
        Me.pnljiningbackA20.Size = New System.Drawing.Size(102, 59)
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
        Me.lbljinIngA20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA20.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA20.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA20.Name = "lbljinIngA20"
        Me.lbljinIngA20.Size = New System.Drawing.Size(102, 59)
        Me.lbljinIngA20.TabIndex = 0
        Me.lbljinIngA20.Text = "진료중"
        Me.lbljinIngA20.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlP19
        '
        Me.pnlP19.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlP19.Appearance.Options.UseBackColor = True
        Me.pnlP19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlP19.Controls.Add(Me.RowLayout19)
        Me.pnlP19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlP19.Location = New System.Drawing.Point(543, 587)
        Me.pnlP19.Name = "pnlP19"
        Me.pnlP19.Size = New System.Drawing.Size(534, 67)
        Me.pnlP19.TabIndex = 18
        '
        'RowLayout19
        '
        Me.RowLayout19.ColumnCount = 3
        Me.RowLayout19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout19.Controls.Add(Me.Panel55, 0, 0)
        Me.RowLayout19.Controls.Add(Me.NumberLabel19, 0, 0)
        Me.RowLayout19.Controls.Add(Me.pnljiningbackA19, 2, 0)
        Me.RowLayout19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout19.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout19.Name = "TLP_P19"
        Me.RowLayout19.RowCount = 1
        Me.RowLayout19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout19.Size = New System.Drawing.Size(534, 67)
        Me.RowLayout19.TabIndex = 3
        '
        'Panel55
        '
        Me.Panel55.Controls.Add(Me.Panel56)
        Me.Panel55.Controls.Add(Me.ValuePanel19)
        Me.Panel55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel55.Location = New System.Drawing.Point(136, 3)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(287, 61)
        Me.Panel55.TabIndex = 8
        '
        'Panel56
        '
        Me.Panel56.Controls.Add(Me.lblDnameA19)
        Me.Panel56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel56.Location = New System.Drawing.Point(0, 0)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(287, 49)
        Me.Panel56.TabIndex = 0
        '
        'lblDnameA19
        '
        Me.lblDnameA19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA19.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA19.ForeColor = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.lblDnameA19.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA19.Name = "lblDnameA19"
        Me.lblDnameA19.Size = New System.Drawing.Size(287, 49)
        Me.lblDnameA19.TabIndex = 4
        Me.lblDnameA19.Tag = "0"
        Me.lblDnameA19.Text = "홍☆동"
        Me.lblDnameA19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ValuePanel19
        '
        Me.ValuePanel19.Controls.Add(Me.ReasonLabel19)
        Me.ValuePanel19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ValuePanel19.Location = New System.Drawing.Point(0, 49)
        Me.ValuePanel19.Name = "pnlA19"
        Me.ValuePanel19.Size = New System.Drawing.Size(287, 12)
        Me.ValuePanel19.TabIndex = 1
        '
        'ReasonLabel19
        '
        Me.ReasonLabel19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReasonLabel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReasonLabel19.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ReasonLabel19.ForeColor = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.ReasonLabel19.Location = New System.Drawing.Point(0, 0)
        Me.ReasonLabel19.Name = "lblSayuA19"
        Me.ReasonLabel19.Size = New System.Drawing.Size(287, 12)
        Me.ReasonLabel19.TabIndex = 5
        Me.ReasonLabel19.Tag = "0"
        Me.ReasonLabel19.Text = "내원사유"
        '
        'NumberLabel19
        '
        Me.NumberLabel19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumberLabel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberLabel19.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NumberLabel19.FontBold = True
        Me.NumberLabel19.ForeColor = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.NumberLabel19.Location = New System.Drawing.Point(3, 3)
        Me.NumberLabel19.Name = "lblDnumA19"
        Me.NumberLabel19.Size = New System.Drawing.Size(127, 61)
        Me.NumberLabel19.TabIndex = 0
        Me.NumberLabel19.Text = "19"
        Me.NumberLabel19.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnljiningbackA19
        '
        Me.pnljiningbackA19.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA19.Controls.Add(Me.lbljinIngA19)
        Me.pnljiningbackA19.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA19.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA19.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA19.Name = "pnljiningbackA19"
        Me.pnljiningbackA19.Size = New System.Drawing.Size(102, 55)
        Me.pnljiningbackA19.Style.Alignment = System.Drawing.StringAlignment.Center
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
