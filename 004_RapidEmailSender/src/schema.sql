-- The program's database, created in ApplicationData/ResData/RapidEmailSender.db on first use.
CREATE TABLE lists (ID INTEGER PRIMARY KEY, name TEXT);
CREATE TABLE addresses (ID INTEGER PRIMARY KEY, email TEXT, name TEXT, LastName TEXT, Company TEXT,
    listID INTEGER, active BOOLEAN, enabled BOOLEAN, subscrdate DATETIME);
CREATE TABLE Table1 (ID INTEGER PRIMARY KEY, HistoryDate DATETIME, Subject TEXT, List INTEGER,
    Total INTEGER, Sent INTEGER, Failed INTEGER, Complete TEXT);
