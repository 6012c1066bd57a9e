' Stand-in for an Excel workbook: Excel is a host program that can't run here. It has one worksheet.
Public Class Workbook

    Friend ReadOnly Name As String
    Friend ReadOnly File As IO.FileStream
    Private ReadOnly sheets As New List(Of Worksheet) From {New Worksheet()}

    Friend Sub New(ByVal path As String, ByVal file As IO.FileStream)
        Name = path.Substring(path.LastIndexOfAny({"\"c, "/"c}) + 1)
        Me.File = file
    End Sub

    ' Numbered from 1, as in Excel.
    Public ReadOnly Property Worksheets(ByVal index As Integer) As Object
        Get
            Return sheets(index - 1)
        End Get
    End Property

    Friend Sub Print()
        For Each sheet As Worksheet In sheets
            sheet.Print()
        Next
    End Sub
End Class
