-- Stand-in demo rows for the pay period 11-16-2026 to 11-29-2026 (ZalvaRex Demo).
INSERT INTO tblSystem VALUES (1, 4.0, 0, 0, '', 0, 4, 0,
  '2026-11-16 00:00:00', '2026-11-29 00:00:00', 0, 0, 'DEMO-0001', '2026-01-05 00:00:00',
  'Demo', 'User', 'ZalvaRex Demo', '100 Main Street', '', 'Springfield', 'IL', '62701', 'USA',
  'demo@example.com', '555-0100', '2026-01-01 00:00:00', 1, 1, 0);
-- Columns: idx, profile, Clocked, Hol, Vac, Sick, PTO, Jury, Bereavement, Regular, OT1, OT2, OT3, AltID, Name
INSERT INTO tblTotals VALUES (1, 1, 4800, 960, 0, 0, 0, 0, 0, 4710, 90, 0, 0, '123', 'Smith, Anna');
INSERT INTO tblTotals VALUES (2, 2, 0, 0, 480, 0, 0, 0, 0, 0, 0, 0, 0, '124', 'Jones, Brian');
INSERT INTO tblTotals VALUES (3, 3, 4920, 0, 0, 0, 0, 0, 0, 4800, 0, 120, 0, '125', 'Garcia, Carla');
INSERT INTO tblTotals VALUES (4, 4, 4560, 0, 0, 0, 240, 480, 0, 4560, 0, 0, 0, '126', 'Lee, David');
