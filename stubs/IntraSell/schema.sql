-- Stand-in for the ERP's database schema: only the tables and columns that Magento2Sync and the
-- ERP library stand-ins read or write.
CREATE TABLE buchvorgang (
  Nummer INT NOT NULL,
  Typ VARCHAR(10) NOT NULL,
  MandantNr INT,
  Status VARCHAR(50),
  Datum DATETIME,
  KundNr INT,
  KundNr2 INT,
  Summe DECIMAL(15,4),
  SummeMWST DECIMAL(15,4),
  SummeBrutto DECIMAL(15,4),
  Bezahlt TINYINT(1),
  Ausgedruckt TINYINT(1),
  Abgeschlossen TINYINT(1),
  ErstelltAm DATETIME,
  Woher VARCHAR(255),
  TransportMethode VARCHAR(255),
  ZahlungsMethode VARCHAR(255),
  Notiz TEXT,
  PRIMARY KEY (Nummer, Typ)
);

CREATE TABLE `buchvorgang-artikel` (
  ID INT NOT NULL,
  Nummer INT NOT NULL,
  Typ VARCHAR(10) NOT NULL,
  ArtNr INT,
  Bezeichnung VARCHAR(255),
  Stk DECIMAL(15,4),
  Preis_Netto DECIMAL(15,4),
  Preis_Brutto DECIMAL(15,4),
  MWST DECIMAL(15,4),
  ErstelltAm DATETIME,
  PRIMARY KEY (Nummer, Typ, ID)
);

CREATE TABLE ofAdressen (
  IDNR INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Email VARCHAR(255),
  Firma VARCHAR(255),
  Vorname VARCHAR(255),
  Name VARCHAR(255),
  Adresse VARCHAR(255),
  PLZ VARCHAR(20),
  Ort VARCHAR(255),
  Land VARCHAR(10),
  Tel VARCHAR(50)
);

CREATE TABLE `ofAdressen-weitere` (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  IDNR INT NOT NULL,
  Typ VARCHAR(10),
  Firma VARCHAR(255),
  Vorname VARCHAR(255),
  Name VARCHAR(255),
  Adresse VARCHAR(255),
  PLZ VARCHAR(20),
  Ort VARCHAR(255),
  Land VARCHAR(10)
);

CREATE TABLE grArtikel (
  ArtNr INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Bezeichnung VARCHAR(255),
  Quelle VARCHAR(50),
  QuelleID VARCHAR(255),
  PreisNetto DECIMAL(15,4),
  PreisBrutto DECIMAL(15,4),
  MWST DECIMAL(15,4)
);
