-- Overhead Line Conductor Data: ACSR conductors of IS 398-2 with stranding, nominal aluminium area, diameter and the
-- maximum DC resistance at 20 C.
CREATE TABLE [Overhead Line Conductor Data] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Conductor Type] TEXT(255),
    [Code Name (Identifier)] TEXT(255),
    [Stranding (Al/Steel, mm)] TEXT(255),
    [Nominal Aluminium Area (sq mm)] DOUBLE,
    [Overall Diameter (mm)] DOUBLE,
    [Nominal DC Resistance at 20° C (Ohm/km)] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [Overhead Line Conductor Data] ([PID], [ID], [VNo], [VDate], [Conductor Type], [Code Name (Identifier)], [Stranding (Al/Steel, mm)], [Nominal Aluminium Area (sq mm)], [Overall Diameter (mm)], [Nominal DC Resistance at 20° C (Ohm/km)], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'ACSR', 'Squirrel', '6/1/2.11', 20.0, 6.33, 1.374, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'ACSR', 'Weasel', '6/1/2.59', 30.0, 7.77, 0.9116, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'ACSR', 'Rabbit', '6/1/3.35', 50.0, 10.05, 0.5449, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'ACSR', 'Raccoon', '6/1/4.09', 80.0, 12.27, 0.3656, 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'ACSR', 'Dog', '6/4.72+7/1.57', 100.0, 14.15, 0.2745, 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'ACSR', 'Wolf', '30/2.59+7/2.59', 150.0, 18.13, 0.1828, 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'ACSR', 'Panther', '30/3.00+7/3.00', 200.0, 21.0, 0.1363, 'dradaRio'),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'ACSR', 'Zebra', '54/3.18+7/3.18', 420.0, 28.62, 0.06868, 'dradaRio'),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 'ACSR', 'Moose', '54/3.53+7/3.53', 520.0, 31.77, 0.05595, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Overhead Line Conductor Data', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Overhead Line Conductor Data', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Overhead Line Conductor Data', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Overhead Line Conductor Data', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Overhead Line Conductor Data', 'Conductor Type', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Overhead Line Conductor Data', 'Code Name (Identifier)', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Overhead Line Conductor Data', 'Stranding (Al/Steel, mm)', 'IMP'),
    (8, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Overhead Line Conductor Data', 'Nominal Aluminium Area (sq mm)', 'IMP'),
    (9, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Overhead Line Conductor Data', 'Overall Diameter (mm)', 'IMP'),
    (10, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Overhead Line Conductor Data', 'Nominal DC Resistance at 20° C (Ohm/km)', 'IMP'),
    (11, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Overhead Line Conductor Data', 'Database Owner', 'VIMP');
