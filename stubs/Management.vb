' Stand-in for System.Management's ManagementObjectSearcher, whose Mono build throws NotImplementedException:
' it answers "SELECT * FROM Win32_SoundDevice" from this machine's sound cards (/proc/asound/cards on Linux;
' none listed gives an empty collection).
Namespace System.Management
    Public Class ManagementObjectSearcher
        Implements IDisposable
        Private ReadOnly query As String

        Public Sub New(queryString As String)
            query = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            If query Is Nothing OrElse Not query.ToUpperInvariant().Contains("WIN32_SOUNDDEVICE") Then
                Throw New NotSupportedException("Only Win32_SoundDevice queries are answered: " & query)
            End If
            Dim cards As New List(Of String)
            Const cardList As String = "/proc/asound/cards"
            If IO.File.Exists(cardList) Then
                ' A card's first line reads " N [id   ]: driver - name".
                For Each line In IO.File.ReadAllLines(cardList)
                    Dim m = Text.RegularExpressions.Regex.Match(line, "^\s*\d+\s+\[[^\]]*\]:\s*(.*)$")
                    If m.Success Then cards.Add(m.Groups(1).Value.Trim())
                Next
            End If
            Return New ManagementObjectCollection(cards)
        End Function

        ' Nothing is held open between calls, so there is nothing to release.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Implements IDisposable
        Private ReadOnly devices As List(Of String)

        Friend Sub New(devices As List(Of String))
            Me.devices = devices
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return devices.Count
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
