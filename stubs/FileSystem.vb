' Stand-in for My.Computer.FileSystem, compiled into the program by src/KeywordExpander.vbproj.
' Mono's Visual Basic run-time carries out FileSystem.DeleteFile by deleting a directory of that
' name, so it throws for a file, and the licence check at start needs it. DeleteFile deletes the
' file; the other members that the program calls hand on to the run-time's own.
Namespace My

    Partial Friend Class MyComputer

        Public Shadows ReadOnly Property FileSystem() As MyFileSystem
            Get
                Return New MyFileSystem(MyBase.FileSystem)
            End Get
        End Property

    End Class

    Friend Class MyFileSystem

        Private ReadOnly m_FileSystem As Microsoft.VisualBasic.MyServices.FileSystemProxy

        Public Sub New(ByVal fileSystem As Microsoft.VisualBasic.MyServices.FileSystemProxy)
            Me.m_FileSystem = fileSystem
        End Sub

        Public ReadOnly Property SpecialDirectories() As Microsoft.VisualBasic.MyServices.SpecialDirectoriesProxy
            Get
                Return Me.m_FileSystem.SpecialDirectories
            End Get
        End Property

        Public Function GetFileInfo(ByVal file As String) As System.IO.FileInfo
            Return Me.m_FileSystem.GetFileInfo(file)
        End Function

        ''' <summary>
        ''' Deletes the file at once, read-only or not; the program asks for no dialog and no
        ''' recycle bin, so showUI and recycle are not read.
        ''' </summary>
        Public Sub DeleteFile(ByVal file As String, ByVal showUI As FileIO.UIOption, ByVal recycle As FileIO.RecycleOption)
            System.IO.File.Delete(file)
        End Sub

    End Class

End Namespace
