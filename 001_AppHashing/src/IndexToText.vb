Namespace Global.Callbacks
    ''' <summary>
    ''' Gives the text that is kept under a number, as MainForm._resourceLookup does.
    ''' </summary>
    Public Delegate Function IndexToText(ByVal index As Integer) As String
End Namespace
