' Holds the state fields, constructor and disposal for a partial Windows Forms form that
' implements IConfigurableForm; the constructor builds the designer controls and Dispose releases
' them.
Imports System.ComponentModel
Imports cspControls
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread
Imports FarPoint.Excel
Imports FarPoint.CalcEngine
Imports VB = Microsoft.VisualBasic
Imports DevExpress.XtraEditors.Repository

Partial Public Class DpLengthForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    'Windows Form 디자이너에 필요합니다.

    Public Property escExit As Boolean = False
    Dim screenWidth As Integer = 0
    Dim screenheight As Integer = 0
    Dim timechk As Boolean = False
    Dim _rotationCycle As Integer = 0
    Dim isOpenForm As Boolean = False
    Dim daegirotation As Integer = 0
    Private Property JDQuery As New JdQuery()
    Private Property DataQuery As New DataQuery()
    Public EndBool As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 오버라이드하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form dispose even if releasing the component container throws.
        Try
            ' Managed components are released only on an explicit Dispose, not from the finalizer,
            ' and only when the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
