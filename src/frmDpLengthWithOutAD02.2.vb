' Partial Windows Forms window implementing IConfigurableForm; the constructor builds controls via
' InitializeComponent, and Dispose releases the designer's component container before the base
' form.
Imports clsInfo.clsE
Imports clsInfo.clsF
Imports clsInfo.clsP
Imports clsInfo.clsS

Partial Public Class frmDpLengthWithOutAD02
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    'Windows Form 디자이너에 필요합니다.

    Dim screenWidth As Integer = 0
    Dim screenheight As Integer = 0
    Dim timechk As Boolean = False
    Dim _pageIndex As Integer = 0
    Dim isOpenForm As Boolean = False


    Dim daegirotation As Integer = 0

    Public EndBool As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures MyBase.Dispose runs even if disposing the components throws.
        Try
            ' components stays Nothing when no container-owned components exist.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
