' Stand-in for Excel's Application object: Excel is a host program that can't run here. It has no
' macro engine and no window; what it would show is printed to standard output.
Imports System.Runtime.InteropServices

<ProgId("Excel.Application")>
Public Class Application

    Private ReadOnly macros As New List(Of String)

    Public ReadOnly Property Workbooks As New Workbooks

    ' Records the macro's name in the order run.
    Public Sub Run(ByVal name As String)
        macros.Add(name)
    End Sub

    ' Set to True, prints each open workbook's file name, the macros run and the cells written.
    Public WriteOnly Property Visible As Boolean
        Set(ByVal value As Boolean)
            If Not value Then Return
            For Each book As Workbook In Workbooks.Opened
                Console.WriteLine("Workbook " & book.Name)
                For Each name As String In macros
                    Console.WriteLine("Run " & name)
                Next
                book.Print()
            Next
        End Set
    End Property

    Public Sub Quit()
        Workbooks.Close()
    End Sub
End Class
