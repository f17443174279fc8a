Public Class NewGame
    ' Left of the last sheep that died; Buy puts the new sheep there, on the row of the others.
    Dim koor As Integer

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        For Each xDomba In Controls.OfType(Of Domba)()
            xDomba.startDomba()
        Next
    End Sub

    Public Sub UpdateKoor(ByVal x As Integer)
        koor = x
    End Sub

    Public Sub EnableBuy()
        BtnBuy.Enabled = True
    End Sub

    Private Sub BtnBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuy.Click
        Dim xDomba As New Domba
        xDomba.Location = New Point(koor, 300)
        Controls.Add(xDomba)
        xDomba.startDomba()
        BtnBuy.Enabled = False
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Timer1.Enabled = False
        For Each xDomba In Controls.OfType(Of Domba)()
            xDomba.stopDomba()
        Next
        ' Skor.txt in the working directory keeps the best score, which the High Score screen reads.
        If Val(LblSkor.Text) > Val(System.IO.File.ReadAllText("Skor.txt")) Then
            System.IO.File.WriteAllText("Skor.txt", LblSkor.Text)
        End If
        Me.Visible = False
        Form1.Home1.Visible = True
    End Sub
End Class
