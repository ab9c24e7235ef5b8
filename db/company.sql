-- What both sample companies share: accounts, cost centres, projects, users and settings. Run after schema.sql.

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

