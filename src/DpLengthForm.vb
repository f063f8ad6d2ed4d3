' Declares the designer fields of a Windows form that implements IConfigurableForm: labels,
' panels, table layouts, a WPF media element and five timers, plus state arrays and the event the
' form raises when it ends.
Imports pelnodexModels
Imports pelnodexModCommon

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DpLengthForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can bind to its events; any handler would
    ''' need AddHandler.
    ''' </summary>
    Friend MediaElementWPF1 As pelnodexControls.MediaElementWPF
    Friend WithEvents lblDnumA02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackA2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngA2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TLP_Daegi As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbldaegitext1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbldaegi1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlJinTitle1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TlpJin As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblJinTitle1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinTitleNum1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer_img1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer

    Dim frmInfoMain As frmInfoMain

    Dim imgTimechk As Integer


    ''' <summary>
    ''' This array and the two below are declared without bounds and stay Nothing until assigned or
    ''' ReDim'd, so indexing them earlier throws.
    ''' </summary>
    Dim moredaegi() As Boolean
    ''' <summary>
    ''' Typed as Object, so member access on it is late-bound and resolved at run time.
    ''' </summary>
    Public mycon As Object


    Dim nowRotaion() As Integer
    Dim daegirotations() As Integer


    Dim _doctorQueries As DataQuery


    Friend DIR As modInfo.DinfoRecord

    ''' <summary>
    ''' Exposed through IConfigurableForm, so callers holding only the interface can subscribe to
    ''' it.
    ''' </summary>
    Public Event NotifyFormEnded As IConfigurableForm.NotifyFormEndedEventHandler Implements IConfigurableForm.NotifyFormEnded
End Class
