<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Home
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnNewGame = New System.Windows.Forms.PictureBox()
        Me.BtnCredit = New System.Windows.Forms.PictureBox()
        Me.BtnHighScore = New System.Windows.Forms.PictureBox()
        CType(Me.BtnNewGame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnHighScore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnNewGame
        '
        Me.BtnNewGame.Image = Global.Game_Sheep_Barn.My.Resources.Resources.newgame
        Me.BtnNewGame.Location = New System.Drawing.Point(222, 211)
        Me.BtnNewGame.Name = "BtnNewGame"
        Me.BtnNewGame.Size = New System.Drawing.Size(190, 74)
        Me.BtnNewGame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BtnNewGame.TabIndex = 1
        Me.BtnNewGame.TabStop = False
        '
        'BtnCredit
        '
        Me.BtnCredit.Image = Global.Game_Sheep_Barn.My.Resources.Resources.credit
        Me.BtnCredit.Location = New System.Drawing.Point(222, 291)
        Me.BtnCredit.Name = "BtnCredit"
        Me.BtnCredit.Size = New System.Drawing.Size(190, 74)
        Me.BtnCredit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BtnCredit.TabIndex = 2
        Me.BtnCredit.TabStop = False
        '
        'BtnHighScore
        '
        Me.BtnHighScore.Image = Global.Game_Sheep_Barn.My.Resources.Resources.HS
        Me.BtnHighScore.Location = New System.Drawing.Point(222, 371)
        Me.BtnHighScore.Name = "BtnHighScore"
        Me.BtnHighScore.Size = New System.Drawing.Size(190, 74)
        Me.BtnHighScore.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BtnHighScore.TabIndex = 3
        Me.BtnHighScore.TabStop = False
        '
        'Home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Game_Sheep_Barn.My.Resources.Resources.desktop
        Me.Controls.Add(Me.BtnHighScore)
        Me.Controls.Add(Me.BtnCredit)
        Me.Controls.Add(Me.BtnNewGame)
        Me.Name = "Home"
        Me.Size = New System.Drawing.Size(800, 600)
        CType(Me.BtnNewGame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnHighScore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnNewGame As System.Windows.Forms.PictureBox
    Friend WithEvents BtnCredit As System.Windows.Forms.PictureBox
    Friend WithEvents BtnHighScore As System.Windows.Forms.PictureBox

End Class
