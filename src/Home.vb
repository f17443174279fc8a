''' <summary>
''' Acts as the menu screen: each button hides this control and switches what Form1 shows, revealing
''' Form1's own NewGame1 and starting its Timer1 for New Game, or adding this control's own Credit
''' or HighScore instance to Form1.
''' </summary>
Public Class Home

    Dim xNewGame As New NewGame
    Dim xCredit As New Credit
    Dim xHighScore As New HighScore
    Dim xDomba As New Domba

    Private Sub BtnNewGame_Click(sender As Object, e As EventArgs) Handles BtnNewGame.Click
        Me.Visible = False
        Form1.NewGame1.Visible = True
        If Form1.NewGame1.Visible = True Then
            Form1.NewGame1.Timer1.Enabled = True
        End If
    End Sub

    Private Sub BtnCredit_Click(sender As Object, e As EventArgs) Handles BtnCredit.Click
        Me.Visible = False
        Form1.NewGame1.Visible = False
        ' The screen goes on Form1 rather than inside Home, so hiding Home above does not hide it
        ' too.
        Form1.Controls.Add(xCredit)
        xCredit.Visible = True
    End Sub

    Private Sub BtnHighScore_Click(sender As Object, e As EventArgs) Handles BtnHighScore.Click
        Me.Visible = False
        Form1.NewGame1.Visible = False
        Form1.Controls.Add(xHighScore)
        xHighScore.Visible = True
    End Sub

    Private Sub Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' NewGame1 stays hidden until BtnNewGame_Click shows it.
        Form1.NewGame1.Visible = False
    End Sub
End Class
