''' <summary>
''' Acts as a launcher menu. Each of eight chapter buttons starts a separate Game.exe from a folder
''' named after that chapter, the link buttons open web pages through the shell, and a quit button
''' closes the window. The handlers share no state, and each builds and starts its own process, so
''' repeated clicks can run several games at once.
''' </summary>
Public Class Form1
    Private Sub chapitre1_Click(sender As Object, e As EventArgs) Handles chapitre1.Click
        Dim p As New Process
        ' The folder name is relative, so it is resolved against the launcher's current directory.
        ' The launcher must therefore run from the folder that holds the chapitre1 to chapitre8
        ' subfolders.
        p.StartInfo.WorkingDirectory = "chapitre1"
        p.StartInfo.FileName = "Game.exe"
        p.Start()
        ' Dispose only releases the launcher's handle to the process. The started game keeps
        ' running and is neither awaited nor tracked, and a missing Game.exe throws from Start
        ' before this line is reached.
        p.Dispose()
    End Sub
    Private Sub chapitre2_Click(sender As Object, e As EventArgs) Handles chapitre2.Click
        Dim p As New Process
        ' These are the same steps as chapter 1 with only the folder changed, and every later
        ' chapter handler repeats them.
        p.StartInfo.WorkingDirectory = "chapitre2"
        p.StartInfo.FileName = "Game.exe"
        p.Start()
        p.Dispose()
    End Sub
    Private Sub chapitre3_Click(sender As Object, e As EventArgs) Handles chapitre3.Click
        Dim p As New Process
        p.StartInfo.WorkingDirectory = "chapitre3"
        p.StartInfo.FileName = "Game.exe"
        p.Start()
        p.Dispose()
    End Sub
    Private Sub chapitre4_Click(sender As Object, e As EventArgs) Handles chapitre4.Click
        Dim p As New Process
        p.StartInfo.WorkingDirectory = "chapitre4"
        p.StartInfo.FileName = "Game.exe"
        p.Start()
        p.Dispose()
    End Sub
    Private Sub chapitre5_Click(sender As Object, e As EventArgs) Handles chapitre5.Click
        Dim p As New Process
        p.StartInfo.WorkingDirectory = "chapitre5"
        p.StartInfo.FileName = "Game.exe"
        p.Start()
        p.Dispose()
    End Sub
    Private Sub chapitre6_Click(sender As Object, e As EventArgs) Handles chapitre6.Click
        Dim p As New Process
        p.StartInfo.WorkingDirectory = "chapitre6"
        p.StartInfo.FileName = "Game.exe"
        p.Start()
        p.Dispose()
    End Sub
    Private Sub chapitre7_Click(sender As Object, e As EventArgs) Handles chapitre7.Click
        Dim p As New Process
        p.StartInfo.WorkingDirectory = "chapitre7"
        p.StartInfo.FileName = "Game.exe"
        p.Start()
        p.Dispose()
    End Sub
    Private Sub chapitre8_Click(sender As Object, e As EventArgs) Handles chapitre8.Click
        Dim p As New Process
        p.StartInfo.WorkingDirectory = "chapitre8"
        p.StartInfo.FileName = "Game.exe"
        p.Start()
        p.Dispose()
    End Sub
    Private Sub twitter_Click(sender As Object, e As EventArgs) Handles twitter.Click
        Dim url As String = "https://twitter.com/exampleartist"
        ' The URL goes to the shell, which opens it with the default handler for web links, and no
        ' reference to the started process is kept.
        Process.Start(url)
    End Sub

    Private Sub instagram_Click(sender As Object, e As EventArgs) Handles instagram.Click
        Dim url As String = "https://www.instagram.com/exampleartist/"
        Process.Start(url)
    End Sub

    Private Sub deviantart_Click(sender As Object, e As EventArgs) Handles deviantart.Click
        Dim url As String = "https://www.deviantart.com/exampleartist"
        Process.Start(url)
    End Sub

    Private Sub site_Click(sender As Object, e As EventArgs) Handles site.Click
        Dim url As String = "http://gamesite.example"
        Process.Start(url)
    End Sub

    Private Sub blog_Click(sender As Object, e As EventArgs) Handles blog.Click
        Dim url As String = "https://blog.gamesite.example/"
        Process.Start(url)
    End Sub

    Private Sub quitter_Click(sender As Object, e As EventArgs) Handles quitter.Click
        ' Closing this form leaves any games already started running, since none of them is tied
        ' to it.
        Me.Close()
    End Sub

    Private Sub forum_Click(sender As Object, e As EventArgs)
        Dim url As String = "https://forum.example/threads/game.1/"
        Process.Start(url)
    End Sub

End Class
