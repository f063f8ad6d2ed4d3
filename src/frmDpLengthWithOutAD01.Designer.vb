Partial Class frmDpLengthWithOutAD01
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDpLengthWithOutAD01))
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
        Me.pnlPList = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.RowPanel20 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout20 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.lblDnameA20 = New DevComponents.DotNetBar.LabelX()
        Me.ItemPanelA20 = New System.Windows.Forms.Panel()
        Me.SayuLabelA20 = New DevComponents.DotNetBar.LabelX()
        Me.DnumLabelA20 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA20 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA20 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel19 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.lblDnameA19 = New DevComponents.DotNetBar.LabelX()
        Me.ItemPanelA19 = New System.Windows.Forms.Panel()
        Me.SayuLabelA19 = New DevComponents.DotNetBar.LabelX()
        Me.DnumLabelA19 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA19 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA19 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel18 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout18 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.lblDnameA18 = New DevComponents.DotNetBar.LabelX()
        Me.ItemPanelA18 = New System.Windows.Forms.Panel()
        Me.SayuLabelA18 = New DevComponents.DotNetBar.LabelX()
        Me.DnumLabelA18 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA18 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA18 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel17 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout17 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.lblDnameA17 = New DevComponents.DotNetBar.LabelX()
        Me.ItemPanelA17 = New System.Windows.Forms.Panel()
        Me.SayuLabelA17 = New DevComponents.DotNetBar.LabelX()
        Me.DnumLabelA17 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA17 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA17 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel16 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.lblDnameA16 = New DevComponents.DotNetBar.LabelX()
        Me.ItemPanelA16 = New System.Windows.Forms.Panel()
        Me.SayuLabelA16 = New DevComponents.DotNetBar.LabelX()
        Me.DnumLabelA16 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA16 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA16 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel15 = New DevExpress.XtraEditors.PanelControl()
        Me.RowLayout15 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.lblDnameA15 = New DevComponents.DotNetBar.LabelX()
        Me.ItemPanelA15 = New System.Windows.Forms.Panel()
        Me.SayuLabelA15 = New DevComponents.DotNetBar.LabelX()
        Me.DnumLabelA15 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA15 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA15 = New DevComponents.DotNetBar.LabelX()
        Me.RowPanel14 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.lblDnameA14 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA14 = New System.Windows.Forms.Panel()
        Me.lblSayuA14 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA14 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA14 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA14 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP13 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.lblDnameA13 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA13 = New System.Windows.Forms.Panel()
        Me.lblSayuA13 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA13 = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA13 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA13 = New DevComponents.DotNetBar.LabelX()
        Me.pnlP12 = New DevExpress.XtraEditors.PanelControl()
        Me.TLP_P12 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.lblDnameA12 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA12 = New System.Windows.Forms.Panel()
        Me.lblSayuA12 = New DevComponents.DotNetBar.LabelX()
        Me.lblDnumA12 = New DevComponents.DotNetBar.LabelX()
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
        Me.Row8Panel = New System.Windows.Forms.Panel()
        Me.Row8SayuLabel = New DevComponents.DotNetBar.LabelX()
        Me.Row8NumberLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA8 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA8 = New DevComponents.DotNetBar.LabelX()
        Me.PagePanel07 = New DevExpress.XtraEditors.PanelControl()
        Me.PageTable07 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.lblDnameA07 = New DevComponents.DotNetBar.LabelX()
        Me.Row7Panel = New System.Windows.Forms.Panel()
        Me.Row7SayuLabel = New DevComponents.DotNetBar.LabelX()
        Me.Row7NumberLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA7 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA7 = New DevComponents.DotNetBar.LabelX()
        Me.PagePanel06 = New DevExpress.XtraEditors.PanelControl()
        Me.PageTable06 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.lblDnameA06 = New DevComponents.DotNetBar.LabelX()
        Me.Row6Panel = New System.Windows.Forms.Panel()
        Me.Row6SayuLabel = New DevComponents.DotNetBar.LabelX()
        Me.Row6NumberLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA6 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA6 = New DevComponents.DotNetBar.LabelX()
        Me.PagePanel05 = New DevExpress.XtraEditors.PanelControl()
        Me.PageTable05 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.lblDnameA05 = New DevComponents.DotNetBar.LabelX()
        Me.Row5Panel = New System.Windows.Forms.Panel()
        Me.Row5SayuLabel = New DevComponents.DotNetBar.LabelX()
        Me.Row5NumberLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA5 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA5 = New DevComponents.DotNetBar.LabelX()
        Me.PagePanel04 = New DevExpress.XtraEditors.PanelControl()
        Me.PageTable04 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.lblDnameA04 = New DevComponents.DotNetBar.LabelX()
        Me.Row4Panel = New System.Windows.Forms.Panel()
        Me.Row4SayuLabel = New DevComponents.DotNetBar.LabelX()
        Me.Row4NumberLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA4 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA4 = New DevComponents.DotNetBar.LabelX()
        Me.PagePanel03 = New DevExpress.XtraEditors.PanelControl()
        Me.PageTable03 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblDnameA03 = New DevComponents.DotNetBar.LabelX()
        Me.Row3Panel = New System.Windows.Forms.Panel()
        Me.Row3SayuLabel = New DevComponents.DotNetBar.LabelX()
        Me.Row3NumberLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA3 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA3 = New DevComponents.DotNetBar.LabelX()
        Me.PagePanel02 = New DevExpress.XtraEditors.PanelControl()
        Me.PageTable02 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblDnameA02 = New DevComponents.DotNetBar.LabelX()
        Me.Row2Panel = New System.Windows.Forms.Panel()
        Me.Row2SayuLabel = New DevComponents.DotNetBar.LabelX()
        Me.Row2NumberLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnljiningbackA2 = New DevComponents.DotNetBar.PanelEx()
        Me.lbljinIngA2 = New DevComponents.DotNetBar.LabelX()
        Me.DaegiTablePanel = New System.Windows.Forms.TableLayoutPanel()
        Me.lbldaegitext1 = New DevComponents.DotNetBar.LabelX()
        Me.DaegiLabel = New DevComponents.DotNetBar.LabelX()
        Me.pnlJinTitle1 = New DevComponents.DotNetBar.PanelEx()
        Me.JinTablePanel = New System.Windows.Forms.TableLayoutPanel()
        Me.lblJinTitle1 = New DevComponents.DotNetBar.LabelX()
        Me.lblJinTitleNum1 = New DevComponents.DotNetBar.LabelX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlTop.SuspendLayout()
        CType(Me.pbBack2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.pnlBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlPList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPList.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        CType(Me.RowPanel20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RowPanel20.SuspendLayout()
        Me.RowLayout20.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.ItemPanelA20.SuspendLayout()
        Me.pnljiningbackA20.SuspendLayout()
        CType(Me.RowPanel19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RowPanel19.SuspendLayout()
        Me.RowLayout19.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.ItemPanelA19.SuspendLayout()
        Me.pnljiningbackA19.SuspendLayout()
        CType(Me.RowPanel18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RowPanel18.SuspendLayout()
        Me.RowLayout18.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.ItemPanelA18.SuspendLayout()
        Me.pnljiningbackA18.SuspendLayout()
        CType(Me.RowPanel17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RowPanel17.SuspendLayout()
        Me.RowLayout17.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.ItemPanelA17.SuspendLayout()
        Me.pnljiningbackA17.SuspendLayout()
        CType(Me.RowPanel16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RowPanel16.SuspendLayout()
        Me.RowLayout16.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.ItemPanelA16.SuspendLayout()
        Me.pnljiningbackA16.SuspendLayout()
        CType(Me.RowPanel15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RowPanel15.SuspendLayout()
        Me.RowLayout15.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.ItemPanelA15.SuspendLayout()
        Me.pnljiningbackA15.SuspendLayout()
        CType(Me.RowPanel14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RowPanel14.SuspendLayout()
        Me.TLP_P14.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.pnlA14.SuspendLayout()
        Me.pnljiningbackA14.SuspendLayout()
        CType(Me.pnlP13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP13.SuspendLayout()
        Me.TLP_P13.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.pnlA13.SuspendLayout()
        Me.pnljiningbackA13.SuspendLayout()
        CType(Me.pnlP12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlP12.SuspendLayout()
        Me.TLP_P12.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.pnlA12.SuspendLayout()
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
        Me.Row8Panel.SuspendLayout()
        Me.pnljiningbackA8.SuspendLayout()
        CType(Me.PagePanel07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PagePanel07.SuspendLayout()
        Me.PageTable07.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Row7Panel.SuspendLayout()
        Me.pnljiningbackA7.SuspendLayout()
        CType(Me.PagePanel06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PagePanel06.SuspendLayout()
        Me.PageTable06.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Row6Panel.SuspendLayout()
        Me.pnljiningbackA6.SuspendLayout()
        CType(Me.PagePanel05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PagePanel05.SuspendLayout()
        Me.PageTable05.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Row5Panel.SuspendLayout()
        Me.pnljiningbackA5.SuspendLayout()
        CType(Me.PagePanel04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PagePanel04.SuspendLayout()
        Me.PageTable04.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Row4Panel.SuspendLayout()
        Me.pnljiningbackA4.SuspendLayout()
        CType(Me.PagePanel03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PagePanel03.SuspendLayout()
        Me.PageTable03.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Row3Panel.SuspendLayout()
        Me.pnljiningbackA3.SuspendLayout()
        CType(Me.PagePanel02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PagePanel02.SuspendLayout()
        Me.PageTable02.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Row2Panel.SuspendLayout()
        Me.pnljiningbackA2.SuspendLayout()
        Me.DaegiTablePanel.SuspendLayout()
        Me.pnlJinTitle1.SuspendLayout()
        Me.JinTablePanel.SuspendLayout()
        Me.SuspendLayout()
        'pnlTop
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
        Me.pnlTop.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 24
        'btnclose
        Me.btnclose.BackColor = System.Drawing.Color.White
        Me.btnclose.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.ForeColor = System.Drawing.Color.Gray
        Me.btnclose.Location = New System.Drawing.Point(1052, 3)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(23, 23)
        Me.btnclose.TabIndex = 4
        Me.btnclose.Text = "X"
        Me.btnclose.UseVisualStyleBackColor = False
        Me.btnclose.Visible = False
        'lblTime
        Me.lblTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime.BackColor = System.Drawing.Color.White
        Me.lblTime.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTime.Font = New System.Drawing.Font("맑은 고딕", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblTime.Location = New System.Drawing.Point(946, 53)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(133, 27)
        Me.lblTime.TabIndex = 3
        Me.lblTime.TextAlignment = System.Drawing.StringAlignment.Far
        'pbBack2
        Me.pbBack2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbBack2.Image = CType(resources.GetObject("pbBack2.Image"), System.Drawing.Image)
        Me.pbBack2.Location = New System.Drawing.Point(913, 0)
        Me.pbBack2.Name = "pbBack2"
        Me.pbBack2.Size = New System.Drawing.Size(167, 81)
        Me.pbBack2.TabIndex = 7
        Me.pbBack2.TabStop = False
        'lblDate
        Me.lblDate.BackColor = System.Drawing.Color.White
        Me.lblDate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDate.Font = New System.Drawing.Font("맑은 고딕", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDate.Location = New System.Drawing.Point(1, 53)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(133, 27)
        Me.lblDate.TabIndex = 5
        'pbBack
        Me.pbBack.Image = CType(resources.GetObject("pbBack.Image"), System.Drawing.Image)
        Me.pbBack.Location = New System.Drawing.Point(0, 0)
        Me.pbBack.Name = "pbBack"
        Me.pbBack.Size = New System.Drawing.Size(167, 81)
        Me.pbBack.TabIndex = 6
        Me.pbBack.TabStop = False
        'lblHpName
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
        Me.lblHpName.Text = "예시 의료원"
        Me.lblHpName.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlBottom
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
        'txtInfo
        Me.txtInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtInfo.Font = New System.Drawing.Font("굴림", 50.0!)
        Me.txtInfo.ForeColor = System.Drawing.Color.White
        Me.txtInfo.Location = New System.Drawing.Point(12, 0)
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.Size = New System.Drawing.Size(879, 120)
        Me.txtInfo.TabIndex = 0
        Me.txtInfo.Text = "안녕하세요"
        'pnlBar
        Me.pnlBar.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlBar.Appearance.Options.UseBackColor = True
        Me.pnlBar.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBar.Location = New System.Drawing.Point(0, 81)
        Me.pnlBar.Name = "pnlBar"
        Me.pnlBar.Size = New System.Drawing.Size(1080, 5)
        Me.pnlBar.TabIndex = 54
        'pnlPList
        Me.pnlPList.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPList.Controls.Add(Me.TableLayoutPanel11)
        Me.pnlPList.Controls.Add(Me.DaegiTablePanel)
        Me.pnlPList.Controls.Add(Me.pnlJinTitle1)
        Me.pnlPList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPList.Location = New System.Drawing.Point(0, 86)
        Me.pnlPList.Name = "pnlPList"
        Me.pnlPList.Size = New System.Drawing.Size(1080, 1714)
        Me.pnlPList.TabIndex = 116
        'TableLayoutPanel11
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.RowPanel20, 1, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.RowPanel19, 1, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.RowPanel18, 1, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.RowPanel17, 1, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.RowPanel16, 1, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.RowPanel15, 1, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.RowPanel14, 1, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP13, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP12, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP01, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP11, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP10, 0, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP09, 0, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.pnlP08, 0, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.PagePanel07, 0, 6)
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
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(1080, 1589)
        Me.TableLayoutPanel11.TabIndex = 2
        'RowPanel20
        Me.RowPanel20.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.RowPanel20.Appearance.Options.UseBackColor = True
        Me.RowPanel20.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RowPanel20.Controls.Add(Me.RowLayout20)
        Me.RowPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowPanel20.Location = New System.Drawing.Point(543, 1425)
        Me.RowPanel20.Name = "pnlP20"
        Me.RowPanel20.Size = New System.Drawing.Size(534, 161)
        Me.RowPanel20.TabIndex = 19
        'RowLayout20
        Me.RowLayout20.BackColor = System.Drawing.SystemColors.Control
        Me.RowLayout20.ColumnCount = 3
        Me.RowLayout20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout20.Controls.Add(Me.Panel58, 0, 0)
        Me.RowLayout20.Controls.Add(Me.DnumLabelA20, 0, 0)
        Me.RowLayout20.Controls.Add(Me.pnljiningbackA20, 2, 0)
        Me.RowLayout20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout20.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout20.Name = "TLP_P20"
        Me.RowLayout20.RowCount = 1
        Me.RowLayout20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout20.Size = New System.Drawing.Size(534, 161)
        Me.RowLayout20.TabIndex = 3
        'Panel58
        Me.Panel58.Controls.Add(Me.Panel59)
        Me.Panel58.Controls.Add(Me.ItemPanelA20)
        Me.Panel58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel58.Location = New System.Drawing.Point(136, 3)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(287, 155)
        Me.Panel58.TabIndex = 8
        'Panel59
        Me.Panel59.Controls.Add(Me.lblDnameA20)
        Me.Panel59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel59.Location = New System.Drawing.Point(0, 0)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(287, 143)
        Me.Panel59.TabIndex = 0
        'lblDnameA20
        Me.lblDnameA20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA20.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA20.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA20.Name = "lblDnameA20"
        Me.lblDnameA20.Size = New System.Drawing.Size(287, 143)
        Me.lblDnameA20.TabIndex = 4
        Me.lblDnameA20.Tag = "0"
        Me.lblDnameA20.Text = "홍☆동"
        Me.lblDnameA20.TextAlignment = System.Drawing.StringAlignment.Center
        'ItemPanelA20
        Me.ItemPanelA20.Controls.Add(Me.SayuLabelA20)
        Me.ItemPanelA20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ItemPanelA20.Location = New System.Drawing.Point(0, 143)
        Me.ItemPanelA20.Name = "pnlA20"
        Me.ItemPanelA20.Size = New System.Drawing.Size(287, 12)
        Me.ItemPanelA20.TabIndex = 1
        'SayuLabelA20
        Me.SayuLabelA20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabelA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabelA20.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabelA20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabelA20.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabelA20.Name = "lblSayuA20"
        Me.SayuLabelA20.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabelA20.TabIndex = 5
        Me.SayuLabelA20.Tag = "0"
        Me.SayuLabelA20.Text = "내원사유"
        'DnumLabelA20
        Me.DnumLabelA20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DnumLabelA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DnumLabelA20.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.DnumLabelA20.FontBold = True
        Me.DnumLabelA20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DnumLabelA20.Location = New System.Drawing.Point(3, 3)
        Me.DnumLabelA20.Name = "lblDnumA20"
        Me.DnumLabelA20.Size = New System.Drawing.Size(127, 155)
        Me.DnumLabelA20.TabIndex = 0
        Me.DnumLabelA20.Text = "20"
        Me.DnumLabelA20.TextAlignment = System.Drawing.StringAlignment.Center
        'pnljiningbackA20
        Me.pnljiningbackA20.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA20.Controls.Add(Me.lbljinIngA20)
        Me.pnljiningbackA20.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA20.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA20.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA20.Name = "pnljiningbackA20"
        Me.pnljiningbackA20.Size = New System.Drawing.Size(102, 149)
        Me.pnljiningbackA20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA20.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA20.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA20.Style.CornerDiameter = 10
        Me.pnljiningbackA20.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA20.Style.GradientAngle = 90
        Me.pnljiningbackA20.TabIndex = 2
        'lbljinIngA20
        Me.lbljinIngA20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA20.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA20.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA20.Name = "lbljinIngA20"
        Me.lbljinIngA20.Size = New System.Drawing.Size(102, 149)
        Me.lbljinIngA20.TabIndex = 0
        Me.lbljinIngA20.Text = "진료중"
        Me.lbljinIngA20.TextAlignment = System.Drawing.StringAlignment.Center
        'RowPanel19
        Me.RowPanel19.Appearance.BackColor = System.Drawing.Color.White
        Me.RowPanel19.Appearance.Options.UseBackColor = True
        Me.RowPanel19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RowPanel19.Controls.Add(Me.RowLayout19)
        Me.RowPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowPanel19.Location = New System.Drawing.Point(543, 1267)
        Me.RowPanel19.Name = "pnlP19"
        Me.RowPanel19.Size = New System.Drawing.Size(534, 152)
        Me.RowPanel19.TabIndex = 18
        'RowLayout19
        Me.RowLayout19.ColumnCount = 3
        Me.RowLayout19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout19.Controls.Add(Me.Panel55, 0, 0)
        Me.RowLayout19.Controls.Add(Me.DnumLabelA19, 0, 0)
        Me.RowLayout19.Controls.Add(Me.pnljiningbackA19, 2, 0)
        Me.RowLayout19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout19.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout19.Name = "TLP_P19"
        Me.RowLayout19.RowCount = 1
        Me.RowLayout19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout19.Size = New System.Drawing.Size(534, 152)
        Me.RowLayout19.TabIndex = 3
        'Panel55
        Me.Panel55.Controls.Add(Me.Panel56)
        Me.Panel55.Controls.Add(Me.ItemPanelA19)
        Me.Panel55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel55.Location = New System.Drawing.Point(136, 3)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(287, 146)
        Me.Panel55.TabIndex = 8
        'Panel56
        Me.Panel56.Controls.Add(Me.lblDnameA19)
        Me.Panel56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel56.Location = New System.Drawing.Point(0, 0)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(287, 134)
        Me.Panel56.TabIndex = 0
        'lblDnameA19
        Me.lblDnameA19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA19.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA19.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA19.Name = "lblDnameA19"
        Me.lblDnameA19.Size = New System.Drawing.Size(287, 134)
        Me.lblDnameA19.TabIndex = 4
        Me.lblDnameA19.Tag = "0"
        Me.lblDnameA19.Text = "홍☆동"
        Me.lblDnameA19.TextAlignment = System.Drawing.StringAlignment.Center
        'ItemPanelA19
        Me.ItemPanelA19.Controls.Add(Me.SayuLabelA19)
        Me.ItemPanelA19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ItemPanelA19.Location = New System.Drawing.Point(0, 134)
        Me.ItemPanelA19.Name = "pnlA19"
        Me.ItemPanelA19.Size = New System.Drawing.Size(287, 12)
        Me.ItemPanelA19.TabIndex = 1
        'SayuLabelA19
        Me.SayuLabelA19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabelA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabelA19.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabelA19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabelA19.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabelA19.Name = "lblSayuA19"
        Me.SayuLabelA19.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabelA19.TabIndex = 5
        Me.SayuLabelA19.Tag = "0"
        Me.SayuLabelA19.Text = "내원사유"
        'DnumLabelA19
        Me.DnumLabelA19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DnumLabelA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DnumLabelA19.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.DnumLabelA19.FontBold = True
        Me.DnumLabelA19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DnumLabelA19.Location = New System.Drawing.Point(3, 3)
        Me.DnumLabelA19.Name = "lblDnumA19"
        Me.DnumLabelA19.Size = New System.Drawing.Size(127, 146)
        Me.DnumLabelA19.TabIndex = 0
        Me.DnumLabelA19.Text = "19"
        Me.DnumLabelA19.TextAlignment = System.Drawing.StringAlignment.Center
        'pnljiningbackA19
        Me.pnljiningbackA19.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA19.Controls.Add(Me.lbljinIngA19)
        Me.pnljiningbackA19.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA19.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA19.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA19.Name = "pnljiningbackA19"
        Me.pnljiningbackA19.Size = New System.Drawing.Size(102, 140)
        Me.pnljiningbackA19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnljiningbackA19.Style.BackColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA19.Style.BackColor2.Color = System.Drawing.SystemColors.MenuHighlight
        Me.pnljiningbackA19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnljiningbackA19.Style.CornerDiameter = 10
        Me.pnljiningbackA19.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnljiningbackA19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnljiningbackA19.Style.GradientAngle = 90
        Me.pnljiningbackA19.TabIndex = 2
        'lbljinIngA19
        Me.lbljinIngA19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbljinIngA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbljinIngA19.ForeColor = System.Drawing.Color.White
        Me.lbljinIngA19.Location = New System.Drawing.Point(0, 0)
        Me.lbljinIngA19.Name = "lbljinIngA19"
        Me.lbljinIngA19.Size = New System.Drawing.Size(102, 140)
        Me.lbljinIngA19.TabIndex = 0
        Me.lbljinIngA19.Text = "진료중"
        Me.lbljinIngA19.TextAlignment = System.Drawing.StringAlignment.Center
        'RowPanel18
        Me.RowPanel18.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.RowPanel18.Appearance.Options.UseBackColor = True
        Me.RowPanel18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RowPanel18.Controls.Add(Me.RowLayout18)
        Me.RowPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowPanel18.Location = New System.Drawing.Point(543, 1109)
        Me.RowPanel18.Name = "pnlP18"
        Me.RowPanel18.Size = New System.Drawing.Size(534, 152)
        Me.RowPanel18.TabIndex = 17
        'RowLayout18
        Me.RowLayout18.BackColor = System.Drawing.SystemColors.Control
        Me.RowLayout18.ColumnCount = 3
        Me.RowLayout18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RowLayout18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.RowLayout18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RowLayout18.Controls.Add(Me.Panel52, 0, 0)
        Me.RowLayout18.Controls.Add(Me.DnumLabelA18, 0, 0)
        Me.RowLayout18.Controls.Add(Me.pnljiningbackA18, 2, 0)
        Me.RowLayout18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RowLayout18.Location = New System.Drawing.Point(0, 0)
        Me.RowLayout18.Name = "TLP_P18"
        Me.RowLayout18.RowCount = 1
        Me.RowLayout18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RowLayout18.Size = New System.Drawing.Size(534, 152)
        Me.RowLayout18.TabIndex = 3
        'Panel52
        Me.Panel52.Controls.Add(Me.Panel53)
        Me.Panel52.Controls.Add(Me.ItemPanelA18)
        Me.Panel52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel52.Location = New System.Drawing.Point(136, 3)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(287, 146)
        Me.Panel52.TabIndex = 8
        'Panel53
        Me.Panel53.Controls.Add(Me.lblDnameA18)
        Me.Panel53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel53.Location = New System.Drawing.Point(0, 0)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(287, 134)
        Me.Panel53.TabIndex = 0
        'lblDnameA18
        Me.lblDnameA18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDnameA18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDnameA18.Font = New System.Drawing.Font("돋움체", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDnameA18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDnameA18.Location = New System.Drawing.Point(0, 0)
        Me.lblDnameA18.Name = "lblDnameA18"
        Me.lblDnameA18.Size = New System.Drawing.Size(287, 134)
        Me.lblDnameA18.TabIndex = 4
        Me.lblDnameA18.Tag = "0"
        Me.lblDnameA18.Text = "홍☆동"
        Me.lblDnameA18.TextAlignment = System.Drawing.StringAlignment.Center
        'ItemPanelA18
        Me.ItemPanelA18.Controls.Add(Me.SayuLabelA18)
        Me.ItemPanelA18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ItemPanelA18.Location = New System.Drawing.Point(0, 134)
        Me.ItemPanelA18.Name = "pnlA18"
        Me.ItemPanelA18.Size = New System.Drawing.Size(287, 12)
        Me.ItemPanelA18.TabIndex = 1
        'SayuLabelA18
        Me.SayuLabelA18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SayuLabelA18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayuLabelA18.Font = New System.Drawing.Font("돋움체", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SayuLabelA18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.SayuLabelA18.Location = New System.Drawing.Point(0, 0)
        Me.SayuLabelA18.Name = "lblSayuA18"
        Me.SayuLabelA18.Size = New System.Drawing.Size(287, 12)
        Me.SayuLabelA18.TabIndex = 5
        Me.SayuLabelA18.Tag = "0"
        Me.SayuLabelA18.Text = "내원사유"
        'DnumLabelA18
        Me.DnumLabelA18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DnumLabelA18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DnumLabelA18.Font = New System.Drawing.Font("맑은 고딕", 20.0!, System.Drawing.FontStyle.Bold)
        Me.DnumLabelA18.FontBold = True
        Me.DnumLabelA18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.DnumLabelA18.Location = New System.Drawing.Point(3, 3)
        Me.DnumLabelA18.Name = "lblDnumA18"
        Me.DnumLabelA18.Size = New System.Drawing.Size(127, 146)
        Me.DnumLabelA18.TabIndex = 0
        Me.DnumLabelA18.Text = "18"
        Me.DnumLabelA18.TextAlignment = System.Drawing.StringAlignment.Center
        'pnljiningbackA18
        Me.pnljiningbackA18.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnljiningbackA18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnljiningbackA18.Controls.Add(Me.lbljinIngA18)
        Me.pnljiningbackA18.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnljiningbackA18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnljiningbackA18.Location = New System.Drawing.Point(429, 6)
        Me.pnljiningbackA18.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.pnljiningbackA18.Name = "pnljiningbackA18"
        Me.pnljiningbackA18.Size = New System.Drawing.Size(102, 140)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
