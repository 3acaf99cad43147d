Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' Starts the application on the default instance of MainForm.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.App.Hashing.MainForm
        End Sub
    End Class
End Namespace
