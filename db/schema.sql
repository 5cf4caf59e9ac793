-- Schema of the RubricaLannobex database, as the program's DataSet declares it.
-- Written for the MariaDB stand-in (sql_mode MSSQL); stubs/SqlServer/start-db.sh loads it.
CREATE DATABASE RubricaLannobex CHARACTER SET utf8mb4;
USE RubricaLannobex;

CREATE TABLE Anagrafica (
  IDAnagrafica BIGINT AUTO_INCREMENT PRIMARY KEY,
  Codice_Gestionale VARCHAR(50), Nominativo VARCHAR(250) NOT NULL,
  Indirizzo VARCHAR(250), Indirizzo_1 VARCHAR(250), CAP VARCHAR(50), Localita VARCHAR(250),
  Provincia VARCHAR(50), Nazione VARCHAR(50), Telefono_1 VARCHAR(50), Telefono_2 VARCHAR(50),
  Fax_1 VARCHAR(50), Fax_2 VARCHAR(50), Email_1 VARCHAR(250), Email_2 VARCHAR(250), Email_3 VARCHAR(250),
  Attivita LONGTEXT, Note LONGTEXT, WEB VARCHAR(250), Tipo_Preferenziale VARCHAR(50),
  Categoria VARCHAR(50), Sottocategoria VARCHAR(50), Partita_IVA VARCHAR(50), Codice_Fiscale VARCHAR(50),
  Banca VARCHAR(250), Agenzia VARCHAR(250), Conto_Corrente VARCHAR(250), IBAN VARCHAR(250), SWIFT VARCHAR(250),
  CIN VARCHAR(50), ABI VARCHAR(50), CAB VARCHAR(50), Fido DECIMAL(18,4), Valuta VARCHAR(50),
  Codice_CCIAA VARCHAR(50), Cellulare_1 VARCHAR(50), Cellulare_2 VARCHAR(50),
  Cancellato BOOLEAN NOT NULL DEFAULT 0,
  Telefono_3 VARCHAR(50), Cellulare_3 VARCHAR(50), Cellulare_4 VARCHAR(50), Cellulare_5 VARCHAR(50),
  Cellulare_6 VARCHAR(50), Fax_3 VARCHAR(50), Email_4 VARCHAR(250), WEB_2 VARCHAR(250), Rubrica_Originale LONGTEXT
);

CREATE TABLE Contatto (
  IDContatto BIGINT AUTO_INCREMENT PRIMARY KEY,
  Nominativo VARCHAR(250), Indirizzo VARCHAR(250), Indirizzo_1 VARCHAR(250), CAP VARCHAR(50),
  Localita VARCHAR(250), Provincia VARCHAR(50), Nazione VARCHAR(50), Telefono_1 VARCHAR(50), Telefono_2 VARCHAR(50),
  Cellulare_1 VARCHAR(50), Cellulare_2 VARCHAR(50), Fax_1 VARCHAR(50), Fax_2 VARCHAR(50),
  Email_1 VARCHAR(250), Email_2 VARCHAR(250), Email_3 VARCHAR(250),
  FK_Cliente BIGINT REFERENCES Anagrafica (IDAnagrafica),
  Tipo_Preferenziale VARCHAR(50), Attivita LONGTEXT, Cancellato BOOLEAN NOT NULL DEFAULT 0
);

CREATE TABLE Categoria (ID BIGINT AUTO_INCREMENT PRIMARY KEY, Codice VARCHAR(50), Descrizione VARCHAR(255));
CREATE TABLE SottoCategoria (ID BIGINT AUTO_INCREMENT PRIMARY KEY, Codice VARCHAR(50), Descrizione VARCHAR(255));
CREATE TABLE TipoPreferenziale (ID BIGINT AUTO_INCREMENT PRIMARY KEY, Codice VARCHAR(50), Descrizione VARCHAR(255));

CREATE TABLE Permessi (
  ID BIGINT AUTO_INCREMENT PRIMARY KEY, UserName VARCHAR(250), Ins BOOLEAN, `Mod` BOOLEAN, Canc BOOLEAN
);

-- Companies and contacts in one list; a contact carries its company's name.
CREATE VIEW AziendeContatti AS
  SELECT 'Azienda' AS Tipo, IDAnagrafica AS ID, Nominativo, Attivita, Indirizzo, Indirizzo_1, CAP, Localita,
         Provincia, Nazione, Telefono_1, Telefono_2, Cellulare_1, Cellulare_2, Fax_1, Fax_2,
         Email_1, Email_2, Email_3, Cancellato, NULL AS `Rif_ Azienda`
  FROM Anagrafica
  UNION ALL
  SELECT 'Contatto', c.IDContatto, c.Nominativo, c.Attivita, c.Indirizzo, c.Indirizzo_1, c.CAP, c.Localita,
         c.Provincia, c.Nazione, c.Telefono_1, c.Telefono_2, c.Cellulare_1, c.Cellulare_2, c.Fax_1, c.Fax_2,
         c.Email_1, c.Email_2, c.Email_3, c.Cancellato, a.Nominativo
  FROM Contatto c LEFT JOIN Anagrafica a ON a.IDAnagrafica = c.FK_Cliente;

-- The adapters read a new row's key back with SQL Server's SCOPE_IDENTITY().
CREATE FUNCTION SCOPE_IDENTITY() RETURNS BIGINT NOT DETERMINISTIC NO SQL RETURN LAST_INSERT_ID();
