' Stand-in for Microsoft Excel and its interop types (Microsoft.Office.Interop.Excel). Excel is a host
' program that can't run here: this plain stand-in only lets the program's calls run. Workbooks open
' from the file system and hold no defined names; CreateObject("Excel.Application") finds Application
' through its ProgId.
Namespace Microsoft.Office.Interop.Excel

    <System.Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Application

        Public ReadOnly Property Version As String = "16.0"

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Workbooks As New Workbooks

        Public ReadOnly Property Names As New Names

        Public Sub Quit()
            Workbooks.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Inherits System.Collections.Generic.List(Of Workbook)

        ''' <summary>A file that another process holds opens read-only, as in Excel.</summary>
        Public Function Open(Filename As String) As Workbook
            Dim Opened As New Workbook With {.FullName = System.IO.Path.GetFullPath(Filename)}
            Try
                System.IO.File.Open(Opened.FullName, System.IO.FileMode.Open, System.IO.FileAccess.ReadWrite, System.IO.FileShare.None).Close()
            Catch ex As System.IO.IOException When System.IO.File.Exists(Opened.FullName)
                Opened.ReadOnly = True
            End Try
            Add(Opened)
            Return Opened
        End Function
    End Class

    Public Class Workbook

        Public Property FullName As String

        Public Property [ReadOnly] As Boolean

        Public Sub Close()
        End Sub
    End Class

    Public Class Names
        Inherits System.Collections.Generic.Dictionary(Of String, Name)

        ''' <summary>An unknown name throws, as Excel does.</summary>
        Public Overloads Function Item(Index As String) As Name
            Return Me(Index)
        End Function
    End Class

    Public Class Name

        Public Property RefersToRange As Range
    End Class

    Public Class Range

        Public Property Value As Object
    End Class
End Namespace
