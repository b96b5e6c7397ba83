-- ES IEEE80 Material Constants: IEEE 80-2013 Table 1 (conductivity, alpha r and K0, fusing temperature, resistivity at 20 C,
-- thermal capacity), reference temperature 20 C, and specific weight (g/cm3).
CREATE TABLE [ES IEEE80 Material Constants] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Earthing Conductor Material] TEXT(255),
    [Material Conductivity (%)] DOUBLE,
    [AlphaR Factor At 20 Deg C (1/°C)] DOUBLE,
    [Ko at 0 °C] DOUBLE,
    [Fusing Temperature Tm (°C)] DOUBLE,
    [RAWr 20 Deg C (microOhm-cm)] DOUBLE,
    [TCAP Thermal Capacity (J/(cm3-°C))] DOUBLE,
    [Reference temp (°C)] DOUBLE,
    [Specific weight] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [ES IEEE80 Material Constants] ([PID], [ID], [VNo], [VDate], [Earthing Conductor Material], [Material Conductivity (%)], [AlphaR Factor At 20 Deg C (1/°C)], [Ko at 0 °C], [Fusing Temperature Tm (°C)], [RAWr 20 Deg C (microOhm-cm)], [TCAP Thermal Capacity (J/(cm3-°C))], [Reference temp (°C)], [Specific weight], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'Copper, annealed soft-drawn', 100.0, 0.00393, 234.0, 1083.0, 1.72, 3.4, 20.0, 8.89, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'Copper, commercial hard-drawn', 97.0, 0.00381, 242.0, 1084.0, 1.78, 3.4, 20.0, 8.89, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'Copper-clad steel wire (40%)', 40.0, 0.00378, 245.0, 1084.0, 4.4, 3.8, 20.0, 8.15, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'Copper-clad steel wire (30%)', 30.0, 0.00378, 245.0, 1084.0, 5.86, 3.8, 20.0, 8.15, 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'Copper-clad steel rod (20%)', 20.0, 0.00378, 245.0, 1084.0, 8.62, 3.8, 20.0, 8.15, 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'Aluminum-clad steel wire', 20.3, 0.0036, 258.0, 657.0, 8.48, 3.561, 20.0, 6.59, 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'Steel, 1020', 10.8, 0.0016, 605.0, 1510.0, 15.9, 3.8, 20.0, 7.86, 'dradaRio'),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'Stainless-clad steel rod', 9.8, 0.0016, 605.0, 1400.0, 17.5, 4.4, 20.0, 7.98, 'dradaRio'),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 'Zinc-coated steel rod', 8.6, 0.0032, 293.0, 419.0, 20.1, 3.9, 20.0, 7.85, 'dradaRio'),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 'Stainless steel, 304', 2.4, 0.0013, 749.0, 1400.0, 72.0, 4.0, 20.0, 7.93, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'Earthing Conductor Material', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'Material Conductivity (%)', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'AlphaR Factor At 20 Deg C (1/°C)', 'IMP'),
    (8, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'Ko at 0 °C', 'IMP'),
    (9, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'Fusing Temperature Tm (°C)', 'IMP'),
    (10, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'RAWr 20 Deg C (microOhm-cm)', 'IMP'),
    (11, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'TCAP Thermal Capacity (J/(cm3-°C))', 'IMP'),
    (12, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'Reference temp (°C)', 'IMP'),
    (13, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'Specific weight', 'IMP'),
    (14, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'ES IEEE80 Material Constants', 'Database Owner', 'VIMP');
