Namespace Global.Utilities
    ''' <summary>
    ''' Small jobs that MainForm hands on.
    ''' </summary>
    Friend Module FormHelper
        ''' <summary>
        ''' Switches the form between its full size and its compact size, which ends below the
        ''' first row of the verify box.
        ''' </summary>
        Public Sub ToggleSize(ByVal form As App.Hashing.MainForm)
            Dim hidden As Integer = form.GroupBox3.Height - form.Button8.Bottom - 6
            If form.ClientSize.Height >= form.GroupBox3.Bottom Then hidden = -hidden
            form.ClientSize = New Size(form.ClientSize.Width, form.ClientSize.Height + hidden)
        End Sub

        ''' <summary>
        ''' Shows ButtonAbout in place of PictureBoxAbout, as Button1_Click does.
        ''' </summary>
        Public Sub EnableAbout(ByVal form As App.Hashing.MainForm)
            form.PictureBoxAbout.Visible = False
            form.ButtonAbout.Visible = True
        End Sub

        ''' <summary>
        ''' Gives the url as one escaped query value.
        ''' </summary>
        Public Function BuildQuery(ByVal url As String) As String
            Return Uri.EscapeDataString(url)
        End Function

        ''' <summary>
        ''' Trims a matched value.
        ''' </summary>
        Public Function CleanText(ByVal text As String) As String
            Return text.Trim()
        End Function
    End Module
End Namespace
