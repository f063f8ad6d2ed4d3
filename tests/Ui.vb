Imports System.Reflection

''' <summary>Runs the program's windows in a test: answers its message boxes and pumps its messages.</summary>
Public Module Ui
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As New Dictionary(Of String, DialogResult)
    Private watcher As Timer

    ''' <summary>Starts a test: no messages seen; every box is answered OK but those answered by Reply.</summary>
    Public Sub Reset()
        Messages.Clear()
        answers.Clear()
        If watcher Is Nothing Then
            watcher = New Timer With {.Interval = 50}
            AddHandler watcher.Tick, AddressOf AnswerBoxes
            watcher.Start()
        End If
    End Sub

    ''' <summary>Boxes whose text holds part are answered with result.</summary>
    Public Sub Reply(part As String, result As DialogResult)
        answers(part) = result
    End Sub

    Private Sub AnswerBoxes(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Dim text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
            Messages.Add(text)
            box.DialogResult = answers.Where(Function(a) text.Contains(a.Key)).Select(Function(a) a.Value).DefaultIfEmpty(DialogResult.OK).First()
        Next
    End Sub

    Public Sub Pump(ms As Integer)
        Dim until = Date.Now.AddMilliseconds(ms)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Runs call, which may block in a window's notice loop, and runs check after delay ms from
    ''' inside that loop (or after call returns); check is expected to end the loop.
    ''' </summary>
    Public Sub WhileBlocked(delay As Integer, check As Action, [call] As Action)
        Dim done = False
        Dim failure As Exception = Nothing
        Dim once As New Timer With {.Interval = delay}
        AddHandler once.Tick, Sub()
                                  once.Stop()
                                  Try
                                      check()
                                  Catch ex As Exception
                                      failure = ex
                                      For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Owner IsNot Nothing OrElse TypeOf x Is cspModels.IConfigurableForm).ToList()
                                          f.Close()
                                      Next
                                  End Try
                                  done = True
                              End Sub
        once.Start()
        [call]()
        Dim until = Date.Now.AddSeconds(30)
        Do Until done OrElse Date.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Assert.True(done, "the check never ran")
    End Sub

    ''' <summary>Picks the settings tab that holds control, as a person would before using it.</summary>
    Public Sub ShowTabOf(f As frmInfoMain, control As Control)
        For i = 0 To f.TabSet.Tabs.Count - 1
            f.TabSet.SelectedTabIndex = i
            If control.Visible Then Exit Sub
        Next
    End Sub

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) Not f.IsDisposed)
    End Function

    ''' <summary>Opens the settings screen as Sub Main does; boxes holding one of replies are answered Yes.</summary>
    Public Function Settings(ParamArray replies As String()) As frmInfoMain
        Db.Open()
        Call New clsInfo(myCon).JcCreatr(WSREC.DBDir, "jinryoclose")
        Reset()
        For Each part In replies
            Reply(part, DialogResult.Yes)
        Next
        Dim cUsrR As pelnodexVarSetup.clsVarSetup.userRecord
        cUsrR.ID = "z"
        Dim f As New frmInfoMain With {.CurrentUser = cUsrR, .Connection = myCon}
        f.Show()
        Pump(300)
        Return f
    End Function
End Module
