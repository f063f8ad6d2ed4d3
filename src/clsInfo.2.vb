' Sets up a display-information program and supplies its database plumbing. Main loads the
' connection, runs a table-creation step and opens frmInfoMain with a user that has every
' permission flag set. My_SELECT and My_EXECUTE carry all SQL in this module. Both pick ODBC or
' the MySQL client from WSREC.DBEtc ("3" or "4"), and both switch the shared connection to the
' target database first, so later calls see that database as current. The create routines,
' TableExist and ServerSetupRead build SQL text and send it through those two helpers, escaping
' literals with SqlStrMore and then doubling quotes. JdQuery fills a queue label pair from
' parallel arrays, then loads today's jd rows for one jd_jinchal value through My_SELECT.
Imports pelnodexVarSetup.clsVarSetup
Imports System.Data.Odbc
Imports pelnodexModels
Imports pelnodexModCommon.modCommon
Imports DevComponents.DotNetBar
Imports MySql.Data.MySqlClient
Imports pelnodexModCommon
Imports System.Management

Module modInfo
    ''' <summary>
    ''' FieldExist filters this table by three Korean-named columns: database, table name and field
    ''' name.
    ''' </summary>
    Private _dT As DataTable
    Sub Main()
        BasePath = Application.StartupPath
        ' The connection must be loaded before the next line and before the form, because both are
        ' handed myCon.
        DbConLoad(True)
        Call New clsInfo(myCon).JcCreatr(WSREC.DBDir, "jinryoclose")
        Dim cUsrR As userRecord '관리 게시판 권한 관련
        ' All five permission fields are set to "1" under the ID "z", and this record is passed to
        ' the form below.
        cUsrR.ID = "z"
        cUsrR.aInsert = "1"
        cUsrR.aDelete = "1"
        cUsrR.aSelect = "1"
        cUsrR.aUpdate = "1"
        cUsrR.All = "1"
        Dim f As New frmInfoMain
        f.CurrentUser = cUsrR
        f.Connection = myCon
        ' ShowDialog blocks until the form closes, and Main ends with it.
        f.ShowDialog()
    End Sub

    '-------------------------------------------------------------------------------
    '   디비 테이블 생성
    '--------------------------------------------------------------------------------
    Public Sub dinfomentCreate(mycon As Object)
        Dim sSql As String
        sSql = " CREATE TABLE dinfoment ( "
        sSql = sSql & " dif_computer VARCHAR(50) NOT NULL, "
        sSql = sSql & " dif_code VARCHAR(8) NOT NULL, "
        sSql = sSql & " dif_value1 INTEGER DEFAULT 0, "
        sSql = sSql & " dif_value2 TEXT, "
        ' The composite key allows one row per computer per code, so a second insert of the same
        ' pair fails.
        sSql = sSql & " PRIMARY KEY(dif_computer , dif_code)) "
        ' No engine clause is added here, so under either provider the table uses the server's
        ' default engine.
        Call My_EXECUTE(mycon, sSql, WSREC.DBDir)
        '초기데이타 입력 안함
    End Sub
    Public Sub displayskinsetCreate(mycon As Object)
        Dim sSql As String
        sSql = " CREATE TABLE displaySkinSet ( "
        sSql = sSql & " dss_skin VARCHAR(10) NOT NULL, "
        sSql = sSql & " dss_topBackRGB VARCHAR(20), "
        sSql = sSql & " dss_topFCRGB VARCHAR(20), "
        sSql = sSql & " dss_PT1_RGB VARCHAR(20), "
        sSql = sSql & " dss_PT2_RGB VARCHAR(20), "
        sSql = sSql & " dss_PT3_RGB VARCHAR(20), "
        sSql = sSql & " dss_PT4_RGB VARCHAR(20), "
        sSql = sSql & " dss_LTF VARCHAR(20), "
        sSql = sSql & " dss_bottomBackRGB VARCHAR(20), "
        sSql = sSql & " dss_etc1 VARCHAR(255), "
        sSql = sSql & " dss_etc2 VARCHAR(255), "
        sSql = sSql & " dss_etc3 VARCHAR(255), "
        sSql = sSql & " PRIMARY KEY(dss_skin)) "
        ' Only for the MySQL provider ("4") are the table options appended after the closing
        ' parenthesis; the ODBC path sends the bare statement.
        If WSREC.DBEtc = "4" Then
            sSql = sSql & " ENGINE=Aria, Row_Format=Page, Transactional=0 "
        End If
        Call My_EXECUTE(mycon, sSql, WSREC.DBDir)
        Dim sSql2 As String
        sSql2 = ""
        ' Seeds skins 1 to 5 right after creation. Each colour column gets three space-separated
        ' numbers and the etc columns get empty strings. If the table already exists, the CREATE
        ' above throws and this insert is never reached.
        sSql2 = sSql2 & " INSERT INTO displaySkinSet( "
        sSql2 = sSql2 & " dss_skin, dss_topBackRGB, dss_topFCRGB, dss_PT1_RGB, dss_PT2_RGB, dss_PT3_RGB, dss_PT4_RGB, dss_LTF, "
        sSql2 = sSql2 & " dss_bottomBackRGB, dss_etc1, dss_etc2, dss_etc3) "
        sSql2 = sSql2 & " VALUES"
        sSql2 = sSql2 & " (1, '45 45 48', '255 255 255', '52 163 162', '52 102 163', '163 52 84', '239 208 161', '255 255 255', '45 45 48', '', '', ''), "
        sSql2 = sSql2 & " (2, '110 58 94', '255 255 255', '17 24 34', '187 153 66', '17 24 34', '187 153 66', '255 255 255', '110 58 94', '', '', ''), "
        sSql2 = sSql2 & " (3, '11 87 137', '255 255 255', '41 41 41', '137 83 11', '41 41 41', '137 83 11', '255 255 255', '11 87 137', '', '', ''), "
        sSql2 = sSql2 & " (4, '59 90 111', '255 255 255', '130 143 151', '0 32 83', '129 138 135', '0 0 0', '255 255 255', '59 90 111', '', '', ''), "
        sSql2 = sSql2 & " (5, '228 117 98', '255 255 255', '208 84 72', '157 119 74', '173 83 48', '212 152 22', '255 255 255', '228 117 98', '', '', '') "

        Call My_EXECUTE(mycon, sSql2, WSREC.DBDir)
    End Sub
    Public Sub displaysetCreat(mycon As Object)
        Dim sSql As String
        sSql = " CREATE TABLE displayset ( "
        sSql = sSql & " ds_computer VARCHAR(100) NOT NULL, "
        sSql = sSql & " ds_jinryo VARCHAR(255), "
        ' Several columns, including all BLOB image columns and the font-size columns below, are
        ' NOT NULL with no default, so any insert into this table must supply them.
        sSql = sSql & " ds_logo MEDIUMBLOB NOT NULL, "
        sSql = sSql & " ds_dpway VARCHAR(2), "
        sSql = sSql & " ds_daeginum VARCHAR(5), "
        sSql = sSql & " ds_dpconfig VARCHAR(20), "
        sSql = sSql & " ds_dpuse VARCHAR(5), "
        sSql = sSql & " ds_dspeed VARCHAR(20), "
        sSql = sSql & " ds_dfont VARCHAR(20), "
        sSql = sSql & " ds_dskin VARCHAR(5), "
        sSql = sSql & " ds_infospeed VARCHAR(20), "
        sSql = sSql & " ds_infofcolorR VARCHAR(5), "
        sSql = sSql & " ds_infofcolorG VARCHAR(5), "
        sSql = sSql & " ds_infofcolorB VARCHAR(5), "
        sSql = sSql & " ds_infofbold VARCHAR(2), "
        sSql = sSql & " ds_infofsize VARCHAR(10), "
        sSql = sSql & " ds_infofont VARCHAR(40), "
        sSql = sSql & " ds_tvVol VARCHAR(10), "
        sSql = sSql & " ds_tvDevice VARCHAR(10), "
        sSql = sSql & " ds_videofpath TEXT, "
        sSql = sSql & " ds_videofile VARCHAR(255), "
        sSql = sSql & " ds_videofpath2 TEXT NOT NULL, "
        sSql = sSql & " ds_videofile2 VARCHAR(255) NOT NULL, "
        sSql = sSql & " ds_videovolume VARCHAR(10), "
        sSql = sSql & " ds_cmbadimg VARCHAR(10), "
        sSql = sSql & " ds_vimg1 MEDIUMBLOB NOT NULL, "
        sSql = sSql & " ds_vimg2 MEDIUMBLOB NOT NULL, "
        sSql = sSql & " ds_vimg3 MEDIUMBLOB NOT NULL, "
        sSql = sSql & " ds_vimg4 MEDIUMBLOB NOT NULL, "
        sSql = sSql & " ds_vimg5 MEDIUMBLOB NOT NULL, "
        sSql = sSql & " ds_dgsound VARCHAR(5), "
        sSql = sSql & " ds_boryu VARCHAR(5), "
        sSql = sSql & " ds_nameprotect VARCHAR(5), "
        sSql = sSql & " ds_dfontsizechg VARCHAR(2) NOT NULL DEFAULT '0', "
        sSql = sSql & " ds_dfonthpname VARCHAR(10) NOT NULL DEFAULT '40', "
        sSql = sSql & " ds_dfontjinnum VARCHAR(10) NOT NULL, "
        sSql = sSql & " ds_dfontjintitle VARCHAR(10) NOT NULL, "
        sSql = sSql & " ds_dfontdnum VARCHAR(10) NOT NULL, "
        sSql = sSql & " ds_dfontdname VARCHAR(10) NOT NULL, "
        sSql = sSql & " ds_dfontsayu VARCHAR(10) NOT NULL, "
        sSql = sSql & " ds_dfontjining VARCHAR(10) NOT NULL, "
        sSql = sSql & " ds_dfontdaegitext VARCHAR(10) NOT NULL, "
        sSql = sSql & " ds_dfontdaegimyung VARCHAR(10) NOT NULL, "
        sSql = sSql & " ds_etc1 VARCHAR(255), "
        sSql = sSql & " ds_etc2 VARCHAR(255), "
        sSql = sSql & " ds_etc3 VARCHAR(255), "
        ' ds_etc4 defaults to '15', ds_dfontsizechg to '0' and ds_dfonthpname to '40' when an
        ' insert omits them.
        sSql = sSql & " ds_etc4 VARCHAR(255) NOT NULL DEFAULT '15', "
        sSql = sSql & " ds_etc5 VARCHAR(255), "
        sSql = sSql & " ds_etc6 VARCHAR(255) NOT NULL, "
        sSql = sSql & " ds_etc7 VARCHAR(255), "
        sSql = sSql & " ds_etc8 VARCHAR(255), "
        sSql = sSql & " ds_etc9 VARCHAR(255), "
        sSql = sSql & " ds_etc10 VARCHAR(255), "
        sSql = sSql & " PRIMARY KEY(ds_computer)) "
        ' The same provider check as displaySkinSet: table options are added only for "4".
        If WSREC.DBEtc = "4" Then
            sSql = sSql & " ENGINE=Aria, Row_Format=Page, Transactional=0 "
        End If
        Call My_EXECUTE(mycon, sSql, WSREC.DBDir)
        '초기데이타 입력 안함
    End Sub
    '-------------------------------------------------------------------------------
    '   SQL 입력선언 문자열 조절
    '-------------------------------------------------------------------------------
    Public Function SqlStrMore(Myung As String, Optional ByVal StrSize As Integer = 0) As String
        Dim Ment As String
        ' A size of zero means the whole string. A positive size processes only that many leading
        ' characters, so the result is cut to StrSize.
        If StrSize = 0 Then StrSize = Len(Myung)
        ' The array has StrSize+1 slots, and slot 0 is never filled because Mid is 1-based.
        Dim Mymung(StrSize) As String
        Ment = ""
        For i = 1 To StrSize
            Mymung(i) = Mid(Myung, i, 1)
            ' NUL characters are dropped and backslashes doubled, so MySQL reads a literal
            ' backslash rather than an escape. Callers double single quotes themselves, e.g. a\b'c
            ' becomes a\\b''c after both steps.
            If Asc(Mymung(i)) = 0 Then
                Mymung(i) = ""
            ElseIf Mymung(i) = "\" Then
                Mymung(i) = "\\"
            End If
            Ment = Ment & Mymung(i)
        Next i
        SqlStrMore = Ment
    End Function
    '-------------------------------------------------------------------------------
    '   디비  테이블 SELECT
    '-------------------------------------------------------------------------------
    Public Function My_SELECT(tCon As Object, SQuery As String, Optional ByVal DBNm As String = "") As DataTable
        Dim adp As OdbcDataAdapter
        Dim cmd As OdbcCommand
        Dim madp As MySqlDataAdapter
        Dim mcmd As MySqlCommand
        Dim RTable As New DataTable
        ' The provider code is not trimmed here. Any DBEtc other than "3" or "4" runs nothing and
        ' returns the new empty table.
        Select Case WSREC.DBEtc
            Case "3"
                adp = New OdbcDataAdapter
                cmd = New OdbcCommand
                If Trim(DBNm) = "" Then
                    DBNm = WSREC.DBDir
                End If
                ' tCon is late-bound, so it must be an OdbcConnection in this case and a
                ' MySqlConnection in case "4" to match the command type.
                cmd.Connection() = tCon
                ' The comparison ignores case. ChangeDatabase alters the shared connection, so it
                ' stays on DBNm for every later caller.
                If UCase(tCon.Database) <> UCase(DBNm) Then
                    tCon.ChangeDatabase(DBNm)
                End If
                cmd.CommandText = SQuery
                adp.SelectCommand = cmd
                adp.Fill(RTable)
            Case "4"
                madp = New MySqlDataAdapter
                mcmd = New MySqlCommand
                If Trim(DBNm) = "" Then
                    DBNm = WSREC.DBDir
                End If
                mcmd.Connection() = tCon
                If UCase(tCon.Database) <> UCase(DBNm) Then
                    tCon.ChangeDatabase(DBNm)
                End If
                mcmd.CommandText = SQuery
                madp.SelectCommand = mcmd
                madp.Fill(RTable)
        End Select
        My_SELECT = RTable
    End Function
    '-------------------------------------------------------------------------------
    '   디비 테이블 작업 쿼리실행 - 테이블생성, 입력, 수정, 삭제
    '-------------------------------------------------------------------------------
    Public Sub My_EXECUTE(tCon As Object, SQuery As String, Optional ByVal DBNm As String = "")
        Dim cmd As OdbcCommand
        Dim mcmd As MySqlCommand
        ' Unlike My_SELECT, the provider code is trimmed, so a padded value still matches; any
        ' other value executes nothing.
        Select Case Trim(WSREC.DBEtc)
            Case "3"
                cmd = New OdbcCommand
                If Trim(DBNm) = "" Then
                    DBNm = WSREC.DBDir
                End If
                cmd.Connection() = tCon
                If UCase(tCon.Database) <> UCase(DBNm) Then
                    tCon.ChangeDatabase(DBNm)
                End If
                cmd.CommandText = SQuery
                ' Server errors are not caught here and reach the caller, e.g. a CREATE TABLE on
                ' an existing table.
                cmd.ExecuteNonQuery()
            Case "4"
                mcmd = New MySqlCommand
                If Trim(DBNm) = "" Then
                    DBNm = WSREC.DBDir
                End If
                mcmd.Connection() = tCon
                If UCase(tCon.Database) <> UCase(DBNm) Then
                    tCon.ChangeDatabase(DBNm)
                End If
                mcmd.CommandText = SQuery
                mcmd.ExecuteNonQuery()
        End Select
    End Sub
    '-------------------------------------------------------------------------------
    '   디비 테이블이 존재 하는지 여부 
    '   입   력 : 디비 디렉토리, 디비명, 테이블명, [생성여부]
    '   출   력 : 존재하면 true, 아니면 false
    '   설    명 : TableExist(Pub_DbDir, DBName, TnName)
    '   작 성 일 : 2009년 01월 08일
    '-------------------------------------------------------------------------------
    Public Function TableExist(tCon As Object, ByRef DbDir As String, ByRef DBName As String, ByRef TbName As String, Optional ByRef CreateYn As Boolean = False) As Boolean
        Dim dTable As DataTable
        TableExist = False
        Dim Sql As String
        ' For DBEtc values other than "3" and "4", the result stays False.
        If WSREC.DBEtc = "3" Then
            TableExist = False
            ' DBName is ByRef, so an empty name is also replaced in the caller's variable.
            If DBName = "" Then DBName = WSREC.DBDir
            ' LIKE treats _ and % in the name as wildcards, so the returned name is checked again
            ' below.
            Sql = " SHOW TABLES LIKE '" & Replace(SqlStrMore(TbName), "'", "''") & "'"
            dTable = My_SELECT(tCon, Sql, DBName)
            If dTable.Rows.Count > 0 Then
                ' InStr with Text compare checks whether the first returned name occurs inside the
                ' trimmed TbName, ignoring case. For example, TbName "JD" and row "jd" give 1, so
                ' the result is True.
                If InStr(Trim(TbName), dTable.Rows(0)(0), CompareMethod.Text) > 0 Then
                    TableExist = True
                End If
            End If
            dTable = Nothing
        ElseIf WSREC.DBEtc = "4" Then
            ' Reads the schema catalogue instead of SHOW TABLES and matches the exact schema and
            ' table name; any returned row means the table exists.
            Sql = " SELECT 1 FROM INFORMATION_SCHEMA.tables "
            Sql = Sql & " WHERE table_schema = '" & Replace(SqlStrMore(DBName), "'", "''") & "' "
            Sql = Sql & " AND table_name = '" & Replace(SqlStrMore(TbName), "'", "''") & "' "
            ' This runs on the application database. DBName is used as given here; an empty name
            ' is not replaced in this branch.
            dTable = My_SELECT(tCon, Sql, WSREC.DBDir)
            If dTable.Rows.Count = 0 Then
                TableExist = False
            Else
                TableExist = True
            End If
        End If
    End Function
    '-------------------------------------------------------------------------------
    '   setup에서 환경설정 읽기 
    '   입력 : 사업자번호, 환경번호
    '   출력 : 환경자료
    '   작성일 : 2012년10 월18 일
    '-------------------------------------------------------------------------------
    Public Function ServerSetupRead(Saup As String, SuNo As String, myCon As Object) As String
        Dim adTable As DataTable
        Dim Sql As String
        Dim setuGub As String
        ' Looks up one setting by su_kwamok and su_no; only the first matching row is read.
        Sql = " SELECT su_no, su_value FROM setup "
        Sql = Sql & " WHERE su_kwamok = '" & Replace(SqlStrMore(Saup), "'", "''") & "' "
        Sql = Sql & " AND su_no = '" & Replace(SqlStrMore(SuNo), "'", "''") & "' "
        adTable = My_SELECT(myCon, Sql, WSREC.DBDir)
        ' No match yields "", so a missing setting and an empty one look the same to callers.
        If adTable.Rows.Count = 0 Then
            setuGub = ""
        Else
            ' Appending "" turns a DBNull value into an empty string before Trim.
            setuGub = Trim(adTable.Rows(0).Item("su_value") & "")
        End If
        adTable = Nothing
        ServerSetupRead = setuGub
    End Function
    Private Function FieldExist(Database As String, TableName As String, ColumnName As String) As Boolean
        ' Builds a DataTable.Select filter from the three names and returns True when at least one
        ' row matches.
        Return _dT.Select($"데이터베이스 = '{Database}' AND 테이블명 = '{TableName}' AND 필드명 = '{ColumnName}' ").Length <> 0
    End Function
