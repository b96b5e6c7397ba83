-- DG Data DF: derating of the alternator (IEC 60034-1 / ISO 8528-3: rated to 40 C and 1000 m, about 3 %
-- a 500 m above) and of the engine (ISO 3046-1 practice, about 4 % a 500 m above 1000 m) for ambient
-- temperature (deg C), altitude (m) and enclosure; each column pair is looked up on its own.
CREATE TABLE [DG Data DF] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Ambient Temperature] DOUBLE,
    [Ambient Temperature DF] DOUBLE,
    [Altitude] DOUBLE,
    [Altitude DF] DOUBLE,
    [Enclosure IP] TEXT(255),
    [Enclosure IP DF] DOUBLE,
    [Engine Ambient Temperature] DOUBLE,
    [Engine Ambient Temperature DF] DOUBLE,
    [Engine Altitude] DOUBLE,
    [Engine Altitude DF] DOUBLE,
    [Engine Enclosure IP] TEXT(255),
    [Engine Enclosure IP DF] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [DG Data DF] ([PID], [ID], [VNo], [VDate], [Ambient Temperature], [Ambient Temperature DF], [Altitude], [Altitude DF], [Enclosure IP], [Enclosure IP DF], [Engine Ambient Temperature], [Engine Ambient Temperature DF], [Engine Altitude], [Engine Altitude DF], [Engine Enclosure IP], [Engine Enclosure IP DF], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 20, 1.0, 0, 1.0, 'IP21', 1.0, 20, 1.0, 0, 1.0, 'IP21', 1.0, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 25, 1.0, 500, 1.0, 'IP23', 1.0, 25, 1.0, 500, 1.0, 'IP23', 1.0, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 30, 1.0, 1000, 1.0, 'IP44', 0.95, 30, 1.0, 1000, 1.0, 'IP44', 1.0, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 35, 1.0, 1500, 0.97, 'IP54', 0.9, 35, 0.98, 1500, 0.96, 'IP54', 1.0, 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 40, 1.0, 2000, 0.94, NULL, NULL, 40, 0.96, 2000, 0.92, NULL, NULL, 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 45, 0.96, 2500, 0.91, NULL, NULL, 45, 0.93, 2500, 0.88, NULL, NULL, 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 50, 0.92, 3000, 0.88, NULL, NULL, 50, 0.9, 3000, 0.84, NULL, NULL, 'dradaRio'),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 55, 0.88, 3500, 0.85, NULL, NULL, 55, 0.87, 3500, 0.8, NULL, NULL, 'dradaRio'),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', NULL, NULL, 4000, 0.82, NULL, NULL, NULL, NULL, 4000, 0.76, NULL, NULL, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'Ambient Temperature', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'Ambient Temperature DF', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'Altitude', 'IMP'),
    (8, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'Altitude DF', 'IMP'),
    (9, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'Enclosure IP', 'IMP'),
    (10, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'Enclosure IP DF', 'IMP'),
    (11, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'Engine Ambient Temperature', 'IMP'),
    (12, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'Engine Ambient Temperature DF', 'IMP'),
    (13, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'Engine Altitude', 'IMP'),
    (14, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'Engine Altitude DF', 'IMP'),
    (15, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'Engine Enclosure IP', 'IMP'),
    (16, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'Engine Enclosure IP DF', 'IMP'),
    (17, '1.0.1.5', '2024-03-25 00:00:00', 'Power Device Data', 'DG Data DF', 'Database Owner', 'VIMP');
