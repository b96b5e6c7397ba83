-- ES IEE Conductor Temperature: initial and final temperatures and factor k of protective conductors, IEE Wiring Regulations
-- (BS 7671 Tables 54.2, 54.3 and 54.6): bare conductors where there is no risk of damage, separate insulated conductors, cores of
-- multicore cables.
CREATE TABLE [ES IEE Conductor Temperature] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Method Of Installation] TEXT(255),
    [Operating Condition] TEXT(255),
    [Earthing Conductor Material] TEXT(255),
    [Initial Temperature (°C)] DOUBLE,
    [Final Temp (°C)] DOUBLE,
    [k] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [ES IEE Conductor Temperature] ([PID], [ID], [VNo], [VDate], [Method Of Installation], [Operating Condition], [Earthing Conductor Material], [Initial Temperature (°C)], [Final Temp (°C)], [k], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'Bare Conductor - No Risk Of Damage', 'Visible And In Restricted Area', 'Copper', 30.0, 500.0, 228.0, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'Bare Conductor - No Risk Of Damage', 'Visible And In Restricted Area', 'Aluminium', 30.0, 300.0, 125.0, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'Bare Conductor - No Risk Of Damage', 'Visible And In Restricted Area', 'Steel', 30.0, 500.0, 82.0, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'Bare Conductor - No Risk Of Damage', 'Normal Condition', 'Copper', 30.0, 200.0, 159.0, 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'Bare Conductor - No Risk Of Damage', 'Normal Condition', 'Aluminium', 30.0, 200.0, 105.0, 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'Bare Conductor - No Risk Of Damage', 'Normal Condition', 'Steel', 30.0, 200.0, 58.0, 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'Bare Conductor - No Risk Of Damage', 'Fire Risk', 'Copper', 30.0, 150.0, 138.0, 'dradaRio'),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'Bare Conductor - No Risk Of Damage', 'Fire Risk', 'Aluminium', 30.0, 150.0, 91.0, 'dradaRio'),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 'Bare Conductor - No Risk Of Damage', 'Fire Risk', 'Steel', 30.0, 150.0, 50.0, 'dradaRio'),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 'Separate Insulated Conductor', 'PVC Insulation', 'Copper', 30.0, 160.0, 143.0, 'dradaRio'),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 'Separate Insulated Conductor', 'PVC Insulation', 'Aluminium', 30.0, 160.0, 95.0, 'dradaRio'),
    (12, 12, '1.0.1.5', '2024-03-25 00:00:00', 'Separate Insulated Conductor', 'PVC Insulation', 'Steel', 30.0, 160.0, 52.0, 'dradaRio'),
    (13, 13, '1.0.1.5', '2024-03-25 00:00:00', 'Separate Insulated Conductor', 'XLPE Insulation', 'Copper', 30.0, 250.0, 176.0, 'dradaRio'),
    (14, 14, '1.0.1.5', '2024-03-25 00:00:00', 'Separate Insulated Conductor', 'XLPE Insulation', 'Aluminium', 30.0, 250.0, 116.0, 'dradaRio'),
    (15, 15, '1.0.1.5', '2024-03-25 00:00:00', 'Separate Insulated Conductor', 'XLPE Insulation', 'Steel', 30.0, 250.0, 64.0, 'dradaRio'),
    (16, 16, '1.0.1.5', '2024-03-25 00:00:00', 'Core Of Multicore Cable', 'PVC Insulation', 'Copper', 70.0, 160.0, 115.0, 'dradaRio'),
    (17, 17, '1.0.1.5', '2024-03-25 00:00:00', 'Core Of Multicore Cable', 'PVC Insulation', 'Aluminium', 70.0, 160.0, 76.0, 'dradaRio'),
    (18, 18, '1.0.1.5', '2024-03-25 00:00:00', 'Core Of Multicore Cable', 'XLPE Insulation', 'Copper', 90.0, 250.0, 143.0, 'dradaRio'),
    (19, 19, '1.0.1.5', '2024-03-25 00:00:00', 'Core Of Multicore Cable', 'XLPE Insulation', 'Aluminium', 90.0, 250.0, 94.0, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEE Conductor Temperature', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEE Conductor Temperature', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEE Conductor Temperature', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEE Conductor Temperature', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEE Conductor Temperature', 'Method Of Installation', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEE Conductor Temperature', 'Operating Condition', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEE Conductor Temperature', 'Earthing Conductor Material', 'IMP'),
    (8, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEE Conductor Temperature', 'Initial Temperature (°C)', 'IMP'),
    (9, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEE Conductor Temperature', 'Final Temp (°C)', 'IMP'),
    (10, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEE Conductor Temperature', 'k', 'IMP'),
    (11, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEE Conductor Temperature', 'Database Owner', 'VIMP');
