' Stand-in for the Windows Scripting.FileSystemObject COM component, which this machine lacks.
' ReadLine in Form1.LanguageDialogsAndChecks.vb creates it with
' CreateObject("Scripting.FileSystemObject"); only the members it calls are here, and they read
' the file for real.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Scripting

    <ProgId("Scripting.FileSystemObject")> _
    Public Class FileSystemObject
        Public Function FileExists(ByVal FileSpec As String) As Boolean
            Return File.Exists(FileSpec)
        End Function

        ' Opens the file for reading in the system's default text encoding, as the component does.
        Public Function OpenTextFile(ByVal FileName As String) As TextStream
            Return New TextStream(New StreamReader(FileName, System.Text.Encoding.Default))
        End Function
    End Class

    Public Class TextStream
        Private ReadOnly reader As StreamReader

        Friend Sub New(ByVal reader As StreamReader)
            Me.reader = reader
        End Sub

        Public Function ReadAll() As String
            Return reader.ReadToEnd()
        End Function

        Public Sub Close()
            reader.Close()
        End Sub
    End Class

End Namespace
