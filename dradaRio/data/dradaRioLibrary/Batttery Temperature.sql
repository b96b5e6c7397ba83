-- Batttery Temperature (the code's spelling): cell temperature correction factor for vented lead-acid
-- cells, IEEE 485 Table 1 (77 F = 25 C gives 1.00), temperatures in deg C, ascending.
CREATE TABLE [Batttery Temperature] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [TEMP] DOUBLE,
    [CF] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [Batttery Temperature] ([PID], [ID], [VNo], [VDate], [TEMP], [CF], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', -3.9, 1.52, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', -1.1, 1.43, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 1.7, 1.35, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 4.4, 1.3, 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 7.2, 1.25, 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 10.0, 1.19, 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 12.8, 1.15, 'dradaRio'),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 15.6, 1.11, 'dradaRio'),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 18.3, 1.08, 'dradaRio'),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 21.1, 1.04, 'dradaRio'),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 23.9, 1.011, 'dradaRio'),
    (12, 12, '1.0.1.5', '2024-03-25 00:00:00', 25.0, 1.0, 'dradaRio'),
    (13, 13, '1.0.1.5', '2024-03-25 00:00:00', 26.7, 0.98, 'dradaRio'),
    (14, 14, '1.0.1.5', '2024-03-25 00:00:00', 29.4, 0.97, 'dradaRio'),
    (15, 15, '1.0.1.5', '2024-03-25 00:00:00', 32.2, 0.96, 'dradaRio'),
    (16, 16, '1.0.1.5', '2024-03-25 00:00:00', 35.0, 0.95, 'dradaRio'),
    (17, 17, '1.0.1.5', '2024-03-25 00:00:00', 37.8, 0.94, 'dradaRio'),
    (18, 18, '1.0.1.5', '2024-03-25 00:00:00', 40.6, 0.93, 'dradaRio'),
    (19, 19, '1.0.1.5', '2024-03-25 00:00:00', 43.3, 0.92, 'dradaRio'),
    (20, 20, '1.0.1.5', '2024-03-25 00:00:00', 46.1, 0.91, 'dradaRio'),
    (21, 21, '1.0.1.5', '2024-03-25 00:00:00', 48.9, 0.9, 'dradaRio'),
    (22, 22, '1.0.1.5', '2024-03-25 00:00:00', 51.7, 0.89, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Batttery Temperature', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Batttery Temperature', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Batttery Temperature', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Batttery Temperature', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Batttery Temperature', 'TEMP', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Batttery Temperature', 'CF', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'Batttery Temperature', 'Database Owner', 'VIMP');
