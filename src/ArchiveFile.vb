''' <summary>
''' A file placed in the package: when it was last written and the part uri it was stored under.
''' </summary>
''' <remarks></remarks>
Public Class ArchiveFile
    Public Modified As Date
    Public Uri As String

    ''' <summary>
    ''' Reads the last-write time of the file at filePath.
    ''' </summary>
    ''' <param name="filePath">The full path to the file</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal filePath As String)
        Modified = System.IO.File.GetLastWriteTime(filePath)
    End Sub
End Class
