-- Stand-in for Microsoft SQL Server: sample meter readings for the SQLite database behind the stand-in.
CREATE TABLE IF NOT EXISTS readings (SystemID TEXT, SystemType TEXT, kwhRegistry REAL, regDateTime TEXT);
INSERT INTO readings (SystemID, SystemType, kwhRegistry, regDateTime) VALUES ('PV-1001', 'PV', 1523.75, '2026-11-30 00:00:00');
INSERT INTO readings (SystemID, SystemType, kwhRegistry, regDateTime) VALUES ('PV-1002', 'PV', 987.5, '2026-11-30 00:00:00');