#Region "디스플레이 정보조회 기본설정를 위한 구조체"
    ''' <summary>
    ''' A value type, so assigning it copies every field and edits to a copy do not reach the
    ''' original; the Image fields copy only the reference.
    ''' </summary>
    Public Structure DinfoRecord
        Dim ophHospital As String
        Dim computer As String
        Dim logoimg As Image
        Dim Red As Integer
        Dim Green As Integer
        Dim Blue As Integer
        Dim dpway As String
        Dim dpuse As String
        Dim AnefontSize As Integer
        Dim AnefontFamily As String
        Dim AnefontBold As Boolean
        Dim AneSpeed As Integer
        Dim Dspeed As Integer
        Dim dfont As String
        Dim dfontSize As String
        Dim boryu As String
        Dim Sayu As String
        Dim dgsound As String
        Dim nameprotect As String
        Dim dgCallUp As Integer
        Dim screenChoice As Integer
        Dim chart As String
        Dim jdTime As String
        Dim TvVolume As String
        Dim videofpath As String
        Dim videofile As String
        Dim videofpath2 As String
        Dim videofile2 As String
        Dim videovolume As String
        Dim vimg1 As Image
        Dim vimg2 As Image
        Dim vimg3 As Image
        Dim vimg4 As Image
        Dim vimg5 As Image
        Dim popLocation As Boolean
        Dim dfontsizechg As String
        Dim dfonthpname As String
        Dim dfontjinnum As String
        Dim dfontjintitle As String
        Dim dfontdnum As String
        Dim dfontdname As String
        Dim dfontsayu As String
        Dim dfontjining As String
        Dim dfontdaegitext As String
        Dim dfontdaegimyung As String
    End Structure

