-- 002_MenuSegu: filas que necesita un inicio. Par01A por sistema (motor 2, base LANMEDEX); la
-- version y los sellos son los del programa que entra (clPar01a.Verifica_Version compara en
-- mayusculas: MenuSegu 26.0506.p AU/HU, MenuClinic 23.0817.m, JalmeTo 26.0528.n; CON y FAC sin
-- programa que entre: en blanco, el primer inicio la escribe). Un usuario nivel 0 (ADMIN / ADMIN)
-- por sistema con su fila Par03C (Cia 0 = todas). INSERT IGNORE deja la carga repetible.
INSERT IGNORE INTO Par01A (P01aSYS, P01aNam, P01Version, P01QMotor, P01RMotor, P01BDatos, P01AUser, P01Passw,
  P01IpRemot, P01IpLocal, P01LUtiD, P01St1, P01St2, P01FehMod) VALUES
  ('SEG', 'Seguridad', '26.0506.P', '2', '127.0.0.1', 'LANMEDEX', 'lanmedex', 'lanmedex', '127.0.0.1', '127.0.0.1', 'LANMEDEX', 'AU', 'HU', '2026-05-06'),
  ('CLI', 'Clinica', '23.0817.M', '2', '127.0.0.1', 'LANMEDEX', 'lanmedex', 'lanmedex', '127.0.0.1', '127.0.0.1', 'LANMEDEX', ' ', ' ', '2023-08-17'),
  ('CON', 'Contabilidad', ' ', '2', '127.0.0.1', 'LANMEDEX', 'lanmedex', 'lanmedex', '127.0.0.1', '127.0.0.1', 'LANMEDEX', ' ', ' ', ' '),
  ('FAC', 'Facturacion', ' ', '2', '127.0.0.1', 'LANMEDEX', 'lanmedex', 'lanmedex', '127.0.0.1', '127.0.0.1', 'LANMEDEX', ' ', ' ', ' '),
  ('SQL', 'Consultas SQL', '26.0528.N', '2', '127.0.0.1', 'LANMEDEX', 'lanmedex', 'lanmedex', '127.0.0.1', '127.0.0.1', 'LANMEDEX', ' ', ' ', '2026-05-28');
INSERT IGNORE INTO Par02A (P02aSYS, P02aNro, P02aNam, P02aVal) VALUES
  ('SEG', 0, 'Seguridad', ' '), ('CLI', 0, 'Clinica', ' '), ('CON', 0, 'Contabilidad', ' '),
  ('FAC', 0, 'Facturacion', ' '), ('SQL', 0, 'Consultas SQL', ' ');
INSERT IGNORE INTO Par03A (P03aSYS, P03aUSER, P03aCLAVE, P03aNOMBRE, P03aUBICA, P03aNIV, P03aSIT, P03aDIAS,
  P03aFEHINC, P03aFEHCHG, P03aFEHEXP, P03aFEHUSO, P03aIP) VALUES
  ('SEG', 'ADMIN', 'ADMIN', 'ADMINISTRADOR', 'SISTEMAS', 0, 'A', 9999, '2026-01-01', '2026-01-01', '2099-12-31', '2026-01-01', ' '),
  ('CLI', 'ADMIN', 'ADMIN', 'ADMINISTRADOR', 'SISTEMAS', 0, 'A', 9999, '2026-01-01', '2026-01-01', '2099-12-31', '2026-01-01', ' '),
  ('CON', 'ADMIN', 'ADMIN', 'ADMINISTRADOR', 'SISTEMAS', 0, 'A', 9999, '2026-01-01', '2026-01-01', '2099-12-31', '2026-01-01', ' '),
  ('FAC', 'ADMIN', 'ADMIN', 'ADMINISTRADOR', 'SISTEMAS', 0, 'A', 9999, '2026-01-01', '2026-01-01', '2099-12-31', '2026-01-01', ' '),
  ('SQL', 'ADMIN', 'ADMIN', 'ADMINISTRADOR', 'SISTEMAS', 0, 'A', 9999, '2026-01-01', '2026-01-01', '2099-12-31', '2026-01-01', ' ');
INSERT INTO Par03C (P03cSYS, P03cUSER, P03cCia, P03cSuc, P03cDiv, P03cCaj, P03cCod, P03cFehInc)
  SELECT s.Sys, 'ADMIN', 0, 0, 0, ' ', 0, '2026-01-01' FROM
  (SELECT 'SEG' AS Sys UNION SELECT 'CLI' UNION SELECT 'CON' UNION SELECT 'FAC' UNION SELECT 'SQL') s
  WHERE NOT EXISTS (SELECT 1 FROM Par03C c WHERE c.P03cSYS = s.Sys AND c.P03cUSER = 'ADMIN');
