Namespace Global.pelnodexModels
    ''' <summary>Rows of the cs2002 database read through DpQuery.</summary>
    Public Class Cs2002
        Public Class Jd
            Public Property Jinchal As String
            Public Property Chart As String
            Public Property Suname As String
            Public Property Time As String
            Public Property Check As String
            Public Property Boryu As String
            Public Property Etc5 As String
        End Class

        Public Class Doctor
            Public Property Code As String
            Public Property Myung As String
            Public Property Jungji As String
        End Class
    End Class
End Namespace

Namespace Global.cspModels
    ''' <summary>The same rows, under the name the newer forms import.</summary>
    Public Class Cs2002
        Inherits pelnodexModels.Cs2002
    End Class

    ''' <summary>A display form (layouts 21-32) that the settings screen configures and closes.</summary>
    Public Interface IConfigurableForm
        Property myCon As Object
        Sub ConfigureForm(dpModel As clsInfo.dpModel)
        Sub CloseForm()
        Event NotifyFormEnded()
    End Interface
End Namespace

Namespace Global.pelnodexVarSetup
    Public Class clsVarSetup
        ''' <summary>The signed-in user's permission flags ("1" granted).</summary>
        Public Structure userRecord
            Dim ID As String
            Dim aInsert As String
            Dim aDelete As String
            Dim aSelect As String
            Dim aUpdate As String
            Dim All As String
        End Structure
    End Class
End Namespace

Namespace Global.pelnodexControls
    Public Module ctlControl
        <System.Runtime.CompilerServices.Extension>
        Public Function Item(Of T)(items As T(), index As Integer) As T
            Return items(index)
        End Function
    End Module
End Namespace

Namespace Global.pelnodexModComSpread
    Public Module modComSpread
        ''' <summary>The cell of a row in the column whose tag is columnTag.</summary>
        Public Function CellX(sheet As FarPoint.Win.Spread.SheetView, row As Integer, columnTag As String) As FarPoint.Win.Spread.Cell
            Return sheet.Cells(row, sheet.Columns(columnTag).Index)
        End Function

        ''' <summary>Gives every grid on the form the default arrow cursor.</summary>
        Public Sub SpreadSetCursor(form As Control)
            For Each c As Control In form.Controls
                If TypeOf c Is FarPoint.Win.Spread.FpSpread Then c.Cursor = Cursors.Default
                SpreadSetCursor(c)
            Next
        End Sub
    End Module
End Namespace
