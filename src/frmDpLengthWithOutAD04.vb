' Declares part of a Windows Forms form that implements IConfigurableForm. It holds the WithEvents
' controls for numbered blocks 13 through 19, three timers, and the form's own state fields, plus
' the NotifyFormEnded event required by the interface. The block controls repeat one naming
' pattern per number, so a change to one block usually has a same-named counterpart in the others.
' The array fields start as Nothing and must be assigned before their elements are read.
Imports cspModCommon.clsModCommon
Imports cspVarSetup
Imports clsInfo.modInfo
Imports cspModComSpread.clsModComSpread
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDpLengthWithOutAD04
    Inherits Form
    Implements IConfigurableForm

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' From here the block controls repeat one pattern keyed by the block number: a panel, labels,
    ''' PanelEx containers, a TableLayoutPanel and plain panels. Because the fields are WithEvents,
    ''' assigning a new instance to one moves any Handles-bound handlers from the old control to the
    ''' new one.
    ''' </summary>
    Friend WithEvents Block13Panel As System.Windows.Forms.Panel
    Friend WithEvents Block13SayuLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents Block13NumLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackB13 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngB13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx42 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Group13Layout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameB14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Block14Panel As System.Windows.Forms.Panel
    Friend WithEvents Block14SayuLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents Block14NumLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackB14 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngB14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx46 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Group14Layout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameB15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Block15Panel As System.Windows.Forms.Panel
    Friend WithEvents Block15SayuLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents Block15NumLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackB15 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngB15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx50 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Group15Layout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameB16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Block16Panel As System.Windows.Forms.Panel
    Friend WithEvents Block16SayuLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents Block16NumLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackB16 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngB16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx54 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Group16Layout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameB17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Block17Panel As System.Windows.Forms.Panel
    Friend WithEvents Block17SayuLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents Block17NumLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackB17 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngB17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx57 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Group17Layout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameB18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Block18Panel As System.Windows.Forms.Panel
    Friend WithEvents Block18SayuLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents Block18NumLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackB18 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngB18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx59 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Group18Layout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents lblDnameB19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Block19Panel As System.Windows.Forms.Panel
    Friend WithEvents Block19SayuLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents Block19NumLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnljiningbackB19 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbljinIngB19 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can update these
    ''' controls directly without Invoke. WithEvents lets handlers attach through Handles clauses.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

#Region "field"
    ''' <summary>
    ''' Private reference to a frmInfoMain instance. It is Nothing until code assigns it, so any use
    ''' must come after that assignment.
    ''' </summary>
    Private frmInfoMain As frmInfoMain

    ''' <summary>
    ''' An Integer field starts at 0 until it is assigned.
    ''' </summary>
    Private imgTimechk As Integer
    ''인포메이션이 열려있다

    ''-1은 역방향 1은 정방향'
    ''' <summary>
    ''' The array is declared without a size, so it is Nothing until a New or ReDim assigns it.
    ''' Reading an element before that throws NullReferenceException.
    ''' </summary>
    Private moredaegi As Boolean()

#End Region

    ''' <summary>
    ''' Typed as Object, so its members can only be reached through a cast or late binding. Being
    ''' Public, code outside the form can replace it at any time.
    ''' </summary>
    Public mycon As Object

    ''' <summary>
    ''' Like moredaegi, this array has no declared size, so it stays Nothing until a New or ReDim
    ''' assigns it.
    ''' </summary>
    Private nowRotaion As Integer()
    ''' <summary>
    ''' Also unsized, so it is Nothing until assigned. Code that pairs its elements with nowRotaion
    ''' by index needs both arrays allocated, and long enough.
    ''' </summary>
    Private daegirotations As Integer()

    ''' <summary>
    ''' Holds a DataQuery value. It is Nothing until assigned if DataQuery is a class, and zeroed if
    ''' it is a structure.
    ''' </summary>
    Private _queryState As DataQuery

#Region "control"
    ''' <summary>
    ''' Friend, so any code in the same assembly can read or replace this DinfoRecord. It is Nothing
    ''' until something assigns it.
    ''' </summary>
    Friend DIR As DinfoRecord
    ''' <summary>
    ''' Implements the interface's event, so subscribers attached through an IConfigurableForm
    ''' reference receive it. RaiseEvent on it does nothing when no handler is attached.
    ''' </summary>
    Public Event NotifyFormEnded As IConfigurableForm.NotifyFormEndedEventHandler Implements IConfigurableForm.NotifyFormEnded
#End Region


End Class
