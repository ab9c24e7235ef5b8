-- Goods totals of one account (zero levels match any) in the documents listed in @DocIDs ("1,2,3"):
-- quantities of the goods items (AccSelAndBuyForm1 rows of the goods account; zero levels match any)
-- on its credit and debit side, in the first and second unit, and the mean prices (amount / quantity, 0 for no quantity).
SELECT IFNULL(SUM(CASE WHEN d.Credit > 0 THEN g.Quantity END), 0) AS Credit,
       IFNULL(SUM(CASE WHEN d.Debit > 0 THEN g.Quantity END), 0) AS Debit,
       IFNULL(SUM(CASE WHEN d.Credit > 0 THEN g.Quantity2 END), 0) AS Credit2,
       IFNULL(SUM(CASE WHEN d.Debit > 0 THEN g.Quantity2 END), 0) AS Debit2,
       IFNULL(1.0 * SUM(CASE WHEN d.Debit > 0 THEN g.Quantity * g.Price END) / NULLIF(SUM(CASE WHEN d.Debit > 0 THEN g.Quantity END), 0), 0) AS BuyMean,
       IFNULL(1.0 * SUM(CASE WHEN d.Credit > 0 THEN g.Quantity * g.Price END) / NULLIF(SUM(CASE WHEN d.Credit > 0 THEN g.Quantity END), 0), 0) AS SellMean,
       IFNULL(1.0 * SUM(CASE WHEN d.Debit > 0 THEN g.Quantity * g.Price END) / NULLIF(SUM(CASE WHEN d.Debit > 0 THEN g.Quantity2 END), 0), 0) AS BuyMean2,
       IFNULL(1.0 * SUM(CASE WHEN d.Credit > 0 THEN g.Quantity * g.Price END) / NULLIF(SUM(CASE WHEN d.Credit > 0 THEN g.Quantity2 END), 0), 0) AS SellMean2
FROM AccDocumentGoods d JOIN AccSelAndBuyForm1 g ON g.DocItemID = d.ItemID
WHERE (@TotalID = 0 OR d.TotalID = @TotalID) AND (@ControlID = 0 OR d.ControlID = @ControlID)
  AND (@DetailID1 = 0 OR d.DetailID1 = @DetailID1) AND (@DetailID2 = 0 OR d.DetailID2 = @DetailID2)
  AND (@GoodsTotalID = 0 OR g.TotalID = @GoodsTotalID) AND (@GoodsControlID = 0 OR g.ControlID = @GoodsControlID)
  AND (@GoodsDetailID1 = 0 OR g.DetailID1 = @GoodsDetailID1) AND (@GoodsDetailID2 = 0 OR g.DetailID2 = @GoodsDetailID2)
  AND ',' || REPLACE(@DocIDs, ' ', '') || ',' LIKE '%,' || d.ID || ',%';
