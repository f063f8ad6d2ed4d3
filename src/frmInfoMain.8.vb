' Event handlers for a settings form. Rows in sprAneList fill the edit boxes, and rows can be
' deleted from dinfoment. Five picture slots can each be loaded from a file or cleared, and
' clearing a slot nulls its displayset column. Check boxes set font-size presets and decide which
' inputs are editable. The check column of sprJinRyoList drives its "상태" column, and btnJRreset
' reloads the displayset row and hands it to JRreset. Every database call is limited to the
' current Computer and goes through Connection and WSREC.DBDir. The AdimgExist1 to AdimgExist5
' flags are shared with the rest of the class.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports pelnodexModCommon.modCommon
Imports pelnodexModels.modConstant
Imports pelnodexModComSpread.modComSpread
Imports System.Data.OleDb
Imports System.Globalization.CultureInfo
Imports System.Management

Partial Public Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Copies columns 1 and 2 of the active row into txtAneCode and txtAneMent, so the selected
    ''' entry can be edited or deleted. Column 0 is not read.
    ''' </summary>
    Private Sub sprAneList_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprAneList.CellDoubleClick
        Dim AneCode As String = ""
        Dim AneMent As String = ""
        With sprAneList.ActiveSheet
            AneCode = .Cells(.ActiveRowIndex, 1).Value
            AneMent = .Cells(.ActiveRowIndex, 2).Value
        End With

        txtAneCode.Text = AneCode
        txtAneMent.Text = AneMent

    End Sub

    Private Sub txtAneMent_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAneMent.KeyPress
        ' Character 13 is Enter. Only Enter is swallowed, and every other key reaches the text box
        ' as usual.
        If (e.KeyChar = Convert.ToChar(13)) Then
            'e.Handled로 포커스를 true/false로 변경해서 눌러도 딩동소리안나게할수있음
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes the entry in the active sprAneList row. The code comes from column 1, the same
    ''' column the double-click handler copies into txtAneCode.
    ''' </summary>
    Private Sub 삭제ToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles 삭제ToolStripMenuItem.Click
        Dim setSQL As String
        Dim InfoCode As String
        Dim InfoMent As String
        With sprAneList.ActiveSheet
            InfoCode = .Cells(.ActiveRowIndex, 1).Value
            InfoMent = .Cells(.ActiveRowIndex, 2).Value
        End With
        ' A code that is blank or only spaces stops the delete with a message and returns focus to
        ' the list. Trim turns a Nothing cell value into an empty string, so an empty row is
        ' caught here too.
        If Trim(InfoCode) = "" Then
            Msg("삭제할 안내 문구를 선택해 주세요!!", MessageBoxButtons.OK, 1, "")
            sprAneList.Focus()
            Exit Sub
        End If

        ' Each single quote in the code is doubled so it stays inside the SQL literal. For
        ' example, A'1 becomes 'A''1'. The WHERE clause also matches dif_computer, so only this
        ' computer's entries can be removed.
        setSQL = " DELETE FROM dinfoment WHERE dif_computer = '" & Me.Computer & "' AND dif_code = '" & Replace(InfoCode, "'", "''") & "' "

        My_EXECUTE(Connection, setSQL, WSREC.DBDir)
        Msg("해당 문구가 삭제되었습니다!!", MessageBoxButtons.OK, 1, "")

        ' Clears the edit boxes and reloads the list through sprAneListShow, so the deleted row is
        ' no longer shown or left in the inputs.
        txtAneCode.Text = ""
        txtAneMent.Text = ""
        sprAneListShow()

    End Sub

    Private Sub cmbVideodevice_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbVideodevice.SelectedIndexChanged
        ' The combo's selected index is passed straight on as the device number, so the combo's
        ' items must be listed in the same order as the grabber's devices.
        VideoGrabber.VideoDevice = cmbVideodevice.SelectedIndex
    End Sub

    ''' <summary>
    ''' If the dialog is cancelled, FileName is empty. The load throws, the catch clears the path
    ''' box and leaves the picture and AdimgExist1 as they were. The same holds for
    ''' slots 2 to 5.
    ''' </summary>
    Private Sub btnVimgPath_Click(sender As Object, e As EventArgs) Handles btnVimgPath1.Click
        Dim dig1 As New OpenFileDialog
        dig1.Filter = "PNG|*.png|JPG|*.jpg|BMP|*.bmp"
        dig1.ShowDialog()
        Try
            ' All bytes are read first and the bitmap is built from a MemoryStream, so the picture
            ' box works from an in-memory copy and does not hold the file open.
            pb_adimg1.Image = System.Drawing.Bitmap.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(dig1.FileName)))
            txtVimgpath1.Text = dig1.FileName
            ' img.bit is overwritten by whichever slot loaded a picture most recently, across all
            ' five slots.
            img.bit = pb_adimg1.Image
            ' This is reached only after the load succeeds, so the flag is True only for a slot
            ' with a loaded picture.
            AdimgExist1 = True
        Catch ex As Exception
            ' A non-empty file name that still fails, such as an unreadable or non-image file,
            ' shows the exception message and leaves the path box, picture and flag unchanged.
            If dig1.FileName = "" Then
                txtVimgpath1.Text = ""
            Else
                Msg(ex.Message, MessageBoxButtons.OK, 1, "")
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as slot 1, using the controls and flag for slot 2. The five load handlers differ
    ''' only in these names, so any change to one has to be repeated in the others.
    ''' </summary>
    Private Sub btnVimgPath2_Click(sender As Object, e As EventArgs) Handles btnVimgPath2.Click
        Dim dig2 As New OpenFileDialog
        dig2.Filter = "PNG|*.png|JPG|*.jpg|BMP|*.bmp"
        dig2.ShowDialog()
        Try
            pb_adimg2.Image = System.Drawing.Bitmap.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(dig2.FileName)))
            txtVimgpath2.Text = dig2.FileName
            img.bit = pb_adimg2.Image
            AdimgExist2 = True
        Catch ex As Exception
            If dig2.FileName = "" Then
                txtVimgpath2.Text = ""
            Else
                Msg(ex.Message, MessageBoxButtons.OK, 1, "")
            End If
        End Try
    End Sub
    Private Sub btnVimgPath3_Click(sender As Object, e As EventArgs) Handles btnVimgPath3.Click
        Dim dig3 As New OpenFileDialog
        dig3.Filter = "PNG|*.png|JPG|*.jpg|BMP|*.bmp"
        dig3.ShowDialog()
        Try
            pb_adimg3.Image = System.Drawing.Bitmap.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(dig3.FileName)))
            txtVimgpath3.Text = dig3.FileName
            img.bit = pb_adimg3.Image
            AdimgExist3 = True
        Catch ex As Exception
            If dig3.FileName = "" Then
                txtVimgpath3.Text = ""
            Else
                Msg(ex.Message, MessageBoxButtons.OK, 1, "")
            End If
        End Try
    End Sub
    Private Sub btnVimgPath4_Click(sender As Object, e As EventArgs) Handles btnVimgPath4.Click
        Dim dig4 As New OpenFileDialog
        dig4.Filter = "PNG|*.png|JPG|*.jpg|BMP|*.bmp"
        dig4.ShowDialog()
        Try
            pb_adimg4.Image = System.Drawing.Bitmap.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(dig4.FileName)))
            txtVimgpath4.Text = dig4.FileName
            img.bit = pb_adimg4.Image
            AdimgExist4 = True

        Catch ex As Exception
            If dig4.FileName = "" Then
                txtVimgpath4.Text = ""
            Else
                Msg(ex.Message, MessageBoxButtons.OK, 1, "")
            End If
        End Try
    End Sub
    Private Sub btnVimgPath5_Click(sender As Object, e As EventArgs) Handles btnVimgPath5.Click
        Dim dig5 As New OpenFileDialog
        dig5.Filter = "PNG|*.png|JPG|*.jpg|BMP|*.bmp"
        dig5.ShowDialog()
        Try
            pb_adimg5.Image = System.Drawing.Bitmap.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(dig5.FileName)))
            txtVimgpath5.Text = dig5.FileName
            img.bit = pb_adimg5.Image
            AdimgExist5 = True
        Catch ex As Exception
            If dig5.FileName = "" Then
                txtVimgpath5.Text = ""
            Else
                Msg(ex.Message, MessageBoxButtons.OK, 1, "")
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Clears slot 1 in the form and in the database at once. The picture, flag and path box are
    ''' reset, then ds_vimg1 is set to null in this computer's displayset row without waiting for
    ''' any save step.
    ''' </summary>
    Private Sub btnVimgDel1_Click(sender As Object, e As EventArgs) Handles btnVimgDel1.Click
        Dim sqlStr As String
        pb_adimg1.Image = Nothing
        AdimgExist1 = False
        If txtVimgpath1.Text <> "" Then
            txtVimgpath1.Text = ""
        End If
        sqlStr = " update displayset set ds_vimg1 = null where ds_computer = '" & Computer & "'"
        My_EXECUTE(Connection, sqlStr, WSREC.DBDir)
    End Sub
    ''' <summary>
    ''' Same as slot 1, but clears slot 2 and nulls ds_vimg2. Slots 3 to 5 below follow the same
    ''' pattern with their own column.
    ''' </summary>
    Private Sub btnVimgDel2_Click(sender As Object, e As EventArgs) Handles btnVimgDel2.Click
        Dim sqlStr As String
        pb_adimg2.Image = Nothing
        AdimgExist2 = False
        If txtVimgpath2.Text <> "" Then
            txtVimgpath2.Text = ""
        End If
        sqlStr = " update displayset set ds_vimg2 = null where ds_computer = '" & Computer & "'"
        My_EXECUTE(Connection, sqlStr, WSREC.DBDir)
    End Sub
    Private Sub btnVimgDel3_Click(sender As Object, e As EventArgs) Handles btnVimgDel3.Click
        Dim sqlStr As String
        pb_adimg3.Image = Nothing
        AdimgExist3 = False
        If txtVimgpath3.Text <> "" Then
            txtVimgpath3.Text = ""
        End If
        sqlStr = " update displayset set ds_vimg3 = null where ds_computer = '" & Computer & "'"
        My_EXECUTE(Connection, sqlStr, WSREC.DBDir)
    End Sub
    Private Sub btnVimgDel4_Click(sender As Object, e As EventArgs) Handles btnVimgDel4.Click
        Dim sqlStr As String
        pb_adimg4.Image = Nothing
        AdimgExist4 = False
        If txtVimgpath4.Text <> "" Then
            txtVimgpath4.Text = ""
        End If

        sqlStr = " update displayset set ds_vimg4 = null where ds_computer = '" & Computer & "'"
        My_EXECUTE(Connection, sqlStr, WSREC.DBDir)
    End Sub
    Private Sub btnVimgDel5_Click(sender As Object, e As EventArgs) Handles btnVimgDel5.Click
        Dim sqlSTR As String
        pb_adimg5.Image = Nothing
        AdimgExist5 = False
        If txtVimgpath5.Text <> "" Then
            txtVimgpath5.Text = ""
        End If
        sqlSTR = " update displayset set ds_vimg5 = null where ds_computer = '" & Computer & "'"
        My_EXECUTE(Connection, sqlSTR, WSREC.DBDir)
    End Sub

    ''' <summary>
    ''' Unchecking chkDaeGi also unchecks chkdgSound, while checking it leaves chkdgSound alone. As
    ''' a result, chkdgSound can only stay checked while chkDaeGi is checked.
    ''' </summary>
    Private Sub chkDaeGi_CheckedChanged(sender As Object, e As EventArgs) Handles chkDaeGi.CheckedChanged
        If chkDaeGi.Checked = False Then
            chkdgSound.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Both branches disable the nine txtDfontB boxes, so they can only be filled by code. When
    ''' chkdFontBasic is checked, only cmbDfontSize is editable. When it is unchecked, only the nine
    ''' txtDfontCus boxes are editable.
    ''' </summary>
    Private Sub chkdFontBasic_CheckedChanged(sender As Object, e As EventArgs) Handles chkdFontBasic.CheckedChanged
        If chkdFontBasic.Checked = True Then
            txtDfontB_A.Enabled = False
            txtDfontB_B.Enabled = False
            txtDfontB_C.Enabled = False
            txtDfontB_D.Enabled = False
            txtDfontB_E.Enabled = False
            txtDfontB_F.Enabled = False
            txtDfontB_G.Enabled = False
            txtDfontB_H.Enabled = False
            txtDfontB_I.Enabled = False

            txtDfontCus_A.Enabled = False
            txtDfontCus_B.Enabled = False
            txtDfontCus_C.Enabled = False
            txtDfontCus_D.Enabled = False
            txtDfontCus_E.Enabled = False
            txtDfontCus_F.Enabled = False
            txtDfontCus_G.Enabled = False
            txtDfontCus_H.Enabled = False
            txtDfontCus_I.Enabled = False

            cmbDfontSize.Enabled = True
        Else
            txtDfontB_A.Enabled = False
            txtDfontB_B.Enabled = False
            txtDfontB_C.Enabled = False
            txtDfontB_D.Enabled = False
            txtDfontB_E.Enabled = False
            txtDfontB_F.Enabled = False
            txtDfontB_G.Enabled = False
            txtDfontB_H.Enabled = False
            txtDfontB_I.Enabled = False

            txtDfontCus_A.Enabled = True
            txtDfontCus_B.Enabled = True
            txtDfontCus_C.Enabled = True
            txtDfontCus_D.Enabled = True
            txtDfontCus_E.Enabled = True
            txtDfontCus_F.Enabled = True
            txtDfontCus_G.Enabled = True
            txtDfontCus_H.Enabled = True
            txtDfontCus_I.Enabled = True

            cmbDfontSize.Enabled = False
        End If
    End Sub
    Private Sub chkdgNum1_CheckedChanged(sender As Object, e As EventArgs) Handles chkdgNum1.CheckedChanged
        If chkdgNum1.Checked = True Then
            txtDfontB_A.Text = "40"
            txtDfontB_B.Text = "45"
            txtDfontB_C.Text = "35"
            txtDfontB_D.Text = "40"
            txtDfontB_E.Text = "40"
            txtDfontB_F.Text = "15"
            txtDfontB_G.Text = "15"
            txtDfontB_H.Text = "35"
            txtDfontB_I.Text = "35"
            chkDpLayout05.Enabled = True
            chkDpLayout08.Enabled = True
        Else
            txtDfontB_A.Text = "40"
            txtDfontB_B.Text = "35"
            txtDfontB_C.Text = "30"
            txtDfontB_D.Text = "33"
            txtDfontB_E.Text = "25"
            txtDfontB_F.Text = "10"
            txtDfontB_G.Text = "15"
            txtDfontB_H.Text = "25"
            txtDfontB_I.Text = "25"
            chkDpLayout05.Enabled = False
            chkDpLayout08.Enabled = False
        End If
        ' Disabling chkDpLayout05 or chkDpLayout08 does not uncheck it. So if either is still
        ' checked after unchecking chkdgNum1, chkDpLayout01 is checked here as well.
        If chkDpLayout05.Checked = True Or chkDpLayout08.Checked = True Then
            chkDpLayout01.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the "상태" cell of the clicked row in step with its column 0 check box. A False value
    ''' clears and locks the cell, and a True value sets "진료중" and unlocks it. When MediHome is
    ''' True, a row already marked "휴진" keeps its value and is only locked.
    ''' </summary>
    Private Sub sprJinRyoList_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles sprJinRyoList.ButtonClicked
        With sprJinRyoList.Sheets(0)
            If .Cells(e.Row, 0).Value = False Then
                If MediHome = True Then
                    If .Cells(e.Row, .Columns("상태").Index).Value = "휴진" Then
                        .Cells(e.Row, .Columns("상태").Index).Locked = True
                    Else
                        .Cells(e.Row, .Columns("상태").Index).Value = Nothing
                        .Cells(e.Row, .Columns("상태").Index).Locked = True
                        ' DoEvents lets pending messages run so the grid repaints the changed cell
                        ' before the handler returns.
                        Application.DoEvents()
                    End If
                Else
                    .Cells(e.Row, .Columns("상태").Index).Value = Nothing
                    .Cells(e.Row, .Columns("상태").Index).Locked = True
                    Application.DoEvents()
                End If
            ' A check cell holding Nothing compares equal to False in the late-bound comparison
            ' above, so an empty cell takes the first branch and is never set to "진료중".
            ElseIf .Cells(e.Row, 0).Value = True Then
                If MediHome = True Then
                    If .Cells(e.Row, .Columns("상태").Index).Value = "휴진" Then
                        .Cells(e.Row, .Columns("상태").Index).Locked = True
                    Else
                        .Cells(e.Row, .Columns("상태").Index).Value = "진료중"
                        .Cells(e.Row, .Columns("상태").Index).Locked = False
                        Application.DoEvents()
                    End If
                Else
                    .Cells(e.Row, .Columns("상태").Index).Value = "진료중"
                    .Cells(e.Row, .Columns("상태").Index).Locked = False
                    Application.DoEvents()
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' A left click on a column header toggles every row, using the header's Tag as the state. "C"
    ''' checks all rows and sets the Tag to "N", and "N" unchecks all rows and sets it back to "C".
    ''' Any other Tag value makes the click do nothing.
    ''' </summary>
    Private Sub sprJinRyoList_CellClick(sender As Object, e As CellClickEventArgs) Handles sprJinRyoList.CellClick
        If e.Button <> MouseButtons.Left Then Exit Sub
        If e.ColumnHeader = False Then Exit Sub
        With sprJinRyoList.ActiveSheet
            Dim Type As String
            Type = .ColumnHeader.Columns(e.Column).Tag
            If Type = "C" Then
                For i As Integer = 0 To .RowCount - 1
                    .Cells(i, 0).Value = True
                    If MediHome = True Then
                        ' The empty Then branch leaves a "휴진" row's value and lock exactly as they
                        ' were while its check box is still set.
                        If .Cells(i, .Columns("상태").Index).Value = "휴진" Then
                        Else
                            .Cells(i, .Columns("상태").Index).Value = "진료중"
                            .Cells(i, .Columns("상태").Index).Locked = False
                        End If
                    Else
                        .Cells(i, .Columns("상태").Index).Value = "진료중"
                        .Cells(i, .Columns("상태").Index).Locked = False
                    End If
                Next
                .ColumnHeader.Columns(e.Column).Tag = "N"
            ElseIf Type = "N" Then
                ' Unlike the single-row handler, unchecking all rows clears and locks every "상태"
                ' cell, including "휴진" rows, whatever MediHome is.
                For i As Integer = 0 To .RowCount - 1
                    .Cells(i, 0).Value = False
                    .Cells(i, .Columns("상태").Index).Value = Nothing
                    .Cells(i, .Columns("상태").Index).Locked = True
                Next
                .ColumnHeader.Columns(e.Column).Tag = "C"
            End If
        End With

    End Sub

    ''' <summary>
    ''' Runs when either chkVertical or chkDpLayout00 changes. Vertical with layout 00 switches to
    ''' custom sizes and fills the custom preset 40,55,55,50,50,10,35,25,30. Vertical without layout
    ''' 00 changes nothing.
    ''' </summary>
    Private Sub chkVertical_CheckedChanged(sender As Object, e As EventArgs) Handles chkVertical.CheckedChanged, chkDpLayout00.CheckedChanged
        If chkVertical.Checked = True Then
            If chkDpLayout00.Checked = True Then
                chkdFontCustom.Checked = True

                txtDfontCus_A.Text = "40"
                txtDfontCus_B.Text = "55"
                txtDfontCus_C.Text = "55"
                txtDfontCus_D.Text = "50"
                txtDfontCus_E.Text = "50"
                txtDfontCus_F.Text = "10"
                txtDfontCus_G.Text = "35"
                txtDfontCus_H.Text = "25"
                txtDfontCus_I.Text = "30"
            End If
        Else
            ' Checking chkdFontBasic runs chkdFontBasic_CheckedChanged if the value actually
            ' changes, which disables the custom boxes before they are blanked below.
            chkdFontBasic.Checked = True

            txtDfontCus_A.Text = ""
            txtDfontCus_B.Text = ""
            txtDfontCus_C.Text = ""
            txtDfontCus_D.Text = ""
            txtDfontCus_E.Text = ""
            txtDfontCus_F.Text = ""
            txtDfontCus_G.Text = ""
            txtDfontCus_H.Text = ""
            txtDfontCus_I.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Reads this computer's displayset row and passes the whole DataTable to JRreset. If no row
    ''' exists, the handler returns without a message and the grid is left as it is.
    ''' </summary>
    Private Sub btnJRreset_Click(sender As Object, e As EventArgs) Handles btnJRreset.Click
        Dim sqlSTR As String
        Dim dt As DataTable
        sqlSTR = " SELECT * FROM displayset "
        sqlSTR &= " WHERE ds_computer = '" & Computer & "' "

        dt = My_SELECT(Connection, sqlSTR, WSREC.DBDir)
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If
        JRreset(dt)
    End Sub

End Class
