-- Fluid Data: typical density and dynamic viscosity of pumped fluids at about 20 C (handbook values; fuel oils and crude vary
-- with grade).
CREATE TABLE [Fluid Data] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Fluid Type] TEXT(255),
    [Density (kg/m³)] DOUBLE,
    [Dynamic Viscosity (cP)] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [Fluid Data] ([PID], [ID], [VNo], [VDate], [Fluid Type], [Density (kg/m³)], [Dynamic Viscosity (cP)], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'Water (fresh, 20 °C)', 998.0, 1.002, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'Sea Water', 1025.0, 1.08, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'Diesel (HSD)', 832.0, 3.5, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'Petrol', 745.0, 0.6, 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'Kerosene', 810.0, 1.9, 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'Furnace Oil', 950.0, 250.0, 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'Crude Oil', 870.0, 10.0, 'dradaRio'),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'Lubricating Oil', 890.0, 100.0, 'dradaRio'),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 'Ethylene Glycol', 1113.0, 16.1, 'dradaRio'),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 'Glycerine', 1261.0, 1412.0, 'dradaRio'),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 'Milk', 1030.0, 2.0, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Fluid Data', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Fluid Data', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Fluid Data', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Fluid Data', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Fluid Data', 'Fluid Type', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Fluid Data', 'Density (kg/m³)', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Fluid Data', 'Dynamic Viscosity (cP)', 'IMP'),
    (8, '1.0.1.5', '2024-03-25 00:00:00', 'Miscelleneous', 'Fluid Data', 'Database Owner', 'VIMP');
