-- The program's database on MariaDB, which stands in for the Access database the program was
-- written for. Dates are INT yyyyMMdd (Shc.SetData), flags BOOLEAN, IDs AUTO_INCREMENT.
CREATE TABLE Act (Id INT AUTO_INCREMENT PRIMARY KEY, ActivationKey VARCHAR(255), ControlKey VARCHAR(255));
CREATE TABLE nAccessi (ID INT AUTO_INCREMENT PRIMARY KEY, nAccessi INT NOT NULL DEFAULT 0);
CREATE TABLE Permessi (ID INT AUTO_INCREMENT PRIMARY KEY, Descrizione VARCHAR(50));
CREATE TABLE Utenti (ID INT AUTO_INCREMENT PRIMARY KEY, Nome VARCHAR(50), Cognome VARCHAR(50), UserID VARCHAR(20),
  Pwd VARCHAR(100), IDPermesso INT, Annotazioni VARCHAR(255), DataInserimento INT DEFAULT 0,
  Attivo BOOLEAN DEFAULT TRUE, Eliminato BOOLEAN DEFAULT FALSE);
CREATE TABLE Affissi (ID INT AUTO_INCREMENT PRIMARY KEY, Descrizione VARCHAR(100), CodFisc VARCHAR(16), PIva VARCHAR(11),
  Abilitato BOOLEAN DEFAULT TRUE);
CREATE TABLE Razze (ID INT AUTO_INCREMENT PRIMARY KEY, IDAffisso INT, Descrizione VARCHAR(100), Nota VARCHAR(255),
  Abilitato BOOLEAN DEFAULT TRUE);
CREATE TABLE Province (ID INT AUTO_INCREMENT PRIMARY KEY, Sigla VARCHAR(2), Descrizione VARCHAR(50));
CREATE TABLE Proprietari (ID INT AUTO_INCREMENT PRIMARY KEY, RagSoc VARCHAR(100), Cognome VARCHAR(50), Nome VARCHAR(50),
  CodFisc VARCHAR(16), Indirizzo VARCHAR(100), Citta VARCHAR(50), Provincia INT, Abilitato BOOLEAN DEFAULT TRUE);
CREATE TABLE Tipi (ID INT AUTO_INCREMENT PRIMARY KEY, Descrizione VARCHAR(50));
CREATE TABLE Stati (ID INT AUTO_INCREMENT PRIMARY KEY, Descrizione VARCHAR(50));
CREATE TABLE PedigreeTipo (ID INT AUTO_INCREMENT PRIMARY KEY, Descrizione VARCHAR(50));
CREATE TABLE Soggetti (ID INT AUTO_INCREMENT PRIMARY KEY, IDRazza INT, Nome VARCHAR(50), Sesso VARCHAR(1), Colore VARCHAR(50),
  Taglia VARCHAR(50), DataNascita INT DEFAULT 0, DataMorte INT DEFAULT 0, DataAcquisto INT DEFAULT 0,
  DataCessione INT DEFAULT 0, TipoIscrizione VARCHAR(20), NumIscrizione VARCHAR(50), Tatuaggio VARCHAR(50),
  Microchip VARCHAR(50), IDAllevatore INT DEFAULT 0, IDProprietario INT DEFAULT 0, InAllevamento BOOLEAN DEFAULT FALSE,
  Nota VARCHAR(255), Abilitato BOOLEAN DEFAULT TRUE, IDTipo INT DEFAULT 1, IDStato INT DEFAULT 1,
  IDPedigreeTipo INT DEFAULT 0, IDAccoppiamento INT DEFAULT 0);
CREATE TABLE Accoppiamenti (ID INT AUTO_INCREMENT PRIMARY KEY, IDFemmina INT, IDMaschio INT, DataCaloreI INT DEFAULT 0,
  DataCaloreF INT DEFAULT 0, DataAccoppiamentoI INT DEFAULT 0, DataAccoppiamentoF INT DEFAULT 0, Esito VARCHAR(20),
  DataNascita INT DEFAULT 0, NMaschi INT DEFAULT 0, NFemmine INT DEFAULT 0, NMorti INT DEFAULT 0,
  Cesareo BOOLEAN DEFAULT FALSE, Nota VARCHAR(255), Abilitato BOOLEAN DEFAULT TRUE, ModA BOOLEAN DEFAULT FALSE,
  ModB BOOLEAN DEFAULT FALSE);
CREATE TABLE Sanitaria (ID INT AUTO_INCREMENT PRIMARY KEY, IDSoggetti INT, Data INT DEFAULT 0, Descrizione VARCHAR(255),
  Ripetizione INT DEFAULT 0, Promemoria BOOLEAN DEFAULT FALSE, Abilitato BOOLEAN DEFAULT TRUE,
  SverminazionePromemoria BOOLEAN DEFAULT FALSE, VaccinazionePromemoria BOOLEAN DEFAULT FALSE);
CREATE TABLE Allegati (ID INT AUTO_INCREMENT PRIMARY KEY, IDSoggetti INT, Descrizione VARCHAR(255), NomeFile VARCHAR(255),
  Abilitato BOOLEAN DEFAULT TRUE);

-- Access's DateAdd on a dd/mm/yyyy text: "d" adds days, "m" months; '' gives NULL.
CREATE FUNCTION DateAdd(Intervallo VARCHAR(4), Numero INT, Data VARCHAR(10)) RETURNS DATE DETERMINISTIC
  RETURN IF(Intervallo = 'm', STR_TO_DATE(NULLIF(Data, ''), '%d/%m/%Y') + INTERVAL Numero MONTH,
            STR_TO_DATE(NULLIF(Data, ''), '%d/%m/%Y') + INTERVAL Numero DAY);

INSERT INTO nAccessi (ID, nAccessi) VALUES (1, 0);
INSERT INTO Permessi (ID, Descrizione) VALUES (1, 'Amministratore'), (2, 'Consultazione');
-- The administrator's password admin1, as Shc.HashPassword keeps it.
INSERT INTO Utenti (ID, Nome, Cognome, UserID, Pwd, IDPermesso, Attivo, Eliminato)
  VALUES (1, 'Amministratore', '', 'admin', 'G8z+4IVKfBBe0ChohIg4xg==:ZglYId+wN1lCB07AYxCDq1kyFhn90mw/zcj465fmwG0=', 1, TRUE, FALSE);
INSERT INTO Tipi (ID, Descrizione) VALUES (1, 'Cucciolo'), (2, 'Riproduttore');
INSERT INTO Stati (ID, Descrizione) VALUES (1, 'Disponibile'), (2, 'Prenotato'), (3, 'Venduto');
INSERT INTO PedigreeTipo (ID, Descrizione) VALUES (1, 'ROI'), (2, 'RSR'), (3, 'Senza pedigree');
INSERT INTO Province (Sigla, Descrizione) VALUES ('AN', 'Ancona'), ('BA', 'Bari'), ('BG', 'Bergamo'), ('BO', 'Bologna'),
  ('BS', 'Brescia'), ('CA', 'Cagliari'), ('CT', 'Catania'), ('FI', 'Firenze'), ('GE', 'Genova'), ('MI', 'Milano'),
  ('NA', 'Napoli'), ('PA', 'Palermo'), ('PD', 'Padova'), ('PG', 'Perugia'), ('PI', 'Pisa'), ('RM', 'Roma'),
  ('TO', 'Torino'), ('TS', 'Trieste'), ('VE', 'Venezia'), ('VR', 'Verona');
