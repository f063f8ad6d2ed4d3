' Sets up an ad display form whose load handler shows the waiting display, starts Timer3, records
' the owner form, then picks a panel layout from DIR.dpuse before running InfoMentSetting with the
' screen list. The form also exposes its connection object through IConfigurableForm.
Imports pelnodexModCommon.modCommon
Imports System.Data.OleDb
Imports DevComponents.DotNetBar
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports pelnodexModCommon

Partial Public Class AdDisplayForm
    Inherits System.Windows.Forms.Form
    Implements IConfigurableForm



    ''' <summary>
    ''' Reads and writes the mycon field, so interface callers and the form share one object.
    ''' </summary>
    Private Property IConfigurableForm_myCon As Object Implements IConfigurableForm.myCon
        Get
            Return mycon
        End Get
        Set(value As Object)
            mycon = value
        End Set
    End Property

    Private Sub frmDpLengthWithAD05_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ms As Screen() = Screen.AllScreens ''화면정보

        showDaegiDisplay()

        '대기표시 사용하는 경우우 타이머 를 시작해야된다.

        Timer3.Start()
        frmInfoMain = Owner


        ' Value "1" returns early and skips InfoMentSetting; values other than "1", "2" or "3"
        ' show no panel but still reach InfoMentSetting.
        Select Case DIR.dpuse

            Case "1" ''세로

                Msg("세로형은 기타영상 및 이미지광고만 가능합니다.", MessageBoxButtons.OK, 1, "")
                Return

            Case "2" ''가로
                pnl_video1.Visible = True
                pnl_video1.Dock = DockStyle.Fill

                AxWindowsMediaPlayer1.uiMode = "none"

            Case "3" ''정보

                pnl_video2.Visible = True
                pnl_video2.Dock = DockStyle.Fill

        End Select

        InfoMentSetting(ms)

    End Sub

    Private Sub frmDpLengthWithAD05_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the player when the form closes.
        AxWindowsMediaPlayer1.close()
    End Sub


End Class
