-- Source Short Circut Level (the code's spelling): short-circuit apparent power of the system (MVA) by highest voltage for
-- equipment Um, current European and North American practice (IEC 60076-5 Table 2).
CREATE TABLE [Source Short Circut Level] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Highest Voltage for Equipment (kV)] DOUBLE,
    [Short Circuit Apparent Power European Practice (MV)] DOUBLE,
    [Short Circuit Apparent Power North American Practice (MV)] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [Source Short Circut Level] ([PID], [ID], [VNo], [VDate], [Highest Voltage for Equipment (kV)], [Short Circuit Apparent Power European Practice (MV)], [Short Circuit Apparent Power North American Practice (MV)], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 7.2, 500.0, 500.0, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 12.0, 500.0, 500.0, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 17.5, 500.0, 500.0, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 24.0, 500.0, 500.0, 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 36.0, 1000.0, 1500.0, 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 52.0, 3000.0, 5000.0, 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 72.5, 3000.0, 5000.0, 'dradaRio'),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 100.0, 6000.0, 15000.0, 'dradaRio'),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 123.0, 6000.0, 15000.0, 'dradaRio'),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 145.0, 10000.0, 15000.0, 'dradaRio'),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 170.0, 10000.0, 15000.0, 'dradaRio'),
    (12, 12, '1.0.1.5', '2024-03-25 00:00:00', 245.0, 20000.0, 25000.0, 'dradaRio'),
    (13, 13, '1.0.1.5', '2024-03-25 00:00:00', 300.0, 30000.0, 50000.0, 'dradaRio'),
    (14, 14, '1.0.1.5', '2024-03-25 00:00:00', 362.0, 30000.0, 50000.0, 'dradaRio'),
    (15, 15, '1.0.1.5', '2024-03-25 00:00:00', 420.0, 40000.0, 60000.0, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Transformer Data', 'Source Short Circut Level', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Transformer Data', 'Source Short Circut Level', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Transformer Data', 'Source Short Circut Level', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Transformer Data', 'Source Short Circut Level', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Transformer Data', 'Source Short Circut Level', 'Highest Voltage for Equipment (kV)', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Transformer Data', 'Source Short Circut Level', 'Short Circuit Apparent Power European Practice (MV)', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Transformer Data', 'Source Short Circut Level', 'Short Circuit Apparent Power North American Practice (MV)', 'IMP'),
    (8, '1.0.1.5', '2024-03-25 00:00:00', 'Transformer Data', 'Source Short Circut Level', 'Database Owner', 'VIMP');
