-- Cable Data MV DF: rating factors of XLPE MV cables (IS 7098-2 / IS 3961 basis): air temperature (base 40 C), ground
-- temperature (base 30 C), soil thermal resistivity (K.cm/W, base 150), laying depth (mm, base 900).
CREATE TABLE [Cable Data MV DF] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Insulation Type] TEXT(255),
    [Ambient Temperature (°C)] DOUBLE,
    [Ambient Temperature DF] DOUBLE,
    [Ground Temperature] DOUBLE,
    [Ground Temperature DF] DOUBLE,
    [Resistivity of Soil] DOUBLE,
    [Resistivity of Soil DF] DOUBLE,
    [Cable Laying Depth (mm)] DOUBLE,
    [Cable Laying Depth DF] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [Cable Data MV DF] ([PID], [ID], [VNo], [VDate], [Insulation Type], [Ambient Temperature (°C)], [Ambient Temperature DF], [Ground Temperature], [Ground Temperature DF], [Resistivity of Soil], [Resistivity of Soil DF], [Cable Laying Depth (mm)], [Cable Laying Depth DF], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'XLPE', 25.0, 1.14, 15.0, 1.12, 100.0, 1.13, 750.0, 1.01, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'XLPE', 30.0, 1.1, 20.0, 1.08, 120.0, 1.07, 900.0, 1.0, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'XLPE', 35.0, 1.05, 25.0, 1.04, 150.0, 1.0, 1050.0, 0.99, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'XLPE', 40.0, 1.0, 30.0, 1.0, 200.0, 0.91, 1200.0, 0.98, 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'XLPE', 45.0, 0.95, 35.0, 0.96, 250.0, 0.84, 1500.0, 0.97, 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'XLPE', 50.0, 0.89, 40.0, 0.91, 300.0, 0.78, 1800.0, 0.96, 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'XLPE', 55.0, 0.84, 45.0, 0.87, 350.0, 0.73, 2000.0, 0.95, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'Insulation Type', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'Ambient Temperature (°C)', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'Ambient Temperature DF', 'IMP'),
    (8, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'Ground Temperature', 'IMP'),
    (9, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'Ground Temperature DF', 'IMP'),
    (10, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'Resistivity of Soil', 'IMP'),
    (11, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'Resistivity of Soil DF', 'IMP'),
    (12, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'Cable Laying Depth (mm)', 'IMP'),
    (13, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'Cable Laying Depth DF', 'IMP'),
    (14, '1.0.1.5', '2024-03-25 00:00:00', 'Conductor Data', 'Cable Data MV DF', 'Database Owner', 'VIMP');
