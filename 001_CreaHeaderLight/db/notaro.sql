-- 001 CreaHeader_Light: the tables it reads and writes in the notaro database (SQL Server's schema in
-- MariaDB's terms). Tables other parts share are created if missing and then given the columns 001 uses.
-- prPratiche.pra_LastHeader is added by the program itself (DBManager.CreateLastHeaderColumn).

CREATE TABLE IF NOT EXISTS prPratiche (oasreGUID CHAR(36) NOT NULL PRIMARY KEY);
ALTER TABLE prPratiche ADD COLUMN IF NOT EXISTS pra_Nome VARCHAR(255) NULL;
ALTER TABLE prPratiche ADD COLUMN IF NOT EXISTS pra_Tipo CHAR(1) NULL;
ALTER TABLE prPratiche ADD COLUMN IF NOT EXISTS pra_IDNotaio INT NULL;
ALTER TABLE prPratiche ADD COLUMN IF NOT EXISTS pra_IDTipoAtto INT NULL;

CREATE TABLE IF NOT EXISTS prTipiPratica (tpr_ID INT NOT NULL PRIMARY KEY);
ALTER TABLE prTipiPratica ADD COLUMN IF NOT EXISTS tpr_Directory VARCHAR(255) NULL;

CREATE TABLE IF NOT EXISTS opNotai (not_ID INT NOT NULL PRIMARY KEY);
ALTER TABLE opNotai ADD COLUMN IF NOT EXISTS not_Directory VARCHAR(255) NULL;

CREATE TABLE IF NOT EXISTS gdoDocumentHeader (doc_ID INT NOT NULL PRIMARY KEY);
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_CreationDate DATETIME NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_Description VARCHAR(255) NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_InstanceGUID CHAR(36) NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_LastChangeDate DATETIME NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_Name VARCHAR(255) NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_Path VARCHAR(1000) NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS oasreGUID CHAR(36) NULL;
ALTER TABLE gdoDocumentHeader ALTER COLUMN oasreGUID SET DEFAULT (UUID()); -- a new GUID when the INSERT gives none, as SQL Server's table does
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_IDTypology INT NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_ShortcutFilePath VARCHAR(1000) NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_Size BIGINT NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_Type INT NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_Signed TINYINT(1) NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_IDSignedFile INT NULL;

CREATE TABLE IF NOT EXISTS Contatori (Tabella VARCHAR(100) NOT NULL PRIMARY KEY);
ALTER TABLE Contatori ADD COLUMN IF NOT EXISTS Contatore INT NOT NULL DEFAULT 0;
INSERT IGNORE INTO Contatori (Tabella, Contatore) VALUES ('gdoDocumentHeader', 0);

CREATE TABLE IF NOT EXISTS ntrConfigurazioni (cfg_CodConfig VARCHAR(100) NULL);
ALTER TABLE ntrConfigurazioni ADD COLUMN IF NOT EXISTS cfg_CodConfig VARCHAR(100) NULL;
ALTER TABLE ntrConfigurazioni ADD COLUMN IF NOT EXISTS cfg_Valore VARCHAR(4000) NULL;
ALTER TABLE ntrConfigurazioni ADD COLUMN IF NOT EXISTS cfg_IDRiferimento INT NULL;
ALTER TABLE ntrConfigurazioni ADD COLUMN IF NOT EXISTS cfg_IDModulo INT NULL;
ALTER TABLE ntrConfigurazioni ADD COLUMN IF NOT EXISTS cfg_IDSottoModulo INT NULL;
