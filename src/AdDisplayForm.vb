' Declares the controls, timers and working state of a Windows Forms window that implements
' IConfigurableForm, along with its constructor and disposal. The controls repeat one group per
' numbered slot: a page PanelControl with a TableLayoutPanel, two plain panels, a name label, a
' slot panel holding direction and number labels, and a PanelEx with its own label. Most fields
' are declared WithEvents, so handler methods in the class can attach to them through Handles
' clauses. The rotation arrays start as Nothing, while the two query helpers are created as soon
' as the form is constructed.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.Integration
Imports pelnodexControls
Imports brimeTor.modInfo
Imports DevComponents.DotNetBar
Imports DevExpress.XtraEditors
Imports MySql.Data.MySqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AdDisplayForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Unlike the controls below, this field is not declared WithEvents, so no Handles clause can
    ''' bind to its events; any handlers for it must be attached with AddHandler.
    ''' </summary>
    Friend MediaElementWPF1 As pelnodexControls.MediaElementWPF
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameA06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SixthSlotPanel As System.Windows.Forms.Panel
    Friend WithEvents SixthSlotDirectionLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents SixthSlotNumberLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA6 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' This block is the same group as slot six, repeated for slot five; slots four, three and two
    ''' below follow the same layout with their own numbered names.
    ''' </summary>
    Friend WithEvents FifthPagePanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FifthPageLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameA05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents FifthSlotPanel As System.Windows.Forms.Panel
    Friend WithEvents FifthSlotDirectionLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents FifthSlotNumberLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents FourthPagePanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FourthPageLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameA04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents FourthSlotPanel As System.Windows.Forms.Panel
    Friend WithEvents FourthSlotDirectionLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents FourthSlotNumberLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ThirdPagePanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ThirdPageLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameA03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ThirdSlotPanel As System.Windows.Forms.Panel
    Friend WithEvents ThirdSlotDirectionLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents ThirdSlotNumberLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SecondPagePanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SecondPageLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameA02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SecondSlotPanel As System.Windows.Forms.Panel
    Friend WithEvents SecondSlotDirectionLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents SecondSlotNumberLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DaegiLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbldaegitext1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DaegiLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlJinTitle1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents tplJinTitle As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblJinTitleNum1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinTitle1 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Declaring these five timers WithEvents lets their Tick handlers be bound with Handles
    ''' clauses; a timer raises Tick only while it is enabled.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer_img1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents pnlBar As DevExpress.XtraEditors.PanelControl

#Region "변수선언"

    Private frmInfoMain As frmInfoMain
    Property escExit As Boolean = False

    ''' <summary>
    ''' Both sizes stay 0 until code assigns them, so any layout math that divides by them or scales
    ''' by them needs them set first.
    ''' </summary>
    Dim screenWidth As Integer = 0
    Dim screenheight As Integer = 0
    Dim timechk As Boolean = False
    Dim _pageIndex As Integer = 0
    Dim imgTimechk As Integer
    Dim isOpenForm As Boolean = False
    ''' <summary>
    ''' Both helpers are built by their property initializers, which run during construction before
    ''' InitializeComponent, so they exist before any control event can fire.
    ''' </summary>
    Private Property JDQuery As JdQuery = New JdQuery()
    Private Property DataQuery As DataQuery = New DataQuery()

    Public EndBool As Boolean = False
    Friend DIR As modInfo.DinfoRecord
    Dim daegirotation As Integer = 0
    ''' <summary>
    ''' This and the two arrays below are declared without a size and stay Nothing until ReDim or an
    ''' assignment gives them one; indexing them earlier throws a NullReferenceException.
    ''' </summary>
    Dim moredaegi() As Boolean

    Public mycon As Object
    Dim nowRotaion() As Integer
    Dim daegirotations() As Integer

    ''' <summary>
    ''' Implements the interface event, so an owner holding the form as IConfigurableForm can
    ''' subscribe to it without knowing the concrete form type.
    ''' </summary>
    Public Event NotifyFormEnded As IConfigurableForm.NotifyFormEndedEventHandler Implements IConfigurableForm.NotifyFormEnded

#End Region

    ''' <summary>
    ''' Any setup added here must come after InitializeComponent so that the control fields it
    ''' assigns already hold their objects.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form releases its window handle and child controls
        ' even if disposing the container throws.
        Try
            ' Managed components are released only when disposing is True; on the finalizer path
            ' (False) other managed objects may already be finalized and must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
