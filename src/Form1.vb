''' <summary>
''' Choosing About shows the FarewellPriraren form and hides this editor.
''' </summary>
Public Class Form1

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        FarewellPriraren.Show()
        Me.Hide()
    End Sub
End Class
