' Declares part of a form class with its state fields, a constructor that runs the designer setup,
' and disposal that releases designer-held components before the base form cleans up.
Imports System.ComponentModel
Imports cspController
Imports MySql.Data.MySqlClient

Partial Public Class DpLengthWithAdForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Public Property escExit As Boolean = False
    Private screenWidth As Integer = 0 ' 모니터 넓이
    Private screenheight As Integer = 0 '모니터 높이
    Private timechk As Boolean = False
    Private _displayPassCount As Integer = 0
    Private isOpenForm As Boolean = False
    Private daegirotation As Integer = 0
    Private Property JDQuery As JdQuery = New JdQuery
    Private Property Calculator As DataQuery = New DataQuery
    Public EndBool As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, not during finalization, and only
            ' when the designer created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs in Finally so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
