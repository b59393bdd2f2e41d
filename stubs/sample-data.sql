-- STAND-IN DATA: sample rows for the tables that other parts of the hospital system fill
-- (patients, admissions, recorded diagnoses, the lab procedure mapping and lab results). The
-- start command loads them into a new database.

-- An adult and an infant, each admitted.
INSERT INTO PATIENT VALUES ('P0001', 'Asha Menon', 46), ('P0002', 'Baby of Latha', 0);
INSERT INTO IP_ADMISSION VALUES ('P0001', 'IP0001', '2026-12-01 09:15:00'), ('P0002', 'IP0002', '2026-12-05 22:40:00');
INSERT INTO IP_DIAGNOSIS VALUES
  ('P0001', 'IP0001', 'N39.0', 'Urinary tract infection, site not specified'),
  ('P0001', 'IP0001', 'E11.9', 'Type 2 diabetes mellitus without complications'),
  ('P0002', 'IP0002', 'P39.3', 'Neonatal urinary tract infection');

-- The four result columns of the form: TLC, urine routine, urine culture, blood culture.
INSERT INTO UTI_PROCEDURE_MAP VALUES
  (1, 'LAB101', 'Total Leucocyte Count'),
  (2, 'LAB205', 'Urine Routine Examination'),
  (3, 'MIC310', 'Urine Culture & Sensitivity'),
  (4, 'MIC320', 'Blood Culture & Sensitivity');

INSERT INTO LAB_RESULT VALUES
  ('P0001', 'IP0001', 'LAB101', '2026-12-01 10:05:00', NULL, 14200, 'cells/cumm'),
  ('P0001', 'IP0001', 'LAB205', '2026-12-01 11:30:00', 'Pus cells 25-30/hpf', NULL, ''),
  ('P0001', 'IP0001', 'MIC310', '2026-12-03 08:45:00', 'E. coli >10^5 CFU/ml', NULL, ''),
  ('P0001', 'IP0001', 'LAB101', '2026-12-04 07:20:00', NULL, 9800, 'cells/cumm'),
  ('P0001', 'IP0001', 'MIC320', '2026-12-04 07:25:00', 'No growth after 48 hours', NULL, ''),
  ('P0002', 'IP0002', 'LAB101', '2026-12-06 06:10:00', NULL, 18500, 'cells/cumm'),
  ('P0002', 'IP0002', 'MIC310', '2026-12-07 09:00:00', 'Klebsiella pneumoniae >10^5 CFU/ml', NULL, '');
