''' <summary>
''' Loads the Greek or Hebrew entry for the number typed in TextBox2 or TextBox1 into Form1's third
''' browser, and Button3 clears both boxes.
''' </summary>
Public Class Form2

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Results appear on Form1's default instance, not on this form.
        My.Forms.Form1.WebBrowser3.Navigate("http://strongsnumbers.com/greek/" + TextBox2.Text + ".htm")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Forms.Form1.WebBrowser3.Navigate("http://strongsnumbers.com/hebrew/" + TextBox1.Text + ".htm")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TextBox1.Clear()
        TextBox2.Clear()
    End Sub
End Class