#End Region
End Module

''' <summary>
''' UpdateQueueLabels, bound to IJdQuery.JdNchk, sets one label pair and then calls JDQuery for the
''' rows of the same slot.
''' </summary>
Public Class JdQuery
    Implements IJdQuery

    Public Function JDQuery(Enums As EnumInfo, tchk As Integer, boryu As String, Num As Integer, jCount() As String, cCount() As String, countNum As Integer, Optional jjs As String() = Nothing) As DataTable Implements IJdQuery.JDQuery
        Dim retTable As DataTable
        Dim sSql As String = ""
        ' nal is today's date as yyyyMMdd, so only rows with jd_ymd equal to today are returned.
        Dim nal As String = Format(Date.Now, "yyyyMMdd")
        Try
            ' The index tchk*Num+countNum selects this slot's entry; e.g. tchk 4, Num 1 and
            ' countNum 2 read cCount(6). An index out of range is caught below and returns
            ' Nothing.
            Dim jinchal As String = Replace(SqlStrMore(cCount(tchk * Num + countNum)), "'", "''")

            '--------------------------------------------------------------------------------------
            '   안과/공통
            '--------------------------------------------------------------------------------------
            If Enums = EnumInfo.안과 Then
                ' Two halves are joined by UNION ALL: rows with a non-empty jd_gubun, then rows
                ' with an empty one. The outer ORDER BY (jd_gubun = '') sorts false (0) before
                ' true (1) in MySQL, so non-empty rows come first and each group is ordered by
                ' jdtime.
                sSql = $" SELECT * FROM ((SELECT jd_jinchal AS jinchal, jd_chart AS chart, jd_suname AS suname,  
             jd_time AS jdtime, jd_check AS jdcheck, jd_gubun, jd_boryu, jd_xray, jd_lab, jd_pt, jd_sayu, jd_etc5, jd_etc7, jd_etc8 
             FROM jd 
             WHERE 1 = 1 
             And jd_ymd = '{nal}' 
             And jd_jinchal = '{jinchal}' "
                ' Rows are limited to jd_boryu '0' only when boryu is "0"; any other value keeps
                ' every jd_boryu. Both halves also exclude jd_check 2, 4 and 5.
                If boryu = "0" Then sSql = sSql & " AND jd_boryu = '0' "
                sSql = sSql & $"  AND jd_check NOT IN ('2', '4', '5') AND jd_gubun <> '' ORDER BY jdtime)
              UNION ALL
             (SELECT jd_jinchal AS jinchal, jd_chart AS chart, jd_suname AS suname,  
             jd_time AS jdtime, jd_check AS jdcheck, jd_gubun, jd_boryu, jd_xray, jd_lab, jd_pt, jd_sayu, jd_etc5, jd_etc7, jd_etc8 
             FROM jd 
             WHERE 1 = 1 
             And jd_ymd = '{nal}' 
             And jd_jinchal = '{jinchal}' "
                If boryu = "0" Then sSql = sSql & " AND jd_boryu = '0' "
                sSql = sSql & " AND jd_check NOT IN ('2', '4', '5') AND jd_gubun = '' ORDER BY jdtime)) u ORDER BY (jd_gubun = ''), jdtime "

                '--------------------------------------------------------------------------------------
                '   일반
                '--------------------------------------------------------------------------------------
            ElseIf Enums = EnumInfo.일반 Then
                ' Same columns and filters as the other query, without the jd_gubun split, ordered
                ' only by jdtime.
                sSql = " SELECT jd_jinchal AS jinchal, jd_chart AS chart, jd_suname AS suname,  
             jd_time AS jdtime, jd_check AS jdcheck, jd_gubun, jd_boryu, jd_xray, jd_lab, jd_pt, jd_sayu, jd_etc5, jd_etc7, jd_etc8 
             FROM jd 
             WHERE 1 = 1 "
                sSql = sSql & $" And jd_ymd = '{nal}' 
             And jd_jinchal = '{jinchal}' "
                If boryu = "0" Then sSql = sSql & " AND jd_boryu = '0' "
                sSql = sSql & "  AND jd_check NOT IN ('2', '4', '5') ORDER BY jdtime "
            End If



            ' Runs against WSREC.DBDir on myCon. Any exception, from indexing or from the query,
            ' returns Nothing instead of a table.
            retTable = My_SELECT(myCon, sSql, WSREC.DBDir)
            Return retTable
        Catch ex As Exception

            Return Nothing
        End Try
    End Function

    Public Function UpdateQueueLabels(lblJinTN() As LabelX, lblJinT() As LabelX, num As Integer, tchk As Integer, Enums As EnumInfo, boryu As String, jCount() As String, cCount() As String, countNum As Integer, Optional jjs As String() = Nothing) As DataTable Implements IJdQuery.JdNchk
        Dim nal As String = Format(DateTime.Now, "yyyyMMdd")
        ' The last character of the jjs entry at the same index picks the display: "A" or any
        ' unlisted value shows the cCount entry in white on transparent, "B" shows 휴진 in yellow on
        ' black, and "C" shows 수술중 in green on black.
        If Right(jjs(tchk * (num) + countNum), 1) IsNot Nothing Then
            Select Case Right(jjs(tchk * (num) + countNum), 1)
                Case "A"
                    lblJinTN(countNum).Text = cCount(tchk * (num) + countNum)
                    lblJinTN(countNum).ForeColor = Color.White
                    lblJinTN(countNum).BackColor = Color.Transparent
                Case "B"
                    lblJinTN(countNum).Text = "휴진"
                    lblJinTN(countNum).BackColor = Color.Black
                    lblJinTN(countNum).ForeColor = Color.Yellow
                Case "C"
                    lblJinTN(countNum).Text = "수술중"
                    lblJinTN(countNum).BackColor = Color.Black
                    lblJinTN(countNum).ForeColor = Color.FromArgb(52, 255, 162)
                Case Else
                    lblJinTN(countNum).Text = cCount(tchk * (num) + countNum)
                    lblJinTN(countNum).ForeColor = Color.White
                    lblJinTN(countNum).BackColor = Color.Transparent
            End Select
        Else
            lblJinTN(countNum).Text = cCount(tchk * (num) + countNum)
            lblJinTN(countNum).ForeColor = Color.White
            lblJinTN(countNum).BackColor = Color.Transparent
        End If
        ' lblJinT shows the jCount entry at the same index, whatever state was chosen above.
        lblJinT(countNum).Text = jCount(tchk * (num) + countNum)

        ' Both branches pass the same arguments; only the enum decides which query JDQuery builds.
        If Enums = EnumInfo.안과 Then
            Return JDQuery(EnumInfo.안과, tchk, boryu, num, jCount, cCount, countNum, jjs)
        Else
            Return JDQuery(EnumInfo.일반, tchk, boryu, num, jCount, cCount, countNum, jjs)
        End If

    End Function
End Class
