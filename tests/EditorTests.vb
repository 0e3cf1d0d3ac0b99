''' <summary>
''' Checks two things: the program started under mono is still running after five seconds, and About
''' hides the editor while the about form's button disposes that form and shows the same editor
''' again with its text kept.
''' </summary>
Public Class EditorTests

    <Fact>
    Public Sub ProgramStartsAndStaysOpen()
        Dim program = Process.Start("mono", """" & GetType(Featherpad_welvoto.Form1).Assembly.Location & """")
        Try
            Assert.False(program.WaitForExit(5000))
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub AboutHidesTheEditorAndReturnBringsTheSameEditorBack()
        Dim forms = Featherpad_welvoto.My.MyProject.Forms
        Dim editor = forms.Form1
        editor.Show()
        editor.TextBox1.Text = "typed text"
        ' The second round checks that About still works after the first about form was disposed.
        For round = 1 To 2
            editor.AboutToolStripMenuItem.PerformClick()
            Dim about = forms.FarewellPriraren
            Assert.True(about.Visible)
            Assert.False(editor.Visible)
            about.Button1.PerformClick()
            Assert.True(about.IsDisposed)
            Assert.Same(editor, forms.Form1)
            Assert.True(editor.Visible)
            Assert.Equal("typed text", editor.TextBox1.Text)
        Next
    End Sub
End Class
