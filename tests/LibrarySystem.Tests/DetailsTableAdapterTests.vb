<Collection("stand-in")>
Public Class DetailsTableAdapterTests

    <Fact>
    Public Sub RecordABorrowing()
        Dim details As New BorrowDataSetTableAdapters.BorrowDetailsTableAdapter()
        Dim borrowing As New BorrowDataSet()
        Dim header = borrowing.Borrow.AddBorrowRow(501, 3, #5/6/2026#)
        Dim first = borrowing.BorrowDetails.AddBorrowDetailsRow(header, 11)
        Dim second = borrowing.BorrowDetails.AddBorrowDetailsRow(header, 12)
        first.Returned = False
        second.Returned = False
        ' The count is 2 because this adapter writes only the BorrowDetails table. The header
        ' stays unsaved, yet its key 501 is stored in each detail.
        Assert.Equal(2, details.Update(borrowing))
        Assert.True(first.BorrowDetailID > 0 AndAlso second.BorrowDetailID > first.BorrowDetailID)
        Dim stored = details.GetData()
        Assert.False(stored.FindByBorrowDetailID(first.BorrowDetailID).Returned)
        Assert.Equal(501, stored.FindByBorrowDetailID(second.BorrowDetailID).BorrowID)

        first.Returned = True
        Assert.Equal(1, details.Update(first))
        Assert.True(details.GetData().FindByBorrowDetailID(first.BorrowDetailID).Returned)

        ' Besides the key, Delete takes the row's original values, 501, 12 and False, as the first
        ' Update stored them.
        Assert.Equal(1, details.Delete(second.BorrowDetailID, 501, 12, False))
        Assert.Null(details.GetData().FindByBorrowDetailID(second.BorrowDetailID))
    End Sub

    <Fact>
    Public Sub RecordAReturn()
        Dim details As New ReturnDataSetTableAdapters.ReturnDetailsTableAdapter()
        Dim returning As New ReturnDataSet()
        Dim header = returning._Return.AddReturnRow(601, 3, #5/7/2026#)
        Dim first = returning.ReturnDetails.AddReturnDetailsRow(header, 11)
        Dim second = returning.ReturnDetails.AddReturnDetailsRow(header, 12)
        first.Returned = False
        second.Returned = False
        Assert.Equal(2, details.Update(returning))
        Assert.True(first.ReturnDetailID > 0 AndAlso second.ReturnDetailID > first.ReturnDetailID)
        Dim stored = details.GetData()
        Assert.False(stored.FindByReturnDetailID(first.ReturnDetailID).Returned)
        Assert.Equal(601, stored.FindByReturnDetailID(second.ReturnDetailID).ReturnID)

        first.Returned = True
        Assert.Equal(1, details.Update(first))
        Assert.True(details.GetData().FindByReturnDetailID(first.ReturnDetailID).Returned)

        Assert.Equal(1, details.Delete(second.ReturnDetailID, 601, 12, False))
        Assert.Null(details.GetData().FindByReturnDetailID(second.ReturnDetailID))
    End Sub
End Class
