CREATE TABLE [dbo].[Author] (
    [AuthorID] NVARCHAR(255) NOT NULL,
    [Lname] NVARCHAR(255) NULL,
    [Fname] NVARCHAR(255) NULL,
    CONSTRAINT [PK_Author] PRIMARY KEY ([AuthorID])
);

CREATE TABLE [dbo].[BookAuthor] (
    [ISBN] NVARCHAR(255) NOT NULL,
    [AuthorID] NVARCHAR(255) NOT NULL,
    CONSTRAINT [PK_BookAuthor] PRIMARY KEY ([ISBN], [AuthorID])
);

CREATE TABLE [dbo].[Publisher] (
    [PubID] FLOAT NOT NULL,
    [Name] NVARCHAR(255) NULL,
    [Contact] NVARCHAR(255) NULL,
    [Phone] NVARCHAR(255) NULL,
    CONSTRAINT [PK_Publisher] PRIMARY KEY ([PubID])
);

CREATE TABLE [dbo].[Books] (
    [ISBN] NVARCHAR(10) NOT NULL,
    [Title] NVARCHAR(255) NULL,
    [PubDate] DATETIME NULL,
    [PubID] FLOAT NULL,
    [Cost] FLOAT NULL,
    [Retail] FLOAT NULL,
    [Category] NVARCHAR(255) NULL,
    CONSTRAINT [PK_Books] PRIMARY KEY ([ISBN]),
    CONSTRAINT [Books_FK00] FOREIGN KEY ([PubID]) REFERENCES [dbo].[Publisher] ([PubID])
);

CREATE TABLE [dbo].[Customers] (
    [Customernum] FLOAT NOT NULL,
    [LastName] NVARCHAR(255) NULL,
    [FirstName] NVARCHAR(255) NULL,
    [Address] NVARCHAR(255) NULL,
    [City] NVARCHAR(255) NULL,
    [State] NVARCHAR(255) NULL,
    [Zip] NVARCHAR(255) NULL,
    [Referred] NVARCHAR(50) NULL,
    CONSTRAINT [PK_Customers] PRIMARY KEY ([Customernum])
);

CREATE TABLE [dbo].[Orders] (
    [Ordernum] FLOAT NOT NULL,
    [Customernum] FLOAT NULL,
    [OrderDate] DATETIME NULL,
    [ShipDate] DATETIME NULL,
    [ShipStreet] NVARCHAR(255) NULL,
    [ShipCity] NVARCHAR(255) NULL,
    [ShipState] NVARCHAR(255) NULL,
    [ShipZip] FLOAT NULL,
    CONSTRAINT [PK_Orders] PRIMARY KEY ([Ordernum]),
    CONSTRAINT [Orders_FK00] FOREIGN KEY ([Customernum]) REFERENCES [dbo].[Customers] ([Customernum])
);

CREATE TABLE [dbo].[OrderItems] (
    [Ordernum] FLOAT NOT NULL,
    [Itemnum] FLOAT NOT NULL,
    [ISBN] NVARCHAR(255) NULL,
    [Quantity] FLOAT NULL,
    CONSTRAINT [PK_OrderItems] PRIMARY KEY ([Ordernum], [Itemnum])
);
