-- The LibSys database: the tables that the TableAdapters read and write.
CREATE TABLE Books (
    BookID INTEGER IDENTITY(1,1) PRIMARY KEY,
    AccessionNo int,
    Title nvarchar(50),
    Author nvarchar(50),
    SubjectID int,
    PublisherName nvarchar(50),
    PlaceofPublication nvarchar(50),
    CopyrightYear nvarchar(50),
    ISBNNo nvarchar(50)
);

CREATE TABLE BorrowDetails (
    BorrowDetailID INTEGER IDENTITY(1,1) PRIMARY KEY,
    BorrowID int,
    BookID int,
    Returned bit
);

CREATE TABLE ReturnDetails (
    ReturnDetailID INTEGER IDENTITY(1,1) PRIMARY KEY,
    ReturnID int,
    BookID int,
    Returned bit
);
