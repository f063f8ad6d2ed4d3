' Joins every stored value for one computer, in code order, into a single line, returning a
' fallback prompt when nothing is found.
Imports cspModCommon

Public Class clsMent
    Public Function InfoMent(ByVal Computer As String) As String
        Dim sSql = " SELECT dif_value2 FROM dinfoment WHERE dif_computer = @Computer ORDER BY dif_code "
        Dim fnd = DpQuery(Of String)(myCon, sSql, New With {Computer}, "cs2002")
        Dim sRst = ""
        For Each fn In fnd
            sRst &= " " & fn
        Next
        ' Trim only tests for emptiness, so a found result keeps its leading space (" A B"), and
        ' values that are all blank also get the prompt.
        If Trim(sRst) = "" Then sRst = "안내멘트를 설정해주세요!!"
        Return sRst
    End Function
End Class
