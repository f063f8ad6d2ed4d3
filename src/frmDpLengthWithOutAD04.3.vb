Imports pelnodexModCommon.frmDnAction
Imports pelnodexModCommon.common
Imports pelnodexModCommon.dataSendRecv
Imports VB = Microsoft.VisualBasic
Imports pelnodexControls.pelnodexLabel
Imports pelnodexControls

Partial Public Class frmDpLengthWithOutAD04
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    ''' <summary>
    ''' Auto-implemented, so it is False until a caller sets it through IConfigurableForm.
    ''' </summary>
    Public Property escExit As Boolean Implements IConfigurableForm.escExit

    ''' <summary>
    ''' This property has no checks, so it accepts Nothing, and _JDQuery stays Nothing until
    ''' something assigns it.
    ''' </summary>
    Private Property CurrentJdQuery As JdQuery
        Get
            Return _JDQuery
        End Get
        Set(value As JdQuery)
            _JDQuery = value
        End Set
    End Property

    ''' <summary>
    ''' This property is backed by _queryState and has no checks, so it accepts Nothing, and the
    ''' field stays Nothing until something assigns it.
    ''' </summary>
    Private Property DoctorQuery As DataQuery
        Get
            Return _queryState
        End Get
        Set(value As DataQuery)
            _queryState = value
        End Set
    End Property

End Class
