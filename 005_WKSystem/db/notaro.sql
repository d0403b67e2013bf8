-- 005 WKSystem.WKSearch: the documents the index holds (gdoDocumentHeader), the practices they belong to,
-- and the change queue (FileToIndex) that the triggers of 003_LuceneUI/Dati/Temp fill. Re-runnable.

CREATE TABLE IF NOT EXISTS gdoDocumentHeader (doc_ID INT NOT NULL PRIMARY KEY);
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_InstanceGUID CHAR(36) NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS oasreGUID CHAR(36) NULL;
ALTER TABLE gdoDocumentHeader ALTER COLUMN oasreGUID SET DEFAULT (UUID()); -- a new GUID when the INSERT gives none, as SQL Server's table does
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_IDTypology INT NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_Path VARCHAR(1000) NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_Name VARCHAR(255) NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_Description VARCHAR(255) NULL;
ALTER TABLE gdoDocumentHeader ADD COLUMN IF NOT EXISTS doc_DBDOCGUID CHAR(36) NULL;

CREATE TABLE IF NOT EXISTS prPratiche (oasreGUID CHAR(36) NOT NULL PRIMARY KEY);
ALTER TABLE prPratiche ADD COLUMN IF NOT EXISTS pra_ID INT NULL;

-- The columns in the order of "Insert FileToIndex values(...)"; IDFile is SQL Server's identity.
CREATE TABLE IF NOT EXISTS FileToIndex (
    IDFile INT AUTO_INCREMENT PRIMARY KEY,
    PathFile VARCHAR(1000) NULL,
    PathOld VARCHAR(1000) NULL,
    GuidDoc CHAR(36) NULL,
    Operation INT NULL,
    typeDoc INT NULL,
    Instance CHAR(36) NULL,
    IDStudio VARCHAR(100) NULL,
    DBName VARCHAR(255) NULL,
    DBServer VARCHAR(255) NULL,
    Description VARCHAR(255) NULL
);
