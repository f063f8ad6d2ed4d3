' Partial form class that exposes a caller-set object through the IConfigurableForm property and,
' on load, shows its display, starts a timer, takes its owner form and applies settings based on
' the attached screens.
Imports System.Drawing.Drawing2D
Imports pelnodexControls
Imports pelnodexModels.Classes
Imports pelnodexModels.Structs
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.Rendering
Imports DevComponents.Editors
Imports DevComponents.Editors.DateTimeAdv
Imports pelnodexModels
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class frmDpLengthWithOutAD02
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    Public Property escExit As Boolean
    Public myConValue As Object
    Private Property JDQuery As JdQuery

    Public Property myCon As Object Implements IConfigurableForm.myCon
        Get
            Return myConValue
        End Get
        Set(value As Object)
            ' The interface property and the public field hold one value, so a change through
            ' either is seen by the other.
            myConValue = value
        End Set
    End Property
    Private Sub frmDpLengthWithOutAD02_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim allScreens = Screen.AllScreens
        showDaegiDisplay()
        Timer3.Start()
        ' CType throws if the owner is some other form type; with no owner the result is Nothing.
        frmInfoMain = CType(Me.Owner, frmInfoMain)

        InfoMentSetting(allScreens)
    End Sub

End Class
