-- The local database, Inventory.sdf, of the five tables of InventoryDataSet.
CREATE TABLE [Locations] (
    [ID] integer NOT NULL PRIMARY KEY AUTOINCREMENT,
    [Location] nvarchar(100) NOT NULL,
    [LocationGuid] uniqueidentifier NOT NULL UNIQUE,
    [LocationType] int NOT NULL
);
CREATE TABLE [Users] (
    [ID] integer NOT NULL PRIMARY KEY AUTOINCREMENT,
    [First] nvarchar(20) NOT NULL,
    [Last] nvarchar(20) NOT NULL,
    [IsSynced] bit NOT NULL,
    [UserGuid] uniqueidentifier NOT NULL UNIQUE
);
CREATE TABLE [Void] (
    [ID] integer NOT NULL PRIMARY KEY AUTOINCREMENT,
    [Code] nvarchar(4) NOT NULL,
    [Reason] nvarchar(30) NOT NULL,
    [Explanation] ntext,
    [VoidGuid] uniqueidentifier NOT NULL UNIQUE
);
CREATE TABLE [Transactions] (
    [ID] integer NOT NULL PRIMARY KEY AUTOINCREMENT,
    [Label] nvarchar(50) NOT NULL,
    [TransactionDate] datetime NOT NULL,
    [TransactionType] int NOT NULL,
    [Shipment] nvarchar(50),
    [Transfer] nvarchar(50),
    [TransactionGuid] uniqueidentifier NOT NULL UNIQUE,
    [LocationGuid] uniqueidentifier NOT NULL,
    [UserGuid] uniqueidentifier NOT NULL,
    [IsSynced] bit NOT NULL,
    [VoidGuid] uniqueidentifier
);
CREATE TABLE [tblFinishedGoods] (
    [RowID] int NOT NULL PRIMARY KEY,
    [Bruto] float,
    [CaseType] nvarchar(2),
    [CPNum] nvarchar(5),
    [Chip] nvarchar(15),
    [Color] nvarchar(30),
    [Count] smallint,
    [Crew] nvarchar(2),
    [Denier] nvarchar(3),
    [Filament] nvarchar(3),
    [FinalDenier] nvarchar(4),
    [Finish] nvarchar(15),
    [GrossWeight] float,
    [Label] nvarchar(15),
    [Line] nvarchar(3),
    [Locator] nvarchar(50),
    [Location] nvarchar(50),
    [Luster] nvarchar(20),
    [FGMerge] nvarchar(5),
    [NetWeight] float,
    [Packages] float,
    [PackDate] datetime,
    [Packer] nvarchar(3),
    [PackType] nvarchar(3),
    [Polimer] nvarchar(10),
    [Position] nvarchar(10),
    [ProductionDate] datetime,
    [Quality] nvarchar(2),
    [Repack] nvarchar(1),
    [ReturnDate] datetime,
    [RpDate] nvarchar(50),
    [ShipDate] datetime,
    [Shipment] nvarchar(10),
    [Site] nvarchar(10),
    [Stack] nvarchar(10),
    [Status] nvarchar(15),
    [Taro] float,
    [TareWeight] float,
    [Transfer] nvarchar(20),
    [TransferDate] datetime,
    [TubeColor] nvarchar(15),
    [Type] nvarchar(5),
    [Updated] datetime,
    [VoidCode] nvarchar(4),
    [VoidDate] datetime,
    [Weigher] nvarchar(3),
    [XSection] nvarchar(4)
);
