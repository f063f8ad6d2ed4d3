' Declares a designer-built form: several numbered groups of layout panels and labels, timers,
' video panels, five picture boxes and the interface event that reports the form has ended. Plain
' fields hold page, timer and rotation state. The constructor builds the controls through
' InitializeComponent. Dispose releases the component container before the base form.
Imports System.Drawing.Imaging
Imports pelnodexModCommon.clsReport.clsSpdNPrint
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports FarPoint.Win.Spread
Imports Microsoft.Win32
Imports modCapture

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DayLengthAdForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each TLP_Pnn block declares the same set of controls under a matching suffix, but the jining
    ''' names drop the leading zero (A9, not A09), so a search by suffix must allow for both forms.
    ''' </summary>
    Friend WithEvents TLP_P10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameA10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA10 As System.Windows.Forms.Panel
    Friend WithEvents lblSayuA10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDnumA10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TLP_P09 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameA09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA09 As System.Windows.Forms.Panel
    Friend WithEvents lblSayuA09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDnumA09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA9 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TLP_P08 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameA08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA08 As System.Windows.Forms.Panel
    Friend WithEvents lblSayuA08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDnumA08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA8 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TLP_P07 As TableLayoutPanel
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel20 As Panel
    Friend WithEvents lblDnameA07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA07 As Panel
    Friend WithEvents lblSayuA07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDnumA07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA7 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TLP_P06 As TableLayoutPanel
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Panel17 As Panel
    Friend WithEvents lblDnameA06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA06 As Panel
    Friend WithEvents lblSayuA06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDnumA06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA6 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' WithEvents lets a Handles clause bind each timer's Tick event.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer_img1 As Timer
    Friend WithEvents pnl_video1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ElementHost1 As System.Windows.Forms.Integration.ElementHost
    ''' <summary>
    ''' This field has no WithEvents, so no Handles clause can target it, and its events must be
    ''' wired with AddHandler.
    ''' </summary>
    Friend MediaElementWPF1 As pelnodexControls.MediaElementWPF
    Friend WithEvents pnl_video2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pb_adimg5 As PictureBox
    Friend WithEvents pb_adimg4 As PictureBox
    Friend WithEvents pb_adimg3 As PictureBox
    Friend WithEvents pb_adimg2 As PictureBox
    Friend WithEvents pb_adimg1 As PictureBox
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Timer3 As Timer
    Friend WithEvents Timer4 As Timer
    Friend WithEvents pnlJinTitle1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents tplJinTitle As TableLayoutPanel

    ''' <summary>
    ''' The field has the same name as its type, so inside this class frmInfoMain refers to the
    ''' field.
    ''' </summary>
    Private frmInfoMain As frmInfoMain

    Dim screenWidth As Integer = 0
    Dim screenheight As Integer = 0


    Dim timechk As Boolean = False
    Dim CurrentPage As Integer = 0
    Dim imgTimechk As Integer

    Dim isOpenForm As Boolean = False

    Dim daegirotation As Integer = 0
    ''' <summary>
    ''' These arrays have no size, so they stay Nothing until assigned or ReDim'd, and indexing them
    ''' earlier throws NullReferenceException.
    ''' </summary>
    Dim moredaegi() As Boolean
    ''' <summary>
    ''' Declared As Object, so calls through it are late-bound and only fail at run time.
    ''' </summary>
    Public mycon As Object
    Dim nowRotaion() As Integer
    Dim daegirotations() As Integer
    Public EndBool As Boolean = False
    ''' <summary>
    ''' VB names are case-insensitive, so inside this class DIR hides the Dir function.
    ''' </summary>
    Friend DIR As modInfo.DinfoRecord

    ''' <summary>
    ''' Implementing the interface event lets callers holding only IConfigurableForm subscribe to
    ''' it, and RaiseEvent NotifyFormEnded reaches them.
    ''' </summary>
    Public Event NotifyFormEnded As IConfigurableForm.NotifyFormEndedEventHandler Implements IConfigurableForm.NotifyFormEnded

    ''' <summary>
    ''' Controls are Nothing until InitializeComponent runs, so it must come before any code that
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' When disposing is False, the call comes from finalization, so managed components are
            ' left alone. Components can also be Nothing if the designer created none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
