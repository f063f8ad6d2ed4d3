' Holds the display-settings part of the main form: volume buttons, a reset of every settings
' control, and the handler that loads a computer's saved settings. Both volume buttons send a
' slider value to whichever layout form the checkbox array chk selects. Which set of layout forms
' is used depends on chkdgNum1 or chkdgNum2. comsetInit puts the settings controls back to
' defaults and refills the doctor grid with the doctors active today. When a computer is chosen,
' its displayset rows are loaded either fully (comsetInit, then computerSet) or only for the video
' and ad fields, and btnOpen is enabled only when saved rows exist.
Imports System.Data.SqlClient
Imports System.Drawing.Text
Imports System.Media
Imports System.Windows.Forms
Imports AxWMPLib
Imports pelnodexModCommon.modCommon
Imports pelnodexModels.Com
Imports pelnodexModels.HL7
Imports pelnodexModels.HL7.Common
Imports pelnodexModels.Info
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports MySql.Data.MySqlClient

Partial Public Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

#Region "디스플레이 설정"

#Region "Click"

    '2022-01-12 볼륨업다운 추가
    Private Sub btnTVvol_Click(sender As Object, e As EventArgs) Handles btnTVvol.Click
        ' Sets the capture volume of one layout form from sld_tv. The chosen form is the first
        ' checked box from chk(4) to chk(12) in the ElseIf chain. If neither chkdgNum1 nor
        ' chkdgNum2 is checked, nothing changes.
        Dim i As Integer

#Region "신버전"
        ' If any of chk(0) to chk(3) is checked, the handler leaves without touching any volume,
        ' whatever else is checked.
        If chkdgNum1.Checked = True Then
            For i = 0 To 3
                If chk(i).Checked = True Then Return
            Next

            If chk(4).Checked = True Then
                ' The slider value is scaled by 655.35, so 100 gives 65535 and 50 gives 32767.5
                ' before conversion to the property's type.
                frmDpLayout04.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(5).Checked = True Then
                frmDpLayout05.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(6).Checked = True Then
                frmDpLayout06.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(7).Checked = True Then
                frmDpLayout07.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(8).Checked = True Then
                frmDpLayout08.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(9).Checked = True Then
                frmDpLayout09.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(10).Checked = True Then
                frmDpLayout10.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(11).Checked = True Then
                frmDpLayout11.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(12).Checked = True Then
                frmDpLayout12.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            End If
        ElseIf chkdgNum2.Checked = True Then
            ' The second set uses the B forms for 4, 6, 7 and 9, but shares frmDpLayout10 to 12
            ' with the first set.
            For i = 0 To 3
                If chk(i).Checked = True Then Return
            Next

            If chk(4).Checked = True Then
                frmDpLayoutB04.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(5).Checked = True Then
                ' With the second set, chk(5) and chk(8) have no form, so the handler leaves and
                ' the volume stays unchanged.
                Return
            ElseIf chk(6).Checked = True Then
                frmDpLayoutB06.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(7).Checked = True Then
                frmDpLayoutB07.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(8).Checked = True Then
                Return
            ElseIf chk(9).Checked = True Then
                frmDpLayoutB09.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(10).Checked = True Then
                frmDpLayout10.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(11).Checked = True Then
                frmDpLayout11.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            ElseIf chk(12).Checked = True Then
                frmDpLayout12.VideoGrabber1.AudioVolume = sld_tv.Value * 655.35
            End If
        End If
