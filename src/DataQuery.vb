Imports pelnodexModCommon.modCommon

''' <summary>Which queue order a display uses: 안과 (eye clinic) lists jd_gubun rows first.</summary>
Public Enum EnumInfo
    안과
    일반
End Enum

''' <summary>Today's queue of a room, and the room title labels that go with it.</summary>
Public Interface IJdQuery
    Function JDQuery(Enums As EnumInfo, tchk As Integer, boryu As String, Num As Integer, jCount() As String, cCount() As String, countNum As Integer, Optional jjs As String() = Nothing) As DataTable
    Function JdNchk(lblJinTN() As DevComponents.DotNetBar.LabelX, lblJinT() As DevComponents.DotNetBar.LabelX, num As Integer, tchk As Integer, Enums As EnumInfo, boryu As String, jCount() As String, cCount() As String, countNum As Integer, Optional jjs As String() = Nothing) As DataTable
End Interface

''' <summary>The rooms a computer's display shows, read from its displayset row and the doctor table.</summary>
Public Class DataQuery
    ''' <summary>
    ''' Gives the computer's ticked rooms (ds_etc1) in codes and one status letter per room from
    ''' ds_etc5 ("room,A/room,B/..."); hasStatus is False in kiosk mode or when no status is saved.
    ''' </summary>
    Public Function DoctorSQstr(kiosk As Boolean, computer As String, ByRef codes() As String, ByRef hasStatus As Boolean) As String()
        Dim saved = My_SELECT(myCon, " SELECT ds_computer, ds_etc1, ds_etc5 FROM displayset ", WSREC.DBDir).AsEnumerable().
            FirstOrDefault(Function(r) r("ds_computer") & "" = computer)
        codes = If(saved Is Nothing, "", saved("ds_etc1") & "").Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim status As New Dictionary(Of String, String)
        For Each entry In If(saved Is Nothing, "", saved("ds_etc5") & "").Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim parts = entry.Split(","c)
            If parts.Length = 2 Then status(parts(0).Trim) = parts(1).Trim
        Next
        hasStatus = Not kiosk AndAlso status.Count > 0
        Return codes.Select(Function(c) If(status.ContainsKey(c), status(c), "D")).ToArray()
    End Function

    ''' <summary>
    ''' doctor_code and doctor_myung of the given rooms that are active on ymd (started by then, not
    ''' stopped before, doctor_etc3 not '1'; the newest start of a code first), in the order of codes.
    ''' </summary>
    Public Function DoctorQuery(ymd As String, codes() As String) As DataTable
        Dim doctors = My_SELECT(myCon, " SELECT doctor_code, doctor_myung, doctor_ymd, doctor_jungji, doctor_etc3 FROM doctor ORDER BY doctor_code ASC, doctor_ymd DESC ", WSREC.DBDir).AsEnumerable().
            Where(Function(r) r("doctor_ymd") & "" <= ymd AndAlso (r("doctor_jungji") & "" = "" OrElse r("doctor_jungji") & "" >= ymd) AndAlso r("doctor_etc3") & "" <> "1").ToList()
        Dim result As New DataTable
        result.Columns.Add("doctor_code")
        result.Columns.Add("doctor_myung")
        For Each code In If(codes, New String() {})
            Dim row = doctors.FirstOrDefault(Function(r) r("doctor_code") & "" = code)
            If row IsNot Nothing Then result.Rows.Add(row("doctor_code"), row("doctor_myung"))
        Next
        Return result
    End Function
End Class
