Imports System.IO
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient

''' <summary>
''' A host program's part: opens its own MySqlConnection from dbcon.ini, then opens the settings
''' screen (clsInfo.infoShow) or, with a computer name on the command line, that computer's saved
''' display at once (clsInfo.DirectStart).
''' </summary>
Module HostExample
    Sub Main(args As String())
        Dim cfg = File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dbcon.ini")).
            Where(Function(l) l.Contains("=") AndAlso Not l.StartsWith(";")).
            ToDictionary(Function(l) l.Split("="c)(0).Trim(), Function(l) l.Substring(l.IndexOf("="c) + 1).Trim())
        pelnodexModCommon.modCommon.WSREC.DBDir = cfg("database")
        pelnodexModCommon.modCommon.WSREC.DBEtc = cfg("driver")
        Dim con As New MySqlConnection($"Server={cfg("server")};Port={cfg("port")};Database={cfg("database")};Uid={cfg("user")};Pwd={cfg("password")};CharSet=utf8mb4;SslMode=None")
        con.Open()

        Dim user As pelnodexVarSetup.clsVarSetup.userRecord
        user.ID = "host"
        user.aSelect = "1"
        user.aInsert = "1"
        user.aUpdate = "1"
        user.aDelete = "1"
        user.All = "1"

        Dim info As New clsInfo.clsInfo(con)
        If args.Length > 0 Then info.DirectStart(user, args(0)) Else info.infoShow(user)
        Do While Application.OpenForms.Count > 0
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub
End Module
