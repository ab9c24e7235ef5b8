-- A small sample company for the Persian year 1403 (2024-03-20 .. 2025-03-20). Run after schema.sql.

-- Accounts on four levels; RemSumCredit NULL means the user may not see the account.
INSERT INTO AccList VALUES
 (1, 1, 0, 0, 0, '1', 'دارایی های جاری', 0),
 (2, 2, 0, 0, 0, '2', 'بدهی های جاری', 0),
 (3, 3, 0, 0, 0, '3', 'حقوق صاحبان سرمایه', 0),
 (4, 4, 0, 0, 0, '4', 'درآمدها', 0),
 (5, 5, 0, 0, 0, '5', 'هزینه ها', 0),
 (6, 6, 0, 0, 0, '6', 'کالاها', 0),
 (101, 1, 101, 0, 0, '1-01', 'صندوق', 0),
 (102, 1, 102, 0, 0, '1-02', 'بانک ها', 0),
 (103, 1, 103, 0, 0, '1-03', 'حساب های دریافتنی', 0),
 (104, 1, 104, 0, 0, '1-04', 'موجودی کالا', 0),
 (105, 1, 105, 0, 0, '1-05', 'اسناد دریافتنی', 0),
 (201, 2, 201, 0, 0, '2-01', 'حساب های پرداختنی', 0),
 (301, 3, 301, 0, 0, '3-01', 'سرمایه', 0),
 (401, 4, 401, 0, 0, '4-01', 'فروش کالا', 0),
 (501, 5, 501, 0, 0, '5-01', 'هزینه های اداری', 0),
 (601, 6, 601, 0, 0, '6-01', 'غلات', 0),
 (1001, 1, 102, 1001, 0, '1-02-001', 'بانک ملی', 0),
 (1002, 1, 103, 1002, 0, '1-03-001', 'مشتریان', 0),
 (1003, 2, 201, 1003, 0, '2-01-001', 'فروشندگان کالا', 0),
 (1004, 6, 601, 1004, 0, '6-01-001', 'ذرت', 0),
 (1005, 6, 601, 1005, 0, '6-01-002', 'سویا', 0),
 (10001, 1, 103, 1002, 10001, '1-03-001-01', 'فروشگاه رضایی', 0),
 (10002, 1, 103, 1002, 10002, '1-03-001-02', 'شرکت نوین', 0),
 (10003, 2, 201, 1003, 10003, '2-01-001-01', 'بازرگانی احمدی', 0),
 (10004, 1, 103, 1002, 10004, '1-03-001-03', 'حساب محرمانه', NULL);

INSERT INTO CostCenter VALUES (1, '01', 'اداری'), (2, '02', 'فروش');
INSERT INTO Project VALUES (1, '01', 'انبار مرکزی'), (2, '02', 'نوسازی دفتر');

-- admin: every report right; guest: none; viewer: the show rights only.
INSERT INTO Users VALUES (1, 'admin', 1023), (2, 'guest', 0), (3, 'viewer', 341);

INSERT INTO AppConfig VALUES
 ('Company', 'TarikhMask', '####/##/##'),
 ('Company', 'TarikhShamsi', 'True'),
 ('Company', 'TarikhBaGharn', 'True'),
 ('Company', 'PriceUnit', 'ریال'),
 ('DefDocument', 'ShowCostCenter', 'True'),
 ('DefDocument', 'ShowProject', 'True'),
 ('DefDocument', 'CostCenter', 'مرکز هزینه'),
 ('DefDocument', 'Project', 'پروژه'),
 ('Global', 'JournalFactorNumShow', '1'),
 ('Global', 'ChangeDigitShapes', 'False'),
 ('Global', 'ShowConstDescInJournal', 'True'),
 ('Global', 'ShowConstDescInLedgers', 'True'),
 ('Global', 'ShowDocDescInJournal', 'True'),
 ('Global', 'LedgerDailyRowsFixed', 'False'),
 ('Global', 'LedgerRowsFixed', 'False'),
 ('Global', 'LedgerDailyRows', '30'),
 ('Global', 'BookShowRowInPage', 'True'),
 ('Warehouse', 'UseUnit2', 'True');

