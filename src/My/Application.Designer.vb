Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.sillyart.FormMain
        End Sub
    End Class
End Namespace
