' Adds to the form a private property that reads and writes the query object kept in _JDQuery.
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
    ''' Get and Set pass values straight through with no checks, so assigning Nothing clears the
    ''' stored query.
    ''' </summary>
    Private Property CurrentJdQuery As JdQuery
        Get
            Return _JDQuery
        End Get
        Set(value As JdQuery)
            _JDQuery = value
        End Set
    End Property


End Class