#End Region
    End Sub

    ''' <summary>
    ''' Mirrors btnTVvol_Click, with the same checkbox order and early returns, but targets each
    ''' form's media player. It copies sldVideoVol.Value without scaling, because the player volume
    ''' is already on a 0 to 100 scale.
    ''' </summary>
    Private Sub btnVideoVol_Click(sender As Object, e As EventArgs) Handles btnVideoVol.Click

        Dim i As Integer

        If chkdgNum1.Checked = True Then
            For i = 0 To 3
                If chk(i).Checked = True Then Return
            Next
            If chk(4).Checked = True Then
                frmDpLayout04.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(5).Checked = True Then
                frmDpLayout05.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(6).Checked = True Then
                frmDpLayout06.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(7).Checked = True Then
                frmDpLayout07.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(8).Checked = True Then
                frmDpLayout08.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(9).Checked = True Then
                frmDpLayout09.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(10).Checked = True Then
                frmDpLayout10.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(11).Checked = True Then
                frmDpLayout11.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(12).Checked = True Then
                frmDpLayout12.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            End If

        ElseIf chkdgNum2.Checked = True Then
            For i = 0 To 3
                If chk(i).Checked = True Then Return
            Next
            ' Here too, chk(5) and chk(8) end the handler with no change in the second set.
            If chk(4).Checked = True Then
                frmDpLayoutB04.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(5).Checked = True Then
                Return
            ElseIf chk(6).Checked = True Then
                frmDpLayoutB06.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(7).Checked = True Then
                frmDpLayoutB07.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(8).Checked = True Then
                Return
            ElseIf chk(9).Checked = True Then
                frmDpLayoutB09.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(10).Checked = True Then
                frmDpLayout10.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(11).Checked = True Then
                frmDpLayout11.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            ElseIf chk(12).Checked = True Then
                frmDpLayout12.AxWindowsMediaPlayer1.settings.volume = sldVideoVol.Value
            End If

        End If

    End Sub
#End Region

#Region "사용자 초기화"
    ''' <summary>
    ''' Resets every display-setting control to its default and reloads the doctor grid from the
    ''' database. The computer handler calls it before computerSet so that any field the saved row
    ''' does not set keeps these defaults. btnOpen is disabled here; callers enable it again only
    ''' when saved settings were found.
    ''' </summary>
    Private Sub comsetInit()
        Dim sSql As String = ""
        btnOpen.Enabled = False
        cmbDFontFam.Items.Clear()
        cmbDfontSize.Items.Clear()
        chkSingle.Checked = True
        chkDpLayout01.Checked = True
        chkdgNum1.Checked = True
        chkUseTV.Checked = True
        sldDaegi.Value = 50

        '//환자 상태
        For Each ff As FontFamily In FontFamily.Families
            ' The installed font families are listed, and the flag records whether 맑은 고딕 is among
            ' them so the default choice below can fall back.
            cmbDFontFam.Items.Add(ff.Name)

            If ff.Name = "맑은 고딕" Then
                _malgunGothicFound = 1
            End If
        Next

        ' These entries are signed size steps from 20 down to -10; 15 is the default.
        cmbDfontSize.Items.Add("20")
        cmbDfontSize.Items.Add("15")
        cmbDfontSize.Items.Add("10")
        cmbDfontSize.Items.Add("5")
        cmbDfontSize.Items.Add("0")
        cmbDfontSize.Items.Add("-5")
        cmbDfontSize.Items.Add("-10")
        cmbDfontSize.SelectedItem = "15"

        ' If 맑은 고딕 was never found, 돋움체 becomes the default status font instead.
        If _malgunGothicFound <> 1 Then
            cmbDFontFam.SelectedItem = "돋움체"


        Else
            cmbDFontFam.SelectedItem = "맑은 고딕"

        End If

        '//테마 및 스킨
        cmbSkin.Items.Clear()
        cmbSkin.Items.Add("01")
        cmbSkin.Items.Add("02")
        cmbSkin.Items.Add("03")
        cmbSkin.Items.Add("04")
        cmbSkin.Items.Add("05")
        cmbSkin.SelectedItem = "01"

        chkBR.Checked = True
        chkSayu.Checked = False
        chkNameProtect.Checked = True
        chkdgSound.Checked = True

        ' The skin was just set to 01 above, so the colour picker always starts white here.
        If cmbSkin.SelectedItem = "01" Then
            cpbColor.SelectedColor = Color.White
        End If

        '//목록 폰트
        For Each ff As FontFamily In FontFamily.Families
            cmbFontFam.Items.Add(ff.Name)
        Next
        cmbFontFam.SelectedItem = "맑은 고딕"

        ' The list font size offers every whole number from 20 to 60, and 50 is preselected. The
        ' items are integers, so SelectedItem is set with an integer rather than text.
        For fsz As Integer = 20 To 60
            cmbFontSize.Items.Add(fsz)
        Next
        cmbFontSize.SelectedItem = 50

        sldAne.Value = 60
        cmbVideodevice.SelectedItem = Nothing
        sld_tv.Value = 50
        txtVideok.Text = ""
        txtVideoFile.Text = ""
        txtVideok2.Text = ""
        txtVideoFile2.Text = ""
        sldVideoVol.Value = 50

        '//광고 텍스트
        txtVimgpath1.Text = ""
        txtVimgpath2.Text = ""
        txtVimgpath3.Text = ""
        txtVimgpath4.Text = ""
        txtVimgpath5.Text = ""

        '//광고 패스
        pb_adimg1.Image = Nothing
        pb_adimg2.Image = Nothing
        pb_adimg3.Image = Nothing
        pb_adimg4.Image = Nothing
        pb_adimg5.Image = Nothing

        '//이미지 회전 건수

        cmbadimg.Items.Clear()

        ' The ad rotation count offers 1 to 10. Clearing Text afterwards leaves no count selected.
        For j As Integer = 1 To 10
            cmbadimg.Items.Add(j)
        Next

        cmbadimg.Text = ""

        pb_adimg1.Image = Nothing
        pb_adimg2.Image = Nothing
        pb_adimg3.Image = Nothing
        pb_adimg4.Image = Nothing
        pb_adimg5.Image = Nothing

        '//눈금조절
        '''-----------------------------20220228 매핑
        Dim vDate As String = Format(Date.Now, "yyyyMMdd")
        Dim sprRow As Integer = 0


        ''''-----------------------수정내역--------------------------

        With sprJinRyoList.Sheets(0)

            ' Loads the doctors who are active today. The dates are compared as yyyyMMdd strings,
            ' which sort in the same order as the dates they hold.
            sSql = " SELECT doctor_code, doctor_myung, doctor_name, doctor_jungji, doctor_etc7, doctor_etc11 FROM doctor "
            ' A doctor with no stop date qualifies once the start date has been reached. One with
            ' a stop date qualifies only while today is between the start and stop dates, both
            ' ends included.
            sSql &= " WHERE (( doctor_jungji = '' AND doctor_ymd <= '" & vDate & "' ) "
            sSql &= " OR ( doctor_jungji <> '' AND doctor_ymd <= '" & vDate & "' AND doctor_jungji >= '" & vDate & "')) "


            ' Rows whose doctor_etc3 is '1' are always excluded.
            sSql &= " AND doctor_etc3 <> '1' "
            ' A code with several qualifying rows appears once per row, with the newest start date
            ' first.
            sSql &= " ORDER BY doctor_code ASC, doctor_ymd DESC "

            Dim dt As DataTable = My_SELECT(Connection, sSql, WSREC.DBDir)

            ' Sizing the sheet to the result first means a query with no rows leaves the grid
            ' empty instead of keeping old rows.
            .RowCount = dt.Rows.Count

            If dt.Rows.Count <> 0 Then
                For Each row As DataRow In dt.Rows
                    ' Column 0 is an unticked checkbox; columns 1 to 5 take code, myung, name,
                    ' stop date and doctor_etc11 in that order.
                    .Cells(sprRow, 0).Value = False
                    .Cells(sprRow, 1).Value = row("doctor_code")
                    .Cells(sprRow, 2).Value = row("doctor_myung")
                    .Cells(sprRow, 3).Value = row("doctor_name")
                    .Cells(sprRow, 4).Value = row("doctor_jungji")
                    .Cells(sprRow, 5).Value = row("doctor_etc11")
                    sprRow = sprRow + 1
                Next
            End If

        End With
        '''-----------------------수정내역 끝------------------------------------

    End Sub
