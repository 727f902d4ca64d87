' Stand-in for My.Computer.FileSystem.DeleteFile, compiled into the program: Mono's Visual Basic
' runtime throws DirectoryNotFoundException from that member and deletes nothing. It hands on to
' Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile, which works there.

Namespace My

    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem As New FileSystemDeleter
    End Class

    Friend Class FileSystemDeleter
        Public Sub DeleteFile(ByVal file As String, ByVal showUI As FileIO.UIOption, ByVal recycle As FileIO.RecycleOption)
            FileIO.FileSystem.DeleteFile(file, showUI, recycle)
        End Sub
    End Class

End Namespace
