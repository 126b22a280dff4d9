-- 003_MenuCont: filas que necesita el inicio y los trabajos: la compania 1 (su propio plan de
-- cuentas, ejercicio 2026 periodo 12) con los periodos 2026 y 2027, contadores, tipos de
-- comprobante, un concepto, un grupo de auxiliares, un grupo de centros de costo y un banco.
-- INSERT IGNORE deja la carga repetible.
INSERT IGNORE INTO Con00 (C00Ide, C00Hoy, C00Hora, C00Version, C00IdeCpb, C00IdeMov, C00IdeAut1, C00IdeAut2, C00Cpt, C00Mem)
  VALUES ('1', '2026-01-01', '00:00:00', ' ', 0, 0, 0, 0, 1, 0);
INSERT IGNORE INTO Con01Cia (C01Cia, C01Uso, C01Nom, C01NomL, C01Di1, C01Di2, C01Di3, C01Tf1, C01Tf2, C01RifC, C01NitC,
  C01Cta, C01Sav, C01Can, C01Ejr, C01Pdo, C01CdC, C01Npp, C01Mny1, C01Mny2, C01Numer)
  VALUES (1, 1, 'EMPRESA DEMO', 'EMPRESA DEMO C.A.', 'AV. PRINCIPAL 1', ' ', ' ', '0212-5550000', ' ', 'J-00000000-0', ' ',
  1, 0, 12, 2026, 12, 'C1', 0, 0, 0, 'E');
INSERT IGNORE INTO Con02EyP (C02Cia, C02Ejr, C02Pdo, C02Ano, C02Mes, C02Dia, C02FehD, C02FehH) VALUES
  (1, 2026, 0, 2026, 1, 1, '2026-01-01', '2026-12-31'),
  (1, 2026, 1, 2026, 1, 1, '2026-01-01', '2026-01-31'),
  (1, 2026, 2, 2026, 2, 1, '2026-02-01', '2026-02-28'),
  (1, 2026, 3, 2026, 3, 1, '2026-03-01', '2026-03-31'),
  (1, 2026, 4, 2026, 4, 1, '2026-04-01', '2026-04-30'),
  (1, 2026, 5, 2026, 5, 1, '2026-05-01', '2026-05-31'),
  (1, 2026, 6, 2026, 6, 1, '2026-06-01', '2026-06-30'),
  (1, 2026, 7, 2026, 7, 1, '2026-07-01', '2026-07-31'),
  (1, 2026, 8, 2026, 8, 1, '2026-08-01', '2026-08-31'),
  (1, 2026, 9, 2026, 9, 1, '2026-09-01', '2026-09-30'),
  (1, 2026, 10, 2026, 10, 1, '2026-10-01', '2026-10-31'),
  (1, 2026, 11, 2026, 11, 1, '2026-11-01', '2026-11-30'),
  (1, 2026, 12, 2026, 12, 1, '2026-12-01', '2026-12-31'),
  (1, 2027, 0, 2027, 1, 1, '2027-01-01', '2027-12-31'),
  (1, 2027, 1, 2027, 1, 1, '2027-01-01', '2027-01-31'),
  (1, 2027, 2, 2027, 2, 1, '2027-02-01', '2027-02-28'),
  (1, 2027, 3, 2027, 3, 1, '2027-03-01', '2027-03-31'),
  (1, 2027, 4, 2027, 4, 1, '2027-04-01', '2027-04-30'),
  (1, 2027, 5, 2027, 5, 1, '2027-05-01', '2027-05-31'),
  (1, 2027, 6, 2027, 6, 1, '2027-06-01', '2027-06-30'),
  (1, 2027, 7, 2027, 7, 1, '2027-07-01', '2027-07-31'),
  (1, 2027, 8, 2027, 8, 1, '2027-08-01', '2027-08-31'),
  (1, 2027, 9, 2027, 9, 1, '2027-09-01', '2027-09-30'),
  (1, 2027, 10, 2027, 10, 1, '2027-10-01', '2027-10-31'),
  (1, 2027, 11, 2027, 11, 1, '2027-11-01', '2027-11-30'),
  (1, 2027, 12, 2027, 12, 1, '2027-12-01', '2027-12-31');
