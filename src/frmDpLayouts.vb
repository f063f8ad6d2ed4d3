' The layouts 00-12 and 23-31 that have no form of their own stand on the nearest existing form
' and add only what differs (see README).

''' <summary>Waiting lists of frmDpLayout03 with a TV, video or image area (by DIR.dpuse) on one side.</summary>
Public Class frmDpLayoutMedia
    Inherits frmDpLayout03
    Friend WithEvents VideoGrabber1 As New VidGrab.VideoGrabber With {.Dock = DockStyle.Fill}
    Friend WithEvents AxWindowsMediaPlayer1 As New AxWMPLib.AxWindowsMediaPlayer With {.Dock = DockStyle.Fill}
    Friend pbMedia As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom}
    Friend pnlMedia As New Panel With {.BackColor = Color.Black}
    Friend videoFiles As String() = {}
    Private WithEvents imgTimer As New Timer With {.Interval = 5000}
    Private imgIndex As Integer

    Public Sub New(side As DockStyle)
        pnlMedia.Dock = side
        pnlMedia.Controls.AddRange({VideoGrabber1, AxWindowsMediaPlayer1, pbMedia})
        Controls.Add(pnlMedia)
        pnlMedia.SendToBack()
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        pnlMedia.Size = New Size(ClientSize.Width \ 2, ClientSize.Height \ 2)
        VideoGrabber1.Visible = DIR.dpuse = "1"
        AxWindowsMediaPlayer1.Visible = DIR.dpuse = "2"
        pbMedia.Visible = DIR.dpuse = "3"
        Select Case DIR.dpuse
            Case "1"
                VideoGrabber1.StartPreview()
            Case "2"
                AxWindowsMediaPlayer1.uiMode = "none"
                AxWindowsMediaPlayer1.settings.volume = Val(DIR.videovolume)
                If videoFiles.Length > 0 Then AxWindowsMediaPlayer1.URL = videoFiles(0)
            Case "3"
                imgTimer_Tick(Nothing, Nothing)
                imgTimer.Start()
        End Select
        MyBase.OnLoad(e)
    End Sub

    Private Sub imgTimer_Tick(sender As Object, e As EventArgs) Handles imgTimer.Tick
        Dim images = {DIR.vimg1, DIR.vimg2, DIR.vimg3, DIR.vimg4, DIR.vimg5}.Where(Function(i) i IsNot Nothing).ToArray()
        If images.Length = 0 Then Exit Sub
        pbMedia.Image = images(imgIndex Mod images.Length)
        imgIndex += 1
    End Sub

    Private Sub frmDpLayoutMedia_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        imgTimer.Stop()
        VideoGrabber1.Stop()
        VideoGrabber1.ClosePlayer()
        AxWindowsMediaPlayer1.close()
    End Sub
End Class

''' <summary>00: one room, portrait monitor.</summary>
Public Class frmDpLayout00
    Inherits frmDpLayout03
End Class

''' <summary>01: four rooms, paged two at a time.</summary>
Public Class frmDpLayout01
    Inherits frmDpLayout03
End Class

''' <summary>02: three rooms, paged two at a time.</summary>
Public Class frmDpLayout02
    Inherits frmDpLayout03
End Class

''' <summary>04: screen + two rooms, split vertically.</summary>
Public Class frmDpLayout04
    Inherits frmDpLayoutMedia
    Public Sub New()
        MyBase.New(DockStyle.Left)
    End Sub
End Class

''' <summary>05: screen + two rooms, split horizontally.</summary>
Public Class frmDpLayout05
    Inherits frmDpLayoutMedia
    Public Sub New()
        MyBase.New(DockStyle.Top)
    End Sub
End Class

''' <summary>06: screen + list.</summary>
Public Class frmDpLayout06
    Inherits frmDpLayoutMedia
    Public Sub New()
        MyBase.New(DockStyle.Left)
    End Sub
End Class

''' <summary>07: two rooms, split vertically, + screen.</summary>
Public Class frmDpLayout07
    Inherits frmDpLayoutMedia
    Public Sub New()
        MyBase.New(DockStyle.Right)
    End Sub
End Class

''' <summary>08: two rooms, split horizontally, + screen.</summary>
Public Class frmDpLayout08
    Inherits frmDpLayoutMedia
    Public Sub New()
        MyBase.New(DockStyle.Bottom)
    End Sub
End Class

''' <summary>09: list + screen.</summary>
Public Class frmDpLayout09
    Inherits frmDpLayoutMedia
    Public Sub New()
        MyBase.New(DockStyle.Right)
    End Sub
End Class

''' <summary>11: video + hospital info, frmDpLayout12 with its two halves swapped.</summary>
Public Class frmDpLayout11
    Inherits frmDpLayout12
    Public Sub New()
        Dim infoHalf = SplitContainer1.Panel1.Controls.Cast(Of Control).ToArray()
        Dim videoHalf = SplitContainer1.Panel2.Controls.Cast(Of Control).ToArray()
        SplitContainer1.Panel1.Controls.AddRange(videoHalf)
        SplitContainer1.Panel2.Controls.AddRange(infoHalf)
    End Sub
End Class

''' <summary>B00-B09: the same layouts in the max-10 waiting mode.</summary>
Public Class frmDpLayoutB00
    Inherits frmDpLayout00
End Class

Public Class frmDpLayoutB01
    Inherits frmDpLayout01
End Class

Public Class frmDpLayoutB02
    Inherits frmDpLayout02
End Class

Public Class frmDpLayoutB03
    Inherits frmDpLayout03
End Class

Public Class frmDpLayoutB04
    Inherits frmDpLayout04
End Class

Public Class frmDpLayoutB06
    Inherits frmDpLayout06
End Class

Public Class frmDpLayoutB07
    Inherits frmDpLayout07
End Class

Public Class frmDpLayoutB09
    Inherits frmDpLayout09
End Class

''' <summary>23/24: advert on top, two rooms (5/10 each), on DayLengthAdForm.</summary>
Public Class frmDpLengthWithAD03
    Inherits DayLengthAdForm
End Class

Public Class frmDpLengthWithAD04
    Inherits DayLengthAdForm
End Class

''' <summary>27/28: advert below, two rooms (5/10 each), on AdDisplayForm.</summary>
Public Class frmDpLengthWithAD07
    Inherits AdDisplayForm
End Class

Public Class frmDpLengthWithAD08
    Inherits AdDisplayForm
End Class

''' <summary>31: no advert, two rooms (10 each), on frmDpLengthWithOutAD04.</summary>
Public Class frmDpLengthWithOutAD03
    Inherits frmDpLengthWithOutAD04
End Class
