-- A smaller sample company for the Persian year 1402 (2023-03-21 .. 2024-03-19), for combined reports: its documents. Run after schema.sql and company.sql.

-- Documents (ID, Number, UserNumber, DocDate, Flags, IsPermanent) and their items
-- (ItemID, account path, Credit, Debit, Description, CostCenter, Project, RelationID, ShowOrder).
INSERT INTO AccDocumentGoods VALUES
 -- 1402/01/01 opening (initial, permanent)
 (1, 1, 1, '2023-03-21 00:00:00', 2, 1, 11, 1, 101, 0, 0, 0, 20000000, 'موجودی اول دوره صندوق', NULL, NULL, 0, 1),
 (1, 1, 1, '2023-03-21 00:00:00', 2, 1, 12, 1, 102, 1001, 0, 0, 180000000, 'موجودی اول دوره بانک', NULL, NULL, 0, 2),
 (1, 1, 1, '2023-03-21 00:00:00', 2, 1, 13, 3, 301, 0, 0, 200000000, 0, 'سرمایه اول دوره', NULL, NULL, 0, 3),
 -- 1402/06/15 sale of corn for cash
 (2, 2, 2, '2023-09-06 00:00:00', 1, 0, 21, 1, 101, 0, 0, 0, 5000000, 'فروش نقدی ذرت', 2, 1, 0, 1),
 (2, 2, 2, '2023-09-06 00:00:00', 1, 0, 22, 4, 401, 0, 0, 5000000, 0, 'فروش ذرت', 2, 1, 0, 2),
 -- 1402/12/29 closing
 (3, 3, 3, '2024-03-19 00:00:00', 3, 0, 31, 4, 401, 0, 0, 0, 5000000, 'بستن حساب فروش', NULL, NULL, 0, 1),
 (3, 3, 3, '2024-03-19 00:00:00', 3, 0, 32, 3, 301, 0, 0, 5000000, 0, 'سود سال', NULL, NULL, 0, 2);

INSERT INTO AccSelAndBuyForm1 VALUES (1, 22, 6, 601, 1004, 0, 250, 5, 20000, -1, 0);
