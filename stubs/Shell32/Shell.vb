' Stand-in for the Windows shell's COM library Shell32 (there is no COM here). It holds only what
' frm_install calls: Shell.NameSpace, Folder.Items and Folder.CopyHere, where copying a zip file's
' items into a folder unpacks them there with their folders, through System.IO.Compression.
Imports System.IO.Compression

Public Class Shell
    Public Function [NameSpace](path As Object) As Folder
        Return New Folder(CStr(path))
    End Function
End Class

Public Class Folder
    Friend ReadOnly Path As String

    Friend Sub New(path As String)
        Me.Path = path
    End Sub

    ''' <summary>The items of this folder; for a zip file, its entries.</summary>
    Public Function Items() As FolderItems
        Return New FolderItems(Me)
    End Function

    ''' <summary>Copies a zip file's items into this folder; options (the shell's dialog flags) change nothing here.</summary>
    Public Sub CopyHere(items As FolderItems, Optional options As Object = Nothing)
        ZipFile.ExtractToDirectory(items.Parent.Path, Path)
    End Sub
End Class

Public Class FolderItems
    Public ReadOnly Parent As Folder

    Friend Sub New(parent As Folder)
        Me.Parent = parent
    End Sub
End Class
