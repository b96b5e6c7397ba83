-- Structure-Channel: rolled steel medium weight channels (ISMC) per IS 808: designation, sectional area and mass per metre (steel 7850 kg/m3).
CREATE TABLE [Structure-Channel] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Designation] TEXT(255),
    [Sectional Area (sq cm)] DOUBLE,
    [Weight per Metre (kG)] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [Structure-Channel] ([PID], [ID], [VNo], [VDate], [Designation], [Sectional Area (sq cm)], [Weight per Metre (kG)], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'ISMC 75', 9.04, 7.1, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'ISMC 100', 12.23, 9.6, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'ISMC 125', 16.69, 13.1, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'ISMC 150', 21.4, 16.8, 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'ISMC 175', 24.97, 19.6, 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'ISMC 200', 28.41, 22.3, 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'ISMC 225', 33.25, 26.1, 'dradaRio'),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'ISMC 250', 38.98, 30.6, 'dradaRio'),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 'ISMC 300', 46.24, 36.3, 'dradaRio'),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 'ISMC 350', 53.63, 42.1, 'dradaRio'),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 'ISMC 400', 62.93, 49.4, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Channel', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Channel', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Channel', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Channel', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Channel', 'Designation', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Channel', 'Sectional Area (sq cm)', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Channel', 'Weight per Metre (kG)', 'IMP'),
    (8, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Channel', 'Database Owner', 'VIMP');
