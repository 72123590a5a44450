-- Database schema of the program: the tables its SQL uses, run in the default database Solvimex2; other databases by three-part name.
-- Solvimex2 (the default database)
CREATE TABLE [Users] (
    [username] nvarchar(50) NOT NULL,
    [password] nvarchar(100) NOT NULL,
    [plant] nvarchar(50) NULL,
    [account] nvarchar(50) NULL,
    [userType] nvarchar(50) NULL,
    [active] int NOT NULL
)
GO
INSERT INTO [Users] VALUES ('admin', '19-A2-85-41-44-B6-3A-8F-76-17-A6-F2-25-01-9B-12', 'Plant 1', 'Account 1', 'Administrator', 1)
GO
CREATE TABLE [Accounts] (
    [accountName] nvarchar(50) NOT NULL
)
GO
INSERT INTO [Accounts] VALUES ('Account 1')
GO
CREATE TABLE [KMACHINE] (
    [KMCHCODE] nvarchar(50) NOT NULL,
    [KMCHNAME] nvarchar(50) NULL,
    [KMCHMODEL] nvarchar(50) NULL,
    [KMCHPLANT] nvarchar(50) NULL,
    [KMCHLINE] nvarchar(50) NULL,
    [KUPDTTIME] datetime NULL,
    [KACTIVE] int NULL
)
GO
CREATE TABLE [KPARTS] (
    [KPTPARTNUM] nvarchar(50) NOT NULL,
    [KPTDESCRIPTION] nvarchar(255) NULL
)
GO
CREATE TABLE [kparts_pp] (
    [KMTDATE] datetime NULL,
    [KMTPARTNO] nvarchar(50) NULL,
    [KMTQTY] int NULL,
    [KMTLOT] nvarchar(50) NULL,
    [KMTINVOICE] nvarchar(50) NULL,
    [KMTOPERATOR] nvarchar(50) NULL
)
GO
CREATE TABLE [KPCB] (
    [serialno] nvarchar(50) NOT NULL,
    [lastupdate] datetime NULL,
    [lastupdatedby] nvarchar(50) NULL
)
GO
CREATE TABLE [KITTING] (
    [REV] varchar(50) NOT NULL,
    [PARTNO] varchar(50) NOT NULL,
    [DESC1] varchar(max) NOT NULL,
    [USAGE] float NULL,
    [SPQ] float NULL,
    [OPERATOR] varchar(50) NOT NULL,
    [KITTINGDATE] datetime NOT NULL,
    [QTY] float NULL,
    [FEEDER] varchar(50) NULL,
    [ACCOUNT] varchar(50) NULL,
    [MACHINE] varchar(50) NULL,
    [MODEL] varchar(50) NULL,
    [TYPE] varchar(50) NULL,
    [LINE] varchar(50) NULL,
    [EOH] varchar(50) NULL
)
GO
CREATE TABLE [kmounting_hist] (
    [KMTDATE] datetime NULL,
    [KMTMACHINE] nvarchar(50) NULL,
    [KMTREVISION] nvarchar(50) NULL,
    [KMTFEEDER] nvarchar(50) NULL,
    [KMTPARTNO] nvarchar(50) NULL,
    [KMTQTY] int NULL,
    [KMTLOT] nvarchar(50) NULL,
    [KMTOPERATOR] nvarchar(50) NULL,
    [KMTVERIFY] int NULL,
    [KMT3PL] nvarchar(50) NULL
)
GO
CREATE TABLE [KSEQ_HISTORY] (
    [LineNum] nvarchar(50) NULL,
    [ModelRev] nvarchar(50) NULL,
    [MaterialID] nvarchar(50) NULL,
    [JalvivexPN] nvarchar(50) NULL,
    [SequenceNo] nvarchar(50) NULL,
    [Result] nvarchar(10) NULL,
    [ScannedBy] nvarchar(50) NULL,
    [DateScan] datetime NULL
)
GO
CREATE TABLE [KPORT] (
    [KLine] nvarchar(50) NOT NULL,
    [KPortnum] nvarchar(255) NOT NULL
)
GO
CREATE TABLE [RelayCom] (
    [LineId] nvarchar(50) NOT NULL,
    [ComPort] nvarchar(255) NOT NULL
)
GO
CREATE TABLE [kanban_line] (
    [line] nvarchar(50) NOT NULL
)
GO
CREATE TABLE [makerCode] (
    [Jalvivex_PN] nvarchar(50) NOT NULL,
    [makerCode] nvarchar(50) NOT NULL,
    [Description] nvarchar(255) NULL
)
GO
CREATE TABLE [MAKERCODELIST_KANBAN] (
    [makerCode] nvarchar(50) NULL
)
GO
CREATE TABLE [partsprep] (
    [Jalvivex_PN] nvarchar(50) NOT NULL,
    [MakerCode] nvarchar(50) NULL
)
GO
-- Solvimex_kanban
CREATE TABLE [Solvimex_kanban].[dbo].[PartsRecords] (
    [SerialNum] nvarchar(50) NOT NULL,
    [JalvivexPN] nvarchar(50) NOT NULL,
    [SolvimexPN] nvarchar(50) NOT NULL,
    [SupplierPN] nvarchar(50) NOT NULL,
    [Description] nvarchar(255) NOT NULL,
    [LotNo] nvarchar(50) NOT NULL,
    [Qty] int NOT NULL,
    [Status] nvarchar(20) NOT NULL,
    [MFGDate] datetime NOT NULL,
    [RCVDate] datetime NOT NULL,
    [PrintedDate] datetime NOT NULL,
    [PrintedBy] nvarchar(50) NOT NULL,
    [Remarks] nvarchar(255) NOT NULL,
    [ModelCode] nvarchar(50) NOT NULL,
    [MakerCode] nvarchar(50) NOT NULL,
    [Family] nvarchar(50) NOT NULL,
    [ThawDate] datetime NOT NULL,
    [InvoiceNum] nvarchar(50) NULL
)
GO
CREATE TABLE [Solvimex_kanban].[dbo].[PartsLog] (
    [MaterialID] nvarchar(50) NULL,
    [JalvivexPN] nvarchar(50) NULL,
    [Description] nvarchar(255) NULL,
    [Supplier] nvarchar(50) NULL,
    [LotNo] nvarchar(50) NULL,
    [qty] int NULL,
    [Status] nvarchar(20) NULL,
    [family] nvarchar(50) NULL,
    [line] nvarchar(50) NULL,
    [rev] nvarchar(50) NULL,
    [lastupdated] datetime NULL,
    [lastupdatedby] nvarchar(50) NULL
)
GO
CREATE TABLE [Solvimex_kanban].[dbo].[partsPrepLog] (
    [lot_no] nvarchar(50) NULL,
    [status] nvarchar(20) NULL,
    [part_no] nvarchar(50) NULL,
    [lastupdatedby] nvarchar(50) NULL,
    [lastupdate] datetime NULL,
    [maker] nvarchar(50) NULL,
    [lot] nvarchar(50) NULL,
    [quantity] int NULL,
    [model] nvarchar(50) NULL,
    [line] nvarchar(50) NULL,
    [received] nvarchar(50) NULL
)
GO
CREATE TABLE [Solvimex_kanban].[dbo].[PartsThreshold] (
    [part_number] nvarchar(50) NOT NULL,
    [line2] int NULL,
    [line3] int NULL,
    [line4] int NULL,
    [line5] int NULL,
    [line6] int NULL
)
GO
CREATE TABLE [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] (
    [KSACCOUNT] nvarchar(50) NULL,
    [KSQREVISION] nvarchar(50) NULL,
    [KSQMACHINE] nvarchar(50) NULL,
    [KSQPCBSIDE] nvarchar(50) NULL,
    [KSQPREPBY] nvarchar(50) NULL,
    [KSQCHECKBY] nvarchar(50) NULL,
    [KSQCHKDATE] datetime NULL,
    [KSQMODEL] nvarchar(50) NULL,
    [KUPDTTIME] datetime NULL,
    [KSQSTATUS] int NULL,
    [KSQLINE] int NULL,
    [KSEQUENCENO] nvarchar(50) NULL
)
GO
CREATE TABLE [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] (
    [KSQMODULE] nvarchar(50) NULL,
    [KSQFEEDERNO] nvarchar(50) NULL,
    [KSQFEEDERTYP] nvarchar(50) NULL,
    [KSQPARTNO] nvarchar(50) NULL,
    [KSQTOPSDLOC] nvarchar(255) NULL,
    [KSQFSBSQTY] int NULL,
    [KSQDESC1] nvarchar(255) NULL,
    [KSQDESC2] nvarchar(255) NULL,
    [KSQTOPMARK] nvarchar(255) NULL,
    [KSQREMARKS] nvarchar(255) NULL,
    [KSEQUENCENO] nvarchar(50) NULL
)
GO
CREATE TABLE [Solvimex_kanban].[dbo].[KSETTINGS] (
    [set_id] int IDENTITY(1,1) NOT NULL,
    [line] int NOT NULL,
    [ksequence] nvarchar(50) NOT NULL
)
GO
CREATE TABLE [Solvimex_kanban].[dbo].[KMOUNTING] (
    [KMTDATE] datetime NULL,
    [KMTMACHINE] nvarchar(50) NULL,
    [KMTREVISION] nvarchar(50) NULL,
    [KMTFEEDER] nvarchar(50) NULL,
    [KMTPARTNO] nvarchar(50) NULL,
    [KMTQTY] int NULL,
    [KMTLOT] nvarchar(50) NULL,
    [KMTOPERATOR] nvarchar(50) NULL,
    [KMTVERIFY] int NULL,
    [KMT3PL] nvarchar(50) NULL,
    [KSEQUENCENO] nvarchar(50) NULL,
    [KMTLABEL] nvarchar(50) NULL
)
GO
CREATE TABLE [Solvimex_kanban].[dbo].[KMOUNTING_ARCHIVE] (
    [KMTDATE] datetime NULL,
    [KMTMACHINE] nvarchar(50) NULL,
    [KMTREVISION] nvarchar(50) NULL,
    [KMTFEEDER] nvarchar(50) NULL,
    [KMTPARTNO] nvarchar(50) NULL,
    [KMTQTY] int NULL,
    [KMTLOT] nvarchar(50) NULL,
    [KMTOPERATOR] nvarchar(50) NULL,
    [KMTVERIFY] int NULL,
    [KMT3PL] nvarchar(50) NULL,
    [KSEQUENCENO] nvarchar(50) NULL,
    [KMTLABEL] nvarchar(50) NULL
)
GO
-- Solvimex_cats
CREATE TABLE [Solvimex_cats].[dbo].[model] (
    [modelno] nvarchar(50) NOT NULL,
    [modelDesc1] nvarchar(200) NULL,
    [modelFamily] nvarchar(50) NULL,
    [minRev] nvarchar(10) NULL,
    [latestRev] nvarchar(10) NULL,
    [active] int NULL
)
GO
-- KANBAN
CREATE TABLE [KANBAN].[dbo].[PLANTS] (
    [plantCode] nvarchar(50) NOT NULL,
    [plantName] nvarchar(50) NOT NULL,
    [createdby] nvarchar(50) NULL,
    [createddate] datetime NULL
)
GO
INSERT INTO [KANBAN].[dbo].[PLANTS] VALUES ('P1', 'Plant 1', 'admin', getdate())
GO
-- I-Report (linked server), database SYS21
CREATE TABLE [I-Report].[SYS21].[dbo].[Item_Costing] (
    [Item_Code] nvarchar(50) NOT NULL
)
GO
-- Solvimex2: the names under which the code reaches the tables above
CREATE SYNONYM [PartsRecords] FOR [Solvimex_kanban].[dbo].[PartsRecords]
GO
CREATE SYNONYM [PartsLog] FOR [Solvimex_kanban].[dbo].[PartsLog]
GO
CREATE SYNONYM [PartsPrepLog] FOR [Solvimex_kanban].[dbo].[partsPrepLog]
GO
CREATE SYNONYM [PartsThreshold] FOR [Solvimex_kanban].[dbo].[PartsThreshold]
GO
CREATE SYNONYM [KSEQUENCE_HEADER] FOR [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER]
GO
CREATE SYNONYM [KSEQUENCE_DETAIL] FOR [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL]
GO
CREATE SYNONYM [KMOUNTING] FOR [Solvimex_kanban].[dbo].[KMOUNTING]
GO
CREATE SYNONYM [model] FOR [Solvimex_cats].[dbo].[model]
GO
CREATE SYNONYM [Plants] FOR [KANBAN].[dbo].[PLANTS]
GO
