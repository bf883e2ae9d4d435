''' <summary>
''' Checks the typed DataSets in memory, with no database. New rows get negative temporary keys
''' counting down from -1, and rows are found by key. Null columns are tested before they are read,
''' and detail rows link to their header. Books survive an XML round trip, and the title column is
''' limited in length.
''' </summary>
Public Class DataSetTests

    <Fact>
    Public Sub MembersAreKeptInATypedTable()
        Dim members As New MembersDataSet.MembersDataTable()
        Dim ana = members.AddMembersRow("Ana", "1 Main St", 3, "555-0101", #1/2/2000#)
        Dim ben = members.AddMembersRow("Ben", "2 Main St", 4, "555-0102", #3/4/2001#)
        Assert.Equal(-1, ana.MemberID)
        Assert.Equal(-2, ben.MemberID)
        Assert.Same(ben, members.FindByMemberID(-2))
        members.RemoveMembersRow(ana)
        Assert.Null(members.FindByMemberID(-1))
        Dim unnamed = members.NewMembersRow()
        members.AddMembersRow(unnamed)
        Assert.True(unnamed.IsNameNull())
        ' Reading a null column through its typed property throws StrongTypingException, so
        ' IsNameNull has to be checked first.
        Assert.Throws(Of StrongTypingException)(Function() unnamed.Name)
    End Sub

    <Fact>
    Public Sub ABorrowingHeaderHoldsItsDetails()
        Dim borrowing As New BorrowDataSet()
        Dim header = borrowing.Borrow.AddBorrowRow(7, 3, #5/6/2026#)
        Dim detail = borrowing.BorrowDetails.AddBorrowDetailsRow(header, 42)
        ' The detail takes its BorrowID from the header it was added under, here 7, and
        ' GetBorrowDetailsRows then returns it through the relation.
        Assert.Equal(7, detail.BorrowID)
        Assert.Equal(New BorrowDataSet.BorrowDetailsRow() {detail}, header.GetBorrowDetailsRows())
        Assert.Same(header, borrowing.Borrow.FindByBorrowID(7))
    End Sub

    <Fact>
    Public Sub AReturnHeaderHoldsItsDetails()
        Dim returning As New ReturnDataSet()
        Dim header = returning._Return.AddReturnRow(8, 3, #5/7/2026#)
        Dim detail = returning.ReturnDetails.AddReturnDetailsRow(header, 42)
        Assert.Equal(8, detail.ReturnID)
        Assert.Equal(New ReturnDataSet.ReturnDetailsRow() {detail}, header.GetReturnDetailsRows())
        Assert.Same(header, returning._Return.FindByReturnID(8))
    End Sub

    <Fact>
    Public Sub BooksSurviveXmlSerialization()
        Dim books As New BooksDataSet()
        books.Books.AddBooksRow(1001, "Dune", "Frank Herbert", 2, "Chilton", "Philadelphia", "1965", "0-8019-5077-6")
        books.Books.AddBooksRow(1002, "Emma", "Jane Austen", 1, "John Murray", "London", "1815", "978-0141439587")
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(BooksDataSet))
        Dim text As New IO.StringWriter()
        serializer.Serialize(text, books)
        Dim copy = CType(serializer.Deserialize(New IO.StringReader(text.ToString())), BooksDataSet)
        Assert.Equal(2, copy.Books.Count)
        Assert.Equal(books.Books(0).ItemArray, copy.Books(0).ItemArray)
        ' Deserialized rows keep their temporary keys, so the second book is still found by -2.
        Assert.Equal("Jane Austen", copy.Books.FindByBookID(-2).Author)
    End Sub

    <Fact>
    Public Sub ABookTitleLongerThanFiftyCharactersIsRefused()
        Dim books As New BooksDataSet.BooksDataTable()
        Dim book = books.AddBooksRow(1003, New String("x"c, 50), "Anon", 1, "", "", "", "")
        ' A 50-character title is accepted and a 51-character one is refused, which puts the limit
        ' at exactly 50.
        Assert.Throws(Of ArgumentException)(Sub() book.Title = New String("x"c, 51))
    End Sub
End Class
