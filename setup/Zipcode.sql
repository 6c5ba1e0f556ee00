-- Zipcode.dat (Exe\Zipcode.dat): postal codes for 011's address fill (SELECT 住所 FROM [M_郵便番号]
-- WHERE 郵便番号=@郵便番号, the code as 'NNN-NNNN'). A few rows; the full list is not shipped.
-- Run: sqlite3 Zipcode.dat < setup/Zipcode.sql
CREATE TABLE [M_郵便番号] ([郵便番号] TEXT, [住所] TEXT);
INSERT INTO [M_郵便番号] VALUES('380-0836', '長野県長野市南県町');
INSERT INTO [M_郵便番号] VALUES('380-0921', '長野県長野市栗田');
INSERT INTO [M_郵便番号] VALUES('390-0811', '長野県松本市中央');
INSERT INTO [M_郵便番号] VALUES('392-0027', '長野県諏訪市湖岸通り');
INSERT INTO [M_郵便番号] VALUES('100-0001', '東京都千代田区千代田');
