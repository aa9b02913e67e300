-- Schema of Facturation.sdf, the program's database (an SQLite file under the SQL Server Compact
-- stand-in of stubs/). The build makes the file from this text when the output folder has none.
-- Text columns are COLLATE NOCASE because SQL CE compares text without case.
CREATE TABLE Client (RS nvarchar(100) NOT NULL COLLATE NOCASE, Addresse nvarchar(200) COLLATE NOCASE, Tel nvarchar(100) COLLATE NOCASE, RIB nvarchar(100) COLLATE NOCASE, RC nvarchar(100) COLLATE NOCASE, nis nvarchar(100) COLLATE NOCASE, mf nvarchar(100) COLLATE NOCASE, id INTEGER PRIMARY KEY AUTOINCREMENT, DateE nvarchar(100) COLLATE NOCASE, Solde real, SoldeU real, Label nvarchar(100) COLLATE NOCASE, nart nvarchar(100) COLLATE NOCASE);
CREATE TABLE [user] (username nvarchar(100) NOT NULL UNIQUE COLLATE NOCASE, pass nvarchar(100) NOT NULL COLLATE NOCASE, Active bit NOT NULL, id INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE Factures (id nvarchar(100) NOT NULL PRIMARY KEY COLLATE NOCASE, DateF datetime NOT NULL, Somme real NOT NULL, IdClient nvarchar(50) NOT NULL COLLATE NOCASE, TVA nvarchar(50) NOT NULL COLLATE NOCASE, Timpbre nvarchar(50) NOT NULL COLLATE NOCASE, Remise real, Modep nvarchar(50) COLLATE NOCASE, Nchéque nvarchar(50) COLLATE NOCASE, DateCh datetime, Note nvarchar(100) COLLATE NOCASE, Tax nvarchar(100) COLLATE NOCASE);
CREATE TABLE DFactures (id nvarchar(50) NOT NULL COLLATE NOCASE, Désignation nvarchar(200) NOT NULL COLLATE NOCASE, Qte real NOT NULL, PU real NOT NULL, Remise real NOT NULL, Unite nvarchar(100) COLLATE NOCASE, tva bit, tax bit, valtva nvarchar(100) COLLATE NOCASE, valtax nvarchar(100) COLLATE NOCASE, PRIMARY KEY (id, Désignation));
CREATE TABLE HDevis (id nvarchar(100) NOT NULL COLLATE NOCASE, DateD datetime NOT NULL, IdClient int, Observation nvarchar(200) COLLATE NOCASE, HT real, TVA real, Type nvarchar(50) NOT NULL COLLATE NOCASE, Remise real, PRIMARY KEY (id, Type));
CREATE TABLE DDevis (id nvarchar(100) NOT NULL COLLATE NOCASE, Désignation nvarchar(200) NOT NULL COLLATE NOCASE, PrixU real, Quantité real, Remise real, Unité nvarchar(100) COLLATE NOCASE, tva bit, Montant real, Type nvarchar(50) NOT NULL COLLATE NOCASE, PRIMARY KEY (id, Désignation, Type));
CREATE TABLE logo (image image, id int);
-- The first login: user admin, password admin.
INSERT INTO [user] (username, pass, Active) VALUES ('admin', 'admin', 1);
