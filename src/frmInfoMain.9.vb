' Builds the clinic room list shown in the sprJinRyoList grid and keeps the display-layout
' checkboxes consistent with the waiting-number options on frmInfoMain. JRreset reloads the
' currently active doctors from the database, derives each room's status from closure records and
' from a slash-separated code string, and marks selected rooms in the first column. The two
' checkbox handlers depend on each other. Checking any right-group layout clears both
' waiting-number boxes, and that change makes the second handler disable layouts 05 and 08.
' Database reads go through My_SELECT with the shared Connection and WSREC.DBDir.
Option Explicit On

Imports FarPoint.Win.Spread.CellType
Imports pelnodexControls
Imports pelnodexModels
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread.modComSpread
Imports DevComponents.DotNetBar.Controls


Partial Public Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

    Private Structure Bit
        Dim bit As Object '실제로는 Boolean이나, object 로 해야 NULL처리 편함.
    End Structure


    ''' <summary>
    ''' Each row of dT clears and rebuilds the whole grid, so only the last row of dT decides what
    ''' stays on screen. An empty dT leaves the grid untouched. Any exception, such as a null
    ''' ds_etc5 reaching CStr, stops the rest of the work and shows the message in the Catch block.
    ''' </summary>
    Private Sub JRreset(dT As DataTable)
        Dim resetRow As Integer
        Dim dic As New Dictionary(Of String, String)
        Try

            With dT

                For Each dr As DataRow In .Rows
                    Dim jinryos() As String
                    Dim sgFormatedDate As String
                    ' Element i of this split applies to grid row i by position. Only its last
                    ' character is read, later, to pick that row's status.
                    jinryos = Split(CStr(dr("ds_etc5")), "/")
                    ' The fixed-width yyyyMMdd digits make plain string comparison against
                    ' doctor_ymd and doctor_jungji follow chronological order.
                    sgFormatedDate = Format(DateTime.Now, "yyyyMMdd")

                    With sprJinRyoList.Sheets(0)
                        .RowCount = 0
                        resetRow = 0
                        Dim sgSQL As String
                        ' A doctor with an empty doctor_jungji qualifies once doctor_ymd is today
                        ' or earlier. Otherwise today must also not be past doctor_jungji. Rows
                        ' with doctor_etc3 = '1' are always excluded.
                        sgSQL = " SELECT doctor_code, doctor_myung, doctor_name, doctor_jungji, doctor_etc7, doctor_etc11 FROM doctor 
                        WHERE((doctor_jungji = '' AND doctor_ymd <= '" & sgFormatedDate & "' ) 
                        Or (doctor_jungji <> '' AND doctor_ymd <= '" & sgFormatedDate & "' AND doctor_jungji >= '" & sgFormatedDate & "')) 
                        AND doctor_etc3 <> '1' 
                        ORDER BY doctor_code ASC, doctor_ymd DESC "

                        Dim dict1 As DataTable
                        dict1 = My_SELECT(Connection, sgSQL, WSREC.DBDir) '비정상종료 여지

                        ' With no matching doctors the grid stays at zero rows, and the status
                        ' pass below is skipped as well because it sits inside this branch.
                        If dict1.Rows.Count <> 0 Then
                            .RowCount = dict1.Rows.Count

                            ' Kiosk mode hides the status column and never fills or derives status
                            ' values.
                            If WSREC.Kiosk = True Then
                                .Columns(.Columns("상태").Index).Visible = False
                                For Each dr1 As DataRow In dict1.Rows
                                    CellX(sprJinRyoList.Sheets(0), resetRow, "진료").Value = dr1("doctor_code")
                                    CellX(sprJinRyoList.Sheets(0), resetRow, "진료실명칭").Value = dr1("doctor_myung")
                                    CellX(sprJinRyoList.Sheets(0), resetRow, "의사명").Value = dr1("doctor_name")
                                    CellX(sprJinRyoList.Sheets(0), resetRow, "순서").Value = dr1("doctor_etc11")
                                    resetRow += 1
                                Next
                            Else

                                '* 상태 콤보박스 리스트 선언
                                Dim combo1 As New ComboBoxCellType
                                ' One ComboBoxCellType instance is assigned to every status cell,
                                ' so all rows offer the same three choices.
                                combo1.Items = New String() {"진료중", "휴진", "수술중"}
                                '********************************************'
                                For Each dr1 As DataRow In dict1.Rows
                                    CellX(sprJinRyoList.Sheets(0), resetRow, "진료").Value = dr1("doctor_code")
                                    CellX(sprJinRyoList.Sheets(0), resetRow, "진료실명칭").Value = dr1("doctor_myung")
                                    CellX(sprJinRyoList.Sheets(0), resetRow, "의사명").Value = dr1("doctor_name")
                                    CellX(sprJinRyoList.Sheets(0), resetRow, "상태").CellType = combo1
                                    CellX(sprJinRyoList.Sheets(0), resetRow, "순서").Value = dr1("doctor_etc11")
                                    '사전수납 건에서 온것이면 아래 실행 - 대기번호 확인 후.....
                                    If MediHome Then
                                        'jinryoclose 읽어서 휴진실 확인
                                        Dim dicClose As DataTable
                                        ' One closure lookup runs per doctor, limited to today's
                                        ' date string.
                                        Dim sgSql2 As String = String.Format(" SELECT * FROM jinryoclose WHERE jc_code = '{0}' AND jc_ymd = '{1}'", dr1("doctor_code"), sgFormatedDate)
                                        dicClose = My_SELECT(Connection, sgSql2, WSREC.DBDir) '비정상종료 여지

                                        If dicClose.Rows.Count <> 0 Then
                                            ' The status is written to column index 4 directly
                                            ' rather than looked up by name. A 당일 record closes
                                            ' the room for the whole day.
                                            If dicClose.Rows(0)("jc_timegubun") = "당일" Then
                                                .Cells(resetRow, 4).Value = "휴진"
                                            Else
                                                If dicClose.Rows(0)("jc_timegubun") = "오전" Then
                                                    ' Times are compared as HHmm numbers. With
                                                    ' jc_amtimesend = 1230, the time 11:45 gives 1145 <=
                                                    ' 1230, so the room shows 휴진. At 13:00 it shows 진료중.
                                                    If Val(Date.Now.ToString("HHmm")) <= Val(dicClose.Rows(0)("jc_amtimesend")) Then
                                                        .Cells(resetRow, 4).Value = "휴진"
                                                    Else
                                                        .Cells(resetRow, 4).Value = "진료중"
                                                    End If

                                                ElseIf dicClose.Rows(0)("jc_timegubun") = "오후" Then
                                                    ' An afternoon closure applies from jc_pmtimestart
                                                    ' onward. With a start of 1400, the time 13:30 shows
                                                    ' 진료중 and 14:00 shows 휴진.
                                                    If Val(Date.Now.ToString("HHmm")) >= Val(dicClose.Rows(0)("jc_pmtimestart")) Then
                                                        .Cells(resetRow, 4).Value = "휴진"
                                                    Else
                                                        .Cells(resetRow, 4).Value = "진료중"
                                                    End If
                                                End If
                                            End If
                                        Else
                                            ' A doctor with no closure record for today is shown
                                            ' as 진료중.
                                            .Cells(resetRow, 4).Value = "진료중"
                                        End If

                                    End If
                                    '******************************************************'
                                    resetRow += 1
                                Next
                                ' This pass overrides statuses from the codes in ds_etc5 by
                                ' position. For ds_etc5 = "01A/02C", row 0 becomes 진료중 and row 1
                                ' becomes 수술중.
                                For i As Integer = 0 To jinryos.Count - 1
                                    If MediHome Then
                                        ' With MediHome on, a closure found in jinryoclose wins
                                        ' over the code letter. The cell is locked so the user
                                        ' cannot change it from the combo.
                                        If .Cells(i, .Columns("상태").Index).Value = "휴진" Then
                                            .Cells(i, .Columns("상태").Index).Locked = True
                                        Else
                                            Select Case Strings.Right(jinryos(i), 1)
                                                Case "A"
                                                    .Cells(i, .Columns("상태").Index).Value = "진료중"
                                                Case "B"
                                                    ' Code B keeps a room that closure checks left as
                                                    ' 진료중 and turns any other value into 휴진.
                                                    If .Cells(i, .Columns("상태").Index).Value = "진료중" Then
                                                        .Cells(i, .Columns("상태").Index).Value = "진료중"
                                                    Else
                                                        .Cells(i, .Columns("상태").Index).Value = "휴진"
                                                    End If
                                                Case "C"
                                                    .Cells(i, .Columns("상태").Index).Value = "수술중"
                                                Case "D"
                                                    .Cells(i, .Columns("상태").Index).Value = ""

                                            End Select

                                        End If
                                    Else
                                        ' Without MediHome the letter maps straight to a status: A
                                        ' 진료중, B 휴진, C 수술중, and D clears the cell.
                                        Select Case Strings.Right(jinryos(i), 1)
                                            Case "A"
                                                .Cells(i, .Columns("상태").Index).Value = "진료중"
                                            Case "B"
                                                .Cells(i, .Columns("상태").Index).Value = "휴진"
                                            Case "C"
                                                .Cells(i, .Columns("상태").Index).Value = "수술중"
                                            Case "D"
                                                .Cells(i, .Columns("상태").Index).Value = ""
                                        End Select

                                    End If
                                Next
                            End If
                        End If

                    End With

                    Dim sSelDoc As String()
                    Dim nSelDoc As Integer
                    ' ds_etc1 holds space-separated values compared with column 1, the doctor code
                    ' column filled above. A match checks the box in column 0 of that row.
                    sSelDoc = dr("ds_etc1").Split(New Char() {" "c})
                    nSelDoc = 0
                    'Column 1 에 있으면 선택으로...

                    If WSREC.DBEtc = "3" Then
                        '우선 초기화
                        For d As Integer = 0 To sprJinRyoList.Sheets(0).RowCount - 1
                            ' Every checkbox is cleared first, so only codes present in ds_etc1
                            ' end up checked.
                            sprJinRyoList.Sheets(0).Cells(d, 0).Value = False
                        Next
                        '체크표시
                        For d As Integer = 0 To sSelDoc.Count - 1
                            For i As Integer = 0 To sprJinRyoList.Sheets(0).RowCount - 1
                                ' Each selected code is compared with every row. Duplicate codes
                                ' just check the same row again.
                                If sSelDoc(d) = sprJinRyoList.Sheets(0).Cells(i, 1).Value Then
                                    sprJinRyoList.Sheets(0).Cells(i, 0).Value = True
                                End If
                            Next i
                        Next d

                    ElseIf WSREC.DBEtc = "4" Then
                        '우선 초기화
                        For d As Integer = 0 To sprJinRyoList.Sheets(0).RowCount - 1
                            sprJinRyoList.Sheets(0).Cells(d, 0).Value = False
                        Next
                        '체크표시
                        For d As Integer = 0 To sSelDoc.Count - 1
                            For i As Integer = 0 To sprJinRyoList.Sheets(0).RowCount - 1
                                If sSelDoc(d) = sprJinRyoList.Sheets(0).Cells(i, 1).Value Then
                                    sprJinRyoList.Sheets(0).Cells(i, 0).Value = True
                                End If
                            Next i
                        Next d

                        'CheckBox 가 휴진일 경우 진료행 전체를
                        '비지정
                        For d As Integer = 0 To sprJinRyoList.Sheets(0).RowCount - 1
                            ' In mode 4, a room that is not selected also loses its status text,
                            ' so it shows no state on the display.
                            If sprJinRyoList.Sheets(0).Cells(d, 0).Value = False Then
                                sprJinRyoList.Sheets(0).Cells(d, sprJinRyoList.Sheets(0).Columns("상태").Index).Value = ""
                            End If
                        Next d

                    End If

                Next

            End With


        Catch ex As Exception
            ' Every failure in the method surfaces as this prompt asking the user to pick and save
            ' the rooms to display.
            Msg("디스플레이를 노출할 진료실을 선택하여 저장해주세요!!", MessageBoxButtons.OK, 1, "")

        End Try

    End Sub

    ''' <summary>
    ''' A single handler serves all layout checkboxes. Any change re-evaluates both groups from
    ''' scratch, so the order of clicks does not matter.
    ''' </summary>
    Private Sub chkDpLayout_CheckedChanged(sender As Object, e As EventArgs) Handles _
            chkDpLayout06.CheckedChanged, chkDpLayout01.CheckedChanged, chkDpLayout09.CheckedChanged,
            chkDpLayout00.CheckedChanged, chkDpLayout08.CheckedChanged, chkDpLayout04.CheckedChanged, chkDpLayout11.CheckedChanged, chkDpLayout05.CheckedChanged, chkDpLayout02.CheckedChanged, chkDpLayout07.CheckedChanged, chkDpLayout12.CheckedChanged,
            chkDpLayout32.CheckedChanged, chkDpLayout31.CheckedChanged, chkDpLayout30.CheckedChanged, chkDpLayout29.CheckedChanged,
            chkDpLayout23.CheckedChanged, chkDpLayout24.CheckedChanged, chkDpLayout22.CheckedChanged, chkDpLayout21.CheckedChanged, chkDpLayout27.CheckedChanged, chkDpLayout28.CheckedChanged, chkDpLayout26.CheckedChanged, chkDpLayout25.CheckedChanged, chkDpLayout03.CheckedChanged, chkDpLayout10.CheckedChanged

        Dim aeLeft As CheckBoxX() = {chkDpLayout00, chkDpLayout01, chkDpLayout02, chkDpLayout03, chkDpLayout04, chkDpLayout05, chkDpLayout06, chkDpLayout07, chkDpLayout08, chkDpLayout09, chkDpLayout10, chkDpLayout11, chkDpLayout12}
        Dim aeRight As CheckBoxX() = {chkDpLayout21, chkDpLayout22, chkDpLayout23, chkDpLayout24, chkDpLayout25, chkDpLayout26, chkDpLayout27, chkDpLayout28, chkDpLayout29, chkDpLayout30, chkDpLayout31, chkDpLayout32}

        '진료 그룹 '대기번호' 비활성화
        Dim chkLeft As Boolean = aeLeft.Any(Function(rb) rb.Checked)
        ' The left group holds layouts 00 to 12 and the right group holds 21 to 32. Any one
        ' checked box marks its whole group as in use.
        Dim chkRight As Boolean = aeRight.Any(Function(rb) rb.Checked)

        pnlDaegi.Enabled = chkLeft
        ' The second assignment overrides the first, so the waiting-number panel ends up enabled
        ' exactly when no right-group layout is checked.
        pnlDaegi.Enabled = Not chkRight

        If chkRight = True Then
            ' Changing these boxes raises their CheckedChanged event, which reruns the handler
            ' below and disables layouts 05 and 08.
            chkdgNum1.Checked = False
            chkdgNum2.Checked = False
        Else
            ' When no right-group layout is checked, at least one waiting-number option must stay
            ' selected.
            If chkdgNum1.Checked = False AndAlso chkdgNum2.Checked = False Then
                ' chkdgNum2 is the default when neither option is set.
                chkdgNum2.Checked = True
            End If
        End If


    End Sub

    ''' <summary>
    ''' Both waiting-number boxes share this handler, but only chkdgNum1 decides the result, so
    ''' changing chkdgNum2 just re-applies the same rule.
    ''' </summary>
    Private Sub chkdgNum1_CheckedChanged_1(sender As Object, e As EventArgs) Handles chkdgNum1.CheckedChanged, chkdgNum2.CheckedChanged
        If chkdgNum1.Checked = True Then
            ' Layouts 05 and 08 can be chosen only while chkdgNum1 is checked.
            chkDpLayout05.Enabled = True
            chkDpLayout08.Enabled = True

        Else
            chkDpLayout05.Enabled = False
            chkDpLayout08.Enabled = False

        End If

    End Sub

End Class
