<Collection("stand-in")>
Public Class BooksTableAdapterTests
    Private ReadOnly books As New BooksTableAdapter()

    ''' <summary>
    ''' SingleOrDefault gives Nothing when no stored row has the title and throws when two do, so
    ''' titles must stay unique across the shared database.
    ''' </summary>
    Private Function StoredBook(title As String) As BooksDataSet.BooksRow
        Return books.GetData().SingleOrDefault(Function(b) b.Title = title)
    End Function

    <Fact>
    Public Sub AddABook()
        Assert.Equal(1, books.Insert(2001, "Dune", "Frank Herbert", 2, "Chilton", "Philadelphia", "1965", "0-8019-5077-6"))
        Assert.Equal("Frank Herbert", StoredBook("Dune").Author)

        Dim table As New BooksDataSet.BooksDataTable()
        Dim added = table.AddBooksRow(2002, "Emma", "Jane Austen", 1, "John Murray", "London", "1815", "978-0141439587")
        Assert.Equal(1, books.Update(table))
        ' AddBooksRow gave the row a negative temporary BookID. Update's insert replaces it with
        ' the identity the server assigned, so a positive value shows that refresh happened.
        Assert.True(added.BookID > 0)
        Assert.Equal(added.BookID, StoredBook("Emma").BookID)
    End Sub

    <Fact>
    Public Sub ListTheCatalogue()
        books.Insert(2003, "Ulysses", "James Joyce", 1, "Shakespeare and Company", "Paris", "1922", "978-0394743127")
        Dim table As New BooksDataSet.BooksDataTable()
        table.AddBooksRow(2004, "Not saved", "Nobody", 1, "", "", "", "")

        books.ClearBeforeFill = False
        ' Without clearing, Fill puts the stored rows next to the unsaved one and returns only the
        ' number it loaded, so the table holds one row more.
        Dim stored = books.Fill(table)
        Assert.Equal(books.GetData().Count, stored)
        Assert.Equal(stored + 1, table.Count)

        books.ClearBeforeFill = True
        Assert.Equal(stored, books.Fill(table))
        Assert.Equal(stored, table.Count)
        Assert.DoesNotContain(table, Function(b) b.Title = "Not saved")
    End Sub

    <Fact>
    Public Sub EditABook()
        books.Insert(2005, "Middlemarch", "G. Eliot", 1, "Blackwood", "Edinburgh", "1871", "978-0141439549")
        Dim table = books.GetData()
        Dim book = table.Single(Function(b) b.Title = "Middlemarch")
        book.Author = "George Eliot"
        Assert.Equal(1, books.Update(book))
        Assert.Equal("George Eliot", StoredBook("Middlemarch").Author)
    End Sub

    <Fact>
    Public Sub DeleteABook()
        books.Insert(Nothing, "Beowulf", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim book = StoredBook("Beowulf")
        Assert.True(book.IsAuthorNull() AndAlso book.IsAccessionNoNull())
        Assert.Equal(1, books.Delete(book.BookID, Nothing, "Beowulf", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.Null(StoredBook("Beowulf"))
    End Sub

    <Fact>
    Public Sub ABookChangedSinceItWasFilledIsNotOverwritten()
        books.Insert(2006, "Persuasion", "Jane Austen", 1, "John Murray", "London", "1817", "978-0141439686")
        Dim mine = books.GetData()
        Dim theirs = books.GetData()
        theirs.Single(Function(b) b.Title = "Persuasion").CopyrightYear = "1818"
        books.Update(theirs)

        mine.Single(Function(b) b.Title = "Persuasion").Author = "J. Austen"
        Assert.Throws(Of DBConcurrencyException)(Function() books.Update(mine))
        Dim stored = StoredBook("Persuasion")
        Assert.Equal("1818", stored.CopyrightYear)
        Assert.Equal("Jane Austen", stored.Author)
    End Sub
End Class
