' Stand-in for the Windows COM object Scripting.FileSystemObject, which does not exist here.
' Form1 makes it with CreateObject("Scripting.FileSystemObject") and calls only these two members.
Public Class FileSystemObject

    Public Function FileExists(ByVal path As String) As Boolean
        Return System.IO.File.Exists(path)
    End Function

    ' The folder part of a path; "" where the path has none.
    Public Function GetParentFolderName(ByVal path As String) As String
        If path = "" Then Return ""
        Dim folder As String = System.IO.Path.GetDirectoryName(path)
        If folder Is Nothing Then Return ""
        Return folder
    End Function

End Class
