' Shows a popup that names a person and a room, places itself, then announces the call and closes.
' On load it reads the display settings for di.computer from the displayset table through myCon.
' From those settings it either centres itself over an already open display form or puts itself on
' one of the attached screens. It then fills the two labels from di. When shown, it makes itself
' visible and either speaks through SAPI or waits five seconds, then closes. Callers must set di
' and myCon before the form loads.
Imports DevComponents.DotNetBar
Imports cspModCommon

Public Class PopupJinryo
    ''' <summary>
    ''' Record the size of whichever screen a placement branch below chose.
    ''' </summary>
    Private screenWidth As Integer = 0
    Private screenheight As Integer = 0
    Public chkmute As Integer
    Public popLocation As Boolean
    Public myCon
    ''' <summary>
    ''' Caller-supplied data: Name is displayed and realName is spoken, computer selects the
    ''' settings row, and popLocation and dgSound choose placement and voice.
    ''' </summary>
    Structure dpinfo
        Dim realName As String
        Dim Name As String
        Dim Jinryo As String
        Dim popLocation As Boolean
        Dim dgSound As String
        Dim computer As String
    End Structure
    Friend di As dpinfo

    Private Sub PopupJinryo_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim sSQL As String
        ' Backslashes and single quotes are doubled so the computer name can sit inside the quoted
        ' literal. Only the first returned row is read.
        sSQL = " SELECT ds_dpway, ds_etc7, ds_dpconfig from displayset where ds_computer = '" & Replace(Replace(di.computer, "\", "\\"), "'", "''") & "'  "
        Dim dt = modInfo.My_SELECT(myCon, sSQL, modCommon.WSREC.DBDir)

        ' With no matching row the form keeps its designer position and only the labels are
        ' filled.
        If dt.Rows.Count Then
            Dim screens As Screen() = Screen.AllScreens

            ' ds_etc7 = "1" centres over an open form chosen by ds_dpconfig, and several codes
            ' share a form. A code outside 21 to 32, or a form that is not open, leaves the
            ' position unchanged.
            If dt.Rows(0)("ds_etc7") = "1" Then
                Dim myOpenForm As Form = Nothing
                Dim vDpconfig As Object = dt.Rows(0)("ds_dpconfig")
                Select Case vDpconfig
                    Case "21"
                        myOpenForm = Application.OpenForms.Item("DayLengthAdForm")

                    Case "22"
                        myOpenForm = Application.OpenForms.Item("frmDpLengthWithAD02")

                    Case "23"
                        myOpenForm = Application.OpenForms.Item("DayLengthAdForm")

                    Case "24"
                        myOpenForm = Application.OpenForms.Item("DayLengthAdForm")

                    Case "25"
                        myOpenForm = Application.OpenForms.Item("frmDpLengthWithAD05")

                    Case "26"
                        myOpenForm = Application.OpenForms.Item("frmDpLengthWithAD06")

                    Case "27"
                        myOpenForm = Application.OpenForms.Item("frmDpLengthWithAD05")

                    Case "28"
                        myOpenForm = Application.OpenForms.Item("frmDpLengthWithAD05")

                    Case "29"
                        myOpenForm = Application.OpenForms.Item("frmDpLengthWithOutAD01")

                    Case "30"
                        myOpenForm = Application.OpenForms.Item("frmDpLengthWithOutAD02")

                    Case "31"
                        myOpenForm = Application.OpenForms.Item("frmDpLengthWithOutAD04")

                    Case "32"
                        myOpenForm = Application.OpenForms.Item("frmDpLengthWithOutAD04")
                    Case Else

                End Select

                If myOpenForm IsNot Nothing Then
                    ' Top and Left act as offsets here, and Location then adds the host form's
                    ' origin. Example: host 1000x800 and popup 400x200 give offsets of 300 and
                    ' 300.
                    Me.Top = Convert.ToInt32(myOpenForm.Height - Me.Height) / 2
                    Me.Left = Convert.ToInt32(myOpenForm.Width - Me.Width) / 2
                    Me.Location = New System.Drawing.Point(myOpenForm.Location.X + Me.Left, myOpenForm.Location.Y + Me.Top)
                End If
            ElseIf screens.Length >= 2 Then

                ' When di.popLocation is False, both this branch and the next centre on screens(0)
                ' whatever ds_dpway says.
                If dt.Rows(0)("ds_dpway") = "0" And di.popLocation = False Then
                    ' The one-argument Point is overwritten at once by Top and Left. Those are set
                    ' without adding the screen's X/Y. Example: a 1920x1080 screen and a 400x200
                    ' popup give Top 440 and Left 760.
                    Me.Location = New System.Drawing.Point(Convert.ToInt32(screens(0).Bounds.X))
                    screenWidth = screens(0).Bounds.Width
                    screenheight = screens(0).Bounds.Height
                    Me.Top = Convert.ToInt32(screens(0).Bounds.Height - Me.Height) / 2
                    Me.Left = Convert.ToInt32(screens(0).Bounds.Width - Me.Width) / 2

                ElseIf di.popLocation = False Then
                    Me.Location = New System.Drawing.Point(Convert.ToInt32(screens(0).Bounds.X))
                    screenWidth = screens(0).Bounds.Width
                    screenheight = screens(0).Bounds.Height
                    Me.Top = Convert.ToInt32(screens(0).Bounds.Height - Me.Height) / 2
                    Me.Left = Convert.ToInt32(screens(0).Bounds.Width - Me.Width) / 2

                ElseIf dt.Rows(0)("ds_dpway") = "1" And di.popLocation = True Then
                    ' Left assumes the second screen lies right of the first. Example: screens(0)
                    ' is 1920 wide, screens(1) is 1280x1024 at Y 0, and the popup is 400x200,
                    ' giving Top 412 and Left 2360.
                    Me.Location = New System.Drawing.Point(Convert.ToInt32(screens(1).Bounds.X), Convert.ToInt32(screens(1).Bounds.Y))
                    screenWidth = screens(1).Bounds.Width
                    screenheight = screens(1).Bounds.Height
                    Me.Top = Convert.ToInt32(screens(1).Bounds.Height / 2) - (Me.Height / 2) + Convert.ToInt32(screens(1).Bounds.Y)

                    Me.Left = Convert.ToInt32(screens(0).Bounds.Width + Convert.ToInt32(screens(1).Bounds.Width / 2) - (Me.Width / 2))

                ElseIf dt.Rows(0)("ds_dpway") = "2" And di.popLocation = True And screens.Length >= 3 Then
                    ' This branch indexes screens(2), so with two screens it is passed over and the
                    ' popup keeps its place.
                    Me.Location = New System.Drawing.Point(Convert.ToInt32(screens(2).Bounds.X), Convert.ToInt32(screens(2).Bounds.Y))
                    screenWidth = screens(2).Bounds.Width
                    screenheight = screens(2).Bounds.Height
                    Me.Top = Convert.ToInt32(screens(2).Bounds.Height / 2) - (Me.Height / 2) + Convert.ToInt32(screens(2).Bounds.Y)
                    ' Left adds the widths of the first two screens before centring on the third.
                    Me.Left = Convert.ToInt32(screens(0).Bounds.Width) + Convert.ToInt32(screens(1).Bounds.Width) + (Convert.ToInt32(screens(2).Bounds.Width / 2) - (Me.Width / 2))
                ElseIf dt.Rows(0)("ds_dpway") = "0" And di.popLocation = True Then
                    Me.Location = New System.Drawing.Point(Convert.ToInt32(screens(1).Bounds.X), Convert.ToInt32(screens(1).Bounds.Y))
                    screenWidth = screens(1).Bounds.Width
                    screenheight = screens(1).Bounds.Height
                    Me.Top = Convert.ToInt32(screens(1).Bounds.Height / 2) - (Me.Height / 2) + Convert.ToInt32(screens(1).Bounds.Y)
                    Me.Left = Convert.ToInt32(screens(0).Bounds.Width + Convert.ToInt32(screens(1).Bounds.Width / 2) - (Me.Width / 2))
                End If

            End If

        End If

        ' The labels show Name, while speech uses realName.
        lbl_popName.Text = di.Name
        lbl_popJinryo.Text = di.Jinryo

    End Sub

    ''' <summary>
    ''' Blocks the UI thread. Visible and DoEvents come first so the popup is painted before the
    ''' speech or the sleep starts.
    ''' </summary>
    Private Sub ComeSound()
        '음성 출력

        Me.Visible = True
        Application.DoEvents()

        ' Voice is used only when dgSound is exactly "1".
        If di.dgSound = "1" Then
            Dim SAPI As New SpeechLib.SpVoice
            Dim objSearcher = New Management.ManagementObjectSearcher("SELECT * FROM Win32_SoundDevice")
            ' Speech runs only when WMI reports a sound device; otherwise the popup waits as it
            ' does without voice.
            If objSearcher.Get().Count > 0 Then

                ' SVSFDefault speaks synchronously, so both sentences finish before the caller
                ' closes the form. Spaces are stripped from the name and the room first.
                SAPI.Speak(Replace((di.realName), " ", "") & "님", SpeechLib.SpeechVoiceSpeakFlags.SVSFDefault)
                SAPI.Speak(Replace((di.Jinryo), " ", "") & "진료실로 들어오세요", SpeechLib.SpeechVoiceSpeakFlags.SVSFDefault)

            Else
                Threading.Thread.Sleep(5000)
            End If
        Else
            Threading.Thread.Sleep(5000)

        End If

    End Sub

    ''' <summary>
    ''' A tick of Timer_end runs the same announce-then-close sequence as Shown.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) _
        Handles Timer_end.Tick

        ComeSound()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs after Load has placed the form. Because ComeSound blocks, Close follows straight after
    ''' the speech or the five-second wait.
    ''' </summary>
    Private Sub PopupJinryo_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ComeSound()
        Me.Close()
    End Sub
End Class
