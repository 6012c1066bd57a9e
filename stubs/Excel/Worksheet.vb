' Stand-in for an Excel worksheet: Excel is a host program that can't run here. It keeps the values
' written to its cells, in the order first written.
Public Class Worksheet

    Private ReadOnly values As New Dictionary(Of Tuple(Of Integer, Integer), Object)

    Public WriteOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As Object
        Set(ByVal value As Object)
            values(Tuple.Create(row, column)) = value
        End Set
    End Property

    Friend Sub Print()
        For Each cell In values
            Console.WriteLine("Cells(" & cell.Key.Item1 & ", " & cell.Key.Item2 & ") = " & cell.Value)
        Next
    End Sub
End Class
