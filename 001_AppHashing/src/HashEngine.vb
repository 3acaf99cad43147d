Imports System.ComponentModel
Imports System.IO
Imports System.IO.Hashing
Imports System.Security.Cryptography

Namespace Global.Utilities
    ''' <summary>
    ''' Hashes files for the form's background workers. A relative file name is taken from the
    ''' folder given to the constructor.
    ''' </summary>
    Public Class HashEngine
        Private ReadOnly _folder As String

        Public Sub New(ByVal folder As String)
            _folder = folder
        End Sub

        ''' <summary>
        ''' Hashes the file with MD5, SHA1, SHA256, SHA384, SHA512 or CRC32, reports its progress
        ''' to the worker and gives the digest as upper-case hex.
        ''' </summary>
        Public Function ComputeHash(ByVal fileName As String, ByVal algorithm As String, ByVal worker As BackgroundWorker) As String
            Dim crc As New Crc32()
            Dim hasher As HashAlgorithm = If(algorithm = "CRC32", Nothing, HashAlgorithm.Create(algorithm))
            Dim buffer(1048575) As Byte
            Dim read As Integer
            Using stream As New FileStream(Path.Combine(_folder, fileName), FileMode.Open, FileAccess.Read)
                Do
                    read = stream.Read(buffer, 0, buffer.Length)
                    If hasher Is Nothing Then
                        crc.Append(New MemoryStream(buffer, 0, read))
                    Else
                        hasher.TransformBlock(buffer, 0, read, Nothing, 0)
                    End If
                    worker.ReportProgress(If(stream.Length = 0, 100, CInt(stream.Position * 100 \ stream.Length)))
                Loop While read > 0
            End Using
            If hasher Is Nothing Then Return crc.GetCurrentHashAsUInt32().ToString("X8")
            hasher.TransformFinalBlock(buffer, 0, 0)
            Return BitConverter.ToString(hasher.Hash).Replace("-", "")
        End Function
    End Class
End Namespace
