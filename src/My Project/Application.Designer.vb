Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            ' connection.vb and warte_form.vb work on the default instance, so the window shown
            ' must be that instance.
            Me.MainForm = Global.UAC5_Control.main
        End Sub
    End Class
End Namespace
