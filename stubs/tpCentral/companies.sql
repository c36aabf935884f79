-- Stand-in demo rows for tblCompany in the tpCentral suite's main database.
INSERT INTO tblCompany VALUES (1, 'ZalvaRex Demo', 'Bi-Weekly', 1, 1, 14, '2026-11-16 00:00:00',
  '100 Main Street, Springfield', '555-0100', '555-0101', '12-3456789', '12-3456789', 'ST-1001',
  7372, 0, 0, 0, 0, 1, 0);
INSERT INTO tblCompany VALUES (2, 'Second Company', 'Weekly', 1, 1, 7, '2026-11-16 00:00:00',
  '200 Oak Avenue, Springfield', '555-0200', '555-0201', '98-7654321', '98-7654321', 'ST-2002',
  5411, 0, 0, 0, 0, 2, 0);