#End Region

#Region "컴퓨터"
    ''' <summary>
    ''' Switches the form to a computer's saved settings from the displayset table. Yes reloads
    ''' everything for that computer; No keeps the current settings and refreshes only the TV, video
    ''' and ad fields.
    ''' </summary>
    Private Sub cmbComputer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbComputer.SelectedIndexChanged
        Dim sSql As String = ""
        Dim drs As DataTable = Nothing

        ' When firstChk is True, the event only clears the flag and does nothing else, so one
        ' selection change is passed over without a prompt.
        If firstChk = False Then

            Dim dlgResult As DialogResult = Msg(cmbComputer.SelectedItem & " 컴퓨터 설정으로 변경하시겠습니까?" & vbCrLf & "YES = 해당컴퓨터로 설정 변경(저장된 설정 없을 시 초기화)" & vbCrLf & "NO = 컴퓨터 이름만 변경", Windows.Forms.MessageBoxButtons.YesNo, 1, "")

            sSql = " SELECT * FROM displayset "

            ' Single quotes in the computer name are doubled so the name stays one SQL string
            ' literal.
            sSql &= " WHERE ds_computer = '" & Replace(CStr(cmbComputer.SelectedItem), "'", "''") & "' "

            drs = My_SELECT(Connection, sSql, WSREC.DBDir)

            If dlgResult = Windows.Forms.DialogResult.Yes Then

                ' If the displayset table does not exist, the form is simply reset to defaults.
                If TableExist(Connection, "", WSREC.DBDir, "displayset", False) = True Then

                    If drs.Rows.Count <> 0 Then
                        'A01_0001
                        comsetInit()
                        '2022-12-01 디스플레이셋 테이블에 데이터 있으면
                        computerSet(drs)

                        ''버튼 비활성화 풀어준다.
                        btnOpen.Enabled = True

                    Else
                        '2022-12-01 디스플레이셋 테이블에 데이터 없으면
                        Msg("해당 컴퓨터에 저장된 설정이 없습니다. 설정을 저장해 주세요", Windows.Forms.MessageBoxButtons.OK, 1, "")

                        ''버튼 비활성화
                        btnOpen.Enabled = False

                        ' With no saved row, the reset leaves btnOpen disabled, so the user must
                        ' save settings before opening.
                        comsetInit()
                    End If


                    firstChk = False
                Else
                    firstChk = False
                    comsetInit()
                End If

            Else

                ' The No branch never calls comsetInit, so fonts, skin and the doctor grid keep
                ' their current values. Only the TV, video and ad fields below are replaced.
                Msg("영상과 광고 이미지는 파일 경로를 재저장 해야 합니다.", Windows.Forms.MessageBoxButtons.OK, 1, "")

                If drs.Rows.Count <> 0 Then

                    btnOpen.Enabled = True
                    firstChk = False
                    cmbadimg.Text = ""
                    '//광고 텍스트
                    txtVimgpath1.Text = ""
                    txtVimgpath2.Text = ""
                    txtVimgpath3.Text = ""
                    txtVimgpath4.Text = ""
                    txtVimgpath5.Text = ""

                    '//광고 패스
                    pb_adimg1.Image = Nothing
                    pb_adimg2.Image = Nothing
                    pb_adimg3.Image = Nothing
                    pb_adimg4.Image = Nothing
                    pb_adimg5.Image = Nothing


                    '설정 저장 검색 내역 변수 설정
                    '수정시 적용

                    For Each drow As DataRow In drs.Rows
                        '//눈금조절
                        sld_tv.Value = drow("ds_tvVol")

                        '//tv 컨트롤 선택
                        ' The stored value is a position in the device list as it was filled just
                        ' above. It names the same device only while that list keeps its order.
                        AssignListToComboBox(cmbVideodevice, VideoGrabber.VideoDevices, CInt(drow("ds_tvDevice")), 0)

                        ' Each loop pass overwrites the same controls, so with several rows the
                        ' last row's values remain.
                        txtVideok.Text = drow("ds_videofpath")
                        txtVideoFile.Text = drow("ds_videofile")
                        txtVideok2.Text = drow("ds_videofpath2")
                        txtVideoFile2.Text = drow("ds_videofile2")
                        sldVideoVol.Value = drow("ds_videovolume")

                        ' The count list is rebuilt before the index is set, so the 1 to 10 items
                        ' are known to be present.
                        cmbadimg.Items.Clear()

                        For j As Integer = 1 To 10
                            cmbadimg.Items.Add(j)
                        Next

                        ' A saved count of "3" selects index 2, which is the item 3. An empty
                        ' value leaves no count selected.
                        If drow("ds_cmbadimg") <> "" Then
                            cmbadimg.SelectedIndex = drow("ds_cmbadimg") - 1
                        Else
                            cmbadimg.Text = ""
                        End If


                        ' The images always come from the first row, whatever row the loop is on.
                        ' DirectCast needs each column to hold a byte array; a DBNull value throws
                        ' InvalidCastException.
                        Dim b1 As Byte() = DirectCast(drs.Rows(0)("ds_vimg1"), Byte())

                        Dim b2 As Byte() = DirectCast(drs.Rows(0)("ds_vimg2"), Byte())

                        Dim b3 As Byte() = DirectCast(drs.Rows(0)("ds_vimg3"), Byte())

                        Dim b4 As Byte() = DirectCast(drs.Rows(0)("ds_vimg4"), Byte())

                        Dim b5 As Byte() = DirectCast(drs.Rows(0)("ds_vimg5"), Byte())


                        ' The blobs are turned into text only to test for the " NULL " marker
                        ' below.
                        Dim s1 As String = Blob_To_Str(b1)

                        Dim s2 As String = Blob_To_Str(b2)

                        Dim s3 As String = Blob_To_Str(b3)

                        Dim s4 As String = Blob_To_Str(b4)

                        Dim s5 As String = Blob_To_Str(b5)


                        ' A blob whose text is " NULL " clears the picture box. Any other content
                        ' shows the image returned by the matching Adimg function.
                        If s1 = " NULL " Then
                            pb_adimg1.Image = Nothing
                        Else
                            pb_adimg1.Image = Adimg1()
                        End If

                        If s2 = " NULL " Then
                            pb_adimg2.Image = Nothing
                        Else
                            pb_adimg2.Image = Adimg2()
                        End If

                        If s3 = " NULL " Then
                            pb_adimg3.Image = Nothing
                        Else
                            pb_adimg3.Image = Adimg3()
                        End If

                        If s4 = " NULL " Then
                            pb_adimg4.Image = Nothing
                        Else
                            pb_adimg4.Image = Adimg4()
                        End If

                        If s5 = " NULL " Then
                            pb_adimg5.Image = Nothing
                        Else
                            pb_adimg5.Image = Adimg5()
                        End If
                    Next

                Else

                    ' With no saved row for this computer, btnOpen stays disabled and the ad paths
                    ' and images are emptied.
                    btnOpen.Enabled = False
                    firstChk = False
                    cmbadimg.Text = ""
                    '//광고 텍스트
                    txtVimgpath1.Text = ""
                    txtVimgpath2.Text = ""
                    txtVimgpath3.Text = ""
                    txtVimgpath4.Text = ""
                    txtVimgpath5.Text = ""

                    '//광고 패스
                    pb_adimg1.Image = Nothing
                    pb_adimg2.Image = Nothing
                    pb_adimg3.Image = Nothing
                    pb_adimg4.Image = Nothing
                    pb_adimg5.Image = Nothing

                End If
            End If

        Else
            ' This is the only place the skipped selection resets firstChk; every path above also
            ' leaves it False.
            firstChk = False
        End If
    End Sub
#End Region

#End Region

End Class
