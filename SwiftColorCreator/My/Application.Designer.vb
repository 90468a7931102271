Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Swift_Color_Creator.Form1
        End Sub
    End Class
End Namespace
