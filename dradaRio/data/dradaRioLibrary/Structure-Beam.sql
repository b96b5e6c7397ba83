-- Structure-Beam: rolled steel medium weight beams (ISMB) per IS 808: designation, sectional area and mass per metre (steel 7850 kg/m3).
CREATE TABLE [Structure-Beam] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Designation] TEXT(255),
    [Sectional Area (sq cm)] DOUBLE,
    [Weight per Metre (kG)] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [Structure-Beam] ([PID], [ID], [VNo], [VDate], [Designation], [Sectional Area (sq cm)], [Weight per Metre (kG)], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 100', 14.65, 11.5, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 125', 16.56, 13.0, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 150', 18.98, 14.9, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 175', 24.59, 19.3, 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 200', 32.36, 25.4, 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 225', 39.75, 31.2, 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 250', 47.52, 37.3, 'dradaRio'),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 300', 56.31, 44.2, 'dradaRio'),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 350', 66.75, 52.4, 'dradaRio'),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 400', 78.47, 61.6, 'dradaRio'),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 450', 92.23, 72.4, 'dradaRio'),
    (12, 12, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 500', 110.7, 86.9, 'dradaRio'),
    (13, 13, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 550', 132.1, 103.7, 'dradaRio'),
    (14, 14, '1.0.1.5', '2024-03-25 00:00:00', 'ISMB 600', 156.18, 122.6, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Beam', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Beam', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Beam', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Beam', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Beam', 'Designation', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Beam', 'Sectional Area (sq cm)', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Beam', 'Weight per Metre (kG)', 'IMP'),
    (8, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Beam', 'Database Owner', 'VIMP');
