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
                                          If TypeOf f Is cspModels.IConfigurableForm Then CType(f, cspModels.IConfigurableForm).CloseForm() Else f.Close()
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

    ''' <summary>Pumps messages until condition holds or ms pass; returns whether it held.</summary>
    Public Function PumpUntil(condition As Func(Of Boolean), ms As Integer) As Boolean
        Dim until = Date.Now.AddMilliseconds(ms)
        Do Until condition()
            If Date.Now > until Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Runs body and returns what note read from each visible form of type T while body ran. The
    ''' forms are read on every message and on a 1 ms timer, so also from a DoEvents inside a form that
    ''' blocks or closes at once.
    ''' </summary>
    Public Function Seen(Of T As Form)(note As Func(Of T, String), body As Action) As List(Of String)
        Dim notes As New List(Of String)
        Dim look As New Looker With {.Look = Sub()
                                                 For Each f In Application.OpenForms.OfType(Of T)().Where(Function(x) x.Visible AndAlso Not x.IsDisposed).ToList()
                                                     Dim n = note(f)
                                                     If Not notes.Contains(n) Then notes.Add(n)
                                                 Next
                                             End Sub}
        Dim ticks As New Timer With {.Interval = 1}
        AddHandler ticks.Tick, Sub() look.Look()
        Application.AddMessageFilter(look)
        ticks.Start()
        Try
            body()
        Finally
            ticks.Dispose()
            Application.RemoveMessageFilter(look)
        End Try
        Return notes
    End Function

    Private Class Looker
        Implements IMessageFilter
        Public Look As Action

        Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Look()
            Return False
        End Function
    End Class

    ''' <summary>A non-public field of target (what a stand-in was told, or a form's own flag).</summary>
    Public Function Field(target As Object, name As String) As Object
        Dim t = target.GetType()
        Do Until t Is Nothing
            Dim fi = t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
            If fi IsNot Nothing Then Return fi.GetValue(target)
            t = t.BaseType
        Loop
        Throw New MissingFieldException(target.GetType().Name, name)
    End Function

    ''' <summary>
    ''' Runs the member of target that a person's action runs (a control's protected On... method,
    ''' e.g. OnLeave or OnCellMouseClick, or a Friend PerformClick), public or not, found by name and
    ''' argument count.
    ''' </summary>
    Public Sub Fire(target As Object, method As String, ParamArray args As Object())
        Dim m = target.GetType().GetMethods(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).
            First(Function(x) x.Name = method AndAlso x.GetParameters().Length = args.Length)
        Try
            m.Invoke(target, args)
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ''' <summary>A key pressed on control: KeyDown, KeyPress with its character (unless KeyDown suppressed it), KeyUp.</summary>
    Public Sub Press(control As Control, key As Keys)
        Dim down As New KeyEventArgs(key)
        Fire(control, "OnKeyDown", down)
        If Not down.SuppressKeyPress Then Fire(control, "OnKeyPress", New KeyPressEventArgs(ChrW(key And Keys.KeyCode)))
        Fire(control, "OnKeyUp", New KeyEventArgs(key))
    End Sub

    ''' <summary>
    ''' A left click (clicks 2: a double click) on a cell of a grid that is or hosts a DataGridView;
    ''' the cell becomes the current one first. Row -1 clicks the column header.
    ''' </summary>
    Public Sub ClickCell(grid As Control, row As Integer, column As Integer, Optional clicks As Integer = 1)
        Dim view = If(TryCast(grid, DataGridView), grid.Controls.OfType(Of DataGridView)().First())
        Dim e As New DataGridViewCellMouseEventArgs(column, row, 1, 1, New MouseEventArgs(MouseButtons.Left, clicks, 1, 1, 0))
        If row < 0 Then
            Fire(view, "OnColumnHeaderMouseClick", e)
            Exit Sub
        End If
        view.CurrentCell = view.Rows(row).Cells(column)
        Fire(view, "OnCellMouseClick", e)
        If clicks = 2 Then Fire(view, "OnCellMouseDoubleClick", e)
    End Sub

    ''' <summary>
    ''' Answers the next file dialog the program opens within 10 s (Mono draws it as a form of its own)
    ''' as a person does: types path as the file name and presses its Open button.
    ''' </summary>
    Public Sub PickFile(path As String)
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim wait As New Timer With {.Interval = 50}
        Dim until = Date.Now.AddSeconds(10)
        AddHandler wait.Tick, Sub()
                                  Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = "DialogForm" AndAlso x.Visible)
                                  If box Is Nothing AndAlso Date.Now < until Then Exit Sub
                                  wait.Stop()
                                  If box Is Nothing Then Exit Sub
                                  Dim dialog = box.GetType().GetField("owner", flags).GetValue(box)
                                  CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), Control).Text = path
                                  CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick()
                              End Sub
        wait.Start()
    End Sub
End Module
