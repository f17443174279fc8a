Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Makes the My.Forms default Form1 instance the application's main form.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Game_Sheep_Barn.Form1
        End Sub

    End Class

End Namespace
