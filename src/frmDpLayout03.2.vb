Partial Public Class frmDpLayout03
    Inherits DevComponents.DotNetBar.OfficeForm

#Region "変数宣言"


#End Region

    ''' <summary>Closed by the settings screen or by itself: the notice loop in Load ends.</summary>
    Private Sub frmDpLayout03_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        escExit = True
    End Sub

    ''' <summary>
    ''' Escape only reaches this handler when the form itself gets the key, or when KeyPreview is on
    ''' while a child control has focus.
    ''' </summary>
    Private Sub frmDpLayout03_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' The flag is set before the form is disposed, so anything reading it after this
                ' handler sees True.
                escExit = True
                ' Windows keeps a cursor display count, so one Show undoes one earlier Hide.
                Cursor.Show()
                ' Dispose closes the form and frees its controls, so this instance cannot be shown
                ' again.
                Me.Dispose()
        End Select

    End Sub

End Class
