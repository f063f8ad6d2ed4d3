''' <summary>Waiting patients and displays opened from the settings screen, for the display tests.</summary>
Public Module Boards
    Public ReadOnly Today As String = Format(Date.Now, "yyyyMMdd")

    ''' <summary>Today's queue: count patients waiting in room, named prefix1, prefix2, ...</summary>
    Public Sub Waiting(room As String, count As Integer, prefix As String)
        For i = 1 To count
            Db.Exec("REPLACE INTO jd (jd_ymd, jd_chart, jd_time, jd_jinchal, jd_suname, jd_check) VALUES (@Today, @Chart, @Time, @room, @Name, '0')",
                    New With {Today, .Chart = prefix & i, .Time = (900 + i).ToString("0000"), room, .Name = prefix & i})
        Next
    End Sub

    Public Sub ClearQueue()
        Db.Exec("DELETE FROM jd WHERE jd_ymd = @Today", New With {Today})
    End Sub

    ''' <summary>
    ''' Saves layout with the first rooms ticked (진료중) and the given display use on the settings
    ''' screen, opens it with btnOpen and runs check on the open display, then ends it with btndpend.
    ''' </summary>
    Public Sub Show(Of T As Form)(layout As Integer, rooms As Integer, check As Action(Of frmInfoMain, T), Optional setup As Action(Of frmInfoMain) = Nothing, Optional delay As Integer = 4000)
        Dim f = Ui.Settings("저장하시겠습니까")
        Try
            f.chkdgNum1.Checked = True
            f.chkUseTV.Checked = True
            CType(f.GetType().GetField("_chkDpLayout" & layout.ToString("00"), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True
            With f.sprJinRyoList.Sheets(0)
                For r = 0 To rooms - 1
                    .Cells(r, 0).Value = True
                    .Cells(r, .Columns("상태").Index).Value = "진료중"
                Next
            End With
            If setup IsNot Nothing Then setup(f)
            f.btnSave.PerformClick()
            Ui.WhileBlocked(delay, Sub()
                                       Dim shown = Ui.OpenForm(Of T)()
                                       Assert.True(shown IsNot Nothing, String.Join(" | ", Ui.Messages))
                                       check(f, shown)
                                       f.btndpend.PerformClick()
                                   End Sub, Sub() f.btnOpen.PerformClick())
        Finally
            f.Close()
        End Try
    End Sub
End Module
