' Loads one computer's stored display settings from a DataTable into this settings form, maintains
' its list of notice messages, and stops a running display so the settings can be edited again.
' computerSet walks the table and turns each stored code into a checkbox, slider, combo box, text
' box or picture box state, then reloads the notice list and passes the same table to JRreset. The
' delete button removes one notice for the current computer and reloads the list. The code box
' accepts only digits and is zero-padded when focus leaves it. btndpend_Click and init close
' whichever display form the checked layout points to and switch the controls back to editing
' mode.
Imports pelnodexModComSpread
Imports pelnodexControls
Imports VB = Microsoft.VisualBasic
Imports pelnodexModCommon.modCommon
Imports pelnodexModels
Imports pelnodexModCommon
Imports DevComponents.DotNetBar
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging


Partial Public Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Copies each row of DT into the controls, so with several rows each later row overwrites the
    ''' earlier values. Most branches only set the matching box to True and never clear the others,
    ''' so a code outside the listed values leaves that control as it was. DT itself is not
    ''' reassigned here.
    ''' </summary>
    Private Sub computerSet(ByRef DT As DataTable)
        For Each DR As DataRow In DT.Rows


            ' Appending "" turns DBNull into an empty string before Trim, so a missing value
            ' unchecks the box instead of failing.
            If Trim(DR("ds_etc6") & "") = "1" Then
                OphChkBox.Checked = True
            Else
                OphChkBox.Checked = False
            End If



            ' Only codes 0, 1 and 2 are mapped, and each sets just its own box; any other value
            ' changes none of the three.
            If DR("ds_dpway") = "0" Then
                chkSingle.Checked = True
            ElseIf DR("DS_dpway") = "1" Then
                chkDual.Checked = True
            ElseIf DR("DS_dpway") = "2" Then
                chkThird.Checked = True
            End If

            '/// 대기화면 번호
            If DR("ds_daeginum") = "0" Then
                chkdgNum1.Checked = True
            ElseIf DR("ds_daeginum") = "1" Then
                chkdgNum2.Checked = True
            End If

            ' There is no case for codes 13 to 20, so a stored code in that range leaves every
            ' layout box unchanged.
            Select Case DR("ds_dpconfig")
                '/// 기본 1 ( DaeGi Number = 1 )
                Case "0"
                    chkDpLayout00.Checked = True
                Case "1"
                    chkDpLayout01.Checked = True
                Case "2"
                    chkDpLayout02.Checked = True
                Case "3"
                    chkDpLayout03.Checked = True
                Case "4"
                    chkDpLayout04.Checked = True
                Case "5"
                    chkDpLayout05.Checked = True
                Case "6"
                    chkDpLayout06.Checked = True
                Case "7"
                    chkDpLayout07.Checked = True
                Case "8"
                    chkDpLayout08.Checked = True
                Case "9"
                    chkDpLayout09.Checked = True
                Case "10"
                    chkDpLayout10.Checked = True
                Case "11"
                    chkDpLayout11.Checked = True
                Case "12"
                    chkDpLayout12.Checked = True
                '/// 대기화면 번호 옵션 2경우
                Case "21"
                    chkDpLayout21.Checked = True
                Case "22"
                    chkDpLayout22.Checked = True
                Case "23"
                    chkDpLayout23.Checked = True
                Case "24"
                    chkDpLayout24.Checked = True
                Case "25"
                    chkDpLayout25.Checked = True
                Case "26"
                    chkDpLayout26.Checked = True
                Case "27"
                    chkDpLayout27.Checked = True
                Case "28"
                    chkDpLayout28.Checked = True
                Case "29"
                    chkDpLayout29.Checked = True
                Case "30"
                    chkDpLayout30.Checked = True
                Case "31"
                    chkDpLayout31.Checked = True
                Case "32"
                    chkDpLayout32.Checked = True
            End Select

            '////////// 대기화면 사용설정 TV, 기타 
            Select Case DR("ds_dpuse")
                ' Only codes 1 to 3 are mapped; any other code leaves all three boxes as they
                ' were.
                Case "1"
                    chkUseTV.Checked = True
                Case "2"
                    chkUseGita.Checked = True
                Case "3"
                    chkUseHpInfo.Checked = True
            End Select

            ' The stored value is 100 times the slider position, so "3000" sets 30 and "10000"
            ' sets 100. Only whole thousands from 0 to 10000 are handled; any other value keeps
            ' the current slider position.
            Select Case DR("ds_dspeed")
                Case "0"
                    sldDaegi.Value = 0
                Case "1000"
                    sldDaegi.Value = 10
                Case "2000"
                    sldDaegi.Value = 20
                Case "3000"
                    sldDaegi.Value = 30
                Case "4000"
                    sldDaegi.Value = 40
                Case "5000"
                    sldDaegi.Value = 50
                Case "6000"
                    sldDaegi.Value = 60
                Case "7000"
                    sldDaegi.Value = 70
                Case "8000"
                    sldDaegi.Value = 80
                Case "9000"
                    sldDaegi.Value = 90
                Case "10000"
                    sldDaegi.Value = 100
            End Select

            '///// 대기화면 폰트 설정시 폰트종류 콤보박스 및 폰트적용 checkbox클릭되있을시 제목1~제목9까지 유지
            cmbDFontFam.Items.Clear()
            ' The list is rebuilt from the font families installed on this machine, so the stored
            ' name can only match a font that exists here.
            For Each ff As FontFamily In FontFamily.Families
                cmbDFontFam.Items.Add(ff.Name)
            Next
            cmbDFontFam.SelectedItem = DR("ds_dfont")

            '/// 글자크기 설정
            cmbDfontSize.Items.Clear()
            ' The size offsets are string items running from 20 down to -10, so SelectedItem must
            ' be given a matching string such as "5".
            cmbDfontSize.Items.Add("20")
            cmbDfontSize.Items.Add("15")
            cmbDfontSize.Items.Add("10")
            cmbDfontSize.Items.Add("5")
            cmbDfontSize.Items.Add("0")
            cmbDfontSize.Items.Add("-5")
            cmbDfontSize.Items.Add("-10")
            ' A blank or DBNull ds_etc4 falls back to "15".
            If Trim(DR("ds_etc4") & "") <> "" Then
                cmbDfontSize.SelectedItem = DR("ds_etc4")
            Else
                cmbDfontSize.SelectedItem = "15"
            End If

            '/// 대기화면 폰트사이즈 옵션 변경 ( ds_dfontsizechg )
            '/// 0=제목1에 따라감 1=개별입력
            If DR("ds_dfontsizechg") = "1" Then
                ' In custom mode, each of the nine text boxes receives its own stored size.
                ' Otherwise all nine are emptied and the basic option is checked, so no stale
                ' values remain from a previous row.
                chkdFontCustom.Checked = True
                txtDfontCus_A.Text = DR("ds_dfonthpname") '/// 병원이름
                txtDfontCus_B.Text = DR("ds_dfontjinnum") '/// 진료번호
                txtDfontCus_C.Text = DR("ds_dfontjintitle") '/// 진료제목
                txtDfontCus_D.Text = DR("ds_dfontdnum") '/// 대기번호
                txtDfontCus_E.Text = DR("ds_dfontdname") '/// 성명
                txtDfontCus_F.Text = DR("ds_dfontsayu") '/// 사유
                txtDfontCus_G.Text = DR("ds_dfontjining") '/// 진료중
                txtDfontCus_H.Text = DR("ds_dfontdaegitext") '/// 대기
                txtDfontCus_I.Text = DR("ds_dfontdaegimyung") '/// 대기자 명수
            Else
                txtDfontCus_A.Text = ""
                txtDfontCus_B.Text = ""
                txtDfontCus_C.Text = ""
                txtDfontCus_D.Text = ""
                txtDfontCus_E.Text = ""
                txtDfontCus_F.Text = ""
                txtDfontCus_G.Text = ""
                txtDfontCus_H.Text = ""
                txtDfontCus_I.Text = ""
                chkdFontBasic.Checked = True
            End If

            ' Skin codes 1 to 5 are shown zero-padded, so a stored "3" selects "03". Any other
            ' code leaves the previous selection in place.
            cmbSkin.Items.Clear()
            cmbSkin.Items.Add("01")
            cmbSkin.Items.Add("02")
            cmbSkin.Items.Add("03")
            cmbSkin.Items.Add("04")
            cmbSkin.Items.Add("05")
            Select Case DR("ds_dskin")
                Case "1"
                    cmbSkin.SelectedItem = "01"
                Case "2"
                    cmbSkin.SelectedItem = "02"
                Case "3"
                    cmbSkin.SelectedItem = "03"
                Case "4"
                    cmbSkin.SelectedItem = "04"
                Case "5"
                    cmbSkin.SelectedItem = "05"
            End Select

            ' The stored speed equals the slider value, in steps of 20 from 0 to 100. Any other
            ' value leaves the slider unchanged.
            Select Case DR("ds_infospeed")
                Case "0"
                    sldAne.Value = 0
                Case "20"
                    sldAne.Value = 20
                Case "40"
                    sldAne.Value = 40
                Case "60"
                    sldAne.Value = 60
                Case "80"
                    sldAne.Value = 80
                Case "100"
                    sldAne.Value = 100
            End Select

            ' The three stored components form the text colour. Color.FromArgb throws
            ' ArgumentException if any of them is outside 0 to 255.
            cpbColor.SelectedColor = Color.FromArgb(DR("ds_infofcolorR"), DR("ds_infofcolorG"), DR("ds_infofcolorB"))
            If DR("ds_infofbold") = "0" Then
                chkFontBold.Checked = False
            ElseIf DR("ds_infofbold") = "1" Then
                chkFontBold.Checked = True
            End If

            ' The items are the integers 20 to 60, so the stored size is applied through Text
            ' rather than SelectedItem. This also lets a size outside that range be displayed.
            cmbFontSize.Items.Clear()
            For i = 20 To 60
                cmbFontSize.Items.Add(i)
            Next
            cmbFontSize.Text = DR("ds_infofsize")

            cmbFontFam.Items.Clear()
            For Each ff As FontFamily In FontFamily.Families
                cmbFontFam.Items.Add(ff.Name)
            Next
            cmbFontFam.SelectedItem = DR("ds_infofont")

            If DR("ds_boryu") = "0" Then
                chkBR.Checked = False
            ElseIf DR("ds_boryu") = "1" Then
                chkBR.Checked = True
            End If


            If DR("ds_etc2") = "1" Then
                chkSayu.Checked = True
            Else
                chkSayu.Checked = False
            End If

            ' These two fields are compared with numbers rather than strings, and only 0 or 1
            ' changes the box.
            If DR("ds_nameprotect") = 0 Then
                chkNameProtect.Checked = False
            ElseIf DR("ds_nameprotect") = 1 Then
                chkNameProtect.Checked = True
            End If

            If DR("ds_dgsound") = 0 Then
                chkdgSound.Checked = False
            ElseIf DR("ds_dgsound") = 1 Then
                chkdgSound.Checked = True
            End If

            If Trim(DR("ds_etc3") & "") = "1" Then
                chkDaeGi.Checked = True
            Else
                chkDaeGi.Checked = False
            End If

            '/// 안내문구 리스트뿌리기
            sprAneListShow()

            sld_tv.Value = DR("ds_tvVol")
            ' The device list is filled and the stored index applied together; an index with no
            ' device on this computer leaves none chosen.
            AssignListToComboBox(cmbVideodevice, VideoGrabber.VideoDevices, CInt(DR("ds_tvDevice")), 0)

            '/// 동영상 경로
            txtVideok.Text = DR("ds_videofpath")
            txtVideoFile.Text = DR("ds_videofile")
            '/// 2번쨰
            txtVideok2.Text = DR("ds_videofpath2")
            txtVideoFile2.Text = DR("ds_videofile2")

            '/// 볼륨
            sldVideoVol.Value = DR("ds_videovolume")

            '/// 광고화면 설정
            cmbadimg.Items.Clear()
            ' The ad image choices are the integers 1 to 10, and a stored number n selects index n
            ' - 1; for example, "3" selects index 2, which holds 3. A number outside 1 to 10 makes
            ' SelectedIndex raise ArgumentOutOfRangeException.
            For i = 1 To 10
                cmbadimg.Items.Add(i)
            Next
            If DR("ds_cmbadimg") <> "" Then
                cmbadimg.SelectedIndex = DR("ds_cmbadimg") - 1
            Else
                cmbadimg.Text = ""
            End If


            ' The image blobs are always read from the first row of DT, whichever row the loop is
            ' currently on.
            Dim ds_vimg1 As Byte() = DT.Rows(0)("ds_vimg1")
            Dim ds_vimg2 As Byte() = DT.Rows(0)("ds_vimg2")
            Dim ds_vimg3 As Byte() = DT.Rows(0)("ds_vimg3")
            Dim ds_vimg4 As Byte() = DT.Rows(0)("ds_vimg4")
            Dim ds_vimg5 As Byte() = DT.Rows(0)("ds_vimg5")

            Dim ds_vimg1_temp = Blob_To_Str(ds_vimg1)
            Dim ds_vimg2_temp = Blob_To_Str(ds_vimg2)
            Dim ds_vimg3_temp = Blob_To_Str(ds_vimg3)
            Dim ds_vimg4_temp = Blob_To_Str(ds_vimg4)
            Dim ds_vimg5_temp = Blob_To_Str(ds_vimg5)

            ' Each picture box is cleared when Blob_To_Str returns the text " NULL " for its
            ' column. Otherwise its image comes from the matching Adimg function; the blob read
            ' above only decides which branch runs.
            If ds_vimg1_temp = " NULL " Then pb_adimg1.Image = Nothing Else pb_adimg1.Image = Adimg1()
            If ds_vimg2_temp = " NULL " Then pb_adimg2.Image = Nothing Else pb_adimg2.Image = Adimg2()
            If ds_vimg3_temp = " NULL " Then pb_adimg3.Image = Nothing Else pb_adimg3.Image = Adimg3()
            If ds_vimg4_temp = " NULL " Then pb_adimg4.Image = Nothing Else pb_adimg4.Image = Adimg4()
            If ds_vimg5_temp = " NULL " Then pb_adimg5.Image = Nothing Else pb_adimg5.Image = Adimg5()

            ''''''''''''''''''''2022-08-14'''''''''''''''''''''''''''''''
            '''''''''''비노출시스템 항목 추가''''''''''''''''''''''''''''
            JRreset(DT)
        Next

    End Sub
    ''' <summary>
    ''' One handler serves four combo boxes. Marking every key press as handled blocks typing, so
    ''' values can only be picked from the list.
    ''' </summary>
    Private Sub cmbComputer_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbComputer.KeyPress, cmbSkin.KeyPress, cmbFontSize.KeyPress, cmbFontFam.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Deletes the notice whose code is in txtAneCode for the current Computer, then clears both
    ''' boxes and reloads the list so the grid matches the table. With an empty code it shows a
    ''' prompt, moves focus to the list and returns without touching the database.
    ''' </summary>
    Private Sub btnMentDel_Click(sender As Object, e As EventArgs) Handles btnMentDel.Click
        Dim fr1 As String
        fr1 = Trim(txtAneCode.Text)
        Dim ftmp As String
        ftmp = txtAneMent.Text
        If Trim(fr1) = "" Then
            Msg("삭제할 안내 문구를 클릭해 주세요!!", MessageBoxButtons.OK, 1, "")
            sprAneList.Focus()
            Exit Sub
        End If
        Dim fSQL As String
        ' Both values go through MySqlHelper.EscapeString before being placed inside quotes, and
        ' Computer & "" turns Nothing into an empty string.
        fSQL = " DELETE FROM dinfoment WHERE dif_computer = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(Computer & "") & "' AND dif_code = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(fr1) & "' "
        My_EXECUTE(Connection, fSQL, WSREC.DBDir)
        Msg("해당 문구가 삭제되었습니다!!", MessageBoxButtons.OK, 1, "")
        txtAneCode.Text = ""
        txtAneMent.Text = ""
        sprAneListShow()
    End Sub
    Private Sub txtAneCode_Leave(sender As Object, e As EventArgs) Handles txtAneCode.Leave
        ' Pads the code to five digits, so "42" becomes "00042". Val reads leading numeric
        ' characters and returns 0 when there are none, which gives "00000".
        If txtAneCode.Text <> "" Then txtAneCode.Text = Format(Val(txtAneCode.Text), "00000")
    End Sub
    ''' <summary>
    ''' Handles EnabledChanged for both buttons and restyles both on every call, whichever one
    ''' changed. Disabled buttons get a darker blue with grey text, and enabled ones get DodgerBlue
    ''' with white text.
    ''' </summary>
    Private Sub btnTVvol_EnabledChanged(sender As Object, e As EventArgs) Handles btnTVvol.EnabledChanged, btnVideoVol.EnabledChanged
        If btnTVvol.Enabled = False Then
            btnTVvol.BackColor = Color.FromArgb(24, 113, 199)
            btnTVvol.ForeColor = Color.FromArgb(214, 214, 214)
        ElseIf btnTVvol.Enabled = True Then
            btnTVvol.BackColor = Color.DodgerBlue
            btnTVvol.ForeColor = Color.White
        End If

        If btnVideoVol.Enabled = False Then
            btnVideoVol.BackColor = Color.FromArgb(24, 113, 199)
            btnVideoVol.ForeColor = Color.FromArgb(214, 214, 214)
        ElseIf btnVideoVol.Enabled = True Then
            btnVideoVol.BackColor = Color.DodgerBlue
            btnVideoVol.ForeColor = Color.White
        End If
    End Sub
    Private Sub txtAneCode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAneCode.KeyPress
        ' Lets through Backspace, the digits 0 to 9 (the characters between '/' and ':'), and the
        ' character that Keys.Delete converts to; every other key is discarded.
        If Not (e.KeyChar = Convert.ToChar(Keys.Back) Or (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = Convert.ToChar(Keys.Delete)) Then e.Handled = True
    End Sub
    Private Sub btndpend_Click(sender As Object, e As EventArgs) Handles btndpend.Click
        ' Unlocks the computer choice and the treatment list, then calls init to close the running
        ' display and restore the editing controls.
        cmbComputer.Enabled = True
        sprJinRyoList.Enabled = True
        init()
    End Sub

    ''' <summary>
    ''' Closes the display form that matches the checked layout and waiting-screen number, then puts
    ''' the form back into edit mode. Each If chain closes only the first checked layout it tests.
    ''' Under number 2, layouts 10 to 12 close the same forms as under number 1.
    ''' </summary>
    Private Sub init()
        Dim i As Integer
        If chkdgNum1.Checked = True Then
            If chkDpLayout00.Checked Then
                frmDpLayout00.Close()
            ElseIf chkDpLayout01.Checked Then
                frmDpLayout01.Close()
            ElseIf chkDpLayout02.Checked Then
                frmDpLayout02.Close()
            ElseIf chkDpLayout03.Checked Then
                frmDpLayout03.Close()
            ElseIf chkDpLayout04.Checked Then
                frmDpLayout04.Close()
            ElseIf chkDpLayout05.Checked Then
                frmDpLayout05.Close()
            ElseIf chkDpLayout06.Checked Then
                frmDpLayout06.Close()
            ElseIf chkDpLayout07.Checked Then
                frmDpLayout07.Close()
            ElseIf chkDpLayout08.Checked Then
                frmDpLayout08.Close()
            ElseIf chkDpLayout09.Checked Then
                frmDpLayout09.Close()
            ElseIf chkDpLayout10.Checked Then
                frmDpLayout10.Close()
            ElseIf chkDpLayout11.Checked Then
                frmDpLayout11.Close()
            ElseIf chkDpLayout12.Checked Then
                frmDpLayout12.Close()
            End If

        ElseIf chkdgNum2.Checked = True Then
            If chkDpLayout00.Checked Then
                frmDpLayoutB00.Close()
            ElseIf chkDpLayout01.Checked Then
                frmDpLayoutB01.Close()
            ElseIf chkDpLayout02.Checked Then
                frmDpLayoutB02.Close()
            ElseIf chkDpLayout03.Checked Then
                frmDpLayoutB03.Close()
            ElseIf chkDpLayout04.Checked Then
                frmDpLayoutB04.Close()
            ElseIf chkDpLayout06.Checked Then
                frmDpLayoutB06.Close()
            ElseIf chkDpLayout07.Checked Then
                frmDpLayoutB07.Close()
            ElseIf chkDpLayout09.Checked Then
                frmDpLayoutB09.Close()
            ElseIf chkDpLayout10.Checked Then
                frmDpLayout10.Close()
            ElseIf chkDpLayout11.Checked Then
                frmDpLayout11.Close()
            ElseIf chkDpLayout12.Checked Then
                frmDpLayout12.Close()
            End If


        End If

        ' Layouts 13 to 24 are tracked through chk(i) and a single selectedForm. The first checked
        ' box closes that form once and ends the loop, and ?. skips the call when selectedForm is
        ' Nothing.
        For i = 13 To 24
            If chk(i).Checked Then
                selectedForm?.CloseForm()
                Exit For
            End If
        Next


        ' Re-enables the configuration panel, open and save, and disables the end button and both
        ' volume buttons. When the volume buttons' enabled state changes, btnTVvol_EnabledChanged
        ' restyles them as disabled.
        pnlDPconfig.Enabled = True
        btnOpen.Visible = True
        btnOpen.Enabled = True
        btnSave.Enabled = True
        btndpend.Enabled = False

        btnTVvol.Enabled = False
        btnVideoVol.Enabled = False
        pnlDaegi.Enabled = True
        btnJRreset.Enabled = True
        JcButton.Enabled = True


    End Sub


End Class
