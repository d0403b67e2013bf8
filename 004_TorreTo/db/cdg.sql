-- 004 TorreTo: the tables it reads and writes in the cdg database (the controllo di gestione's), in MariaDB's terms.

-- The pricing per riferimento, area, year, sede and bracket (frmDettaglioPricing); a bracket 0/0 or -1/-1 is a special one.
CREATE TABLE IF NOT EXISTS cdaPricing (cpc_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY);
ALTER TABLE cdaPricing ADD COLUMN IF NOT EXISTS cpc_IDRiferimento INT NULL;
ALTER TABLE cdaPricing ADD COLUMN IF NOT EXISTS cpc_Anno INT NULL;
ALTER TABLE cdaPricing ADD COLUMN IF NOT EXISTS cpc_CodASA VARCHAR(50) NULL;
ALTER TABLE cdaPricing ADD COLUMN IF NOT EXISTS cpc_DescrASA VARCHAR(255) NULL;
ALTER TABLE cdaPricing ADD COLUMN IF NOT EXISTS cpc_CodSede VARCHAR(50) NULL;
ALTER TABLE cdaPricing ADD COLUMN IF NOT EXISTS cpc_DescrSede VARCHAR(255) NULL;
ALTER TABLE cdaPricing ADD COLUMN IF NOT EXISTS cpc_ValoreDa DOUBLE NULL;
ALTER TABLE cdaPricing ADD COLUMN IF NOT EXISTS cpc_ValoreA DOUBLE NULL;
ALTER TABLE cdaPricing ADD COLUMN IF NOT EXISTS cpc_ValorePricing DOUBLE NULL;
ALTER TABLE cdaPricing ADD COLUMN IF NOT EXISTS cpc_TotaleValori DOUBLE NULL;
ALTER TABLE cdaPricing ADD COLUMN IF NOT EXISTS cpc_TotaleAtti INT NULL;
ALTER TABLE cdaPricing ADD COLUMN IF NOT EXISTS cpc_Valore DOUBLE NULL;

-- The riferimenti, as the controllo di gestione's database holds them.
CREATE TABLE IF NOT EXISTS opRiferimenti (rif_ID INT NOT NULL PRIMARY KEY);
ALTER TABLE opRiferimenti ADD COLUMN IF NOT EXISTS rif_Descrizione VARCHAR(255) NULL;

-- Issue 7's tables (the OLAP tables and the parcelle they come from), rebuilt from the loaded schema after this file was overwritten by mistake.
CREATE TABLE IF NOT EXISTS stsRepParcIncassati (pcr_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY, pcr_Anno INT NOT NULL, pcr_Mese INT NOT NULL,
  pcr_IDRiferimento INT NOT NULL, pcr_IDNotaio INT NOT NULL, pcr_CodSede VARCHAR(50) NOT NULL DEFAULT '', pcr_DescrSede VARCHAR(100) NOT NULL DEFAULT '',
  pcr_CodASA VARCHAR(20) NOT NULL DEFAULT '', pcr_DescrASA VARCHAR(100) NOT NULL DEFAULT '', pcr_Committente VARCHAR(200) NOT NULL DEFAULT '',
  pcr_NroAtti INT NOT NULL DEFAULT 0, pcr_Onorari DOUBLE NOT NULL DEFAULT 0, pcr_Compensi DOUBLE NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS stsRepParcSospesi LIKE stsRepParcIncassati;
CREATE TABLE IF NOT EXISTS cdgOlapRicavi (ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY, anno INT NOT NULL, mese INT NOT NULL, IDRiferimento INT NOT NULL,
  IDNotaio INT NOT NULL, CodSede VARCHAR(50) NOT NULL DEFAULT '', DescrSede VARCHAR(100) NOT NULL DEFAULT '', CodASA VARCHAR(20) NOT NULL DEFAULT '',
  DescrASA VARCHAR(100) NOT NULL DEFAULT '', Stato CHAR(1) NOT NULL, NroAtti INT NOT NULL DEFAULT 0, Onorari DOUBLE NOT NULL DEFAULT 0,
  Compensi DOUBLE NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS cdgOlapCommittenti (ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY, anno INT NOT NULL, mese INT NOT NULL, IDRiferimento INT NOT NULL,
  IDNotaio INT NOT NULL, Committente VARCHAR(200) NOT NULL DEFAULT '', Stato CHAR(1) NOT NULL, NroAtti INT NOT NULL DEFAULT 0,
  Onorari DOUBLE NOT NULL DEFAULT 0, Compensi DOUBLE NOT NULL DEFAULT 0);
