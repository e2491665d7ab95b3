' Stand-in for the Scripting.FileSystemObject COM class of the Windows Script Runtime, created by
' CreateObject("Scripting.FileSystemObject"). Only the members the program calls, over System.IO;
' Windows paths ("c:\dir\file") name the same files with "/" off Windows.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Scripting

    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        Public Function FileExists(ByVal FileSpec As String) As Boolean
            Return IO.File.Exists(Percorso(FileSpec))
        End Function

        Public Function FolderExists(ByVal FolderSpec As String) As Boolean
            Return Directory.Exists(Percorso(FolderSpec))
        End Function

        Public Function GetFile(ByVal FilePath As String) As File
            If Not IO.File.Exists(Percorso(FilePath)) Then Throw New FileNotFoundException("File not found", FilePath)
            Return New File(Percorso(FilePath))
        End Function

        Friend Shared Function Percorso(ByVal path As String) As String
            Return If(IO.Path.DirectorySeparatorChar = "/"c, path.Replace("\", "/"), path)
        End Function
    End Class

    Public Class File
        Private path As String
        Friend Sub New(ByVal path As String)
            Me.path = path
        End Sub

        Public Sub Copy(ByVal Destination As String, Optional ByVal OverWriteFiles As Boolean = True)
            IO.File.Copy(path, FileSystemObject.Percorso(Destination), OverWriteFiles)
        End Sub

        Public Sub Delete(Optional ByVal Force As Boolean = False)
            IO.File.Delete(path)
        End Sub

        ''' <summary>The file's name; setting it renames the file in its folder.</summary>
        Public Property Name As String
            Get
                Return IO.Path.GetFileName(path)
            End Get
            Set(ByVal value As String)
                Dim target As String = IO.Path.Combine(IO.Path.GetDirectoryName(IO.Path.GetFullPath(path)), FileSystemObject.Percorso(value))
                IO.File.Move(path, target)
                path = target
            End Set
        End Property
    End Class

End Namespace
