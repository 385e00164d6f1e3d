-- Stand-in for the archive of Abaco, the accounting program CU2024 imports companies and section H from
-- (basModulo.ApriDBAbaco opens Abaco.db in the folder of the setting AbacoUI or AbaAziendale\Costanti\CartellaProgramma).
-- Only the tables and columns the code reads (frmImportAziendaAbaco, frmModello.ImportQuadroH_Da_Abaco); types follow that use and the
-- ADODB stand-in: BIT -> Boolean, MONEY -> Decimal, DATETIME -> Date, TEXT -> String.
-- Dates are written 'YYYY-MM-DD 00:00:00', as the ADODB stand-in turns the code's #MM/dd/yyyy# literals.

-- Companies kept by Abaco (the one coded BASE is never listed); CodiceAz is the company's CodiceAna.
CREATE TABLE Aziende (
  CodiceAz TEXT PRIMARY KEY
);

-- Master data of companies and payees.
CREATE TABLE Anagrafiche (
  CodiceAna TEXT PRIMARY KEY,
  CodiceFiscale TEXT,
  RagioneSociale TEXT,
  Nome TEXT,
  Persona BIT DEFAULT 0,
  Comune TEXT,
  Provincia TEXT,
  CAP TEXT,
  Indirizzo TEXT,
  NumeroCivico TEXT,
  Telefono1 TEXT,
  Email TEXT
);

-- Personal data of the payees who are natural persons.
CREATE TABLE AnaPerFis (
  CodiceAna TEXT PRIMARY KEY,
  CodiceFiscale TEXT,
  Cognome TEXT,
  Nome TEXT,
  Sesso TEXT,
  DataNascita DATETIME,
  ComuneNascita TEXT,
  Provincia TEXT,
  ProvinciaNascita TEXT,
  Comune TEXT
);

-- Withholding-tax movements of a company (CODICEAZ) for a payee (CodiceAna): 'R' withheld, 'G' the matching
-- movement for the same invoice. TipoSommaNonSoggetta* hold the code (0 to 24) of the sum not subject to tax.
CREATE TABLE MovRA (
  CODICEAZ TEXT,
  CodiceAna TEXT,
  TipoTributo TEXT,
  DataOperazione DATETIME,
  AzioneSuRitenuta TEXT,
  NumeroFattura TEXT,
  DataFattura DATETIME,
  TotaleCorrisposto MONEY,
  TipoSommaNonSoggetta TEXT,
  SommaNonSoggetta MONEY,
  TipoSommaNonSoggettaForfettari TEXT,
  SommaNonSoggettaForfettari MONEY,
  QuotaProvvigioni MONEY,
  SommaNonSoggettaConv MONEY,
  SpeseAnticipate MONEY,
  Imponibile MONEY,
  ImportoRitenuta MONEY,
  RitenutaSospesa MONEY
);
