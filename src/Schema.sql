-- Tables of Hanumaan Jyotish (SQL Server). Its texts are typed for the "FS Hindi" font.
-- ShlokDtl: one row a topic, read by the File menu's forty topics through their ID.
CREATE TABLE ShlokDtl (ID int NOT NULL PRIMARY KEY, S_Q nvarchar(4000), Shlok nvarchar(4000), Dtl nvarchar(4000));
-- H_S_1: the answers of all five Hanuman screens; HS is the screen, ID the cell.
CREATE TABLE H_S_1 (HS int NOT NULL, ID int NOT NULL, Ans nvarchar(4000), PRIMARY KEY (HS, ID));
