' The library's example: adds the book named on the command line, then prints the catalogue.
' Usage: Example [Title Author [AccessionNo SubjectID PublisherName PlaceofPublication CopyrightYear ISBNNo]]
Module Program
    Sub Main(args As String())
        Dim books As New BooksTableAdapter()
        If args.Length >= 2 Then
            Dim field = Function(i As Integer) If(i < args.Length, args(i), Nothing)
            Dim number = Function(i As Integer) If(i < args.Length, CType(CInt(args(i)), Integer?), Nothing)
            books.Insert(number(2), args(0), args(1), number(3), field(4), field(5), field(6), field(7))
        End If
        Dim catalogue = books.GetData()
        Console.WriteLine(String.Join(" | ", catalogue.Columns.Cast(Of Data.DataColumn)().Select(Function(c) c.ColumnName)))
        For Each book In catalogue
            Console.WriteLine(String.Join(" | ", book.ItemArray))
        Next
    End Sub
End Module
