''' <summary>
''' Tests build the main form the way the program does, by invoking My.MyApplication's non-public
''' OnCreateMainForm through reflection and reading back MainForm. Each test then checks one part:
''' the title, the File &gt; Exit menu and the player control; the loaded media after Show; and that
''' Exit disposes the form.
''' </summary>
Public Class MainTests

    ' The main form as the program makes it: My.Application's OnCreateMainForm.
    Private Shared Function CreateMainForm() As Form
        Dim appType = GetType(AudioPart2VB.main).Assembly.GetType("AudioPart2VB.My.MyApplication")
        Dim app = Activator.CreateInstance(appType)
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' MainForm stays empty until OnCreateMainForm assigns it, so this call must come before
        ' the read below.
        appType.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Return CType(appType.GetProperty("MainForm", flags).GetValue(app), Form)
    End Function

    Private Shared Function ExitItem(form As Form) As ToolStripItem
        ' Assumes File is the first top-level menu and Exit its first dropdown item.
        Return CType(form.MainMenuStrip.Items(0), ToolStripMenuItem).DropDownItems(0)
    End Function

    <Test>
    Public Sub StartMakesTheWindowWithFileExitAndPlayer()
        Using form = CreateMainForm()
            Assert.AreEqual("Audio Part 2 (VB)", form.Text)
            Assert.AreEqual("&File", form.MainMenuStrip.Items(0).Text)
            Assert.AreEqual("E&xit", ExitItem(form).Text)
            Assert.IsInstanceOf(Of AxWindowsMediaPlayer)(form.Controls("windowsMediaPlayer"))
        End Using
    End Sub

    <Test>
    Public Sub LoadHoldsTadaWavWithoutPlaying()
        Using form = CreateMainForm()
            form.Show()
            Dim player = CType(form.Controls("windowsMediaPlayer"), AxWindowsMediaPlayer)
            Assert.AreEqual("C:\windows\media\tada.wav", player.URL)
            Assert.IsFalse(player.Playing)
        End Using
    End Sub

    <Test>
    Public Sub FileExitClosesTheWindow()
        ' No Using block, since closing a shown form disposes it, which is what the test checks.
        Dim form = CreateMainForm()
        form.Show()
        ExitItem(form).PerformClick()
        Assert.IsTrue(form.IsDisposed)
    End Sub
End Class
