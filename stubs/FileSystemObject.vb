''' <summary>
''' Stand-in for the Windows Scripting Runtime's FileSystemObject, which this machine does not
''' have: only the members the program calls, doing the real file work.
''' </summary>
<Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject
    Public Function CreateTextFile(ByVal FileName As String) As IO.StreamWriter
        Return New IO.StreamWriter(FileName, False)
    End Function

    ' A missing file raises an error.
    Public Function GetFile(ByVal FilePath As String) As IO.FileInfo
        If Not IO.File.Exists(FilePath) Then Throw New IO.FileNotFoundException("File not found", FilePath)
        Return New IO.FileInfo(FilePath)
    End Function

    Public Sub DeleteFile(ByVal FileSpec As String)
        IO.File.Delete(FileSpec)
    End Sub
End Class