INSERT IGNORE INTO Con03 (C03Cia, C03Ct1, C03Ct2, C03Ct3, C03Ct4, C03Ct5, C03Ct6, C03Ct7, C03Nom, C03CtaL, C03CtaE, C03Flg,
  C03Top, C03Sal, C03Prp, C03Sig, C03Sub, C03Ordt, C03Cdc, C03CdcN, C03Aux, C03Nip, C03Niv, C03Ban, C03DoH, C03Doc, C03Tip,
  C03Nom1, C03CtaE1, C03Nom2, C03CtaE2, C03FMod, C03Clan) VALUES
  (1, 1, 0, 0, 0, 0, 0, 0, 'ACTIVO', '1000000000000', '1', 1, 'T', 'S', 'N', 'P', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 1, 1, 0, 0, 0, 0, 0, 'ACTIVO CIRCULANTE', '1100000000000', '1.1', 2, 'T', 'S', 'N', 'P', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 1, 1, 1, 0, 0, 0, 0, 'DISPONIBLE', '1101000000000', '1.1.01', 3, 'T', 'S', 'N', 'P', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 1, 1, 1, 1, 0, 0, 0, 'CAJA', '1101010000000', '1.1.01.01', 4, 'M', 'S', 'N', 'P', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 1, 1, 1, 2, 0, 0, 0, 'BANCOS', '1101020000000', '1.1.01.02', 4, 'M', 'S', 'N', 'P', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 2, 0, 0, 0, 0, 0, 0, 'PASIVO', '2000000000000', '2', 1, 'T', 'S', 'N', 'N', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 2, 1, 0, 0, 0, 0, 0, 'PASIVO CIRCULANTE', '2100000000000', '2.1', 2, 'T', 'S', 'N', 'N', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 2, 1, 1, 0, 0, 0, 0, 'CUENTAS POR PAGAR', '2101000000000', '2.1.01', 3, 'M', 'S', 'N', 'N', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 3, 0, 0, 0, 0, 0, 0, 'PATRIMONIO', '3000000000000', '3', 1, 'T', 'S', 'N', 'N', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 3, 1, 0, 0, 0, 0, 0, 'CAPITAL', '3100000000000', '3.1', 2, 'T', 'S', 'N', 'N', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 3, 1, 1, 0, 0, 0, 0, 'CAPITAL SOCIAL', '3101000000000', '3.1.01', 3, 'M', 'S', 'N', 'N', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 4, 0, 0, 0, 0, 0, 0, 'INGRESOS', '4000000000000', '4', 1, 'T', 'S', 'N', 'N', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 4, 1, 0, 0, 0, 0, 0, 'INGRESOS OPERACIONALES', '4100000000000', '4.1', 2, 'T', 'S', 'N', 'N', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 4, 1, 1, 0, 0, 0, 0, 'VENTAS', '4101000000000', '4.1.01', 3, 'M', 'S', 'N', 'N', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 5, 0, 0, 0, 0, 0, 0, 'GASTOS', '5000000000000', '5', 1, 'T', 'S', 'N', 'P', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 5, 1, 0, 0, 0, 0, 0, 'GASTOS OPERACIONALES', '5100000000000', '5.1', 2, 'T', 'S', 'N', 'P', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' '),
  (1, 5, 1, 1, 0, 0, 0, 0, 'GASTOS GENERALES', '5101000000000', '5.1.01', 3, 'M', 'S', 'N', 'P', 0, ' ', ' ', 0, 0, ' ', 0, 0, ' ', 'N', 0, ' ', ' ', ' ', ' ', '2026-01-01', ' ');
-- 3.1, 4.1 and 5.1 are titles: the voucher screens take a code of three or more digits, so their
-- movements go one level deeper (3.1.01, 4.1.01, 5.1.01).
INSERT IGNORE INTO Con07Cpt (C07Cod, C07Nom, C07Feh) VALUES (1, 'ASIENTO DE APERTURA', '2026-01-01');
-- C08Nro (the type's last number) is in Con08's key: a type is laid only while it has no C08Sts 0 row,
-- so a later load leaves no second counter row once numbers were given.
INSERT INTO Con08 (C08Cia, C08Tip, C08Sts, C08Nro, C08Nom, C08Lok, C08Niv, C08IdeCpb)
  SELECT s.Cia, s.Tip, 0, 0, s.Nom, 'N', 0, 0 FROM
    (SELECT 1 AS Cia, 1 AS Tip, 'DIARIO' AS Nom UNION ALL SELECT 1, 2, 'INGRESOS' UNION ALL SELECT 1, 3, 'EGRESOS') s
  WHERE NOT EXISTS (SELECT 1 FROM Con08 c WHERE c.C08Cia = s.Cia AND c.C08Tip = s.Tip AND c.C08Sts = 0);
INSERT IGNORE INTO Con06h (C06IdeH, C06NomH, C06CiaR) VALUES (1, 'CLIENTES', 'N');
INSERT IGNORE INTO Con06i (C06Ide, C06Aux, C06Nom, C06Feh, C06Sys, C06Cia, C06Cod) VALUES
  (1, 1, 'CLIENTE UNO', '2026-01-01', 'CON', 0, 1), (1, 2, 'CLIENTE DOS', '2026-01-01', 'CON', 0, 2);
INSERT IGNORE INTO Con05TIT (C05CiaT, C05CdCT, C05Nv1T, C05Nv2T, C05Nv3T, C05Nv4T, C05NomT, C05FehT) VALUES
  (1, 'C1', 'DP', 'SE', 'N3', 'N4', 'DEPARTAMENTOS', '2026-01-01');
INSERT IGNORE INTO Con05CDC (C05Cia, C05CdC, C05Nv1, C05Nv2, C05Nv3, C05Nv4, C05Flg, C05Top, C05Nom, C05Feh, C05CdCE,
  C05CdCw, C05Nv1w, C05Nom1, C05Nom2, C05Nom3) VALUES
  (1, 'C1', 1, 0, 0, 0, 1, 'T', 'ADMINISTRACION', '2026-01-01', 'C1-01', ' ', 0, ' ', ' ', ' '),
  (1, 'C1', 1, 1, 0, 0, 2, 'M', 'OFICINA CENTRAL', '2026-01-01', 'C1-01.01', ' ', 0, ' ', ' ', ' ');
INSERT IGNORE INTO Nu61Bco (U61Bco, U61BcoB, U61Nam, U61Pai, U61Ori, U61Sit, U61FehI) VALUES
  (1, 'BANCO1', 'BANCO UNO', 'VENEZUELA', 'NACIONAL', 'A', '2026-01-01');
INSERT IGNORE INTO Nu62Bco (U62Bco, U62Cta, U62Nam, U62Ctb) VALUES (1, 1, 'CUENTA CORRIENTE', '1.1.01.02');
