' Partial form class that creates two query objects with each instance, holds screen, paging and
' exit flags, builds its controls in the constructor, and releases its components when disposed.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar2
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports System.Drawing.Imaging
Imports System.Management
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports FarPoint.Win.Spread

Partial Public Class frmDpLengthWithOutAD04
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

#Region " PROPERTY "
    ''' <summary>
    ''' Auto-property initializers run before the constructor body, so both query objects exist
    ''' before InitializeComponent runs.
    ''' </summary>
    Private Property JDQuery As New JdQuery
    Private Property DoctorQuery As New DataQuery
#End Region

#Region " PUBLIC "
    Public EndBool As Boolean = False
    Public Property escExit As Boolean = False
#End Region

#Region " PRIVATE "
    Private screenWidth As Integer = 0
    Private screenheight As Integer = 0
    Private timechk As Boolean = False
    Private PageIndex As Integer = 0
    Private isOpenForm As Boolean = False
    Private daegirotation As Integer = 0
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose (disposing True), not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this sits in Finally, the base form is still disposed if releasing
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.

End Class
