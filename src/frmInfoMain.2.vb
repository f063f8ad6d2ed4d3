' Part of the frmInfoMain form, this adds a read-only property that returns the computer name
' currently shown in the cmbComputer combo box.
Option Explicit On

Imports System
Imports System.Windows.Forms
Imports DV.ListViewCP
Imports MySql.Data.MySqlClient
Imports FarPoint.Win.Spread
Imports System.Management
Imports FarPoint.Win.Spread.Model

Imports pelnodexControls
Imports pelnodexModels
Imports clsModCommon
Imports clsModComSpread
Imports pelnodexVarSetup
Imports clsModAxis
Imports System.Reflection.Emit
Imports pelnodexModels.DBPelnodex
Imports pelnodexModels.Model
Imports pelnodexModels.ModelExtensions

Partial Public Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' The value is read again on each access, so it follows whatever the combo box holds at that
    ''' moment.
    ''' </summary>
    Private ReadOnly Property Computer() As String
        Get
            ' Trim removes leading and trailing spaces, so "  PC01 " comes back as "PC01".
            Return cmbComputer.Text.Trim()
        End Get
    End Property
#Region "FORM 변수"


#End Region

End Class
