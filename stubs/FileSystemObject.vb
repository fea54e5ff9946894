' Stand-in for Windows' scripting runtime (Scripting.FileSystemObject), which can't be had here: DeleteFile,
' which Module1.Delete_File calls, really deletes the file, a read-only one too when Force is set.
Namespace Global.Scripting
    Public Class FileSystemObject
        Public Sub DeleteFile(ByVal FileSpec As String, Optional ByVal Force As Boolean = False)
            If Force Then IO.File.SetAttributes(FileSpec, IO.FileAttributes.Normal)
            IO.File.Delete(FileSpec)
        End Sub
    End Class
End Namespace
