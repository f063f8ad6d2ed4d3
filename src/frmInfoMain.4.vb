' Gathers the display settings from this form and the database, opens the chosen display window,
' and restores the settings controls when that window reports it has ended. DpLengthDisPlay reads
' the colour set for the selected skin, copies monitor mode, skin and hospital name into the
' model, and checks that video or image sources exist. It then creates one display form, keeps it
' in selectedForm and subscribes OnFormBEnded to its NotifyFormEnded event, which runs
' ExitFormEvent. The remaining handlers close the open layout form on exit, keep per-computer
' notice messages in table dinfoment, and validate the sprJinRyoList sheet before settings are
' saved through Saves.
Imports pelnodexModCommon
Imports MySql.Data.MySqlClient

Partial Public Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' 대기환자 디스플레이 창
    ''' dpModel의 값을 가져온다
    ''' </summary>
    ''' <param name="dpModel"></param>
    ''' <remarks></remarks>
    Private Sub DpLengthDisPlay(ByVal dpModel As dpModel)
        Dim sql As String

        ' The query starts unfiltered, so when no skin from 01 to 05 is selected, no where clause
        ' is added and every row of displayskinset is read.
        sql = " SELECT * FROM displayskinset "
        If cmbSkin.SelectedItem = "01" Then
            sql = sql & " where dss_skin = '1' "
        ElseIf cmbSkin.SelectedItem = "02" Then
            sql = sql & " where dss_skin = '2' "
        ElseIf cmbSkin.SelectedItem = "03" Then
            sql = sql & " where dss_skin = '3' "
        ElseIf cmbSkin.SelectedItem = "04" Then
            sql = sql & " where dss_skin = '4' "
        ElseIf cmbSkin.SelectedItem = "05" Then
            sql = sql & " where dss_skin = '5' "
        End If

        Dim dt As DataTable = My_SELECT(Connection, sql, WSREC.DBDir)

        If dt.Rows.Count <> 0 Then
            ' Each row overwrites the same model fields, so when several rows come back, for
            ' example with no skin filter, the values of the last row returned are the ones kept.
            For Each row As DataRow In dt.Rows
                dpModel.topBackRGB = row.Item("dss_topBackRGB")
                dpModel.topFCRGB = row.Item("dss_topFCRGB")
                dpModel.PT1_RGB = row.Item("dss_PT1_RGB")
                dpModel.PT2_RGB = row.Item("dss_PT2_RGB")
                dpModel.PT3_RGB = row.Item("dss_PT3_RGB")
                dpModel.PT4_RGB = row.Item("dss_PT4_RGB")
                dpModel.LTF = row.Item("dss_LTF")
                dpModel.bottomBackRGB = row.Item("dss_bottomBackRGB")
            Next
        End If

        dpModel.HpName = txtHpName.Text

        ' When none of the three monitor boxes is checked, dpWayMonitor keeps whatever value the
        ' model already held.
        If chkSingle.Checked = True Then
            dpModel.dpWayMonitor = "1"
        ElseIf chkDual.Checked = True Then
            dpModel.dpWayMonitor = "2"
        ElseIf chkThird.Checked = True Then
            dpModel.dpWayMonitor = "3"
        End If

        ' Mode 2 needs a saved video path and mode 3 needs at least one of the five images; other
        ' modes skip both checks. On failure the method switches to tab 3, focuses the field to
        ' fill, calls init and returns before any display form is created.
        Select Case dpModel.dpuse
            Case 2
                '영상경로가 없으면 알림
                If dpModel.videofpath = "" Then
                    Msg("저장된 영상경로가 존재하지 않습니다. 출력할 영상을 선택한 후 화면을 열어주세요!!")
                    TabSet.SelectedTabIndex = 3
                    addPlaylist.Focus()
                    init()
                    Exit Sub
                End If
            Case 3
                If dpModel.vimg1 Is Nothing AndAlso dpModel.vimg2 Is Nothing AndAlso dpModel.vimg3 Is Nothing AndAlso
                    dpModel.vimg4 Is Nothing AndAlso dpModel.vimg5 Is Nothing Then
                    Msg("저장된 이미지 경로가 존재하지 않습니다. 게시할 영상을 선택한 후 화면을 열어주세요!!")
                    TabSet.SelectedTabIndex = 3
                    txtVimgpath1.Focus()
                    cmbComputer.Enabled = True
                    init()
                    Exit Sub
                End If
                ' Relies on the selected item converting to a number, so a selected value of 5
                ' gives an imgInterval of 5000.
                dpModel.imgInterval = cmbadimg.SelectedItem * 1000
        End Select

        ' The skin code is copied only for 01 to 05; for any other selection the model keeps its
        ' previous cmbSkin value.
        If cmbSkin.SelectedItem = "01" Then
            dpModel.cmbSkin = "01"
        ElseIf cmbSkin.SelectedItem = "02" Then
            dpModel.cmbSkin = "02"
        ElseIf cmbSkin.SelectedItem = "03" Then
            dpModel.cmbSkin = "03"
        ElseIf cmbSkin.SelectedItem = "04" Then
            dpModel.cmbSkin = "04"
        ElseIf cmbSkin.SelectedItem = "05" Then
            dpModel.cmbSkin = "05"
        End If

        ' Only the first checked layout box in this order is used. Each branch passes the
        ' connection before ConfigureForm and subscribes to NotifyFormEnded before Show, so the
        ' end of the window reaches OnFormBEnded. When no box is checked, no form opens and
        ' selectedForm keeps its earlier value.
        If chkDpLayout21.Checked = True Then
            selectedForm = New DayLengthAdForm()
            selectedForm.myCon = Connection
            selectedForm.ConfigureForm(dpModel)
            ' The casts reach NotifyFormEnded and Show on the concrete form type; the same pattern
            ' repeats in every branch below.
            AddHandler CType(selectedForm, DayLengthAdForm).NotifyFormEnded, AddressOf OnFormBEnded
            CType(selectedForm, DayLengthAdForm).Show()
        ElseIf chkDpLayout22.Checked = True Then
            selectedForm = New DpLengthWithAdForm()
            selectedForm.myCon = Connection
            selectedForm.ConfigureForm(dpModel)
            AddHandler CType(selectedForm, DpLengthWithAdForm).NotifyFormEnded, AddressOf OnFormBEnded
            CType(selectedForm, DpLengthWithAdForm).Show()
        ElseIf chkDpLayout23.Checked = True Then
            selectedForm = New frmDpLengthWithAD03()
            selectedForm.myCon = Connection
            selectedForm.ConfigureForm(dpModel)
            AddHandler CType(selectedForm, frmDpLengthWithAD03).NotifyFormEnded, AddressOf OnFormBEnded
            CType(selectedForm, frmDpLengthWithAD03).Show()
        ElseIf chkDpLayout24.Checked = True Then
            selectedForm = New frmDpLengthWithAD04()
            selectedForm.myCon = Connection
            selectedForm.ConfigureForm(dpModel)
            AddHandler CType(selectedForm, frmDpLengthWithAD04).NotifyFormEnded, AddressOf OnFormBEnded
            CType(selectedForm, frmDpLengthWithAD04).Show()
        ElseIf chkDpLayout25.Checked = True Then
            selectedForm = New AdDisplayForm()
            selectedForm.myCon = Connection
            selectedForm.ConfigureForm(dpModel)
            AddHandler CType(selectedForm, AdDisplayForm).NotifyFormEnded, AddressOf OnFormBEnded
            CType(selectedForm, AdDisplayForm).Show()
        ElseIf chkDpLayout26.Checked = True Then
            selectedForm = New DpLengthForm()
            selectedForm.myCon = Connection
            selectedForm.ConfigureForm(dpModel)
            AddHandler CType(selectedForm, DpLengthForm).NotifyFormEnded, AddressOf OnFormBEnded
            CType(selectedForm, DpLengthForm).Show()
        ElseIf chkDpLayout27.Checked = True Then
            selectedForm = New frmDpLengthWithAD07()
            selectedForm.myCon = Connection
            selectedForm.ConfigureForm(dpModel)
            AddHandler CType(selectedForm, frmDpLengthWithAD07).NotifyFormEnded, AddressOf OnFormBEnded
            CType(selectedForm, frmDpLengthWithAD07).Show()
        ElseIf chkDpLayout28.Checked = True Then
            selectedForm = New frmDpLengthWithAD08()
            selectedForm.myCon = Connection
            selectedForm.ConfigureForm(dpModel)
            AddHandler CType(selectedForm, frmDpLengthWithAD08).NotifyFormEnded, AddressOf OnFormBEnded
            CType(selectedForm, frmDpLengthWithAD08).Show()
        ElseIf chkDpLayout29.Checked = True Then
            selectedForm = New frmDpLengthWithOutAD01()
            selectedForm.myCon = Connection
            selectedForm.ConfigureForm(dpModel)
            AddHandler CType(selectedForm, frmDpLengthWithOutAD01).NotifyFormEnded, AddressOf OnFormBEnded
            CType(selectedForm, frmDpLengthWithOutAD01).Show()
        ElseIf chkDpLayout30.Checked = True Then
            selectedForm = New frmDpLengthWithOutAD02()
            selectedForm.myCon = Connection
            selectedForm.ConfigureForm(dpModel)
            AddHandler CType(selectedForm, frmDpLengthWithOutAD02).NotifyFormEnded, AddressOf OnFormBEnded
            CType(selectedForm, frmDpLengthWithOutAD02).Show()
        ElseIf chkDpLayout31.Checked = True Then
            selectedForm = New frmDpLengthWithOutAD03()
            selectedForm.myCon = Connection
            selectedForm.ConfigureForm(dpModel)
            AddHandler CType(selectedForm, frmDpLengthWithOutAD03).NotifyFormEnded, AddressOf OnFormBEnded
            CType(selectedForm, frmDpLengthWithOutAD03).Show()
        ElseIf chkDpLayout32.Checked = True Then
            selectedForm = New frmDpLengthWithOutAD04()
            selectedForm.myCon = Connection
            selectedForm.ConfigureForm(dpModel)
            AddHandler CType(selectedForm, frmDpLengthWithOutAD04).NotifyFormEnded, AddressOf OnFormBEnded
            CType(selectedForm, frmDpLengthWithOutAD04).Show()
        End If
    End Sub

    ''' <summary>
    ''' 디스플레이형식 b
    ''' 창이 닫혔을때 처리
    ''' </summary>
    Private Sub OnFormBEnded()
        ' Records that the display window ended, then ExitFormEvent puts the configuration
        ' controls back into their editable state.
        FormEndBool = True

        ExitFormEvent()
    End Sub

    ''' <summary>
    ''' 디스플레이 화면이 닫혔을때의 처리.
    ''' </summary>
    Private Sub ExitFormEvent()

        ' Reverses the state held while a display is open: opening, saving, the config and waiting
        ' panels, computer choice and the room list become usable again, while the end and volume
        ' buttons are disabled until the next display.
        btnOpen.Visible = True
        pnlDPconfig.Enabled = True

        btnOpen.Enabled = True
        btnSave.Enabled = True

        btndpend.Enabled = False
        btnTVvol.Enabled = False
        btnVideoVol.Enabled = False

        pnlDaegi.Enabled = True

        cmbComputer.Enabled = True

        sprJinRyoList.Enabled = True
        btnJRreset.Enabled = True
        JcButton.Enabled = True
    End Sub

    ''' <summary>
    ''' 디스플레이 창을 종료
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' A hidden open button is taken as the sign that a display is running, and that decides
        ' below whether only the display form is closed or the whole application exits.
        exitAfterDisplay = Not btnOpen.Visible
        If btnOpen.Visible = False Then
            ' Under chkdgNum1 each chk index closes the matching frmDpLayout form. Under chkdgNum2
            ' indexes 1 to 4, 6, 7 and 9 close the B variants, indexes 10 to 12 share the same
            ' forms as chkdgNum1, and indexes 5 and 8 close nothing. Only the first checked index
            ' is acted on.
            If chkdgNum1.Checked = True Then
                ' A disabled config panel is a second check that a display is currently open
                ' before any layout form is closed.
                If pnlDPconfig.Enabled = False Then
                    If chk(0).Checked = True Then
                        frmDpLayoutB00.Close()
                    ElseIf chk(1).Checked = True Then
                        frmDpLayout01.Close()
                    ElseIf chk(2).Checked = True Then
                        frmDpLayout02.Close()
                    ElseIf chk(3).Checked = True Then
                        frmDpLayout03.Close()
                    ElseIf chk(4).Checked = True Then
                        frmDpLayout04.Close()
                    ElseIf chk(5).Checked = True Then
                        frmDpLayout05.Close()
                    ElseIf chk(6).Checked = True Then
                        frmDpLayout06.Close()
                    ElseIf chk(7).Checked = True Then
                        frmDpLayout07.Close()
                    ElseIf chk(8).Checked = True Then
                        frmDpLayout08.Close()
                    ElseIf chk(9).Checked = True Then
                        frmDpLayout09.Close()
                    ElseIf chk(10).Checked = True Then
                        frmDpLayout10.Close()
                    ElseIf chk(11).Checked = True Then
                        frmDpLayout11.Close()
                    ElseIf chk(12).Checked = True Then
                        frmDpLayout12.Close()
                    End If
                End If
            ElseIf chkdgNum2.Checked = True Then
                If pnlDPconfig.Enabled = False Then
                    If chk(0).Checked = True Then
                        frmDpLayoutB00.Close()
                    ElseIf chk(1).Checked = True Then
                        frmDpLayoutB01.Close()
                    ElseIf chk(2).Checked = True Then
                        frmDpLayoutB02.Close()
                    ElseIf chk(3).Checked = True Then
                        frmDpLayoutB03.Close()
                    ElseIf chk(4).Checked = True Then
                        frmDpLayoutB04.Close()
                    ElseIf chk(6).Checked = True Then
                        frmDpLayoutB06.Close()
                    ElseIf chk(7).Checked = True Then
                        frmDpLayoutB07.Close()
                    ElseIf chk(9).Checked = True Then
                        frmDpLayoutB09.Close()
                    ElseIf chk(10).Checked = True Then
                        frmDpLayout10.Close()
                    ElseIf chk(11).Checked = True Then
                        frmDpLayout11.Close()
                    ElseIf chk(12).Checked = True Then
                        frmDpLayout12.Close()
                    End If
                End If
            End If
        End If

        ' Runs on every path, so this button always ends the application. With a display open this
        ' runs in its notice loop, whose DoEvents takes the quit message under Mono: the display is
        ' closed and infoStart ends the application once that loop has ended.
        If exitAfterDisplay Then selectedForm?.CloseForm() Else Application.Exit()
    End Sub

    ''' <summary>
    ''' One handler serves six layout boxes. Layout 00 forces vertical mode on, selects chkdgNum2
    ''' and disables chkdgNum1, while any other layout clears vertical mode. Layouts 00 to 03
    ''' disable PnlDpUse, and layouts 11 and 12 disable chkUseHpInfo.
    ''' </summary>
    Private Sub chkDpLayout01_CheckedChanged(sender As Object, e As EventArgs) Handles chkDpLayout00.CheckedChanged, chkDpLayout01.CheckedChanged, chkDpLayout02.CheckedChanged, chkDpLayout03.CheckedChanged, chkDpLayout11.CheckedChanged, chkDpLayout12.CheckedChanged
        If chkDpLayout00.Checked = True Then
            chkVertical.Enabled = True
            chkVertical.Checked = True
            chkdgNum1.Enabled = False
            chkdgNum2.Checked = True
        Else
            chkVertical.Enabled = False
            chkVertical.Checked = False
            chkdgNum1.Enabled = True
        End If

        If chkDpLayout00.Checked = True Or chkDpLayout01.Checked = True Or chkDpLayout02.Checked = True Or chkDpLayout03.Checked = True Then
            PnlDpUse.Enabled = False
        Else
            PnlDpUse.Enabled = True
        End If

        If chkDpLayout11.Checked = True Or chkDpLayout12.Checked = True Then
            chkUseHpInfo.Enabled = False
        Else
            chkUseHpInfo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opening this tab clears the code and message inputs and reloads the notice list for the
    ''' current computer.
    ''' </summary>
    Private Sub tbSet02_Click(sender As Object, e As EventArgs) Handles tbSet02.Click
        txtAneCode.Text = ""
        txtAneMent.Text = ""
        sprAneListShow()
    End Sub

    Private Sub sprAneListShow()
        Dim sql As String : Dim dt As DataTable

        sql = " SELECT * FROM dinfoment "
        ' A Nothing Computer becomes an empty string and is escaped before being placed inside the
        ' quoted SQL literal.
        sql = sql & " WHERE dif_computer = '" & MySqlHelper.EscapeString(If(Computer, "")) & "' "
        sql = sql & " ORDER BY dif_code "
        dt = My_SELECT(Connection, sql, WSREC.DBDir)

        ' Resetting to zero rows first means an empty result leaves an empty sheet rather than
        ' rows from an earlier load.
        sprAneList.Sheets(0).RowCount = 0

        If dt.Rows.Count <> 0 Then
            Dim iRow As Integer = 0
            Dim code As String
            Dim ment As String

            With sprAneList.Sheets(0)
                .RowCount = dt.Rows.Count

                For Each row As DataRow In dt.Rows
                    ' Appending an empty string turns a DBNull code into text before Trim; the
                    ' message column is read without this guard.
                    code = Trim(row.Item("dif_code") & "")

                    ment = row.Item("dif_value2")

                    ' Column 0 is left untouched; code goes to column 1, which btnMentSave_Click
                    ' checks for duplicates, and the message goes to column 2.
                    .Cells(iRow, 1).Value = code
                    .Cells(iRow, 2).Value = ment
                    iRow = iRow + 1
                Next
            End With
        End If
        dt = Nothing
    End Sub

    Private Sub btnMentSave_Click(sender As Object, e As EventArgs) Handles btnMentSave.Click
        Dim code As String : Dim ment As String : Dim sql As String
        Dim Amid As Integer

        code = Trim(txtAneCode.Text)
        ment = txtAneMent.Text

        If Trim(code) = "" Then
            Msg("코드를 입력하세요!!")
            txtAneCode.Focus() : Exit Sub
        End If
        If ment = "" Then
            Msg("저장할 안내 문구를 입력하세요!!")
            txtAneMent.Focus() : Exit Sub
        End If

        ' The duplicate check compares against the codes loaded into the sheet for this computer;
        ' answering Yes lets the save go ahead and overwrite, answering No returns focus to the
        ' code box without saving.
        With sprAneList.Sheets(0)
            For i As Integer = 0 To .RowCount - 1
                If code = .Cells(i, 1).Value Then
                    If Msg("같은 코드가 존재합니다. 수정하시겠습니까?", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                        Exit For
                    Else
                        txtAneCode.Focus() : Exit Sub
                    End If
                End If
            Next
        End With

        ' Checking chkam makes the new message the only one flagged for this computer: every
        ' dif_value1 is reset to 0 first, then the new row is written with 1.
        If chkam.Checked = True Then
            Amid = 1
            sql = " UPDATE dinfoment SET dif_value1 = 0 where dif_computer = '" & MySqlHelper.EscapeString(If(Computer, "")) & "' "
            My_EXECUTE(Connection, sql, WSREC.DBDir)
        Else
            Amid = 0
        End If

        ' MySQL REPLACE INTO removes any row that clashes on a primary or unique key before
        ' inserting, so whether an existing code is overwritten depends on the keys defined for
        ' dinfoment.
        sql = " REPLACE INTO dinfoment(dif_computer, dif_code, dif_value1, dif_value2 )"
        sql = sql & " VALUES( "
        sql = sql & " '" & MySqlHelper.EscapeString(If(Computer, "")) & "', '" & MySqlHelper.EscapeString(code) & "', '" & Amid & "', '" & MySqlHelper.EscapeString(ment) & "' ) "
        My_EXECUTE(Connection, sql, WSREC.DBDir)

        txtAneCode.Text = ""
        txtAneMent.Text = ""

        ' Clears the inputs and reloads the sheet so the saved message shows up and later
        ' duplicate checks see it.
        sprAneListShow()
    End Sub

    Private Sub txtAneCode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtAneCode.KeyDown
        Select Case e.KeyCode
            Case Keys.Return
                ' Val reads the leading number and Format pads it to five digits, so "42" becomes
                ' "00042" and text with no leading number becomes "00000".
                txtAneCode.Text = Format(Val(txtAneCode.Text), "00000")
                txtAneMent.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Passing True makes InfoSave ask for confirmation and report success.
    ''' </summary>
    Public Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        InfoSave(True)
    End Sub

    Public Sub InfoSave(settings As Boolean)
        Dim JinRyoS As Boolean = False

        ' In VB a Nothing string compares equal to "", so both an unset and an empty computer stop
        ' the save here.
        If Computer = "" Then
            Msg("등록된 컴퓨터가 없습니다.!! 컴퓨터를 등록하세요.!!")
            cmbComputer.Focus()
            Exit Sub
        End If

        ' Column 0 is the selection checkbox and at least one row must be checked. Unless the
        ' kiosk option is set, every checked row also needs a non-empty 상태 cell; the first row
        ' without one switches to tab 4 and stops the save.
        With sprJinRyoList.Sheets(0)
            For i As Integer = 0 To .RowCount - 1
                If .Cells(i, 0).Value = True Then
                    JinRyoS = True
                    If Not WSREC.Kiosk Then
                        If .Cells(i, .Columns("상태").Index).Value = "" Then
                            TabSet.SelectedTabIndex = 4
                            Msg("진료상태를 선택하여 저장을 한 후 화면띄움을 눌러주세요!!")
                            Exit Sub
                        End If
                    End If
                End If
            Next
        End With

        If Not JinRyoS Then
            Msg("디스플레이를 노출할 진료실을 선택해주세요!!")
            Exit Sub
        End If

        ' With settings True, Saves runs only after a Yes answer and the success message appears
        ' only when it returns True; with False it saves silently and its result is ignored.
        If settings = True Then
            If Msg(Computer & " 컴퓨터 설정으로 저장이 됩니다. 저장하시겠습니까?", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                If Saves(Computer) Then Msg("대기자 디스플레이 설정이 저장되었습니다. ")
            End If
        Else
            Saves(Computer)
        End If
    End Sub

End Class
