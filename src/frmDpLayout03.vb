' Declares the fields and controls of a DotNetBar OfficeForm: a timer, date and time labels, two
' background pictures, a close button, two title and number label pairs, and ten matching panel
' groups in an A row and a B row of five each. The constructor has to run InitializeComponent
' before any WithEvents field points at a live control. The plain state fields start at zero,
' False or Nothing. Dispose releases the designer component container first and then the base
' form.
Imports clsInfo.modInfo
Imports cspModels


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDpLayout03
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Both screen sizes start at zero, so anything that scales by them gets zero until they are
    ''' assigned.
    ''' </summary>
    Dim screenWidth As Integer = 0
    Dim screenheight As Integer = 0
    ''' <summary>
    ''' Friend, not private, so other code in the same assembly can read or set this flag.
    ''' </summary>
    Friend escExit As Boolean = False


    Dim timechk As Boolean = False
    ''' <summary>
    ''' Counters start at zero; as Integer they overflow past Integer.MaxValue if they are only ever
    ''' increased.
    ''' </summary>
    Dim _pageTick As Integer = 0

    Dim daegirotation As Integer = 0

    Dim frmInfoMain As frmInfoMain
    ''' <summary>
    ''' The array is declared without bounds, so it stays Nothing until it is sized with ReDim or
    ''' assigned, and indexing it before that throws.
    ''' </summary>
    Dim moredaegi() As Boolean

    ''' <summary>
    ''' Typed as Object, so calls made through it are late-bound and checked only at run time.
    ''' </summary>
    Public mycon As Object


    Friend DIR As DinfoRecord

    ''' <summary>
    ''' InitializeComponent builds the controls; until it runs, every WithEvents field below is
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' The container is Nothing when the designer added no components, and it is skipped
            ' when finalizing, where disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Timer3 As Timer
    Friend WithEvents lblTime As DevComponents.DotNetBar.LabelX
    Friend WithEvents pbBack2 As PictureBox
    Friend WithEvents lblDate As DevComponents.DotNetBar.LabelX
    Friend WithEvents pbBack As PictureBox
    Friend WithEvents btnclose As Button
    Friend WithEvents TableLayoutPanel10 As TableLayoutPanel
    Friend WithEvents lblJinTitle2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinTitleNum2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel35 As TableLayoutPanel
    Friend WithEvents lblJinTitle1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinTitleNum1 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Each A slot has the same five parts: an outer panel, an inner panel, a name label, a second
    ''' panel and a second label.
    ''' </summary>
    Friend WithEvents pnlNSa01 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lblDnameA01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA01 As Panel
    Friend WithEvents lblSayuA01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlNSa02 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents lblDnameA02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA02 As Panel
    Friend WithEvents lblSayuA02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlNSa03 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents lblDnameA03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA03 As Panel
    Friend WithEvents lblSayuA03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlNSa04 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents lblDnameA04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA04 As Panel
    Friend WithEvents lblSayuA04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlNSa05 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents lblDnameA05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA05 As Panel
    Friend WithEvents lblSayuA05 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' The B slots repeat the A layout, but their inner panel numbers are not in order, so match
    ''' controls by the B01 to B05 suffix.
    ''' </summary>
    Friend WithEvents pnlNSb01 As Panel
    Friend WithEvents Panel19 As Panel
    Friend WithEvents lblDnameB01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlB01 As Panel
    Friend WithEvents lblSayuB01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlNSb02 As Panel
    Friend WithEvents Panel16 As Panel
    Friend WithEvents lblDnameB02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlB02 As Panel
    Friend WithEvents lblSayuB02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlNSb03 As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents lblDnameB03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlB03 As Panel
    Friend WithEvents lblSayuB03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlNSb04 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents lblDnameB04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlB04 As Panel
    Friend WithEvents lblSayuB04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlNSb05 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents lblDnameB05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlB05 As Panel
    Friend WithEvents lblSayuB05 As DevComponents.DotNetBar.LabelX
End Class
