''' <summary>
''' Shows the text of Skor.txt, rereading it whenever the control loads or its visibility changes.
''' Clicking the picture hides it and returns to Home1.
''' </summary>
Public Class HighScore
    Private xNewGame As NewGame
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Visible = False
        Form1.Home1.Visible = True


    End Sub


    Private Sub HighScore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load, MyBase.VisibleChanged
        Label1.Text = System.IO.File.ReadAllText("Skor.txt")
    End Sub
End Class
