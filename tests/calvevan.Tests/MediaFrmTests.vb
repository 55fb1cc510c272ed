''' <summary>
''' Builds a temporary distribution whose Media folder holds a catalogue and three video files, and
''' points MySrcPath at its Bin subfolder. It checks that MediaFrm lists only the catalogued video,
''' under its catalogue title, and records no error. It then puts a one-second shell script named
''' wmplayer.exe first on PATH and double-clicks the node through TreeView's protected handler. More
''' than five 50 ms timer ticks during that call show that the form's message loop kept running
''' while the video played.
''' </summary>
Public Class MediaFrmTests
    <Fact>
    Public Sub MediaFrmListsTheCataloguedVideosAndAnswersWhileOneIsPlaying()
        Dim Dist As String = Path.Combine(Path.GetTempPath(), "calvevan-media-" & Guid.NewGuid.ToString("N"))
        Dim Media As String = Path.Combine(Dist, "Media")
        Directory.CreateDirectory(Media)
        File.WriteAllText(Path.Combine(Media, "bbmedia.xml"), "<Media><intro.avi>Introduction</intro.avi></Media>")
        ' Names that no catalogue element can have are passed over, and the list goes on.
        For Each Name As String In {"my clip.avi", "2nd.avi", "intro.avi"}
            File.WriteAllText(Path.Combine(Media, Name), "")
        Next
        ' The player stand-in plays for a second.
        Dim Player As String = Path.Combine(Dist, "wmplayer.exe")
        File.WriteAllText(Player, "#!/bin/sh" & vbLf & "sleep 1" & vbLf)
        Process.Start("chmod", "+x " & Player).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", Dist & ":" & Environment.GetEnvironmentVariable("PATH"))
        IntFunction.MyInfo.MySrcPath = Path.Combine(Dist, "Bin") & "/"
        IntFunction.MyInfo.GetErrMsg.Clear()

        Dim Page As New MediaFrm
        Page.Show()
        Assert.Empty(IntFunction.MyInfo.GetErrMsg)
        Dim Node As TreeNode = Page.TreeView1.Nodes.Cast(Of TreeNode).Single
        Assert.Equal("Introduction", Node.Text)

        Page.TreeView1.SelectedNode = Node
        Dim Ticks As Integer = 0
        Dim Ticker As New Timer With {.Interval = 50}
        AddHandler Ticker.Tick, Sub() Ticks += 1
        Ticker.Start()
        GetType(TreeView).GetMethod("OnNodeMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Page.TreeView1, {New TreeNodeMouseClickEventArgs(Node, MouseButtons.Left, 2, 0, 0)})
        Ticker.Dispose()
        Assert.Empty(IntFunction.MyInfo.GetErrMsg)
        Assert.True(Ticks > 5, "ticks while playing: " & Ticks)
        Page.Hide()
    End Sub
End Class
