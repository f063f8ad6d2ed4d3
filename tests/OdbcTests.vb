Imports System.IO

''' <summary>The ODBC edition (dbcon.ini driver=3): the settings screen and layout 03 over an OdbcConnection.</summary>
Public Class OdbcTests
    <Fact>
    Public Sub SettingsSaveLockLayouts04To12AndLayout03Opens()
        Db.Open()
        Seed.Rooms()
        Boards.ClearQueue()
        Boards.Waiting("01", 3, "박환자")
        Dim mysql = myCon
        Dim odbcFolder = Path.Combine(Path.GetTempPath(), "clsinfo-odbc")
        Directory.CreateDirectory(odbcFolder)
        File.WriteAllText(Path.Combine(odbcFolder, "dbcon.ini"), File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dbcon.ini")).Replace("driver=4", "driver=3"))
        Dim basePath = modCommon.BasePath
        modCommon.BasePath = odbcFolder
        Try
            DbConLoad(True)
            Assert.IsType(Of System.Data.Odbc.OdbcConnection)(myCon)
            Boards.Show(Of frmDpLayout03)(3, 1, Sub(f, d)
                                                    Assert.False(f.chkDpLayout04.Enabled)
                                                    Assert.False(f.chkDpLayout12.Enabled)
                                                    Assert.Equal("박☆자1", d.lblDnameA01.Text)
                                                End Sub, Sub(f) f.chkNameProtect.Checked = True)
            Dim saved = My_SELECT(myCon, "SELECT ds_dpconfig FROM displayset WHERE ds_computer = '" & Seed.Machine & "'", WSREC.DBDir)
            Assert.Equal("3", saved.Rows(0)(0))
        Finally
            myCon.Close()
            myCon = mysql
            modCommon.BasePath = basePath
            WSREC.DBEtc = "4"
        End Try
    End Sub
End Class
