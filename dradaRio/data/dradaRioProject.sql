-- dradaRioProject.eDB: the project data (the program's native copy, also embedded as
-- dradaRio.dradaRioProject.eDB and copied for each new project). Built by data.targets.
-- Every table starts with PID (counter), ID, VNo, VDate, as dradaRioAlterTable makes them.

-- One row per tool of eDKProjectToolsF.eDCreateFormObjectInstance. ModuleName groups the tools
-- list, the Tools ribbon and the setup's module tree (the setup sets Tools Permission Status per
-- module). Fresh, unlicensed install: no tool is permitted.
CREATE TABLE [Project Master Table] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [ModuleName] TEXT(255),
    [Tools] TEXT(255),
    [Form Name] TEXT(255),
    [Tools Permission Status] YESNO
);
INSERT INTO [Project Master Table] ([PID], [ID], [VNo], [VDate], [ModuleName], [Tools], [Form Name], [Tools Permission Status]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'Battery', 'Battery Sizing-BackUp', 'eDBatterySizingBackUpF', 0),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'Battery', 'Battery Sizing-Substation', 'eDBatterySizingSubstationF', 0),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'Capacitor', 'Capacitor Sizing', 'eDCapacitorSizingF', 0),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'Capacitor', 'Harmonics K Factor Calculations', 'eDHarmonicsKFactorF', 0),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'Capacitor', 'Reactor Sizing', 'eDReactorSizingF', 0),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'Conductors', 'Busbar Selection', 'eDBusbarSelectionF', 0),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'Conductors', 'Busbar Trunking Calculations', 'eDBusbarTrunkCalculationF', 0),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'Conductors', 'Cable Selection - LV System', 'eDCableSelectionLVF', 0),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 'Conductors', 'Cable Selection - MV System', 'eDCableSelectionMVF', 0),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 'Conductors', 'Cable Selection - EHV System IEC:60287', 'eDCalculationofCrossBondingofEHVCableF', 0),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 'Conductors', 'Cable Selection - DC Cable', 'eDDCCableSizingCalculationF', 0),
    (12, 12, '1.0.1.5', '2024-03-25 00:00:00', 'Conductors', 'Cable Selection - Street Light', 'eDStreetLightCableSizingF', 0),
    (13, 13, '1.0.1.5', '2024-03-25 00:00:00', 'Conductors', 'Parallel Operation Of Cables', 'eDParallelOperationOfCablesF', 0),
    (14, 14, '1.0.1.5', '2024-03-25 00:00:00', 'Conductors', 'Circuit Wiring Loading And Voltage Drop', 'eDWiringVoltageDropF', 0),
    (15, 15, '1.0.1.5', '2024-03-25 00:00:00', 'DG Set', 'DG Set Exhaust Pipe Back Pressure', 'eDDGBackPresureCalculationF', 0),
    (16, 16, '1.0.1.5', '2024-03-25 00:00:00', 'DG Set', 'DG Set Foundation Sizing', 'eDDGSetFoundationSizingF', 0),
    (17, 17, '1.0.1.5', '2024-03-25 00:00:00', 'DG Set', 'DG Set Operating Cost Calculation', 'eDDGCostManagerF', 0),
    (18, 18, '1.0.1.5', '2024-03-25 00:00:00', 'DG Set', 'DG Set Sizing', 'eDDGSizingF', 0),
    (19, 19, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing', 'Assorted Earthing Calculations IS:3043', 'eDAssortedEarthingCalculationF', 0),
    (20, 20, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing', 'Earth Resistivity Measurement Method', 'eDEarthResistivityCalculationF', 0),
    (21, 21, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing', 'Earthing Network Calculation', 'eDEarthingNetworkCalculationF', 0),
    (22, 22, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing', 'Grid Earthing Design IEEE:80', 'eDGridEarthingIEEE802013F', 0),
    (23, 23, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing', 'Neutral Earthing Conductor Sizing IS:3043', 'eDNeutral_IS3043F', 0),
    (24, 24, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing', 'NGR Sizing', 'eDNGRSizingCalculationF', 0),
    (25, 25, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing', 'Protective Earthing Conductor Sizing BS:7430', 'eDPECS_BS74301991F', 0),
    (26, 26, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing', 'Protective Earthing Conductor Sizing IEC:60364', 'eDPECS_IEC603645542011F', 0),
    (27, 27, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing', 'Protective Earthing Conductor Sizing IEE', 'eDPECS_IEE1991F', 0),
    (28, 28, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing', 'Protective Earthing Conductor Sizing IEEE:80', 'eDPECS_IEEE802000F', 0),
    (29, 29, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing', 'Protective Earthing Conductor Sizing IS:3043', 'eDPECS_IS3043F', 0),
    (30, 30, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing', 'Earthing Conductor Costing', 'eDCostCalculationF', 0),
    (31, 31, '1.0.1.5', '2024-03-25 00:00:00', 'Electrical Panels', 'Panel Busbar Sizing Calculations - AL', 'eDPanelBusbarCalculationALF', 0),
    (32, 32, '1.0.1.5', '2024-03-25 00:00:00', 'Electrical Panels', 'Panel Busbar Sizing Calculations - CU', 'eDPanelBusbarCalculationCUF', 0),
    (33, 33, '1.0.1.5', '2024-03-25 00:00:00', 'Electrical Panels', 'Panel Busbar Sizing Calculations - CBIP', 'eDPanelBusbarSizingCalculationCBIPF', 0),
    (34, 34, '1.0.1.5', '2024-03-25 00:00:00', 'Electrical Panels', 'Panel Heat Load Calculations', 'eDPanelHeatLoadCalculationF', 0),
    (35, 35, '1.0.1.5', '2024-03-25 00:00:00', 'Exhaust Fan Calculation', 'Area Exhaust Fan Calculation', 'eDAreaExhaustFanCalculationF', 0),
    (36, 36, '1.0.1.5', '2024-03-25 00:00:00', 'Lightning Protection', 'Lightning Protection Risk Assessment IEC:62305', 'eDLightningProtectionIECF', 0),
    (37, 37, '1.0.1.5', '2024-03-25 00:00:00', 'Lightning Protection', 'Lightning Protection Risk Assessment IS:2309', 'eDLightningProtectionISF', 0),
    (38, 38, '1.0.1.5', '2024-03-25 00:00:00', 'Motor', 'Large Motor Starting', 'eDMotorStartingF', 0),
    (39, 39, '1.0.1.5', '2024-03-25 00:00:00', 'Motor', 'Pump Motor Sizing', 'eDPumpMotorSizingF', 0),
    (40, 40, '1.0.1.5', '2024-03-25 00:00:00', 'Relay', 'Relay Setting Calculation', 'eDRelaySettingCalculationF', 0),
    (41, 41, '1.0.1.5', '2024-03-25 00:00:00', 'Short Circuit', 'Distribution Network Short Circuit Calculations', 'eDShortCircuitCalculationF', 0),
    (42, 42, '1.0.1.5', '2024-03-25 00:00:00', 'Transformer', 'Transformer Sizing', 'eDTransformerSizingF', 0),
    (43, 43, '1.0.1.5', '2024-03-25 00:00:00', 'Transformer', 'Transformer Losses Capitalization', 'eDTransformerLossCapitalisationF', 0),
    (44, 44, '1.0.1.5', '2024-03-25 00:00:00', 'Transformer', 'Transformer Tapping', 'eDTransformerTappingsF', 0),
    (45, 45, '1.0.1.5', '2024-03-25 00:00:00', 'Transformer', 'Equipment Foundation Sizing', 'eDEquipmentFoundationSizingF', 0);

-- One row per tool opened in the project (eDKProjectToolsF), closed with its time and state.
CREATE TABLE [Project Tools Manager] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Project Name] TEXT(255),
    [Tools] TEXT(255),
    [Open Date] DATETIME,
    [Open Time] DATETIME,
    [Close Time] DATETIME,
    [Tools Status] TEXT(255),
    [Modified] TEXT(255)
);

-- Each tool's own project table follows here, added with that tool (PID, ID, VNo, VDate first).
