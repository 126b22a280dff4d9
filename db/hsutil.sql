-- HsUtil MM0101a: memo text kept for a record of another table (MM1Ide = kind, enumMM1IDE:
-- 1 = customer number; MM1Cod = its code). MM1Mem numbers the memos (MenuClinic ClGes00 audits
-- its highest value into Ges00.G00Mem).
CREATE TABLE IF NOT EXISTS Mem01 (
  MM1Mem INT NOT NULL PRIMARY KEY,
  MM1Ide INT NOT NULL DEFAULT 0,
  MM1Cod INT NOT NULL DEFAULT 0,
  MM1Txt TEXT,
  MM1Feh CHAR(10) NOT NULL DEFAULT '0001-01-01',
  KEY Mem01Cod (MM1Ide, MM1Cod)
);
-- 006_clinic.sql also makes Mem01 (MM1Mem only); whichever loads first, the columns are there.
ALTER TABLE Mem01 ADD COLUMN IF NOT EXISTS MM1Ide INT NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS MM1Cod INT NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS MM1Txt TEXT,
  ADD COLUMN IF NOT EXISTS MM1Feh CHAR(10) NOT NULL DEFAULT '0001-01-01',
  ADD INDEX IF NOT EXISTS Mem01Cod (MM1Ide, MM1Cod);
