' Declares part of a DevComponents OfficeForm: check boxes, labels and a panel declared
' WithEvents, plus private fields for display-layout form instances, a late-bound connection, a
' schema table and image-presence flags. No methods appear here, so every field keeps its default
' (Nothing, False or 0) until other code in the partial class assigns it. WithEvents lets Handles
' clauses elsewhere in the class bind to these controls' events, and assigning a new object to
' such a field moves those handlers to the new object.
Imports System.ComponentModel
Imports pelnodexControls
Imports pelnodexModels
Imports pelnodexModels.JsonClasses
Imports pelnodexModels.JsonClasses.Ads
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports Microsoft.VisualBasic.CompilerServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Designer container field; it stays Nothing until assigned, so any code that disposes it must
    ''' check for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label12 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label13 As Label
    ''' <summary>
    ''' The check boxes numbered 00 through 12 share their numbering with the frmDpLayout00 to
    ''' frmDpLayout12 fields below, but only the names tie them together; nothing in these
    ''' declarations links a check box to a form.
    ''' </summary>
    Friend WithEvents chkVertical As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout01 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout06 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout09 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout03 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents pnlDaegi As DevComponents.DotNetBar.PanelEx
    Friend WithEvents chkdgNum1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkdgNum2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout10 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout00 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout08 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout04 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout11 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout05 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout02 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout07 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout12 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX43 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkDpLayout32 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout31 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout30 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout29 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout23 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout24 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout22 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout21 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkDpLayout27 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout28 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout26 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDpLayout25 As DevComponents.DotNetBar.Controls.CheckBoxX

    '선언시작 ====================================
#Region "안내문 저장 관련 variables"
    ''' <summary>
    ''' Typed as Object, so member calls on it are bound late at run time and compile only with
    ''' Option Strict Off; a misspelled member fails when it runs, not at build.
    ''' </summary>
    Public Connection As Object
    Dim _schemaTable As DataTable
    Private MediHome As Boolean
    '안내문 저장 관련 variables ====================================
#End Region

#Region "내방수 공통변수"
    ''' <summary>
    ''' Friend access lets other code in the same assembly set the current user directly.
    ''' </summary>
    Friend CurrentUser As pelnodexVarSetup.clsVarSetup.userRecord
#End Region

#Region "내방수에 따른 디스플레이"
    Dim frmDpLayout00 As frmDpLayout00
    Dim frmDpLayout01 As frmDpLayout01
    Dim frmDpLayout02 As frmDpLayout02
    Dim frmDpLayout03 As frmDpLayout03
    Dim frmDpLayout04 As frmDpLayout04
    Dim frmDpLayout05 As frmDpLayout05
    Dim frmDpLayout06 As frmDpLayout06
    Dim frmDpLayout07 As frmDpLayout07
    Dim frmDpLayout08 As frmDpLayout08
    Dim frmDpLayout09 As frmDpLayout09
    Dim frmDpLayout10 As frmDpLayout10
    Dim frmDpLayout11 As frmDpLayout11
    Dim frmDpLayout12 As frmDpLayout12
    Dim frmDpLayoutB00 As frmDpLayoutB00
    Dim frmDpLayoutB01 As frmDpLayoutB01
    Dim frmDpLayoutB02 As frmDpLayoutB02
    Dim frmDpLayoutB03 As frmDpLayoutB03
    Dim frmDpLayoutB04 As frmDpLayoutB04
    Dim frmDpLayoutB06 As frmDpLayoutB06
    Dim frmDpLayoutB07 As frmDpLayoutB07
    Dim frmDpLayoutB09 As frmDpLayoutB09

    ''' <summary>
    ''' Several field names do not match their types: frmDpLengthWithAD01 holds a DayLengthAdForm
    ''' and frmDpLengthWithAD09 to 12 hold frmDpLengthWithOutAD01 to 04, so check the declared type
    ''' rather than the name before changing a field.
    ''' </summary>
    Dim frmDpLengthWithAD01 As DayLengthAdForm
    Dim frmDpLengthWithAD02 As DpLengthWithAdForm
    Dim frmDpLengthWithAD03 As frmDpLengthWithAD03
    Dim frmDpLengthWithAD04 As frmDpLengthWithAD04
    Dim frmDpLengthWithAD05 As AdDisplayForm
    Dim frmDpLengthWithAD06 As DpLengthForm
    Dim frmDpLengthWithAD07 As frmDpLengthWithAD07
    Dim frmDpLengthWithAD08 As frmDpLengthWithAD08
    Dim frmDpLengthWithAD09 As frmDpLengthWithOutAD01
    Dim frmDpLengthWithAD10 As frmDpLengthWithOutAD02
    Dim frmDpLengthWithAD11 As frmDpLengthWithOutAD03
    Dim frmDpLengthWithAD12 As frmDpLengthWithOutAD04
#End Region

#Region "공용"
    ''' <summary>
    ''' Declared as Integer rather than Boolean, so its starting value is 0.
    ''' </summary>
    Dim _malgunGothicFound As Integer
#End Region

#Region "로고 출력용"
    ''' <summary>
    ''' These Boolean flags all start as False until code elsewhere sets them.
    ''' </summary>
    Dim firstChk As Boolean
    Dim LogoExist As Boolean
    Dim AdimgExist1 As Boolean
    Dim AdimgExist2 As Boolean
    Dim AdimgExist3 As Boolean
    Dim AdimgExist4 As Boolean
    Dim AdimgExist5 As Boolean
    Friend LogAuto As Integer
#End Region

    ''' <summary>
    ''' Typed by interface, so it can refer to any form whose class implements IConfigurableForm; it
    ''' is Nothing until something assigns it.
    ''' </summary>
    Private selectedForm As IConfigurableForm
    Public FormEndBool As Boolean

    Private img As Bit

End Class
