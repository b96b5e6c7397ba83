-- Busbar Harmonics DF: reduction factor for third-harmonic content of the phase current, IEC 60364-5-52 Annex E (above 45 %
-- the neutral current governs and is sized on its own).
CREATE TABLE [Busbar Harmonics DF] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [THD] TEXT(255),
    [Derating Factor] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [Busbar Harmonics DF] ([PID], [ID], [VNo], [VDate], [THD], [Derating Factor], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'Up to 15%', 1.0, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', '15% to 33%', 0.86, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', '33% to 45%', 0.86, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar Harmonics DF', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar Harmonics DF', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar Harmonics DF', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar Harmonics DF', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar Harmonics DF', 'THD', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar Harmonics DF', 'Derating Factor', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar Harmonics DF', 'Database Owner', 'VIMP');
