Imports System.Configuration

Namespace Global.Utilities
    ''' <summary>
    ''' The program's folder, its update address from the config file, and what the update check
    ''' found.
    ''' </summary>
    Friend Module AppSettings
        Public ReadOnly InstallLocation As String = AppDomain.CurrentDomain.BaseDirectory
        Public ReadOnly UpdateURL As String = ConfigurationManager.AppSettings("UpdateURL")
        Public UpdateVersion As String
        Public UpdateDateCreate As String
        Public UpdateNotes As String
        Public UpdateHash As String
        Public ThereIsAnUpdate As Boolean
    End Module
End Namespace
