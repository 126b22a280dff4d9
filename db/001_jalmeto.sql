-- 001_JalmeTo: diccionario de datos (Sa0201 / Sa0306 / Sa0406; ClSag02, ClSag03, ClSag04).
-- Fechas como texto 'yyyy-MM-dd', como las escribe el codigo.
CREATE TABLE IF NOT EXISTS Sag02 (
  S2Libr varchar(10) NOT NULL DEFAULT ' ',
  S2Syst varchar(10) NOT NULL DEFAULT ' ',
  S2Text varchar(50) NOT NULL DEFAULT ' ',
  PRIMARY KEY (S2Libr)
);
CREATE TABLE IF NOT EXISTS Sag03 (
  S3File varchar(10) NOT NULL DEFAULT ' ',
  S3Libr varchar(10) NOT NULL DEFAULT ' ',
  S3Text varchar(50) NOT NULL DEFAULT ' ',
  S3Date char(10) NOT NULL DEFAULT ' ',
  PRIMARY KEY (S3Libr, S3File)
);
CREATE TABLE IF NOT EXISTS Sag04 (
  S4File varchar(10) NOT NULL DEFAULT ' ',
  S4Dato varchar(10) NOT NULL DEFAULT ' ',
  S4Sort int NOT NULL DEFAULT 0,
  S4Tipo varchar(10) NOT NULL DEFAULT ' ',
  S4Larg int NOT NULL DEFAULT 0,
  S4PDec varchar(3) NOT NULL DEFAULT ' ',
  S4Text varchar(50) NOT NULL DEFAULT ' ',
  S4Titu varchar(60) NOT NULL DEFAULT ' ',
  PRIMARY KEY (S4File, S4Dato)
);
