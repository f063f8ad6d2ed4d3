' Sets up a form that, on load, shows a video panel or an image panel according to DIR.dpuse,
' docks it to fill the form, and then hands the list of screens to InfoMentSetting. Timer3 starts
' and the owner is stored in frmInfoMain before that choice is made.
Imports System.Threading
Imports System.Windows.Media.Animation
Imports pelnodexModels.pelnodexModCommon
Imports pelnodexModels.models
Imports pelnodexVarSetup.varSetupModelClass
Imports DevComponents
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Schedule.Model
Imports MySql.Data.MySqlClient
Imports FileIO = Microsoft.VisualBasic.FileIO
Imports ListBox = System.Windows.Forms.ListBox

Partial Public Class DayLengthAdForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm

    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer

    Public Property escExit As Boolean
    Private Property JDQuery As New JdQuery
    Private _gateway As New DataQuery

    Private Property DataQuery As DataQuery
        Get
            Return _gateway
        End Get
        Set(value As DataQuery)
            _gateway = value
        End Set
    End Property

    ''' <summary>
    ''' Satisfies IConfigurableForm by reading and writing mycon directly.
    ''' </summary>
    Private Property IConfigurableForm_myCon As Object Implements IConfigurableForm.myCon
        Get
            Return mycon
        End Get
        Set(value As Object)
            mycon = value
        End Set
    End Property

    Private Sub frmDpLengthWithAD01_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim aryScr() As Screen
        aryScr = Screen.AllScreens
        showDaegiDisplay()
        Timer3.Start()
        frmInfoMain = Me.Owner
        ' A dpuse of 1 shows a message and returns before InfoMentSetting runs. Values other than
        ' 1, 2 or 3 skip panel setup but still reach InfoMentSetting.
        Select Case DIR.dpuse
            Case = 1
                Call pelnodexModCommon.modCommon.Msg("세로형은 기타영상 및 이미지광고만 가능합니다.", MessageBoxButtons.OK, 1, "")
                Exit Sub
            Case = 2 '기타영상포함
                pnl_video1.Visible = True
                pnl_video1.Dock = DockStyle.Fill
                If pnl_video1.Visible = True Then
                    ' A uiMode of "none" hides the player's own controls, so only the video shows.
                    AxWindowsMediaPlayer1.uiMode = "none"
                End If
            Case = 3 '이미지광고
                pnl_video2.Visible = True
                pnl_video2.Dock = DockStyle.Fill
        End Select
        InfoMentSetting(aryScr)
    End Sub

    Private Sub frmDpLengthWithAD01_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the media player's playback when the form closes.
        AxWindowsMediaPlayer1.close()
    End Sub

End Class
