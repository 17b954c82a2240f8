' Stand-in for Windows Explorer, which a Linux machine doesn't have. It answers the one call that the
' program makes, explorer /select,"file": it shows the folder of that file by listing the folder on
' standard output, the file marked with "> ".
Module Explorer

    Function Main(Args As String()) As Integer
        Dim Command As String = String.Join(" ", Args)
        If Not Command.StartsWith("/select,", StringComparison.OrdinalIgnoreCase) Then Return 1
        Dim Selected As String = Path.GetFullPath(Command.Substring("/select,".Length).Trim.Trim(""""c))
        Dim Folder As String = Path.GetDirectoryName(Selected)
        Console.WriteLine(Folder)
        For Each Entry In Directory.GetFileSystemEntries(Folder).OrderBy(Function(E) E, StringComparer.Ordinal)
            Console.WriteLine(If(Entry = Selected, "> ", "  ") & Path.GetFileName(Entry))
        Next
        Return 0
    End Function
End Module
