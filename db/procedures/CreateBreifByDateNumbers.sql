-- Numbers the periods of @DAYS days from @StartDate: each document gets the number (1 = the period
-- starting at @StartDate, earlier periods 0, -1, ...) and the start date of its period.
DELETE FROM AccBreifByDate;
INSERT INTO AccBreifByDate (ID, TempNumber, TempDate)
SELECT ID, n + 1, datetime(date(@StartDate), (n * @DAYS) || ' days')
FROM (SELECT ID, CAST(x AS INTEGER) - (x < CAST(x AS INTEGER)) AS n
      FROM (SELECT DISTINCT ID, (julianday(date(DocDate)) - julianday(date(@StartDate))) / @DAYS AS x FROM AccDocumentGoods));
