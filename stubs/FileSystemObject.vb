' Stand-in for the Windows Script Runtime's Scripting.FileSystemObject (COM), which is not to be
' had here: CreateObject("Scripting.FileSystemObject") finds this class by its full name.
Namespace Scripting

    Public Class FileSystemObject
        Public Function FileExists(ByVal path As String) As Boolean
            Return System.IO.File.Exists(path)
        End Function
    End Class

End Namespace
