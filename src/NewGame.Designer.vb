<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewGame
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
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblSkor = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblJmlPakan = New System.Windows.Forms.Label()
        Me.BtnBuy = New System.Windows.Forms.Button()
        Me.Domba1 = New Game_Sheep_Barn.Domba()
        Me.Domba2 = New Game_Sheep_Barn.Domba()
        Me.Domba3 = New Game_Sheep_Barn.Domba()
        Me.Domba4 = New Game_Sheep_Barn.Domba()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Game_Sheep_Barn.My.Resources.Resources.back
        Me.PictureBox1.Location = New System.Drawing.Point(612, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(185, 75)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Score"
        '
        'LblSkor
        '
        Me.LblSkor.AutoSize = True
        Me.LblSkor.Location = New System.Drawing.Point(80, 20)
        Me.LblSkor.Name = "LblSkor"
        Me.LblSkor.TabIndex = 2
        Me.LblSkor.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Food"
        '
        'LblJmlPakan
        '
        Me.LblJmlPakan.AutoSize = True
        Me.LblJmlPakan.Location = New System.Drawing.Point(80, 45)
        Me.LblJmlPakan.Name = "LblJmlPakan"
        Me.LblJmlPakan.TabIndex = 4
        Me.LblJmlPakan.Text = "20"
        '
        'BtnBuy
        '
        Me.BtnBuy.Enabled = False
        Me.BtnBuy.Location = New System.Drawing.Point(20, 75)
        Me.BtnBuy.Name = "BtnBuy"
        Me.BtnBuy.Size = New System.Drawing.Size(75, 23)
        Me.BtnBuy.TabIndex = 5
        Me.BtnBuy.Text = "Buy"
        Me.BtnBuy.UseVisualStyleBackColor = True
        '
        'Domba1
        '
        Me.Domba1.Location = New System.Drawing.Point(100, 300)
        Me.Domba1.Name = "Domba1"
        Me.Domba1.TabIndex = 6
        '
        'Domba2
        '
        Me.Domba2.Location = New System.Drawing.Point(250, 300)
        Me.Domba2.Name = "Domba2"
        Me.Domba2.TabIndex = 7
        '
        'Domba3
        '
        Me.Domba3.Location = New System.Drawing.Point(400, 300)
        Me.Domba3.Name = "Domba3"
        Me.Domba3.TabIndex = 8
        '
        'Domba4
        '
        Me.Domba4.Location = New System.Drawing.Point(550, 300)
        Me.Domba4.Name = "Domba4"
        Me.Domba4.TabIndex = 9
        '
        'NewGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Game_Sheep_Barn.My.Resources.Resources.bg_awal_pas_maen
        Me.Controls.Add(Me.Domba4)
        Me.Controls.Add(Me.Domba3)
        Me.Controls.Add(Me.Domba2)
        Me.Controls.Add(Me.Domba1)
        Me.Controls.Add(Me.BtnBuy)
        Me.Controls.Add(Me.LblJmlPakan)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblSkor)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "NewGame"
        Me.Size = New System.Drawing.Size(800, 600)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblSkor As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblJmlPakan As System.Windows.Forms.Label
    Friend WithEvents BtnBuy As System.Windows.Forms.Button
    Friend WithEvents Domba1 As Game_Sheep_Barn.Domba
    Friend WithEvents Domba2 As Game_Sheep_Barn.Domba
    Friend WithEvents Domba3 As Game_Sheep_Barn.Domba
    Friend WithEvents Domba4 As Game_Sheep_Barn.Domba

End Class
