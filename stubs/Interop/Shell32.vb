' Stand-in for the Windows shell's automation types (Shell32). The Windows shell can't run here: this
' plain stand-in lists a folder's files, and a shortcut file (.lnk or .url) is read as text whose
' "URL=" line, or else first line, names its target.
Namespace Shell32

    Public Class Shell

        Public Function [NameSpace](vDir As Object) As Folder
            If Not System.IO.Directory.Exists(vDir) Then Return Nothing
            Return New Folder With {.Path = vDir}
        End Function
    End Class

    Public Class Folder

        Public Property Path As String

        Public Function Items() As FolderItems
            Dim List As New FolderItems
            For Each File As String In System.IO.Directory.GetFiles(Path)
                List.Add(New FolderItem With {.Path = File})
            Next
            Return List
        End Function

        Public Function ParseName(bName As String) As FolderItem
            Return Items().Item(bName)
        End Function
    End Class

    Public Class FolderItems
        Inherits System.Collections.Generic.List(Of FolderItem)

        Public Overloads Function Item(index As Object) As FolderItem
            Return Find(Function(x) String.Equals(System.IO.Path.GetFileName(x.Path), index, System.StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

    Public Class FolderItem

        Public Property Path As String

        Public ReadOnly Property GetLink As ShellLinkObject
            Get
                Dim Lines As String() = System.IO.File.ReadAllLines(Path)
                Dim Url As String = System.Array.Find(Lines, Function(l) l.StartsWith("URL=", System.StringComparison.OrdinalIgnoreCase))
                Return New ShellLinkObject With {.Path = If(Url IsNot Nothing, Url.Substring(4), Lines(0).Trim())}
            End Get
        End Property
    End Class

    Public Class ShellLinkObject

        Public Property Path As String

        Public ReadOnly Property Target As FolderItem
            Get
                Return New FolderItem With {.Path = Path}
            End Get
        End Property
    End Class
End Namespace
