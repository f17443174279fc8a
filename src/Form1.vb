''' <summary>
''' Hosts Home1 and NewGame1, which other classes reach through Form1's default instance.
''' </summary>
Public Class Form1

    Private Sub Home1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Home1.Load

    End Sub

End Class
