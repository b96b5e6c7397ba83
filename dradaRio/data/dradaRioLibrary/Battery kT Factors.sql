-- Battery kT Factors: capacity rating factor kT (rated 8 h Ah / amperes for t minutes) of a typical
-- vented lead-acid cell, IEEE 485 method, to end-of-discharge 1.69 / 1.75 / 1.81 V per cell.
CREATE TABLE [Battery kT Factors] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Minutes] DOUBLE,
    [V169] DOUBLE,
    [V175] DOUBLE,
    [V181] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [Battery kT Factors] ([PID], [ID], [VNo], [VDate], [Minutes], [V169], [V175], [V181], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 1, 0.56, 0.6, 0.68, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 5, 0.67, 0.72, 0.82, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 10, 0.79, 0.85, 0.97, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 15, 0.88, 0.95, 1.08, 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 30, 1.16, 1.25, 1.42, 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 60, 1.72, 1.85, 2.1, 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 90, 2.23, 2.4, 2.72, 'dradaRio'),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 120, 2.7, 2.9, 3.28, 'dradaRio'),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 180, 3.58, 3.85, 4.33, 'dradaRio'),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 240, 4.37, 4.7, 5.27, 'dradaRio'),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 300, 5.12, 5.5, 6.15, 'dradaRio'),
    (12, 12, '1.0.1.5', '2024-03-25 00:00:00', 360, 5.86, 6.3, 7.03, 'dradaRio'),
    (13, 13, '1.0.1.5', '2024-03-25 00:00:00', 480, 7.44, 8.0, 8.9, 'dradaRio'),
    (14, 14, '1.0.1.5', '2024-03-25 00:00:00', 600, 8.93, 9.6, 10.66, 'dradaRio'),
    (15, 15, '1.0.1.5', '2024-03-25 00:00:00', 720, 10.42, 11.2, 12.42, 'dradaRio'),
    (16, 16, '1.0.1.5', '2024-03-25 00:00:00', 1440, 19.5, 21.0, 23.2, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Battery kT Factors', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Battery kT Factors', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Battery kT Factors', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Battery kT Factors', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Battery kT Factors', 'Minutes', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Battery kT Factors', 'V169', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Battery kT Factors', 'V175', 'IMP'),
    (8, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Battery kT Factors', 'V181', 'IMP'),
    (9, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Battery kT Factors', 'Database Owner', 'VIMP');
