Imports System.IO

''' <summary>
''' The ODBC edition (dbcon.ini driver=3): the settings screen, layout 03 and board 29 (its notice and
''' a call popup, read through the Dapper helpers) over an OdbcConnection.
''' </summary>
Public Class OdbcTests
    <Fact>
    Public Sub SettingsSaveLockLayouts04To12AndLayout03AndBoard29Open()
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
            Boards.Show(Of frmDpLengthWithOutAD01)(29, 1, Sub(f, d)
                                                              Assert.Contains("ODBC 안내", d.txtInfo.Text)
                                                              Db.Exec("UPDATE jd SET jd_check = '3' WHERE jd_ymd = @Today AND jd_chart = '박환자2'", New With {Boards.Today})
                                                              Assert.Equal({"박☆자2"}, Ui.Seen(Of PopupJinryo)(Function(p) p.lbl_popName.Text, Sub() Ui.PumpUntil(Function() My_SELECT(myCon, "SELECT jd_etc5 FROM jd WHERE jd_chart = '박환자2'", WSREC.DBDir).Rows(0)(0) & "" = "1", 9000)))
                                                          End Sub, Sub(f) Db.Exec("REPLACE INTO dinfoment (dif_computer, dif_code, dif_value1, dif_value2) VALUES (@Machine, 'OD', 0, 'ODBC 안내')", New With {Seed.Machine}))
        Finally
            myCon.Close()
            myCon = mysql
            modCommon.BasePath = basePath
            WSREC.DBEtc = "4"
            Db.Exec("DELETE FROM dinfoment WHERE dif_computer = @Machine", New With {Seed.Machine})
        End Try
    End Sub
End Class
