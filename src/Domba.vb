''' <summary>
''' Models one sheep whose health bar drops by one per timer tick once startDomba enables the timer,
''' which starts disabled on load. Feeding spends one unit from NewGame1's food label and refills
''' health, and cutting adds 1000 to NewGame1's score label. At zero health the sheep reports its
''' Left position and re-enables buying before disposing itself.
''' </summary>
Public Class Domba
    Private xNewGame As NewGame
    Private shorn As Boolean
    Dim feedCount As Integer = 0

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Starting from a full bar of 100, it takes 100 ticks to empty.
        HealthBar.Value -= 1
        If HealthBar.Value = 0 Then
            Form1.NewGame1.UpdateKoor(Me.Left)
            Form1.NewGame1.EnableBuy()
            Me.Dispose()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' feedCount counts feedings that found food since the last cut; only the fifth regrows the
        ' wool and allows cutting again.
        If Form1.NewGame1.LblJmlPakan.Text > 0 Then feedCount += 1
        ' The check is for equality, so counts past five do nothing more until a cut resets the
        ' count.
        If feedCount = 5 Then
            PictureBox1.Image = ImageList1.Images.Item(0)
            shorn = False
        End If
        With Form1.NewGame1.LblJmlPakan
            .Text -= 1
        End With

        ' A feed at zero food takes the label to -1, which is put back to 0 and leaves health
        ' unrefilled.
        If Form1.NewGame1.LblJmlPakan.Text < 0 Then
            Form1.NewGame1.LblJmlPakan.Text = 0
            MsgBox("Insufficient Food")
        Else
            HealthBar.Value = 100
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Each cut scores 1000 and restarts the feeding count.
        If shorn = False Then
            shorn = True
            PictureBox1.Image = ImageList1.Images.Item(1)
            feedCount = 0
            With Form1.NewGame1.LblSkor
                .Text += 1000
            End With
        End If
    End Sub

    Private Sub Domba_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HealthBar.Value = 100
        shorn = False
        Timer1.Enabled = False
    End Sub
    Public Sub startDomba()
        Timer1.Enabled = True
    End Sub

    Public Sub stopDomba()
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
