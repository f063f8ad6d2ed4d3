Partial Class frmDpLengthWithOutAD02
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumberLabel21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA21 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA21 As DevComponents.DotNetBar.LabelX

    Friend WithEvents PanelControl22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TableLayoutPanel22 As TableLayoutPanel
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Panel15 As Panel
    Friend WithEvents lblDnameA22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents RowPanel22 As Panel
    Friend WithEvents SayuLabel22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA22 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA22 As DevComponents.DotNetBar.LabelX

    Friend WithEvents PanelControl23 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TableLayoutPanel23 As TableLayoutPanel
    Friend WithEvents Panel21 As Panel
    Friend WithEvents Panel24 As Panel
    Friend WithEvents lblDnameA23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents RowPanel23 As Panel
    Friend WithEvents SayuLabel23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA23 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA23 As DevComponents.DotNetBar.LabelX

    Friend WithEvents PanelControl24 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TableLayoutPanel24 As TableLayoutPanel
    Friend WithEvents Panel30 As Panel
    Friend WithEvents Panel33 As Panel
    Friend WithEvents lblDnameA24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents RowPanel24 As Panel
    Friend WithEvents SayuLabel24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA24 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA24 As DevComponents.DotNetBar.LabelX

    Friend WithEvents PanelControl25 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TableLayoutPanel25 As TableLayoutPanel
    Friend WithEvents Panel39 As Panel
    Friend WithEvents Panel42 As Panel
    Friend WithEvents lblDnameA25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents RowPanel25 As Panel
    Friend WithEvents SayuLabel25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA25 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA25 As DevComponents.DotNetBar.LabelX

    Friend WithEvents PanelControl26 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TableLayoutPanel26 As TableLayoutPanel
    Friend WithEvents Panel48 As Panel
    Friend WithEvents Panel51 As Panel
    Friend WithEvents lblDnameA26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents RowPanel26 As Panel
    Friend WithEvents SayuLabel26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA26 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA26 As DevComponents.DotNetBar.LabelX

    Friend WithEvents PanelControl27 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TableLayoutPanel27 As TableLayoutPanel
    Friend WithEvents Panel57 As Panel
    Friend WithEvents Panel60 As Panel
    Friend WithEvents lblDnameA27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents RowPanel27 As Panel
    Friend WithEvents SayuLabel27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA27 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA27 As DevComponents.DotNetBar.LabelX

    Friend WithEvents PanelControl28 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TableLayoutPanel28 As TableLayoutPanel
    Friend WithEvents Panel62 As Panel
    Friend WithEvents Panel63 As Panel
    Friend WithEvents lblDnameA28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents RowPanel28 As Panel
    Friend WithEvents SayuLabel28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA28 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA28 As DevComponents.DotNetBar.LabelX
End Class
