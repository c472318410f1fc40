''' <summary>
''' Reports whether a file exists at the given path, through System.IO.File.Exists.
''' </summary>
Public Class ClassHelper

    Public Function FileExists(ByVal path As String) As Boolean
        Return System.IO.File.Exists(path)
    End Function

End Class
