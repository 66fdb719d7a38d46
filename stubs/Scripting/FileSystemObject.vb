' Stand-in for Scripting.FileSystemObject (the Windows Scripting Runtime, scrrun): GetFolder on the real
' file system.
Namespace Global.Scripting

    Public Class FileSystemObject
        Public Function GetFolder(ByVal FolderSpec As String) As Folder
            If Not IO.Directory.Exists(FolderSpec) Then Throw New IO.DirectoryNotFoundException("Path not found: " & FolderSpec)
            Return New Folder(FolderSpec)
        End Function
    End Class

    Public Class Folder
        Private ReadOnly Info As IO.DirectoryInfo

        Public Sub New(ByVal Path As String)
            Info = New IO.DirectoryInfo(Path)
        End Sub

        Public ReadOnly Property DateCreated() As Date
            Get
                Return Info.CreationTime
            End Get
        End Property
    End Class

End Namespace
