Imports pelnodexModels
Imports pelnodexModCommon
Imports pelnodexModComSpread
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model

Imports GrapeCity.Win.Spread.CellTypes.IntegerCellType
Imports GrapeCity.Win.Spread.CellTypes.TimeSpanCellType
Imports GrapeCity.Win.Spread.Model

Imports System.Threading
Imports System.Buffer
Imports System
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDpLengthWithOutAD01
  Inherits System.Windows.Forms.Form
  Implements IConfigurableForm

  'Windows フォーム デザイナーで必要です。
  Private components As System.ComponentModel.IContainer

  ''' <summary>
  ''' System.Windows.Forms.Timer raises Tick on the UI thread, so tick handlers can touch these
  ''' controls directly. A slow handler freezes painting and delays every other timer on this form.
  ''' </summary>
  Friend WithEvents Timer1 As System.Windows.Forms.Timer
  ''' <summary>
  ''' The order these timers are declared in has no effect. Only Interval, Enabled and the attached
  ''' handlers decide when each one fires.
  ''' </summary>
  Friend WithEvents Timer3 As System.Windows.Forms.Timer
  Friend WithEvents Timer2 As System.Windows.Forms.Timer

  ''' <summary>
  ''' This field has the same name as its type, so inside this class the bare name refers to the
  ''' field. It stays Nothing until it is assigned.
  ''' </summary>
  Dim frmInfoMain As frmInfoMain
  ''' <summary>
  ''' Boolean fields start as False and Integer fields start as 0 until the form sets them.
  ''' </summary>
  Dim _escExit As Boolean
  ''' <summary>
  ''' Both stay 0 until they are assigned, so any size or position derived from them before then
  ''' comes out as 0.
  ''' </summary>
  Dim screenWidth As Integer
  Dim screenheight As Integer
  Dim timechk As Boolean
  Dim TimeCheckTicks As Integer
  Dim imgTimechk As Integer
  Dim isOpenForm As Boolean
  Dim daegirotation As Integer
  ''' <summary>
  ''' This array is declared without bounds, so it is Nothing until a ReDim or an assignment gives
  ''' it a size. Indexing it before then throws NullReferenceException.
  ''' </summary>
  Dim moredaegi() As Boolean
  ''' <summary>
  ''' Typed As Object, so every member call on it is late bound and checked only at run time. A
  ''' misspelled member or a wrong argument still compiles and only fails when that line runs. Being
  ''' Public, code outside this form can replace it.
  ''' </summary>
  ''' <summary>
  ''' Like the array above, this one is Nothing until it is sized, so any indexing must come after
  ''' it is allocated.
  ''' </summary>
  Dim nowRotaion() As Integer
  ''' <summary>
  ''' This is also Nothing until a ReDim or an assignment sizes it.
  ''' </summary>
  Dim daegirotations() As Integer
  Dim _doctorRepository As New DataQuery

  ''' <summary>
  ''' Being Public, other forms can read or set this flag directly.
  ''' </summary>
  Public EndBool As Boolean
  ''' <summary>
  ''' Friend makes this visible to any code in this assembly, not only to this form.
  ''' </summary>
  Friend DIR As modInfo.DinfoRecord

#Region "프로퍼티"
  ''' <summary>
  ''' RaiseEvent does nothing when no handler is attached, so raising this before anything
  ''' subscribes is silent rather than an error.
  ''' </summary>
  Public Event NotifyFormEnded As IConfigurableForm.NotifyFormEndedEventHandler Implements IConfigurableForm.NotifyFormEnded

#End Region
End Class