-- Documents (ID, Number, UserNumber, DocDate, Flags, IsPermanent) and their items
-- (ItemID, account path, Credit, Debit, Description, CostCenter, Project, RelationID, ShowOrder).
INSERT INTO AccDocumentGoods VALUES
 -- 1403/01/01 opening (initial, permanent)
 (1, 1, 1, '2024-03-20 00:00:00', 2, 1, 11, 1, 101, 0, 0, 0, 50000000, 'موجودی اول دوره صندوق', NULL, NULL, 0, 1),
 (1, 1, 1, '2024-03-20 00:00:00', 2, 1, 12, 1, 102, 1001, 0, 0, 200000000, 'موجودی اول دوره بانک', NULL, NULL, 0, 2),
 (1, 1, 1, '2024-03-20 00:00:00', 2, 1, 13, 3, 301, 0, 0, 250000000, 0, 'سرمایه اول دوره', NULL, NULL, 0, 3),
 -- 1403/01/15 purchase of corn on credit (purchase factor 1)
 (2, 2, 2, '2024-04-03 00:00:00', 1, 0, 21, 1, 104, 0, 0, 0, 15000000, 'خرید ذرت', 1, 1, 0, 1),
 (2, 2, 2, '2024-04-03 00:00:00', 1, 0, 22, 2, 201, 1003, 10003, 15000000, 0, 'خرید نسیه ذرت - فاکتور 1', 1, 1, 1, 2),
 -- 1403/02/10 sale of corn on credit (sell factor 1)
 (3, 3, 3, '2024-04-29 00:00:00', 1, 0, 31, 1, 103, 1002, 10001, 0, 8000000, 'فروش نسیه ذرت به فروشگاه رضایی', 2, 1, 1, 1),
 (3, 3, 3, '2024-04-29 00:00:00', 1, 0, 32, 4, 401, 0, 0, 8000000, 0, 'فروش ذرت', 2, 1, 1, 2),
 -- 1403/02/20 a cheque received from the customer
 (4, 4, 4, '2024-05-09 00:00:00', 1, 0, 41, 1, 105, 0, 0, 0, 8000000, 'چک شماره 123456 سررسید 1403/04/15 بانک ملی', NULL, NULL, 2, 1),
 (4, 4, 4, '2024-05-09 00:00:00', 1, 0, 42, 1, 103, 1002, 10001, 8000000, 0, 'دریافت چک از فروشگاه رضایی', NULL, NULL, 0, 2),
 -- 1403/03/05 freight paid in cash
 (5, 5, 5, '2024-05-25 00:00:00', 1, 0, 51, 5, 501, 0, 0, 0, 2500000, 'هزینه حمل', 1, 1, 0, 1),
 (5, 5, 5, '2024-05-25 00:00:00', 1, 0, 52, 1, 101, 0, 0, 2500000, 0, 'پرداخت نقدی هزینه حمل', 1, 1, 0, 2),
 -- 1403/03/25 a note
 (6, 6, 6, '2024-06-14 00:00:00', 0, 0, 61, 5, 501, 0, 0, 0, 1000000, 'یادداشت: هزینه تعمیرات', 1, 2, 0, 1),
 (6, 6, 6, '2024-06-14 00:00:00', 0, 0, 62, 1, 102, 1001, 0, 1000000, 0, 'یادداشت: پرداخت از بانک', 1, 2, 0, 2),
 -- 1403/05/10 purchase of soy and corn paid by bank
 (7, 7, 7, '2024-07-31 00:00:00', 1, 0, 71, 1, 104, 0, 0, 0, 15000000, 'خرید سویا', NULL, 1, 0, 1),
 (7, 7, 7, '2024-07-31 00:00:00', 1, 0, 72, 1, 104, 0, 0, 0, 9600000, 'خرید ذرت', NULL, 1, 0, 2),
 (7, 7, 7, '2024-07-31 00:00:00', 1, 0, 73, 1, 102, 1001, 0, 24600000, 0, 'پرداخت از بانک ملی', NULL, NULL, 0, 3),
 -- 1403/08/01 sale of soy on credit
 (8, 8, 8, '2024-10-22 00:00:00', 1, 0, 81, 1, 103, 1002, 10002, 0, 6400000, 'فروش نسیه سویا به شرکت نوین', 2, NULL, 0, 1),
 (8, 8, 8, '2024-10-22 00:00:00', 1, 0, 82, 4, 401, 0, 0, 6400000, 0, 'فروش سویا', 2, NULL, 0, 2),
 -- 1403/12/29 closing
 (9, 9, 9, '2025-03-19 00:00:00', 3, 0, 91, 4, 401, 0, 0, 0, 14400000, 'بستن حساب فروش', NULL, NULL, 0, 1),
 (9, 9, 9, '2025-03-19 00:00:00', 3, 0, 92, 5, 501, 0, 0, 3500000, 0, 'بستن حساب هزینه ها', NULL, NULL, 0, 2),
 (9, 9, 9, '2025-03-19 00:00:00', 3, 0, 93, 3, 301, 0, 0, 10900000, 0, 'سود سال', NULL, NULL, 0, 3);

-- Goods lines (ID, DocItemID, goods account, Quantity kg, Quantity2 sacks, Price, TimeType, Time).
INSERT INTO AccSelAndBuyForm1 VALUES
 (1, 21, 6, 601, 1004, 0, 1000, 20, 15000, 0, 30),
 (2, 32, 6, 601, 1004, 0, 400, 8, 20000, 1, 2),
 (3, 71, 6, 601, 1005, 0, 500, 10, 30000, -1, 0),
 (4, 72, 6, 601, 1004, 0, 600, 12, 16000, 0, 10),
 (5, 82, 6, 601, 1005, 0, 200, 4, 32000, 0, 20);

-- Sell factor 1 of document 3: corn ordered; the customer pays 45 days later.
INSERT INTO AccSellFactor VALUES (1, 6, 601, 1004, 0, 4, 401, 0, 0, 1, 103, 1002, 10001, 1, 1, 2, 45);
INSERT INTO AccSellFactorTrucks VALUES (1, 1, 32, 3, 1);

-- Purchase factor 1 of document 2: on credit, paid 60 days later.
INSERT INTO AccFactor VALUES (1, 1, 60, 2, 201, 1003, 10003);
INSERT INTO AccFactorDetail VALUES (1, 1, 2, 1);

INSERT INTO AccDocRelatedObject VALUES (22, 10, 1), (31, 7, 1), (41, 1, 1);
