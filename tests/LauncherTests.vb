''' <summary>
''' Clicks Form1's buttons as a user would, once the form is shown. The chapter tests change the
''' current directory and PATH, which the launcher reads, and put them back.
''' </summary>
Public Class LauncherTests
    Private Shared Function Click(form As Form1, name As String) As Form1
        form.Show()
        DirectCast(form.Controls(name), Button).PerformClick()
        Return form
    End Function

    ' Runs a click from a new game folder holding chapitre1 to chapitre8, with PATH set to path.
    Private Shared Sub InGameFolder(path As String, act As Action(Of String))
        Dim game = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        For n = 1 To 8
            Directory.CreateDirectory(IO.Path.Combine(game, "chapitre" & n))
        Next
        Dim oldDirectory = Environment.CurrentDirectory
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        Try
            Environment.CurrentDirectory = game
            Environment.SetEnvironmentVariable("PATH", path)
            act(game)
        Finally
            Environment.CurrentDirectory = oldDirectory
            Environment.SetEnvironmentVariable("PATH", oldPath)
            Directory.Delete(game, True)
        End Try
    End Sub

    <Fact>
    Public Sub QuitterClosesTheForm()
        Dim form = Click(New Form1, "quitter")
        Assert.True(form.IsDisposed)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub ChapterStartsItsGameInItsFolder()
        Dim stubs = AppDomain.CurrentDomain.BaseDirectory
        InGameFolder(stubs & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"),
            Sub(game)
                Dim log = IO.Path.Combine(game, "chapitre3", "Game.log")
                Using form = Click(New Form1, "chapitre3")
                    Dim waited = Stopwatch.StartNew()
                    While Not File.Exists(log) AndAlso waited.Elapsed.TotalSeconds < 5
                        Threading.Thread.Sleep(100)
                    End While
                End Using
                Threading.Thread.Sleep(200)
                Assert.Equal(IO.Path.Combine(game, "chapitre3"), File.ReadAllText(log).Trim())
                Assert.Single(Directory.GetFiles(game, "Game.log", SearchOption.AllDirectories))
            End Sub)
    End Sub

    <Fact>
    Public Sub ChapterWithoutGameRaises()
        InGameFolder("",
            Sub(game)
                Using form As New Form1
                    Assert.Throws(Of ComponentModel.Win32Exception)(Sub() Click(form, "chapitre1"))
                End Using
            End Sub)
    End Sub
End Class
