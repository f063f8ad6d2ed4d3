' Partial declaration of a Windows Forms window that holds the controls for page blocks 37 to 40,
' the tail of block 36, a Daegi area, a title bar and three timers, plus the form's own fields.
' Each page block repeats one set of controls with its number as suffix: a PagePanel, a
' PageLayout, unnamed Panels, and lblDnameA, SectionPanel, ReasonLabel, NumberLabel,
' pnljiningbackA and lbljinIngA. The form raises the NotifyFormEnded event through its
' IConfigurableForm interface.
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Xml.Serialization
Imports VideoGrabberNET
Imports pelnodexClass
Imports MySql.Data.MySqlClient
Imports pelnodexMComDB
Imports pelnodexLibrary

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmDpLengthWithOutAD02
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the controls are declared WithEvents, any handler with a Handles clause on one of
    ''' them rebinds whenever the field is reassigned. Renaming a field here breaks those Handles
    ''' clauses and any code that uses the numbered suffix.
    ''' </summary>
    Friend WithEvents Panel87 As Panel
    Friend WithEvents lblDnameA36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionPanel36 As Panel
    Friend WithEvents ReasonLabel36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA36 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PagePanel37 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PageLayout37 As TableLayoutPanel
    Friend WithEvents Panel89 As Panel
    Friend WithEvents Panel90 As Panel
    Friend WithEvents lblDnameA37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionPanel37 As Panel
    Friend WithEvents ReasonLabel37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA37 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PagePanel38 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PageLayout38 As TableLayoutPanel
    Friend WithEvents Panel92 As Panel
    Friend WithEvents Panel93 As Panel
    Friend WithEvents lblDnameA38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionPanel38 As Panel
    Friend WithEvents ReasonLabel38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA38 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PagePanel39 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PageLayout39 As TableLayoutPanel
    Friend WithEvents Panel95 As Panel
    Friend WithEvents Panel96 As Panel
    Friend WithEvents lblDnameA39 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionPanel39 As Panel
    Friend WithEvents ReasonLabel39 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel39 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA39 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA39 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PagePanel40 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PageLayout40 As TableLayoutPanel
    Friend WithEvents Panel98 As Panel
    Friend WithEvents Panel99 As Panel
    Friend WithEvents lblDnameA40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionPanel40 As Panel
    Friend WithEvents ReasonLabel40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumberLabel40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA40 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DaegiLayout As TableLayoutPanel
    Friend WithEvents lbldaegitext1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DaegiLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlJinTitle1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents JinTitleLayout As TableLayoutPanel
    Friend WithEvents lblJinTitle1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinTitleNum1 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can change these labels
    ''' and panels without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

    ''' <summary>
    ''' The field has the same name as its type. Inside this class, the bare name frmInfoMain refers
    ''' to the field, not to the type.
    ''' </summary>
    Private frmInfoMain As frmInfoMain

    Dim imgTimechk As Integer

    ''' <summary>
    ''' This array and the two below are declared without a size, so each stays Nothing until it is
    ''' assigned or given a size with ReDim. Indexing one before that throws NullReferenceException.
    ''' </summary>
    Dim moredaegi() As Boolean


    Dim nowRotaion() As Integer

    Dim daegirotations() As Integer

    Friend DIR As modInfo.DinfoRecord

    ''' <summary>
    ''' Implements binds this event to the interface, so callers that hold only an IConfigurableForm
    ''' can subscribe to it. RaiseEvent with no subscribers does nothing.
    ''' </summary>
    Public Event NotifyFormEnded As IConfigurableForm.NotifyFormEndedEventHandler Implements IConfigurableForm.NotifyFormEnded
End Class
