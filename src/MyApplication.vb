Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            ' Main_Frm's default instance becomes the form the application starts with.
            Me.MainForm = Global._360ControL.Main_Frm
        End Sub

    End Class

End Namespace
