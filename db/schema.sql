-- The company database (SQLite DDL with SQL Server type names; the SQL Server stand-in sends each column as its declared type).

-- One row per account of each level; IDs are unique over all levels (see contracts).
CREATE TABLE AccList (ID bigint PRIMARY KEY, TotalID bigint, ControlID bigint, DetailID1 bigint, DetailID2 bigint,
    Code nvarchar(50), Title nvarchar(200), RemSumCredit decimal(18,4) NULL);
CREATE VIEW AccTotal AS SELECT ID, Code, Title FROM AccList WHERE ControlID = 0 AND DetailID1 = 0 AND DetailID2 = 0;

CREATE TABLE CostCenter (ID bigint PRIMARY KEY, Code nvarchar(50), Title nvarchar(200));
CREATE TABLE Project (ID bigint PRIMARY KEY, Code nvarchar(50), Title nvarchar(200));

-- Reports: two bits a book, show then print (level 1 1/2, level 2 4/8, level 3 16/32, level 4 64/128, journal 256/512).
CREATE TABLE Users (ID bigint PRIMARY KEY, UserName nvarchar(50), Reports bigint);

-- The company settings: Section in (Company, DefDocument, Global, Warehouse), Name = the setting, Value as text.
CREATE TABLE AppConfig (Section nvarchar(50), Name nvarchar(50), Value nvarchar(400));

-- The document items, one row per item with its document's header fields.
-- Flags: 0 note, 1 normal, 2 initial, 3 closing.
CREATE TABLE AccDocumentGoods (ID bigint, Number bigint, UserNumber bigint, DocDate datetime, Flags int, IsPermanent bit,
    ItemID bigint PRIMARY KEY, TotalID bigint, ControlID bigint, DetailID1 bigint, DetailID2 bigint,
    Credit decimal(18,4), Debit decimal(18,4), Description nvarchar(400), CostCenter bigint, Project bigint,
    RelationID int, ShowOrder int);

-- Filled by procedure CreateBreifByDateNumbers: the period number and start date of each document.
CREATE TABLE AccBreifByDate (ID bigint PRIMARY KEY, TempNumber bigint, TempDate datetime);

CREATE VIEW AccDocumentGoodsPhase2 AS
SELECT d.*, FARSI_DATE2(d.DocDate) AS DocDatePer, 0 AS Selected,
    t.Code AS TotalCode, c.Code AS ControlCode, d1.Code AS DetailCode1, d2.Code AS DetailCode,
    COALESCE(d2.Title, d1.Title, c.Title, t.Title) AS AccTitle, b.TempNumber, b.TempDate
FROM AccDocumentGoods d
    LEFT JOIN AccList t ON t.ID = d.TotalID
    LEFT JOIN AccList c ON c.ID = d.ControlID AND d.ControlID <> 0
    LEFT JOIN AccList d1 ON d1.ID = d.DetailID1 AND d.DetailID1 <> 0
    LEFT JOIN AccList d2 ON d2.ID = d.DetailID2 AND d.DetailID2 <> 0
    LEFT JOIN AccBreifByDate b ON b.ID = d.ID;

-- Goods lines of document items: the goods account, quantity (Quantity2 in the second unit), unit price,
-- and the payment term (TimeType 0 days, 1 months; Time the count).
CREATE TABLE AccSelAndBuyForm1 (ID bigint PRIMARY KEY, DocItemID bigint, TotalID bigint, ControlID bigint, DetailID1 bigint, DetailID2 bigint,
    Quantity decimal(18,4), Quantity2 decimal(18,4), Price decimal(18,4), TimeType int, Time int);

-- Sell factors: the ordered goods account, the seller and buyer accounts and their payment terms
-- (types 1, 10 months; 2, 4, 6, 7, 11 days).
CREATE TABLE AccSellFactor (ID bigint PRIMARY KEY, OrderTotalID bigint, OrderControlID bigint, OrderDetailID1 bigint, OrderDetailID2 bigint,
    SellerTotalID bigint, SellerControlID bigint, SellerDetailID1 bigint, SellerDetailID2 bigint,
    BuyerTotalID bigint, BuyerControlID bigint, BuyerDetailID1 bigint, BuyerDetailID2 bigint,
    BuyType int, BuyTime int, SellType int, SellTime int);
-- The document items of a sell factor: DocHeaderID is the document, DocItemRelationID the items' RelationID.
CREATE TABLE AccSellFactorTrucks (ID bigint PRIMARY KEY, SellFactorID bigint, DocItemID bigint, DocHeaderID bigint, DocItemRelationID int);
CREATE VIEW ViwSellFactorDetail AS
SELECT t.DocHeaderID AS TrucksDocHeaderID, t.DocItemRelationID AS TrucksDocItemRelationID,
    f.SellerTotalID, f.SellerControlID, f.SellerDetailID1, f.SellerDetailID2,
    f.BuyerTotalID, f.BuyerControlID, f.BuyerDetailID1, f.BuyerDetailID2, f.BuyType, f.BuyTime, f.SellType, f.SellTime
FROM AccSellFactorTrucks t JOIN AccSellFactor f ON f.ID = t.SellFactorID;

-- Purchase factors: PayType 1 = on credit, PayTime days after the document; the person's account.
CREATE TABLE AccFactor (ID bigint PRIMARY KEY, PayType int, PayTime int,
    PersonTotalID bigint, PersonControlID bigint, PersonDetailID1 bigint, PersonDetailID2 bigint);
-- DocItemID holds the document item's ID and DocItemRelationID its RelationID.
CREATE TABLE AccFactorDetail (ID bigint PRIMARY KEY, FactorID bigint, DocItemID bigint, DocItemRelationID int);

-- The object a document item belongs to. ObjectType: 0 none, 1 ChequeIn, 2 ChequeInCash, 3 ChequeInReturn, 4 ChequeOut,
-- 5 ChequeOutCash, 6 ChequeOutReturn, 7 SellFactor, 8 SellFactorTrucks, 9 Warehouse, 10 Factor, 11 FactorBreif.
CREATE TABLE AccDocRelatedObject (DocItemID bigint, ObjectType int, ObjectID bigint);
