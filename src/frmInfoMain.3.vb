' Prepares this settings form for a display PC. On load it makes sure the displayset, dinfoment
' and displaySkinSet tables exist and that displayset has its newer columns. It then matches this
' machine to a registered computer, fills the controls from that computer's saved displayset row,
' and enables or disables panels based on WSREC.DBEtc, the kiosk flag and the number of screens.
' The schema checks rely on _schemaTable, a cached copy of INFORMATION_SCHEMA rows that must be
' loaded before FieldExist or FieldTypeExist is called. Advertisement images are read one column
' at a time, and the Open button saves the settings before starting the display.
Imports System.Data
Imports System.Drawing.Imaging
Imports System.Text.RegularExpressions
Imports pelnodexControls
Imports pelnodexModels
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread.modComSpread
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports MySql.Data.MySqlClient
Imports VidGrab
Imports DevComponents.DotNetBar
Imports pelnodexModCommon

Partial Public Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

#Region " 환경 설정 및 사용 "

    Sub EnvironmentSetting()
        Dim Sql As String
        Dim dT As DataTable
        Dim Rslt As String

        ' MediHome depends only on whether any baselist row has this bl_gubun value;
        ' frmInfoMain_Load recomputes it later and also takes kiosk mode into account.
        Sql = " SELECT * FROM baselist WHERE bl_gubun = '실손보험청구' "
        dT = My_SELECT(Connection, Sql, WSREC.DBDir)

        If dT.Rows.Count <> 0 Then
            MediHome = True
        Else
            MediHome = False
        End If

        Sql = Nothing
        dT = Nothing

        'Kiosk 일때
        Rslt = Strings.Left(ServerSetupRead("00", "221", Connection), 1)
        ' Only the first character of setup item 00/221 counts: "Y" turns kiosk mode on, any other
        ' non-empty value turns it off, and an empty value leaves WSREC.Kiosk as it was.
        If Rslt <> "" Then
            If Rslt = "Y" Then
                WSREC.Kiosk = True
            Else
                WSREC.Kiosk = False
            End If
        End If

        ' The schema cache must be filled before the FieldExist and FieldTypeExist checks below.
        ' It is a snapshot taken now, so columns added by the ALTERs further down are not re-read
        ' during this call.
        TablesSchema_SetDataTable(Connection, WSREC.DBDir, "displayset")

        If Not TableExist(Connection, "", WSREC.DBDir, "dinfoment", False) Then
            dinfomentCreate(Connection)
        End If

        If Not TableExist(Connection, "", WSREC.DBDir, "displayset", False) Then
            displaysetCreat(Connection)
        Else
            ' Each block of columns is guarded by one of its own columns, so a block is added at
            ' most once. AFTER needs the anchor column (ds_nameprotect, ds_videofile, ds_etc5) to
            ' exist already.
            If Not FieldExist(WSREC.DBDir, "displayset", "ds_dfontHpName") Then
                Sql = String.Format(" ALTER TABLE {0} 
                        ADD COLUMN ds_dfontsizechg VARCHAR(2) NOT NULL DEFAULT '0' AFTER ds_nameprotect,
                        ADD COLUMN ds_dfonthpname VARCHAR(10) NOT NULL DEFAULT '40' AFTER ds_dfontsizechg,
                        ADD COLUMN ds_dfontjinnum VARCHAR(10) NOT NULL AFTER ds_dfonthpname,
                        ADD COLUMN ds_dfontjintitle VARCHAR(10) NOT NULL AFTER ds_dfontjinnum, 
                        ADD COLUMN ds_dfontdnum VARCHAR(10) NOT NULL AFTER ds_dfontjintitle,
                        ADD COLUMN ds_dfontdname VARCHAR(10) NOT NULL AFTER ds_dfontdnum, 
                        ADD COLUMN ds_dfontsayu VARCHAR(10) NOT NULL AFTER ds_dfontdname, 
                        ADD COLUMN ds_dfontjining VARCHAR(10) NOT NULL AFTER ds_dfontsayu, 
                        ADD COLUMN ds_dfontdaegitext VARCHAR(10) NOT NULL AFTER ds_dfontjining, 
                        ADD COLUMN ds_dfontdaegimyung VARCHAR(10) NOT NULL AFTER ds_dfontdaegitext ", $"{WSREC.DBDir}.displayset")
                My_EXECUTE(Connection, Sql, WSREC.DBDir)
            End If
            If Not FieldExist(WSREC.DBDir, "displayset", "ds_videofpath2") Then
                Sql = String.Format(" ALTER TABLE {0} 
                         ADD COLUMN ds_videofpath2 TEXT NOT NULL AFTER ds_videofile,
                         ADD COLUMN ds_videofile2 VARCHAR(255) NOT NULL AFTER ds_videofpath2 ", $"{WSREC.DBDir}.displayset")
                My_EXECUTE(Connection, Sql, WSREC.DBDir)
            End If
            If Not FieldExist(WSREC.DBDir, "displayset", "ds_etc6") Then
                Sql = String.Format(" ALTER TABLE {0} 
                 ADD COLUMN ds_etc6 VARCHAR(255) NOT NULL AFTER ds_etc5,
                 ADD COLUMN ds_etc7 VARCHAR(255) AFTER ds_etc6, 
                 ADD COLUMN ds_etc8 VARCHAR(255) AFTER ds_etc7, 
                 ADD COLUMN ds_etc9 VARCHAR(255) AFTER ds_etc8,
                 ADD COLUMN ds_etc10 VARCHAR(255) AFTER ds_etc9 ", $"{WSREC.DBDir}.displayset")
                My_EXECUTE(Connection, Sql, WSREC.DBDir)
            End If
            ' FieldTypeExist matches the COLUMN_TYPE text exactly, so any other length or type for
            ' ds_computer triggers the MODIFY to VARCHAR(100).
            If Not FieldTypeExist(WSREC.DBDir, "displayset", "ds_computer", "VARCHAR(100)") Then
                Sql = String.Format(" ALTER TABLE {0}.displayset
                 MODIFY ds_computer VARCHAR(100) NOT NULL ", WSREC.DBDir)
                My_EXECUTE(Connection, Sql, WSREC.DBDir)
            End If
        End If

        If Not TableExist(Connection, "", WSREC.DBDir, "displaySkinSet", False) Then
            displayskinsetCreate(Connection)
        End If

    End Sub

    ''' <summary>
    ''' Caches column and index metadata for one table in _schemaTable. The first call sets the
    ''' cache; later calls Merge more rows into it, so the cache can hold several tables.
    ''' </summary>
    Sub TablesSchema_SetDataTable(myCon As Object, Database As String, Tables As String)
        Dim Sql As String
        Dim dT As DataTable

        'db 명, 테이블명, 칼럼명, 타입, index_name
        Sql = " SELECT * FROM ( "
        Sql = Sql & " SELECT TABLE_SCHEMA 데이터베이스, TABLE_NAME 테이블명, COLUMN_NAME 필드명, COLUMN_TYPE 타입, '' AS 인덱스명 "
        Sql = Sql & " FROM INFORMATION_SCHEMA.COLUMNS "
        Sql = Sql & " WHERE TABLE_SCHEMA = '" & SqlEscape(Database) & "' AND TABLE_NAME = '" & SqlEscape(Tables) & "' "
        Sql = Sql & " UNION ALL "
        Sql = Sql & " SELECT TABLE_SCHEMA 데이터베이스, TABLE_NAME 테이블명, COLUMN_NAME, '', IFNULL(INDEX_NAME, '') "
        Sql = Sql & " FROM INFORMATION_SCHEMA.STATISTICS "
        Sql = Sql & " WHERE TABLE_SCHEMA = '" & SqlEscape(Database) & "' AND TABLE_NAME = '" & SqlEscape(Tables) & "' ) SchemaInfo "
        dT = My_SELECT(myCon, Sql, Database)

        If _schemaTable Is Nothing Then
            _schemaTable = dT
        Else
            _schemaTable.Merge(dT)
        End If
    End Sub

    Private Shared Function SqlEscape(ByVal value As String) As String
        ' Appending "" turns Nothing into an empty string before MySqlHelper.EscapeString escapes
        ' quotes and other special characters.
        Return MySqlHelper.EscapeString(value & "")
    End Function

    Private Function FieldExist(ByVal database As String, ByVal tableName As String, ByVal ColumnName As String) As Boolean
        ' Runs a DataTable.Select filter on the cached schema rather than querying the server, so
        ' the result is only as current as the last TablesSchema_SetDataTable call.
        Return _schemaTable.Select($"데이터베이스 = '{database}' AND 테이블명 = '{tableName}' AND 필드명 = '{ColumnName}' ").Length <> 0
    End Function

    Private Function FieldTypeExist(ByVal Database As String, ByVal TableName As String, ByVal FieldName As String, ByVal TypeName As String) As Boolean
        ' STATISTICS rows carry an empty type, so only the column row from
        ' INFORMATION_SCHEMA.COLUMNS can match a non-empty TypeName.
        Return _schemaTable.Select($"데이터베이스 = '{Database}' AND 테이블명 = '{TableName}' AND 필드명 = '{FieldName}' AND 타입 = '{TypeName}' ").Length <> 0
    End Function

    ''' <summary>
    ''' Replaces the combo items with the CRLF-separated entries and selects Indx when it is in
    ''' range. For example, "A\r\nB" with Indx 1 selects "B", while Indx 2 or -5 leaves nothing
    ''' selected (-1).
    ''' </summary>
    Public Sub AssignListToComboBox(ByRef Dest As System.Windows.Forms.ComboBox,
                                Byref CRLFString As String,
                                ByRef Indx As Integer,
                                Optional ByRef MaxIndxLimit As Integer = 0)
        Dim I As IList(Of String)
        Dim S As String

        Dest.Items.Clear()
        I = Me.CRLFDelimitedStringToIList(CRLFString)

        For Each itmx In I
            S = itmx
            Dest.Items.Add(S)
        Next

        If (Indx >= 0) And (Indx < Dest.Items.Count) Then
            Dest.SelectedIndex = Indx
        Else
            Dest.SelectedIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Null or empty input gives an empty list. Only CRLF splits, so a bare LF stays inside an
    ''' item, and "a\r\nb\r\n" gives "a", "b" and a trailing "".
    ''' </summary>
    Public Function CRLFDelimitedStringToIList(ByVal CRLFString As String) As IList(Of String)
        Dim RsltLst As System.Collections.Generic.IList(Of String)
        Dim S As String
        Dim Itm As String

        RsltLst = New List(Of String)
        If Not String.IsNullOrEmpty(CRLFString) Then
            For Each Itm In Regex.Split(CRLFString, "\r\n")
                S = Itm
                RsltLst.Add(S)
            Next
        End If
        Return RsltLst
    End Function

    Private Sub frmInfoMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs first so that displayset and its added columns exist before the SELECT below reads
        ' them.
        EnvironmentSetting()

        Dim Sql As String
        Dim dT As DataTable
        Dim ComputerText = Environment.MachineName
        Dim hpName As String
        ' ComputerLoad returns False only when the computer table has no rows at all; an
        ' unregistered machine name alone does not raise this message.
        If Not ComputerLoad(ComputerText) Then
            Msg("등록된 컴퓨터가 없습니다.!! 컴퓨터를 등록하세요!", MessageBoxButtons.OK, 1, "")
        End If

        Sql = " SELECT * FROM displayset "
        Sql = Sql & " WHERE ds_computer = '" & SqlEscape(Computer) & "' "
        dT = My_SELECT(Connection, Sql, WSREC.DBDir)

        ' A saved row fills the controls and enables Open. Without one, the form falls back to
        ' comsetInit defaults and Open keeps its current state.
        If dT.Rows.Count <> 0 Then
            computerSet(dT)
            btnOpen.Enabled = True
        Else
            Msg("저장된 설정값이 없습니다. 설정을 눌러 저장을 한 후 화면을 띄워주세요!!", MessageBoxButtons.OK, 1, "")
            Call comsetInit()
        End If

        If chkUseTV.Checked Then VideoGrabber.Enabled = True

        Sql = " SELECT * FROM baselist WHERE bl_gubun = '실손보험청구' "
        dT = My_SELECT(Connection, Sql, WSREC.DBDir)

        ' The extra controls appear only when such baselist rows exist and kiosk mode is off.
        ' "And" evaluates both sides, which is harmless here.
        If dT.Rows.Count <> 0 And WSREC.Kiosk = False Then
            MediHome = True
            btnJRreset.Visible = True
            JcButton.Visible = True
            JcLabel.Visible = True
        Else
            MediHome = False
            btnJRreset.Visible = False
            JcButton.Visible = False
            JcLabel.Visible = False
        End If

        hpName = ServerSetupRead("01", "005", Connection)
        ' DBEtc "3" locks the display, advertisement, video and TV panels and layouts 04–12. "4"
        ' unlocks them. Any other value leaves them in their designer state.
        If WSREC.DBEtc = "3" Then
            PnlDpUse.Enabled = False
            AdPanel.Enabled = False
            pnlVideo.Enabled = False
            TvPanel.Enabled = False

            chkDpLayout04.Enabled = False
            chkDpLayout05.Enabled = False
            chkDpLayout06.Enabled = False
            chkDpLayout07.Enabled = False
            chkDpLayout08.Enabled = False
            chkDpLayout09.Enabled = False
            chkDpLayout10.Enabled = False
            chkDpLayout11.Enabled = False
            chkDpLayout12.Enabled = False
        ElseIf WSREC.DBEtc = "4" Then

            PnlDpUse.Enabled = True
            AdPanel.Enabled = True
            pnlVideo.Enabled = True
            TvPanel.Enabled = True

            chkDpLayout04.Enabled = True
            ' Layouts 05 and 08 are offered only with chkdgNum1. If neither chkdgNum1 nor
            ' chkdgNum2 is checked, these two keep whatever Enabled state they already had.
            If chkdgNum2.Checked = True Then
                chkDpLayout05.Enabled = False
                chkDpLayout08.Enabled = False
            ElseIf chkdgNum1.Checked = True Then
                chkDpLayout05.Enabled = True
                chkDpLayout08.Enabled = True
            End If

            chkDpLayout06.Enabled = True
            chkDpLayout07.Enabled = True
            chkDpLayout09.Enabled = True
            chkDpLayout10.Enabled = True
            chkDpLayout11.Enabled = True
            chkDpLayout12.Enabled = True
        End If

        txtHpName.Text = hpName
        SpreadSetCursor(Me)
        TabSet.SelectedTabIndex = 0
        ' The third-screen option can be used only with exactly three monitors. On any other
        ' count, a saved third-screen choice is switched to dual.
        If System.Windows.Forms.Screen.AllScreens.Length = 3 Then
            chkThird.Enabled = True
        Else
            If chkThird.Checked = True Then
                chkDual.Checked = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills cmbComputer from the computer table and returns True if any computer is registered.
    ''' For example, with rows PC1 and PC2 and myComName "PC3", the list becomes PC1, PC2, PC3 and
    ''' "PC3" is selected. If the table is empty, myComName is not added and the result is False.
    ''' </summary>
    Private Function ComputerLoad(Optional myComName As String = "") As Boolean
        Dim Sql As String
        Dim dT As DataTable
        Dim drw As DataRow
        Dim Chck As Boolean

        cmbComputer.Items.Clear()
        Sql = " SELECT computer_name FROM computer "
        Sql = Sql & " ORDER BY computer_name ASC "
        dT = My_SELECT(Connection, Sql, WSREC.DBDir)

        If dT.Rows.Count = 0 Then
            Chck = False
            cmbComputer.SelectedIndex = -1
        Else
            Chck = True
            For Each drw In dT.Rows
                cmbComputer.Items.Add(Trim(drw("computer_name") & ""))
            Next
            If myComName <> "" Then
                Sql = " SELECT computer_name FROM computer "
                Sql = Sql & " WHERE computer_name = '" & SqlEscape(myComName) & "' "
                If My_SELECT(Connection, Sql, WSREC.DBDir).Rows.Count = 0 Then
                    cmbComputer.Items.Add(myComName)
                End If
                ' firstChk is set to True just before Text is assigned, so it is already set when
                ' the combo text changes.
                firstChk = True
                cmbComputer.Text = myComName
            End If

            dT = Nothing
        End If

        ComputerLoad = Chck
    End Function

    ''' <summary>
    ''' Returns the ds_vimg1 image saved for the current Computer, or Nothing when no displayset row
    ''' exists. The column value is turned into hex text and back into bytes before ImgLoad builds
    ''' the Image.
    ''' </summary>
    Private Function Adimg1() As Image
        Dim MyVimg As Image
        Dim Sql As String
        Dim dT As DataTable
        Dim Vimage As String = ""

        Sql = " SELECT ds_vimg1 FROM displayset "
        Sql = Sql & "where ds_computer = '" & SqlEscape(Computer) & "' "
        dT = My_SELECT(Connection, Sql, WSREC.DBDir)

        If dT.Rows.Count = 0 Then
            MyVimg = Nothing
        Else
            Vimage = Bytes_To_Hex(dT.Rows(0)("ds_vimg1"))
            MyVimg = ImgLoad(Hex_To_Bytes(Vimage))
        End If
        Return MyVimg

    End Function

    ''' <summary>
    ''' Same lookup as Adimg1, but for the ds_vimg2 column.
    ''' </summary>
    Private Function Adimg2() As Image
        Dim MyVimg As Image
        Dim Sql As String
        Dim dT As DataTable
        Dim Vimage As String = ""

        Sql = " SELECT ds_vimg2 FROM displayset "
        Sql = Sql & "where ds_computer = '" & SqlEscape(Computer) & "' "
        dT = My_SELECT(Connection, Sql, WSREC.DBDir)

        If dT.Rows.Count = 0 Then
            MyVimg = Nothing
        Else
            Vimage = Bytes_To_Hex(dT.Rows(0)("ds_vimg2"))
            MyVimg = ImgLoad(Hex_To_Bytes(Vimage))
        End If
        Return MyVimg

    End Function

    ''' <summary>
    ''' Same lookup as Adimg1, but for the ds_vimg3 column.
    ''' </summary>
    Private Function Adimg3() As Image
        Dim MyVimg As Image
        Dim Sql As String
        Dim dT As DataTable
        Dim Vimage As String = ""

        Sql = " SELECT ds_vimg3 FROM displayset "
        Sql = Sql & "where ds_computer = '" & SqlEscape(Computer) & "' "
        dT = My_SELECT(Connection, Sql, WSREC.DBDir)

        If dT.Rows.Count = 0 Then
            MyVimg = Nothing
        Else
            Vimage = Bytes_To_Hex(dT.Rows(0)("ds_vimg3"))
            MyVimg = ImgLoad(Hex_To_Bytes(Vimage))
        End If
        Return MyVimg

    End Function

    ''' <summary>
    ''' Same lookup as Adimg1, but for the ds_vimg4 column.
    ''' </summary>
    Private Function Adimg4() As Image
        Dim MyVimg As Image
        Dim Sql As String
        Dim dT As DataTable
        Dim Vimage As String = ""

        Sql = " SELECT ds_vimg4 FROM displayset "
        Sql = Sql & "where ds_computer = '" & SqlEscape(Computer) & "' "
        dT = My_SELECT(Connection, Sql, WSREC.DBDir)

        If dT.Rows.Count = 0 Then
            MyVimg = Nothing
        Else
            Vimage = Bytes_To_Hex(dT.Rows(0)("ds_vimg4"))
            MyVimg = ImgLoad(Hex_To_Bytes(Vimage))
        End If
        Return MyVimg

    End Function

    ''' <summary>
    ''' Same lookup as Adimg1, but for the ds_vimg5 column.
    ''' </summary>
    Private Function Adimg5() As Image
        Dim MyVimg As Image
        Dim Sql As String
        Dim dT As DataTable
        Dim Vimage As String = ""

        Sql = " SELECT ds_vimg5 FROM displayset "
        Sql = Sql & "where ds_computer = '" & SqlEscape(Computer) & "' "
        dT = My_SELECT(Connection, Sql, WSREC.DBDir)

        If dT.Rows.Count = 0 Then
            MyVimg = Nothing
        Else
            Vimage = Bytes_To_Hex(dT.Rows(0)("ds_vimg5"))
            MyVimg = ImgLoad(Hex_To_Bytes(Vimage))
        End If
        Return MyVimg

    End Function

    Private Sub btnOpen_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
        ' Saves the current settings first and only then starts the display.
        Call InfoSave(False)
        Call infoStart(False, "")
    End Sub

#End Region

End Class
