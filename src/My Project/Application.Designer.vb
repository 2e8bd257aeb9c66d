Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AlroDex.form
        End Sub
    End Class
End Namespace
