-- Voltage Levels: nominal AC system voltages in volts (IEC 60038 and Indian practice, IS 12360), with the user's category:
-- LV up to 1000 V, MV 3.3-33 kV, HV above.
CREATE TABLE [Voltage Levels] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [VOLTAGE] DOUBLE,
    [Category (User Defined)] TEXT(255),
    [Database Owner] TEXT(255)
);
INSERT INTO [Voltage Levels] ([PID], [ID], [VNo], [VDate], [VOLTAGE], [Category (User Defined)], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 110.0, 'LV', 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 220.0, 'LV', 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 230.0, 'LV', 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 240.0, 'LV', 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 400.0, 'LV', 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 415.0, 'LV', 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 440.0, 'LV', 'dradaRio'),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 690.0, 'LV', 'dradaRio'),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 1000.0, 'LV', 'dradaRio'),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 3300.0, 'MV', 'dradaRio'),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 6600.0, 'MV', 'dradaRio'),
    (12, 12, '1.0.1.5', '2024-03-25 00:00:00', 11000.0, 'MV', 'dradaRio'),
    (13, 13, '1.0.1.5', '2024-03-25 00:00:00', 22000.0, 'MV', 'dradaRio'),
    (14, 14, '1.0.1.5', '2024-03-25 00:00:00', 33000.0, 'MV', 'dradaRio'),
    (15, 15, '1.0.1.5', '2024-03-25 00:00:00', 66000.0, 'HV', 'dradaRio'),
    (16, 16, '1.0.1.5', '2024-03-25 00:00:00', 110000.0, 'HV', 'dradaRio'),
    (17, 17, '1.0.1.5', '2024-03-25 00:00:00', 132000.0, 'HV', 'dradaRio'),
    (18, 18, '1.0.1.5', '2024-03-25 00:00:00', 220000.0, 'HV', 'dradaRio'),
    (19, 19, '1.0.1.5', '2024-03-25 00:00:00', 400000.0, 'HV', 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Voltage Levels', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Voltage Levels', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Voltage Levels', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Voltage Levels', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Voltage Levels', 'VOLTAGE', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Voltage Levels', 'Category (User Defined)', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Voltage Levels', 'Database Owner', 'VIMP');
