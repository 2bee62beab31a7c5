''' <summary>
''' Clicks Form1's buttons as a user would, once the form is shown.
''' </summary>
Public Class LauncherTests
    Private Shared Function Click(form As Form1, name As String) As Form1
        form.Show()
        DirectCast(form.Controls(name), Button).PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub QuitterClosesTheForm()
        Dim form = Click(New Form1, "quitter")
        Assert.True(form.IsDisposed)
        For Each other As Form In Application.OpenForms.Cast(Of Form).ToList()
            other.Close()
        Next
    End Sub
End Class
