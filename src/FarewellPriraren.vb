''' <summary>
''' Clicking the button closes this form and shows Form1 again.
''' </summary>
Public Class FarewellPriraren

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        ' Form1 refers to Visual Basic's default instance of that form.
        Form1.Show()
    End Sub
End Class
