' Plain stand-in for Windows Media Player's ActiveX control, which needs COM and can't be had here.
' It plays no sound: it shows which media it holds and whether it is playing.
Public Class AxWindowsMediaPlayer
    Inherits Control
    Implements ISupportInitialize

    Private mediaUrl As String = ""

    Public ReadOnly Property settings As New PlayerSettings
    Public Property OcxState As AxHost.State
    Public ReadOnly Property Playing As Boolean

    ' Setting URL loads the media, and starts it at once while settings.autoStart is on.
    Public Property URL As String
        Get
            Return mediaUrl
        End Get
        Set(value As String)
            mediaUrl = value
            _Playing = settings.autoStart AndAlso value <> ""
            Invalidate()
        End Set
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.DrawString(mediaUrl & " (" & If(Playing, "playing", "stopped") & ")", Font, Brushes.Black, ClientRectangle)
    End Sub
End Class

Public Class PlayerSettings
    Public Property autoStart As Boolean = True
End Class
