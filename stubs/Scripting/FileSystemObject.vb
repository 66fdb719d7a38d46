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
        Private ReadOnly UnixPath As String

        Public Sub New(ByVal Path As String)
            Info = New IO.DirectoryInfo(Path)
            UnixPath = Path.Replace("\", "/")
        End Sub

        ' Linux's statx: its birth time is the folder's creation date (CreationTime there is the time
        ' of the last change, which moves whenever a file in the folder changes).
        <Runtime.InteropServices.DllImport("libc")>
        Private Shared Function statx(ByVal DirFd As Integer, ByVal Path As String, ByVal Flags As Integer, ByVal Mask As UInteger, ByVal Buffer() As Byte) As Integer
        End Function

        Public ReadOnly Property DateCreated() As Date
            Get
                Const AT_FDCWD As Integer = -100, STATX_BTIME As UInteger = &H800UI
                Dim Buffer(255) As Byte
                Try
                    If statx(AT_FDCWD, UnixPath, 0, STATX_BTIME, Buffer) = 0 AndAlso (BitConverter.ToUInt32(Buffer, 0) And STATX_BTIME) <> 0 AndAlso BitConverter.ToInt64(Buffer, 80) > 0 Then
                        Return DateTimeOffset.FromUnixTimeSeconds(BitConverter.ToInt64(Buffer, 80)).LocalDateTime
                    End If
                Catch ex As EntryPointNotFoundException
                End Try
                Return Info.CreationTime
            End Get
        End Property
    End Class

End Namespace
