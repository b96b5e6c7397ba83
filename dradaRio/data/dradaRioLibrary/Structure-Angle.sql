-- Structure-Angle: rolled steel equal angles (ISA) per IS 808: designation, sectional area and mass per metre (steel 7850 kg/m3).
CREATE TABLE [Structure-Angle] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Designation] TEXT(255),
    [Sectional Area (sq cm)] DOUBLE,
    [Weight per Metre (kG)] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [Structure-Angle] ([PID], [ID], [VNo], [VDate], [Designation], [Sectional Area (sq cm)], [Weight per Metre (kG)], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 25x25x3', 1.4, 1.1, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 25x25x5', 2.29, 1.8, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 35x35x5', 3.31, 2.6, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 40x40x5', 3.82, 3.0, 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 45x45x5', 4.33, 3.4, 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 50x50x5', 4.84, 3.8, 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 50x50x6', 5.73, 4.5, 'dradaRio'),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 65x65x6', 7.39, 5.8, 'dradaRio'),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 75x75x6', 8.66, 6.8, 'dradaRio'),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 75x75x8', 11.34, 8.9, 'dradaRio'),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 90x90x8', 13.76, 10.8, 'dradaRio'),
    (12, 12, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 100x100x10', 18.98, 14.9, 'dradaRio'),
    (13, 13, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 130x130x10', 25.1, 19.7, 'dradaRio'),
    (14, 14, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 150x150x12', 34.65, 27.2, 'dradaRio'),
    (15, 15, '1.0.1.5', '2024-03-25 00:00:00', 'ISA 200x200x15', 57.71, 45.3, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Angle', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Angle', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Angle', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Angle', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Angle', 'Designation', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Angle', 'Sectional Area (sq cm)', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Angle', 'Weight per Metre (kG)', 'IMP'),
    (8, '1.0.1.5', '2024-03-25 00:00:00', 'Structure', 'Structure-Angle', 'Database Owner', 'VIMP');
