' Stand-in for one member of the Visual Basic run-time under Mono:
' My.Computer.FileSystem.CopyFile(source, target, UIOption, UICancelOption) throws
' DirectoryNotFoundException there (its proxy calls CopyDirectory). This copy hands it to
' Microsoft.VisualBasic.FileIO.FileSystem.CopyFile, which copies correctly; every other member
' the programs call is handed on to the run-time's own My.Computer.FileSystem.

Namespace My

    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem As FileSystemStandIn
            Get
                Return New FileSystemStandIn(MyBase.FileSystem)
            End Get
        End Property
    End Class

    Friend Class FileSystemStandIn
        Private ReadOnly Proxy As Microsoft.VisualBasic.MyServices.FileSystemProxy

        Public Sub New(ByVal proxy As Microsoft.VisualBasic.MyServices.FileSystemProxy)
            Me.Proxy = proxy
        End Sub

        Public Sub CopyFile(ByVal sourceFileName As String, ByVal destinationFileName As String, ByVal showUI As FileIO.UIOption, ByVal onUserCancel As FileIO.UICancelOption)
            Microsoft.VisualBasic.FileIO.FileSystem.CopyFile(sourceFileName, destinationFileName, showUI, onUserCancel)
        End Sub

        Public ReadOnly Property CurrentDirectory As String
            Get
                Return Proxy.CurrentDirectory
            End Get
        End Property

        Public Sub DeleteFile(ByVal file As String)
            Proxy.DeleteFile(file)
        End Sub

        Public Function OpenTextFileReader(ByVal file As String) As IO.StreamReader
            Return Proxy.OpenTextFileReader(file)
        End Function

        Public Function OpenTextFileWriter(ByVal file As String, ByVal append As Boolean) As IO.StreamWriter
            Return Proxy.OpenTextFileWriter(file, append)
        End Function
    End Class

End Namespace
