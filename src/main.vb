' Loads a fixed system sound into the embedded media player without playing it on startup, and
' closes the form from the Exit menu item.
Imports System
Imports System.Windows.Forms

Partial Public Class main

    Private Sub main_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Dim mediaPath As String = "C:\windows\media\tada.wav"
        ' Set before assigning URL, because the player starts playback as soon as a URL is set
        ' while autoStart is on.
        windowsMediaPlayer.settings.autoStart = False
        'set URL property with the variable
        windowsMediaPlayer.URL = mediaPath

    End Sub

    Private Sub exitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
