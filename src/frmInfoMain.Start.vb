Imports pelnodexModCommon.modCommon

Partial Public Class frmInfoMain
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>종료 was pressed while a display was open; see btnExit_Click.</summary>
    Private exitAfterDisplay As Boolean

    ''' <summary>
    ''' Opens the saved display of this screen's computer, or with direct of the computer named:
    ''' locks the settings, then shows the layout of ds_dpconfig (21-32 through DpLengthDisPlay,
    ''' 00-12 as a form owned by this screen).
    ''' </summary>
    Public Sub infoStart(direct As Boolean, computerName As String)
        ' Without direct, the computerName argument is ignored and the name is taken from
        ' Computer.
        If Not direct Then computerName = Computer
        ' The anonymous object's property name computerName matches @computerName. On an ODBC
        ' connection, DpQuery rewrites that name into a positional parameter.
        Dim found = DpQuery(Of Object)(Connection, " SELECT * FROM displayset WHERE ds_computer = @computerName ", New With {computerName}, WSREC.DBDir)
        ' When no row matches, nothing on the form is changed or locked.
        If Not found.Any() Then Exit Sub
        ' The one row as a DataTable, as computerSet takes it.
        Dim dT As New DataTable
        ' Dapper returns untyped rows as dictionaries of column name to value. Only the first row
        ' is used even if several match.
        Dim values = CType(found.First(), IDictionary(Of String, Object))
        For Each value In values
            ' Each column's type comes from the first row's value. A null value is typed as String
            ' through the "" fallback, so the column can later hold DBNull.
            dT.Columns.Add(value.Key, If(value.Value, "").GetType())
        Next
        ' Nulls become DBNull.Value, because a DataRow cannot hold Nothing for a typed column.
        dT.Rows.Add(values.Values.Select(Function(v) If(v, DBNull.Value)).ToArray())
        ' Only a direct open passes the row to computerSet.
        If direct Then computerSet(dT)
        Dim row = dT.Rows(0)
        ' Concatenating with "" turns each value into a string, and a DBNull column reads as "".
        Dim col = Function(name As String) row(name) & ""
        ' The bytes go through hex and back. A DBNull column gives "" from Bytes_To_Hex, then a
        ' zero-length array from Hex_To_Bytes, and ImgLoad turns that into Nothing rather than
        ' throwing.
        Dim img = Function(name As String) ImgLoad(Hex_To_Bytes(Bytes_To_Hex(row(name))))

        ' While a display runs, the configuration controls are locked and only the end and volume
        ' buttons stay usable.
        btnOpen.Visible = False
        pnlDPconfig.Enabled = False
        pnlDaegi.Enabled = False
        cmbComputer.Enabled = False
        sprJinRyoList.Enabled = False
        btnJRreset.Enabled = False
        JcButton.Enabled = False
        btnSave.Enabled = False
        btndpend.Enabled = True
        btnTVvol.Enabled = True
        btnVideoVol.Enabled = True

        ' Val reads the leading number and gives 0 for an empty string. For example, "21" gives
        ' 21, while an empty ds_dpconfig gives layout 0.
        Dim layout = CInt(Val(col("ds_dpconfig")))
        ' Under Mono, Show throws on a display closed while its Load still ran its notice loop.
        If layout >= 21 Then
            ' An ObjectDisposedException here is caught and dropped, so control still reaches the
            ' exitAfterDisplay check.
            Try
                DpLengthDisPlay(New dpModel With {
                    .computer = col("ds_computer"), .ophHospital = col("ds_etc6"), .dpway = Val(col("ds_dpway")),
                    .dpdgNum = Val(col("ds_daeginum")), .dpconfig = layout, .dpuse = Val(col("ds_dpuse")),
                    .dSpeed = Val(col("ds_dspeed")), .dFont = col("ds_dfont"), .dFontSize = col("ds_etc4"),
                    .dskin = Val(col("ds_dskin")), .AneSpeed = Val(col("ds_infospeed")),
                    .fColorR = Val(col("ds_infofcolorR")), .fColorG = Val(col("ds_infofcolorG")), .fColorB = Val(col("ds_infofcolorB")),
                    .infofbold = Val(col("ds_infofbold")), .infofSize = Val(col("ds_infofsize")), .infofont = col("ds_infofont"),
                    .boryu = col("ds_boryu"), .Sayu = col("ds_etc2"), .nameprotect = Val(col("ds_nameprotect")),
                    .dgsound = col("ds_dgsound"), .dgCallUp = col("ds_etc3"), .tvVol = col("ds_tvVol"),
                    .tvDevice = Val(col("ds_tvDevice")), .videofpath = col("ds_videofpath"), .videofile = col("ds_videofile"),
                    .videofpath2 = col("ds_videofpath2"), .videofile2 = col("ds_videofile2"), .videovoloume = col("ds_videovolume"),
                    .vimg1 = img("ds_vimg1"), .vimg2 = img("ds_vimg2"), .vimg3 = img("ds_vimg3"), .vimg4 = img("ds_vimg4"), .vimg5 = img("ds_vimg5"),
                    .dfontsizechg = col("ds_dfontsizechg"), .dfonthpname = col("ds_dfonthpname"), .dfontjinnum = col("ds_dfontjinnum"),
                    .dfontjintitle = col("ds_dfontjintitle"), .dfontdnum = col("ds_dfontdnum"), .dfontdname = col("ds_dfontdname"),
                    .dfontsayu = col("ds_dfontsayu"), .dfontjining = col("ds_dfontjining"), .dfontdaegitext = col("ds_dfontdaegitext"),
                    .dfontdaegimyung = col("ds_dfontdaegimyung")})
            Catch ex As ObjectDisposedException
            End Try
            ' This is checked only after DpLengthDisPlay returns, so an exit requested while it
            ' ran ends the application here.
            If exitAfterDisplay Then Application.Exit()
            Exit Sub
        End If

        ' This record feeds the 00-12 layouts. Unlike dpModel, it keeps dpway, dpuse and
        ' nameprotect as strings and turns ds_infofbold into a Boolean by comparing it with "1".
        ' It has no TV device, which is set on the grabber further down.
        Dim dir As New DinfoRecord With {
            .ophHospital = col("ds_etc6"), .computer = col("ds_computer"), .dpway = col("ds_dpway"), .dpuse = col("ds_dpuse"),
            .Dspeed = Val(col("ds_dspeed")), .dfont = col("ds_dfont"), .dfontSize = col("ds_etc4"), .AneSpeed = Val(col("ds_infospeed")),
            .Red = Val(col("ds_infofcolorR")), .Green = Val(col("ds_infofcolorG")), .Blue = Val(col("ds_infofcolorB")),
            .AnefontBold = col("ds_infofbold") = "1", .AnefontSize = Val(col("ds_infofsize")), .AnefontFamily = col("ds_infofont"),
            .boryu = col("ds_boryu"), .Sayu = col("ds_etc2"), .nameprotect = col("ds_nameprotect"), .dgsound = col("ds_dgsound"),
            .dgCallUp = Val(col("ds_etc3")), .TvVolume = col("ds_tvVol"), .videofpath = col("ds_videofpath"), .videofile = col("ds_videofile"),
            .videofpath2 = col("ds_videofpath2"), .videofile2 = col("ds_videofile2"), .videovolume = col("ds_videovolume"),
            .vimg1 = img("ds_vimg1"), .vimg2 = img("ds_vimg2"), .vimg3 = img("ds_vimg3"), .vimg4 = img("ds_vimg4"), .vimg5 = img("ds_vimg5"),
            .dfontsizechg = col("ds_dfontsizechg"), .dfonthpname = col("ds_dfonthpname"), .dfontjinnum = col("ds_dfontjinnum"),
            .dfontjintitle = col("ds_dfontjintitle"), .dfontdnum = col("ds_dfontdnum"), .dfontdname = col("ds_dfontdname"),
            .dfontsayu = col("ds_dfontsayu"), .dfontjining = col("ds_dfontjining"), .dfontdaegitext = col("ds_dfontdaegitext"),
            .dfontdaegimyung = col("ds_dfontdaegimyung")}

        Dim frm As Form = Nothing
        ' A ds_daeginum of exactly "1" picks the B forms. These exist only for 0-4, 6, 7 and 9, so
        ' layout 5 or 8 with daeginum "1" leaves frm as Nothing and exits below.
        If col("ds_daeginum") = "1" Then
            Select Case layout
                Case 0 : frmDpLayoutB00 = New frmDpLayoutB00 : frm = frmDpLayoutB00
                Case 1 : frmDpLayoutB01 = New frmDpLayoutB01 : frm = frmDpLayoutB01
                Case 2 : frmDpLayoutB02 = New frmDpLayoutB02 : frm = frmDpLayoutB02
                Case 3 : frmDpLayoutB03 = New frmDpLayoutB03 : frm = frmDpLayoutB03
                Case 4 : frmDpLayoutB04 = New frmDpLayoutB04 : frm = frmDpLayoutB04
                Case 6 : frmDpLayoutB06 = New frmDpLayoutB06 : frm = frmDpLayoutB06
                Case 7 : frmDpLayoutB07 = New frmDpLayoutB07 : frm = frmDpLayoutB07
                Case 9 : frmDpLayoutB09 = New frmDpLayoutB09 : frm = frmDpLayoutB09
            End Select
        Else
            Select Case layout
                Case 0 : frmDpLayout00 = New frmDpLayout00 : frm = frmDpLayout00
                Case 1 : frmDpLayout01 = New frmDpLayout01 : frm = frmDpLayout01
                Case 2 : frmDpLayout02 = New frmDpLayout02 : frm = frmDpLayout02
                Case 3 : frmDpLayout03 = New frmDpLayout03 : frm = frmDpLayout03
                Case 4 : frmDpLayout04 = New frmDpLayout04 : frm = frmDpLayout04
                Case 5 : frmDpLayout05 = New frmDpLayout05 : frm = frmDpLayout05
                Case 6 : frmDpLayout06 = New frmDpLayout06 : frm = frmDpLayout06
                Case 7 : frmDpLayout07 = New frmDpLayout07 : frm = frmDpLayout07
                Case 8 : frmDpLayout08 = New frmDpLayout08 : frm = frmDpLayout08
                Case 9 : frmDpLayout09 = New frmDpLayout09 : frm = frmDpLayout09
            End Select
        End If
        ' Layouts 10-12 are chosen regardless of ds_daeginum.
        Select Case layout
            Case 10 : frmDpLayout10 = New frmDpLayout10 : frm = frmDpLayout10
            Case 11 : frmDpLayout11 = New frmDpLayout11 : frm = frmDpLayout11
            Case 12 : frmDpLayout12 = New frmDpLayout12 : frm = frmDpLayout12
        End Select
        ' Layouts 13-20, negative values, and the B gaps all end here with no form shown, though
        ' the controls stay locked.
        If frm Is Nothing Then Exit Sub

        Dim grabber As VidGrab.VideoGrabber = Nothing
        ' TypeOf also matches forms derived from frmDpLayout03. Any form that is neither a
        ' frmDpLayout03 nor a frmDpLayout10 reaches the last branch and must be a frmDpLayout12
        ' for its CType to succeed.
        If TypeOf frm Is frmDpLayout03 Then
            CType(frm, frmDpLayout03).DIR = dir
            CType(frm, frmDpLayout03).mycon = Connection
            ' Only frmDpLayoutMedia forms in this branch carry a grabber and receive both video
            ' folders. Other frmDpLayout03 forms leave grabber as Nothing.
            If TypeOf frm Is frmDpLayoutMedia Then
                grabber = CType(frm, frmDpLayoutMedia).VideoGrabber1
                CType(frm, frmDpLayoutMedia).videoFiles = {dir.videofpath, dir.videofpath2}
            End If
        ElseIf TypeOf frm Is frmDpLayout10 Then
            CType(frm, frmDpLayout10).DIR = dir
            CType(frm, frmDpLayout10).mycon = Connection
            grabber = CType(frm, frmDpLayout10).VideoGrabber1
        Else
            CType(frm, frmDpLayout12).DIR = dir
            CType(frm, frmDpLayout12).mycon = Connection
            grabber = CType(frm, frmDpLayout12).VideoGrabber1
        End If
        ' ds_tvDevice is applied only when the chosen form has a grabber.
        If grabber IsNot Nothing Then grabber.VideoDevice = Val(col("ds_tvDevice"))
        ' The handler is attached before Show, so even a form disposed during Show still calls
        ' OnFormBEnded.
        AddHandler frm.Disposed, AddressOf OnFormBEnded
        Try
            ' Show(Me) makes this form the owner of the display form.
            frm.Show(Me)
        Catch ex As ObjectDisposedException
        End Try
        ' As on the 21-32 path, an exit requested while the display was starting takes effect once
        ' Show returns.
        If exitAfterDisplay Then Application.Exit()
    End Sub
End Class
