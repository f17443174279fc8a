''' <summary>
''' Hides itself when its picture is clicked and makes Form1's Home1 visible again.
''' </summary>
Public Class Credit
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Visible = False
        Form1.Home1.Visible = True
    End Sub
End Class
