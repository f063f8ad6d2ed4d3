Imports System.IO
Imports pelnodexModCommon.modCommon
Imports System.Management
Imports System.Drawing.Imaging

Partial Public Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Saves turns the settings on this form into one displayset row for the given computer and
    ''' returns True after writing it. It first reads every control into locals. It then decides the
    ''' five image values against the stored row, renumbers doctor ordering, and builds the doctor
    ''' strings from sprJinRyoList. Only then does it run the REPLACE. The single early Exit
    ''' Function happens before any database write and returns the default False.
    ''' </summary>
    Public Function Saves(ByVal computer As String) As Boolean
        ' The computer value is passed through SqlStrMore once here and then reused as is in every
        ' WHERE clause and as the ds_computer value of the final REPLACE.
        computer = SqlStrMore(computer, 0)
        Dim OphCheck As String '안과검진 
        Dim dgSingle As Integer
        Dim dgUseTV As Integer
        Dim daegiAction As Integer
        Dim dpDevice = ""
        Dim dpVolume = "" '음량미디어 
        Dim VideoFPath As String '동영상 재생 경로 
        Dim VideoFPath2 As String '동영상 재생 경로 2
        Dim VideoFank As String  '동영상 처리 
        Dim VideoFank2 As String '동영상 처리2 
        Dim AdimgPath1 As String = "" '이미지 광고 
        Dim AdimgPath2 As String = ""
        Dim AdimgPath3 As String = ""
        Dim AdimgPath4 As String = ""
        Dim AdimgPath5 As String = ""
        Dim advImg1 = "" '대기화면 환자순번 색상

        Dim dpRed As Integer = cpbColor.SelectedColor.R
        Dim dpGreen As Integer = cpbColor.SelectedColor.G
        Dim dpBlue As Integer = cpbColor.SelectedColor.B
        Dim jinryomst = "" '진료중인 환자 

        If OphChkBox.Checked = True Then
            OphCheck = "1"
        Else
            OphCheck = "0"
        End If

        ' The string literals are converted to Integer on assignment. When none of the first three
        ' boxes is checked, the last branch stores 3.
        If chkSingle.Checked = True Then
            dgSingle = "0"
        ElseIf chkDual.Checked = True Then
            dgSingle = "1"
        ElseIf chkThird.Checked = True Then
            dgSingle = "2"
        Else
            dgSingle = "3"
        End If
        '대기화면 출력방식
        If chkdgNum1.Checked = True Then
            daegiAction = "0" '최근6명  출력 
        ElseIf chkdgNum2.Checked = True Then
            daegiAction = "1" '현재 진료중인 고객부터 출력
        End If
        '대기화면 레이아웃

        Dim ChkNoDics = New Dictionary(Of DevComponents.DotNetBar.Controls.CheckBoxX, String) From {
                    {chkDpLayout00, "0"}, {chkDpLayout01, "1"}, {chkDpLayout02, "2"}, {chkDpLayout03, "3"}, {chkDpLayout04, "4"}, {chkDpLayout05, "5"},
                    {chkDpLayout06, "6"}, {chkDpLayout07, "7"}, {chkDpLayout08, "8"}, {chkDpLayout09, "9"}, {chkDpLayout10, "10"}, {chkDpLayout11, "11"},
                    {chkDpLayout12, "12"},
                    {chkDpLayout21, "21"}, {chkDpLayout22, "22"}, {chkDpLayout23, "23"}, {chkDpLayout24, "24"}, {chkDpLayout25, "25"},
                    {chkDpLayout26, "26"}, {chkDpLayout27, "27"}, {chkDpLayout28, "28"}, {chkDpLayout29, "29"}, {chkDpLayout30, "30"},
                    {chkDpLayout31, "31"}, {chkDpLayout32, "32"}
        }

        ' chkDp takes the number of the first checked box met while enumerating ChkNoDics,
        ' converted from its string value. With no box checked it stays 0, the same as layout 00.
        Dim chkDp As Integer
        For Each d In ChkNoDics
            If d.Key.Checked = True Then
                chkDp = d.Value
                Exit For
            End If
        Next
        Dim dpConfig As String
        ' Layout numbers from 21 upward set dpConfig to "1". For example, chkDpLayout23 gives
        ' chkDp 23 and dpConfig "1", while chkDpLayout12 gives chkDp 12 and an empty dpConfig.
        If chkDp >= 21 Then
            dpConfig = "1"
        Else
            dpConfig = ""
        End If

        'TV  / 미디어 설정 
        If chkUseTV.Checked = True Then '디지털사이니지 라디오버턴을 물어본다 
            dgUseTV = "1" '티비
        ElseIf chkUseGita.Checked = True Then
            dgUseTV = "2" '뮤직
        ElseIf chkUseHpInfo.Checked = True Then
            dgUseTV = "3" '정보 
        End If
        ' The slider position is scaled by 100, so a slider value of 5 is stored as 500.
        Dim dpSpeed = sldDaegi.Value * 100 '대기속도 
        '9-2)대기화면 폰트 설정
        Dim dpFontType As String = cmbDFontFam.SelectedItem '대기화면 글자체
        Dim dpFontSize As String = cmbDfontSize.SelectedItem '대기화면 크기
        Dim dpFontCustom As String
        Dim dpF_A As String
        Dim dpF_B As String
        Dim dpF_C As String
        Dim dpF_D As String
        Dim dpF_E As String
        Dim dpF_F As String
        Dim dpF_G As String
        Dim dpF_Hh As String
        Dim dpF_I As String
        ' In custom mode all nine boxes must be filled. One blank box shows the message and leaves
        ' the function before any query runs, so nothing is saved and the caller receives False.
        If chkdFontCustom.Checked = True Then '커스텀 클릭 
            dpFontCustom = "1" '커스텀
            dpF_A = txtDfontCus_A.Text
            dpF_B = txtDfontCus_B.Text
            dpF_C = txtDfontCus_C.Text
            dpF_D = txtDfontCus_D.Text
            dpF_E = txtDfontCus_E.Text
            dpF_F = txtDfontCus_F.Text
            dpF_G = txtDfontCus_G.Text
            dpF_Hh = txtDfontCus_H.Text
            dpF_I = txtDfontCus_I.Text
            '체크 
            If dpF_A = "" Or dpF_B = "" Or dpF_C = "" Or dpF_D = "" Or dpF_E = "" Or
                   dpF_F = "" Or dpF_G = "" Or dpF_Hh = "" Or dpF_I = "" Then
                Msg("커스텀 숫자는 전부 넣으셔야 합니다.!!")
                Exit Function
            End If
        Else
            ' Outside custom mode the nine values are set to empty strings, so the REPLACE
            ' overwrites any earlier custom numbers with blanks.
            dpFontCustom = "0"
            dpF_A = ""
            dpF_B = ""
            dpF_C = ""
            dpF_D = ""
            dpF_E = ""
            dpF_F = ""
            dpF_G = ""
            dpF_Hh = ""
            dpF_I = ""
        End If
        '9-3) 공통설정
        Dim dpSkin As Integer = cmbSkin.SelectedItem '스킨
        Dim dpAnimation = sldAne.Value
        Dim dpBold As Integer
        If chkFontBold.Checked = True Then
            dpBold = "1"
        Else
            dpBold = "0"
        End If
        Dim dpFontsize2 As Integer = cmbFontSize.SelectedItem '대기화면 글자 크기
        Dim dpFontType2 As String = cmbFontFam.SelectedItem '대기화면 글자체
        Dim dpBR As Integer
        If chkBR.Checked = True Then   '<Br>  아니면 <white-space: nowrap > 표시 유무 
            dpBR = "1" '옆으로 표시 아니면 한줄에 한줄씩 표시 
        Else
            dpBR = "0"
        End If
        If chkSayu.Checked Then '사유 사용여부
            jinryomst = "1"
        Else '사용 안함 
            jinryomst = "0"
        End If
        Dim dpNamePrtect As Integer
        If chkNameProtect.Checked Then '개인정보 보호법 플래그 
            dpNamePrtect = 1 '사용함 
        Else
            dpNamePrtect = 0 '사용 안함
        End If
        '사운드 사용 
        Dim dgSound As Integer
        If chkdgSound.Checked Then
            ' The WMI query counts Win32_SoundDevice entries, and both the searcher and its result
            ' collection are disposed by the Using block. With no device found, the checkbox is
            ' cleared and 0 is stored, so the option cannot be saved as on.
            Using ab As New ManagementObjectSearcher("SELECT * FROM Win32_SoundDevice"), abList As ManagementObjectCollection = ab.Get()
            If abList.Count > 0 Then
                dgSound = 1
            Else
                Msg("이 컴퓨터에는 사운드 장치가 없습니다!!")
                chkdgSound.Checked = False
                dgSound = 0
            End If
            End Using
        Else
            dgSound = 0
        End If

        Dim DaeGi As Integer
        If chkDaeGi.Checked Then
            DaeGi = 1
        Else
            DaeGi = 0
        End If
        '-----------------------------7. 영상 화면설정 
        dpVolume = sld_tv.Value
        ' SelectedIndex is stored, not the item text, so it is -1 when nothing is selected.
        dpDevice = cmbVideodevice.SelectedIndex '0이면 기본
        ' txtVideok holds the full path set by addPlaylist_Click, and it ends up in ds_videofpath.
        ' txtVideoFile holds the bare file name, which goes to ds_videofile. The second video pair
        ' is handled the same way.
        VideoFank = SqlStrMore(txtVideok.Text, 0)
        VideoFPath = txtVideoFile.Text
        VideoFank2 = SqlStrMore(txtVideok2.Text, 0)
        VideoFPath2 = txtVideoFile2.Text
        '볼륨 
        Dim cstVolmue As String = sldVideoVol.Value
        ' If any of the five image path boxes has text but cmbadimg has no selection, index 4 is
        ' selected before the value is read. The saved row therefore never pairs images with an
        ' empty cmbadimg value.
        If (txtVimgpath1.Text <> "" Or txtVimgpath2.Text <> "" Or txtVimgpath3.Text <> "" Or
               txtVimgpath4.Text <> "" Or txtVimgpath5.Text <> "") AndAlso cmbadimg.SelectedItem = Nothing Then
            cmbadimg.SelectedIndex = 4
            advImg1 = cmbadimg.SelectedItem
        Else
            advImg1 = cmbadimg.SelectedItem
        End If

        Dim ofd As New OpenFileDialog()
        Dim b1 As New OpenFileDialog()
        Dim b2 As New OpenFileDialog()
        Dim b3 As New OpenFileDialog()
        Dim b4 As New OpenFileDialog()

        Dim query As String
        Dim dtlist As DataTable

        '5. 대기화면 정보이미지 START
        query = " SELECT ds_vimg1 from displayset "
        query += " WHERE ds_computer = '" & computer & "' "
        dtlist = My_SELECT(Connection, query, WSREC.DBDir)
        If dtlist.Rows.Count <> 0 Then
            If AdimgExist1 = False Then '기존거 적용 
                AdimgPath1 = Blob_To_Str(dtlist.Rows(0)("ds_vimg1"))
                ' These values go into the REPLACE without surrounding quotes at {23} to {27}, so
                ' each one must already be a complete SQL value. That is why the " NULL " text
                ' from Blob_To_Str and the no-image case both become the literal ''.
                If AdimgPath1 = " NULL " Then AdimgPath1 = "''"
            Else
                If Msg("병원 정보 이미지를 변경하시겠습니까?", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    AdimgPath1 = ImageToPngBlob(pb_adimg1.Image)  '변경 
                    ' The flag is cleared once the new image has been taken, so a later save keeps
                    ' the stored image instead of prompting again.
                    AdimgExist1 = False
                Else '기존거 유지 
                    AdimgPath1 = Blob_To_Str(dtlist.Rows(0)("ds_vimg1"))
                    If AdimgPath1 = " NULL " Then AdimgPath1 = "''"
                End If
            End If
        Else
            If AdimgExist1 = True Then
                AdimgPath1 = ImageToPngBlob(pb_adimg1.Image) '인서트 
                AdimgExist1 = False
            Else
                AdimgPath1 = "''"
            End If
        End If
        ' The query and table are reset between the five image lookups. Each lookup reads only its
        ' own ds_vimg column.
        query = ""
        dtlist = Nothing
        query = " SELECT ds_vimg2 from displayset "
        query += " WHERE ds_computer = '" & computer & "' "
        dtlist = My_SELECT(Connection, query, WSREC.DBDir)
        If dtlist.Rows.Count <> 0 Then
            If AdimgExist2 = False Then '기존거 적용 
                AdimgPath2 = Blob_To_Str(dtlist.Rows(0)("ds_vimg2"))
                If AdimgPath2 = " NULL " Then AdimgPath2 = "''"
            Else
                If Msg("병원 정보 이미지를 변경하시겠습니까?", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    AdimgPath2 = ImageToPngBlob(pb_adimg2.Image)  '변경 
                    AdimgExist2 = False
                Else '기존거 유지 
                    AdimgPath2 = Blob_To_Str(dtlist.Rows(0)("ds_vimg2"))
                    If AdimgPath2 = " NULL " Then AdimgPath2 = "''"
                End If
            End If
        Else
            If AdimgExist2 = True Then
                AdimgPath2 = ImageToPngBlob(pb_adimg2.Image) '인서트 
                AdimgExist2 = False
            Else
                AdimgPath2 = "''"
            End If
        End If

        query = ""
        dtlist = Nothing

        query = " SELECT ds_vimg3 from displayset "
        query += " WHERE ds_computer = '" & computer & "' "
        dtlist = My_SELECT(Connection, query, WSREC.DBDir)
        If dtlist.Rows.Count <> 0 Then
            If AdimgExist3 = False Then '기존거 적용 
                AdimgPath3 = Blob_To_Str(dtlist.Rows(0)("ds_vimg3"))
                If AdimgPath3 = " NULL " Then AdimgPath3 = "''"
            Else
                If Msg("병원 정보 이미지를 변경하시겠습니까?", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    AdimgPath3 = ImageToPngBlob(pb_adimg3.Image)  '변경 
                    AdimgExist3 = False
                Else '기존거 유지 
                    AdimgPath3 = Blob_To_Str(dtlist.Rows(0)("ds_vimg3"))
                    If AdimgPath3 = " NULL " Then AdimgPath3 = "''"
                End If
            End If
        Else
            If AdimgExist3 = True Then
                AdimgPath3 = ImageToPngBlob(pb_adimg3.Image) '인서트 
                AdimgExist3 = False
            Else
                AdimgPath3 = "''"
            End If
        End If
        query = ""
        dtlist = Nothing
        query = " SELECT ds_vimg4 from displayset "
        query += " WHERE ds_computer = '" & computer & "' "
        dtlist = My_SELECT(Connection, query, WSREC.DBDir)
        If dtlist.Rows.Count <> 0 Then
            If AdimgExist4 = False Then '기존거 적용 
                AdimgPath4 = Blob_To_Str(dtlist.Rows(0)("ds_vimg4"))
                If AdimgPath4 = " NULL " Then AdimgPath4 = "''"
            Else
                If Msg("병원 정보 이미지를 변경하시겠습니까?", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    AdimgPath4 = ImageToPngBlob(pb_adimg4.Image)  '변경 
                    AdimgExist4 = False
                Else '기존거 유지 
                    AdimgPath4 = Blob_To_Str(dtlist.Rows(0)("ds_vimg4"))
                    If AdimgPath4 = " NULL " Then AdimgPath4 = "''"
                End If
            End If
        Else
            If AdimgExist4 = True Then
                AdimgPath4 = ImageToPngBlob(pb_adimg4.Image) '인서트 
                AdimgExist4 = False
            Else
                AdimgPath4 = "''"
            End If
        End If

        query = ""
        dtlist = Nothing

        query = " SELECT ds_vimg5 from displayset "
        query += " WHERE ds_computer = '" & computer & "' "
        dtlist = My_SELECT(Connection, query, WSREC.DBDir)
        If dtlist.Rows.Count <> 0 Then
            If AdimgExist5 = False Then '기존거 적용 
                AdimgPath5 = Blob_To_Str(dtlist.Rows(0)("ds_vimg5"))
                If AdimgPath5 = " NULL " Then AdimgPath5 = "''"
            Else
                If Msg("병원 정보 이미지를 변경하시겠습니까?", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    AdimgPath5 = ImageToPngBlob(pb_adimg5.Image)  '변경 
                    AdimgExist5 = False
                Else '기존거 유지 
                    AdimgPath5 = Blob_To_Str(dtlist.Rows(0)("ds_vimg5"))
                    If AdimgPath5 = " NULL " Then AdimgPath5 = "''"
                End If
            End If
        Else
            If AdimgExist5 = True Then
                AdimgPath5 = ImageToPngBlob(pb_adimg5.Image) '인서트 
                AdimgExist5 = False
            Else
                AdimgPath5 = "''"
            End If
        End If
        query = ""
        dtlist = Nothing

        Dim TodayStr As String = ""
        Dim DocLine As Integer = 0
        Dim DNChecks() As String
        Dim DNName = "" '넘어온 의사 배열속에 있는 이름들 
        Dim OutName = "" '배출되어서 하단부 출력예정 
        ' The yyyyMMdd form gives eight-digit strings that compare as text in date order, which
        ' the doctor_ymd and doctor_jungji comparisons below depend on.
        TodayStr = Format(DateTime.Now, "yyyyMMdd")
        ' This selects doctors whose doctor_ymd is on or before today and whose doctor_jungji is
        ' either empty or not earlier than today, excluding doctor_etc3 '1'. The rows are ordered
        ' by code and then by newest doctor_ymd.
        Dim DocQuery As String = "SELECT doctor_code, doctor_myung, doctor_name, doctor_jungji, doctor_etc7, doctor_etc11 FROM doctor "
        DocQuery += " WHERE (( doctor_jungji = '' AND doctor_ymd <= '" & TodayStr & "' ) "
        DocQuery += " OR ( doctor_jungji <> '' AND doctor_ymd <= '" & TodayStr & "' AND doctor_jungji >= '" & TodayStr & "'))"
        DocQuery += " AND doctor_etc3 <> '1' "
        DocQuery += " ORDER BY doctor_code ASC, doctor_ymd DESC "

        Dim dtListDoc As DataTable = My_SELECT(Connection, DocQuery, WSREC.DBDir)
        With sprJinRyoList.Sheets(0)
            ' If no doctor rows come back, or the first row has no doctor_etc11 value, every
            ' doctor is numbered 1, 2, 3 and so on in query order. Otherwise each doctor takes the
            ' 순서 cell from the grid row with the same index, so grid rows must line up with the
            ' query rows by position.
            If dtListDoc.Rows.Count = 0 OrElse dtListDoc.Rows(0)("doctor_etc11") = "" Then '디비 순서값이 지정 안되어 있으면 맘대로 
                For i = 0 To dtListDoc.Rows.Count - 1
                    Dim docUped As String = String.Format(" UPDATE doctor SET doctor_etc11 = '{0}' 
                             WHERE doctor_code = '{1}'  ", i + 1, SqlStrMore(Convert.ToString(dtListDoc.Rows(i)("doctor_code")), 0))
                    My_EXECUTE(Connection, docUped, WSREC.DBDir)
                Next
            Else '디비순서에 따른 출력 
                For i = 0 To dtListDoc.Rows.Count - 1
                    Dim etc_7 = .Cells(i, .Columns("순서").Index).Value
                    Dim docUped As String = String.Format(" UPDATE doctor SET doctor_etc11 = '{0}' 
                             WHERE doctor_code = '{1}'  ", SqlStrMore(Convert.ToString(etc_7), 0), SqlStrMore(Convert.ToString(dtListDoc.Rows(i)("doctor_code")), 0))
                    My_EXECUTE(Connection, docUped, WSREC.DBDir)
                Next
            End If
        End With

        ' ReDim with an upper bound equal to the row count gives one slot per doctor plus one
        ' spare slot.
        ReDim Preserve DNChecks(dtListDoc.Rows.Count)
        ' DocLine walks the grid rows in step with the doctor rows. Only the number of query rows
        ' is used here, and names and statuses are read from the grid.
        For Each rowDoc As DataRow In dtListDoc.Rows
            With sprJinRyoList.Sheets(0)
                ' A non-blank status adds "name,A/", "name,B/" or "name,C/" for the three known
                ' values, and any other status adds nothing. A blank status adds "name,D/". For
                ' grid rows X with 진료중 and Y with a blank status, OutName becomes "X,A/Y,D/".
                If Not Trim(.Cells(DocLine, .Columns("상태").Index).Value) = "" Then
                    If Not DocLine = .RowCount Then '마지막 삭제후 줄은 스킵 
                        Select Case Trim(.Cells(DocLine, .Columns("상태").Index).Value)
                            Case "진료중"
                                OutName += .Cells(DocLine, .Columns("진료").Index).Value & ",A/"
                            Case "휴진"
                                OutName += .Cells(DocLine, .Columns("진료").Index).Value & ",B/"
                            Case "수술중"
                                OutName += .Cells(DocLine, .Columns("진료").Index).Value & ",C/"
                        End Select
                    End If
                Else '빈값이면 
                    OutName += .Cells(DocLine, .Columns("진료").Index).Value & ",D/"
                End If


                ' A checked column 0 contributes the column 1 name plus a space, and an unchecked
                ' row contributes a single space. With X checked and Y unchecked, DNName is "X"
                ' followed by two spaces.
                If .Cells(DocLine, 0).Value = True Then
                    DNChecks(DocLine) = .Cells(DocLine, 1).Value & " " '1  빈칸먼저 주고. 
                Else
                    DNChecks(DocLine) = " " '선택않된 의사들은 빈칸줘라
                End If
                Dim DocName As String = .Cells(DocLine, 1).Value
                DNName += DNChecks(DocLine) ' 1. 진료중 의사들만 하겠다.
                DocLine += 1
            End With
        Next rowDoc
        ' The trailing slash is removed, so "X,A/Y,D/" is stored as "X,A/Y,D". An empty OutName is
        ' left untouched.
        If Len(OutName) > 0 Then OutName = Mid(OutName, 1, Len(OutName) - 1)

        ' The logo box and picture are cleared on every save, and the REPLACE writes ds_logo as a
        ' literal empty string.
        txtHpLogo.Text = ""
        pbLogo.Image = Nothing
        '테이블에 추가 
        query = String.Format(" REPLACE INTO displayset( 
             ds_computer, ds_logo, ds_dpway, ds_daeginum, ds_dpconfig, ds_dpuse, ds_dspeed, 
             ds_dfont, ds_dskin, ds_infospeed, ds_infofcolorR, ds_infofcolorG, ds_infofcolorB, ds_infofbold, 
             ds_infofsize, ds_infofont, ds_tvVol, ds_tvDevice, ds_videofpath, ds_videofile, ds_videofpath2, ds_videofile2, ds_videovolume, ds_cmbadimg, 
             ds_vimg1, ds_vimg2, ds_vimg3, ds_vimg4, ds_vimg5, ds_boryu, ds_nameprotect, 
             ds_dfontsizechg,  ds_dfonthpname, ds_dfontjinnum, ds_dfontjintitle, ds_dfontdnum, ds_dfontdname, 
             ds_dfontsayu, ds_dfontjining, ds_dfontdaegitext, ds_dfontdaegimyung, 
             ds_dgsound, ds_etc1, ds_etc2, ds_etc3, ds_etc4, ds_etc5, ds_etc6, ds_etc7 ) VALUES( 
             '{0}', '', '{1}', '{2}', '{3}', '{4}', '{5}', 
             '{6}', '{7}', '{8}', '{9}', '{10}', '{11}', '{12}', 
             '{13}', '{14}', '{15}', '{16}',  '{17}', '{18}', '{19}', '{20}', '{21}', '{22}', 
             {23}, {24}, {25}, {26}, {27}, '{28}', {29},
             '{30}', '{31}', '{32}', '{33}', '{34}', '{35}', 
             '{36}', '{37}', '{38}', '{39}', 
             '{40}', '{41}', '{42}', '{43}' , '{44}', '{45}', '{46}', '{47}') ",
             computer, dgSingle, daegiAction, chkDp, dgUseTV, dpSpeed, dpFontType, dpSkin, dpAnimation,
             dpRed, dpGreen, dpBlue, dpBold, dpFontsize2, dpFontType2, dpVolume, dpDevice,
             VideoFank, SqlStrMore(VideoFPath, 0), VideoFank2, SqlStrMore(VideoFPath2, 0), cstVolmue,
             advImg1, AdimgPath1, AdimgPath2, AdimgPath3, AdimgPath4, AdimgPath5, dpBR,
             dpNamePrtect,
             dpFontCustom, SqlStrMore(dpF_A, 0), SqlStrMore(dpF_B, 0), SqlStrMore(dpF_C, 0), SqlStrMore(dpF_D, 0), SqlStrMore(dpF_E, 0),
             SqlStrMore(dpF_F, 0), SqlStrMore(dpF_G, 0), SqlStrMore(dpF_Hh, 0), SqlStrMore(dpF_I, 0),
             dgSound, SqlStrMore(DNName, 0), jinryomst, DaeGi, dpFontSize, SqlStrMore(OutName, 0), OphCheck, dpConfig)
        '1차로 신경정신과 같은곳도 추가 해 본다.  
        '대기화면 번호 ( chkDp ) > 21번 이상이면 신경정신과 부서 사용이다. 
        My_EXECUTE(Connection, query, WSREC.DBDir)
        ' The REPLACE above writes every column each time. Note that chkDp goes to ds_dpconfig,
        ' dpBR to ds_boryu, DNName to ds_etc1, jinryomst to ds_etc2, DaeGi to ds_etc3, dpFontSize
        ' to ds_etc4, OutName to ds_etc5, OphCheck to ds_etc6, and dpConfig to ds_etc7.
        ' Placeholders {23} to {27} and {29} are unquoted, while all the others are wrapped in
        ' quotes.
        btnOpen.Enabled = True
        Return True
    End Function

    ''' <summary>
    ''' The bitmap is encoded into an in-memory stream in the requested format. ToArray copies the
    ''' bytes out before the Using block disposes the stream.
    ''' </summary>
    Private Shared Function ImageToBytes(ByVal bmp As Bitmap, ByVal imgFormat As ImageFormat) As Byte()
        Dim bytes As Byte()
        Using ms As New MemoryStream()
            bmp.Save(ms, imgFormat)
            bytes = ms.ToArray()
        End Using
        Return bytes
    End Function

    ''' <summary>
    ''' The image is first copied into a new Bitmap, whose PNG bytes are handed to Blob_To_Str.
    ''' Saves inserts the result without quotes, so it relies on that string being usable as a SQL
    ''' value on its own.
    ''' </summary>
    Private Shared Function ImageToPngBlob(ByVal img As Image) As String
        Using bmp As New Bitmap(img)
            Return Blob_To_Str(ImageToBytes(bmp, ImageFormat.Png))
        End Using
    End Function

    ''' <summary>
    ''' A single file is picked: the full path goes to txtVideok and the bare file name to
    ''' txtVideoFile. Cancelling leaves both boxes unchanged.
    ''' </summary>
    Private Sub addPlaylist_Click(sender As Object, e As EventArgs) Handles addPlaylist.Click
        OpenFileDialog2.Multiselect = False
        If OpenFileDialog2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtVideok.Text = OpenFileDialog2.FileName
            txtVideoFile.Text = OpenFileDialog2.SafeFileName
        End If
    End Sub
    ''' <summary>
    ''' This works like addPlaylist_Click but fills the second video pair, which Saves writes to
    ''' ds_videofpath2 and ds_videofile2.
    ''' </summary>
    Private Sub addPlaylist2_Click(sender As Object, e As EventArgs) Handles addPlaylist2.Click
        OpenFileDialog4.Multiselect = False
        If OpenFileDialog4.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtVideok2.Text = OpenFileDialog4.FileName
            txtVideoFile2.Text = OpenFileDialog4.SafeFileName
        End If

    End Sub

    ''' <summary>
    ''' The property maps a zero-based index to a layout checkbox in the same order as ChkNoDics.
    ''' Indexes 0 to 12 give layouts 00 to 12 and 13 to 24 give layouts 21 to 32, so chk(13) returns
    ''' chkDpLayout21. Any index outside 0 to 24 throws IndexOutOfRangeException, and the array is
    ''' rebuilt on every call.
    ''' </summary>
    Private ReadOnly Property chk(ByVal index As Integer) As DevComponents.DotNetBar.Controls.CheckBoxX
        Get
            Dim chks() As DevComponents.DotNetBar.Controls.CheckBoxX = {chkDpLayout00, chkDpLayout01, chkDpLayout02, chkDpLayout03, chkDpLayout04, chkDpLayout05,
                    chkDpLayout06, chkDpLayout07, chkDpLayout08, chkDpLayout09, chkDpLayout10, chkDpLayout11,
                    chkDpLayout12,
                    chkDpLayout21, chkDpLayout22, chkDpLayout23, chkDpLayout24, chkDpLayout25,
                    chkDpLayout26, chkDpLayout27, chkDpLayout28, chkDpLayout29, chkDpLayout30,
                    chkDpLayout31, chkDpLayout32}
            Return chks(index)
        End Get
    End Property

End Class
