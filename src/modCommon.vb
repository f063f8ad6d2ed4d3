Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Data.Odbc
Imports Dapper
Imports MySql.Data.MySqlClient

Namespace Global.pelnodexModCommon
    ''' <summary>
    ''' Shared connection state and database helpers of the program: the settings file beside the
    ''' program (dbcon.ini) names the server, and every form queries through myCon.
    ''' </summary>
    Public Module modCommon
        ''' <summary>
        ''' DBDir holds the database name, and DBEtc holds the driver setting, where "3" selects
        ''' ODBC.
        ''' </summary>
        Public Structure WsRecord
            Dim DBDir As String
            Dim DBEtc As String
            Dim Kiosk As Boolean
        End Structure

        Public Structure CIRecord
            Dim CIcorpName As String
        End Structure

        Public Structure BaseList
            Dim 실손보험청구 As CIRecord
        End Structure

        ''' <summary>
        ''' WSREC and BaseListR are structures, so code reading them through cspModCommon gets
        ''' copies.
        ''' </summary>
        Public WSREC As WsRecord
        Public myCon As Object
        Public BasePath As String
        Public BaseListR As BaseList

        ''' <summary>
        ''' Reads dbcon.ini (key=value lines: server, port, user, password, database, driver) from
        ''' BasePath, sets WSREC.DBDir and WSREC.DBEtc, and opens myCon when openCon is True.
        ''' </summary>
        Public Sub DbConLoad(openCon As Boolean)
            ' These defaults stand for any key missing from dbcon.ini. Key lookups ignore case, so
            ' "Server=" and "server=" set the same entry.
            Dim cfg As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
                {"server", "127.0.0.1"}, {"port", "3306"}, {"user", "root"}, {"password", ""},
                {"database", "cs2002"}, {"driver", "4"}}
            ' When BasePath is Nothing, the file is read from the program's startup folder.
            Dim iniPath = Path.Combine(If(BasePath, Application.StartupPath), "dbcon.ini")
            If File.Exists(iniPath) Then
                For Each line In File.ReadAllLines(iniPath)
                    Dim pos = line.IndexOf("="c)
                    ' A line is split at its first "=". For example, "password=a=b" sets password
                    ' to "a=b". Lines starting with ";" and lines with no "=" or a leading "=" are
                    ' skipped, and a later line overrides an earlier one with the same key.
                    If pos > 0 AndAlso Not line.TrimStart.StartsWith(";") Then cfg(line.Substring(0, pos).Trim) = line.Substring(pos + 1).Trim
                Next
            End If
            ' These two are set even when no connection is opened.
            WSREC.DBDir = cfg("database")
            WSREC.DBEtc = cfg("driver")
            If Not openCon Then Exit Sub
            ' Only driver "3" uses ODBC, and every other value uses MySqlConnection.
            If WSREC.DBEtc = "3" Then
                ' The tripled braces produce literal braces, so the result reads Driver={MariaDB
                ' Unicode} unless an odbcdriver key names another driver.
                myCon = New OdbcConnection($"Driver={{{If(cfg.ContainsKey("odbcdriver"), cfg("odbcdriver"), "MariaDB Unicode")}}};Server={cfg("server")};Port={cfg("port")};Database={cfg("database")};User={cfg("user")};Password={cfg("password")};Option=3;")
            Else
                myCon = New MySqlConnection($"Server={cfg("server")};Port={cfg("port")};Database={cfg("database")};Uid={cfg("user")};Pwd={cfg("password")};CharSet=utf8mb4;SslMode=None;AllowUserVariables=True")
            End If
            ' If Open throws, myCon is already replaced but not open, and BaseListR is left
            ' unchanged.
            myCon.Open()
            ' CIcorpName gets the first column of the first row, or "" when no row exists.
            Dim dt = clsInfo.modInfo.My_SELECT(myCon, " SELECT bl_value FROM baselist WHERE bl_gubun = '실손보험청구' AND bl_item = 'CIcorpName' ", WSREC.DBDir)
            BaseListR.실손보험청구.CIcorpName = If(dt.Rows.Count = 0, "", dt.Rows(0)(0) & "")
        End Sub

        ''' <summary>A message box; icon 1 is the information icon.</summary>
        Public Function Msg(text As String, Optional buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional icon As Integer = 1, Optional caption As String = "") As DialogResult
            ' Any icon value other than 1 shows no icon.
            Return MessageBox.Show(text, caption, buttons, If(icon = 1, MessageBoxIcon.Information, MessageBoxIcon.None))
        End Function

        Private Sub UseDatabase(con As Object, db As String)
            ' The comparison is case-insensitive. An empty db skips the switch, so the connection
            ' keeps its current database.
            If db <> "" AndAlso UCase(con.Database) <> UCase(db) Then con.ChangeDatabase(db)
        End Sub

        ''' <summary>Maps a column such as jd_chart or doctor_myung onto the property Chart or Myung.</summary>
        Private Sub MapColumns(t As Type)
            ' Strings, value types and types already carrying a CustomPropertyTypeMap are skipped,
            ' so each type is mapped once.
            If t Is GetType(String) OrElse t.IsValueType OrElse SqlMapper.GetTypeMap(t).GetType() Is GetType(CustomPropertyTypeMap) Then Exit Sub
            ' Everything up to and including the first "_" is dropped. For example, "jd_chart"
            ' becomes "chart", which matches Chart ignoring case. A name without "_" is used
            ' whole, because IndexOf gives -1 and the substring starts at 0.
            SqlMapper.SetTypeMap(t, New CustomPropertyTypeMap(t, Function(ty, col) ty.GetProperty(col.Substring(col.IndexOf("_"c) + 1), BindingFlags.IgnoreCase Or BindingFlags.Public Or BindingFlags.Instance)))
        End Sub

        ''' <summary>
        ''' An OdbcConnection binds by position only: each @name becomes Dapper's positional ?pN?,
        ''' a parameter of its own with that name's value, so a name may stand more than once.
        ''' </summary>
        Private Sub ByPosition(con As Object, ByRef sql As String, ByRef param As Object)
            ' MySQL connections keep named parameters untouched.
            If Not TypeOf con Is OdbcConnection OrElse param Is Nothing Then Exit Sub
            Dim values = param, positional As New DynamicParameters()
            ' Each occurrence gets the next number. For example, "a = @x OR b = @x" becomes "a =
            ' ?p0? OR b = ?p1?", with both parameters holding x's value.
            sql = Regex.Replace(sql, "@(\w+)", Function(m)
                                                    Dim name = "p" & positional.ParameterNames.Count()
                                                    ' The property lookup is case-sensitive. A name with
                                                    ' no matching property makes GetProperty return
                                                    ' Nothing, and GetValue then throws.
                                                    positional.Add(name, values.GetType().GetProperty(m.Groups(1).Value).GetValue(values))
                                                    Return "?" & name & "?"
                                                End Function)
            ' param and sql are ByRef, so the caller's query runs with the rewritten text and the
            ' positional parameters.
            param = positional
        End Sub

        Public Function DpQuery(Of T)(con As Object, sql As String, param As Object, db As String) As IEnumerable(Of T)
            UseDatabase(con, db)
            ' The map must be set before the query so that prefixed columns fill T's properties.
            MapColumns(GetType(T))
            ByPosition(con, sql, param)
            ' ToList reads every row before returning.
            Return SqlMapper.Query(Of T)(CType(con, IDbConnection), sql, param).ToList()
        End Function

        Public Function DpQueryFirst(Of T)(con As Object, sql As String, param As Object, db As String) As T
            UseDatabase(con, db)
            MapColumns(GetType(T))
            ByPosition(con, sql, param)
            Return SqlMapper.QueryFirstOrDefault(Of T)(CType(con, IDbConnection), sql, param)
        End Function

        Public Function DpExecute(con As Object, sql As String, param As Object, db As String) As Integer
            UseDatabase(con, db)
            ' No column map is needed because nothing is read back. The returned count is the
            ' number of affected rows.
            ByPosition(con, sql, param)
            Return SqlMapper.Execute(CType(con, IDbConnection), sql, param)
        End Function

        Public Function MyReader(con As Object, sql As String, db As String) As MySqlDataReader
            UseDatabase(con, db)
            ' This builds a MySqlCommand, so con must be a MySqlConnection even when DBEtc selects
            ' ODBC.
            Return New MySqlCommand(sql, con).ExecuteReader()
        End Function

        ''' <summary>An SQL literal for bytes: 0x... for data, " NULL " for none.</summary>
        Public Function Blob_To_Str(data As Object) As String
            ' The spaces around NULL let the result be spliced straight between other SQL tokens.
            If IsDBNull(data) OrElse data Is Nothing OrElse data.Length = 0 Then Return " NULL "
            Return "0x" & Bytes_To_Hex(data)
        End Function

        Public Function Bytes_To_Hex(data As Object) As String
            If IsDBNull(data) OrElse data Is Nothing Then Return ""
            ' BitConverter joins bytes with dashes, such as "01-AB", and removing them gives
            ' "01AB".
            Return BitConverter.ToString(data).Replace("-", "")
        End Function

        Public Function Hex_To_Bytes(hex As String) As Byte()
            ' Two characters make one byte. "ABC" gives one byte from "AB" and ignores the "C",
            ' and "" gives an empty array. A non-hex pair throws FormatException.
            Dim bytes(hex.Length \ 2 - 1) As Byte
            For i = 0 To bytes.Length - 1
                bytes(i) = Convert.ToByte(hex.Substring(i * 2, 2), 16)
            Next
            Return bytes
        End Function

        Public Function ImgLoad(data As Byte()) As Image
            If data Is Nothing OrElse data.Length = 0 Then Return Nothing
            ' The MemoryStream is left open because an Image made by FromStream needs its stream
            ' for as long as the image is used.
            Return Image.FromStream(New MemoryStream(data))
        End Function
    End Module
End Namespace

Namespace Global.cspModCommon
    ''' <summary>The same members as pelnodexModCommon.modCommon, over the same state.</summary>
    Public Module modCommon
        ''' <summary>
        ''' This returns a copy of the structure, so its fields cannot be changed through this
        ''' property.
        ''' </summary>
        Public ReadOnly Property WSREC As pelnodexModCommon.modCommon.WsRecord
            Get
                Return pelnodexModCommon.modCommon.WSREC
            End Get
        End Property

        Public ReadOnly Property BaseListR As pelnodexModCommon.modCommon.BaseList
            Get
                Return pelnodexModCommon.modCommon.BaseListR
            End Get
        End Property

        ''' <summary>
        ''' Setting this replaces the one connection shared with pelnodexModCommon, so every query
        ''' through either module uses it.
        ''' </summary>
        Public Property myCon As Object
            Get
                Return pelnodexModCommon.modCommon.myCon
            End Get
            Set(value As Object)
                pelnodexModCommon.modCommon.myCon = value
            End Set
        End Property

        Public Function Msg(text As String, Optional buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional icon As Integer = 1, Optional caption As String = "") As DialogResult
            Return pelnodexModCommon.modCommon.Msg(text, buttons, icon, caption)
        End Function

        Public Function DpQuery(Of T)(con As Object, sql As String, param As Object, db As String) As IEnumerable(Of T)
            Return pelnodexModCommon.modCommon.DpQuery(Of T)(con, sql, param, db)
        End Function

        Public Function DpQueryFirst(Of T)(con As Object, sql As String, param As Object, db As String) As T
            Return pelnodexModCommon.modCommon.DpQueryFirst(Of T)(con, sql, param, db)
        End Function

        Public Function DpExecute(con As Object, sql As String, param As Object, db As String) As Integer
            Return pelnodexModCommon.modCommon.DpExecute(con, sql, param, db)
        End Function

        Public Function MyReader(con As Object, sql As String, db As String) As MySqlDataReader
            Return pelnodexModCommon.modCommon.MyReader(con, sql, db)
        End Function
    End Module
End Namespace
