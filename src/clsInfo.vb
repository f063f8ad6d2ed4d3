' Opens the information main form for a user over a given connection, first making sure the
' jinryoclose table exists in the database named by WSREC.DBDir. The constructor must run first:
' it stores the connection for the forms, points modCommon.BasePath at the application's startup
' folder and, only for a MySqlConnection, also assigns it to myCon, which the table check and the
' CREATE TABLE call use. infoShow just shows the form, while DirectStart also runs the form's save
' and start steps.
Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon
Imports pelnodexVarSetup

Public Class clsInfo
    ''' <summary>
    ''' Kept untyped and handed unchanged to every form this class creates.
    ''' </summary>
    Dim con As Object
    Sub New(con As Object)
        Me.con = con
        modCommon.BasePath = Application.StartupPath
        ' Any other connection type leaves myCon as it was, so the table work below would not use
        ' this connection.
        If TypeOf (con) Is MySql.Data.MySqlClient.MySqlConnection Then
            myCon = con
        End If
    End Sub
    Sub infoShow(tUsrR As clsVarSetup.userRecord)
        Dim frm = New frmInfoMain
        frm.CurrentUser = tUsrR
        frm.Connection = con
        ' The table is created only when TableExist reports it missing, and always before the form
        ' is shown.
        If TableExist(myCon, "", WSREC.DBDir, "jinryoclose", False) = False Then
            JcCreatr(WSREC.DBDir, "jinryoclose")
        End If
        frm.Show()

    End Sub
    Sub DirectStart(tUsrR As clsVarSetup.userRecord, computer As String)
        Dim frm = New frmInfoMain
        frm.CurrentUser = tUsrR
        frm.Connection = con
        ' CREATE TABLE IF NOT EXISTS makes the conditional creation just below a no-op once this
        ' call has made the table.
        JcCreatr(WSREC.DBDir, "jinryoclose")
        If TableExist(myCon, "", WSREC.DBDir, "jinryoclose", False) = False Then
            JcCreatr(WSREC.DBDir, "jinryoclose")
        End If
        ' The form is shown before InfoSave(False) and infoStart(True, computer) run on it, in
        ' that order.
        frm.Show()
        frm.InfoSave(False)
        frm.infoStart(True, computer)
    End Sub

    ''' <summary>
    ''' 「診療行為のないときの経過」で使う診療行為マスターテーブル
    ''' </summary>
    ''' <param name="DbName"></param>
    ''' <param name="tbName"></param>
    Sub JcCreatr(DbName, tbName)
        ' Names are joined straight into the statement text; the key allows one row per code,
        ' 8-character date string and time division.
        Dim sql = " CREATE TABLE IF NOT EXISTS " & DbName & "." & tbName & " ( 
                 jc_code VARCHAR(2) NOT NULL,
                 jc_myung VARCHAR(100) NOT NULL,
                 jc_doctorname VARCHAR(100) NOT NULL,
                 jc_ymd VARCHAR(8) NOT NULL,
                 jc_sayu TEXT,
                 jc_timegubun VARCHAR(10) NOT NULL,
                 jc_colorbg VARCHAR(20) NOT NULL,
                 jc_colortxt VARCHAR(20) NOT NULL,
                 jc_user VARCHAR(100) NOT NULL,
                 jc_amtimestart VARCHAR(4) NOT NULL,
                 jc_amtimesend VARCHAR(4) NOT NULL,
                 jc_pmtimestart VARCHAR(4) NOT NULL,
                 jc_pmtimeend VARCHAR(4) NOT NULL,
                 jc_etc1 VARCHAR(255) NOT NULL,
                 jc_etc2 VARCHAR(255) NOT NULL,
                 jc_etc3 VARCHAR(255) NOT NULL,
                 jc_etc4 VARCHAR(255) NOT NULL,
                 jc_etc5 VARCHAR(255) NOT NULL,
                 PRIMARY KEY(jc_code, jc_ymd, jc_timegubun)) 
                 ENGINE=Aria, Row_Format=Page, Transactional=0 "
        ' CStr is needed because the parameters are untyped.
        My_EXECUTE(myCon, sql, CStr(DbName))
    End Sub

End Class
