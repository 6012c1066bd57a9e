' Stand-in for Excel's Workbooks collection: Excel is a host program that can't run here.
Imports System.IO

Public Class Workbooks

    Friend ReadOnly Opened As New List(Of Workbook)

    ' Opens the file and holds it open, as Excel does; a missing or unreadable file throws.
    Public Function Open(ByVal path As String) As Workbook
        Dim book As New Workbook(path, New FileStream(path, FileMode.Open, FileAccess.Read))
        Opened.Add(book)
        Return book
    End Function

    Friend Sub Close()
        For Each book As Workbook In Opened
            book.File.Dispose()
        Next
        Opened.Clear()
    End Sub
End Class
