-- 004 TorreTo: the tables it reads and writes in the notaro database (Suite Notaro's), in MariaDB's terms.
-- Tables other parts share are created if missing and then given the columns 004 uses.

-- The configuration values (WKSN_LibQuery): DATA_ABACO_<year>, ABACO_TIPOCONT_<rif>, RIEPILOGO_<rif>_<notaio>, ABACO_STORICO_NUMANNI.
CREATE TABLE IF NOT EXISTS ntrConfigurazioni (cfg_CodConfig VARCHAR(100) NULL);
ALTER TABLE ntrConfigurazioni ADD COLUMN IF NOT EXISTS cfg_Valore VARCHAR(4000) NULL;
ALTER TABLE ntrConfigurazioni ADD COLUMN IF NOT EXISTS cfg_IDRiferimento INT NULL;
ALTER TABLE ntrConfigurazioni ADD COLUMN IF NOT EXISTS cfg_IDModulo INT NULL;
ALTER TABLE ntrConfigurazioni ADD COLUMN IF NOT EXISTS cfg_IDSottoModulo INT NULL;
-- The past years the forms compute (now-2 ... now-ABACO_STORICO_NUMANNI): 3 when setup first runs; a value set since is kept.
INSERT INTO ntrConfigurazioni (cfg_CodConfig, cfg_IDRiferimento, cfg_IDModulo, cfg_IDSottoModulo, cfg_Valore)
  SELECT 'ABACO_STORICO_NUMANNI', 0, 0, 0, '3' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM ntrConfigurazioni
  WHERE cfg_CodConfig = 'ABACO_STORICO_NUMANNI' AND cfg_IDRiferimento = 0 AND cfg_IDModulo = 0 AND cfg_IDSottoModulo = 0);

-- The riferimenti and their notai (WKSN_LibFunctions).
CREATE TABLE IF NOT EXISTS opRiferimenti (rif_ID INT NOT NULL PRIMARY KEY);
ALTER TABLE opRiferimenti ADD COLUMN IF NOT EXISTS rif_Descrizione VARCHAR(255) NULL;
ALTER TABLE opRiferimenti ADD COLUMN IF NOT EXISTS rif_Visibile TINYINT(1) NOT NULL DEFAULT 1;
ALTER TABLE opRiferimenti ADD COLUMN IF NOT EXISTS rif_CodContab VARCHAR(50) NULL;

CREATE TABLE IF NOT EXISTS opNotai (not_ID INT NOT NULL PRIMARY KEY);
ALTER TABLE opNotai ADD COLUMN IF NOT EXISTS not_Cognome VARCHAR(100) NULL;
ALTER TABLE opNotai ADD COLUMN IF NOT EXISTS not_Nome VARCHAR(100) NULL;
ALTER TABLE opNotai ADD COLUMN IF NOT EXISTS not_IDRiferimento INT NULL;
ALTER TABLE opNotai ADD COLUMN IF NOT EXISTS not_CodContab VARCHAR(50) NULL;

-- The controllo di gestione's costs, revenues, historical prices and the accounting they come from (WKPRS*, WKContabProxy).
CREATE TABLE IF NOT EXISTS cdaCostiAnno (cca_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY, cca_Anno INT NOT NULL, cca_Mese INT NOT NULL,
  cca_IDNotaio INT NOT NULL, cca_IDRiferimento INT NOT NULL, cca_CodiceContab VARCHAR(50) NOT NULL DEFAULT '',
  cca_CodSede VARCHAR(50) NOT NULL DEFAULT '', cca_DescrSede VARCHAR(100) NOT NULL DEFAULT '',
  cca_CodVoceCosto VARCHAR(20) NOT NULL DEFAULT '', cca_DescrVoceCosto VARCHAR(100) NOT NULL DEFAULT '',
  cca_CodCostoASA VARCHAR(20) NOT NULL DEFAULT '', cca_DescrCostoASA VARCHAR(100) NOT NULL DEFAULT '',
  cca_Valore DOUBLE NOT NULL DEFAULT 0, cca_Percentuale DOUBLE NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS cdaRicaviAnno (cra_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY, cra_Anno INT NOT NULL, cra_Mese INT NOT NULL,
  cra_IDNotaio INT NOT NULL, cra_IDRiferimento INT NOT NULL, cra_CodSede VARCHAR(50) NOT NULL DEFAULT '',
  cra_DescrSede VARCHAR(100) NOT NULL DEFAULT '', cra_CodASA VARCHAR(20) NOT NULL DEFAULT '', cra_DescrASA VARCHAR(100) NOT NULL DEFAULT '',
  cra_NroAtti INT NOT NULL DEFAULT 0, cra_Valore DOUBLE NOT NULL DEFAULT 0, cra_Percentuale DOUBLE NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS cdaPrezzoAttoStorico (pas_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY, pas_Anno INT NOT NULL, pas_Mese INT NOT NULL,
  pas_IDRiferimento INT NOT NULL, pas_IDNotaio INT NOT NULL, pas_CodSede VARCHAR(50) NOT NULL DEFAULT '',
  pas_DescrSede VARCHAR(100) NOT NULL DEFAULT '', pas_CodASA VARCHAR(20) NOT NULL DEFAULT '', pas_DescrASA VARCHAR(100) NOT NULL DEFAULT '',
  pas_NroAtti INT NOT NULL DEFAULT 0, pas_Ricavo DOUBLE NOT NULL DEFAULT 0, pas_Costo DOUBLE NOT NULL DEFAULT 0,
  pas_CostoAtto DOUBLE NOT NULL DEFAULT 0, pas_PrezzoAtto DOUBLE NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS cdaDettaglioPrezzoAttoStorico (dps_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY, dps_IDPrezzoStorico INT NOT NULL,
  dps_CodCostoASA VARCHAR(20) NOT NULL DEFAULT '', dps_DescrCostoASA VARCHAR(100) NOT NULL DEFAULT '',
  dps_Valore DOUBLE NOT NULL DEFAULT 0, dps_CostoAtto DOUBLE NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS cntRiepiloghi (rie_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY, rie_Riepilogo VARCHAR(50) NOT NULL,
  rie_Codice VARCHAR(20) NOT NULL, rie_Conto VARCHAR(20) NOT NULL);
CREATE TABLE IF NOT EXISTS cntAreeASA (aas_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY, aas_Codice VARCHAR(20) NOT NULL, aas_Descrizione VARCHAR(100) NOT NULL);
CREATE TABLE IF NOT EXISTS cntCostiASA (cas_ID INT NOT NULL PRIMARY KEY, cas_Codice VARCHAR(20) NOT NULL, cas_Descrizione VARCHAR(100) NOT NULL,
  cas_Attivo TINYINT(1) NOT NULL DEFAULT 1);
INSERT IGNORE INTO cntCostiASA (cas_ID, cas_Codice, cas_Descrizione) VALUES (1, 'C.1', 'Prestazioni di lavoro'), (2, 'C.2', 'Servizi di terzi'),
  (3, 'C.3', 'Costi di struttura'), (4, 'C.4', 'Contributo Notariato'), (5, 'C.5', 'Altri costi di studio');
CREATE TABLE IF NOT EXISTS cntMovimenti (mov_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY, mov_CodiceContab VARCHAR(50) NOT NULL, mov_Data DATE NOT NULL,
  mov_Conto VARCHAR(20) NOT NULL, mov_CodSede VARCHAR(50) NOT NULL DEFAULT '', mov_Importo DOUBLE NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS cntSedi (sed_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY, sed_Codice VARCHAR(50) NOT NULL, sed_Descrizione VARCHAR(100) NOT NULL DEFAULT '');
