-- dradaRioDeviceLibrary.eDB: the device library. Built by data.targets with the sqlite3 CLI and
-- embedded as dradaRio.dradaRioDeviceLibrary.eDB.
-- Device Library Master Table lists each device table: the Device Library ribbon groups them by
-- Device Category, the tools pick the 'Switchgear' ones (Device Voltage Category 'MV' for MV
-- cables). Each device table is named by its Device Name, and its rows carry that Device Name
-- and the rated current the tools compare with the load current.
CREATE TABLE [Device Library Master Table] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Device Category] TEXT(255),
    [Device Name] TEXT(255),
    [Device Voltage Category] TEXT(255)
);
INSERT INTO [Device Library Master Table] ([PID], [ID], [VNo], [VDate], [Device Category], [Device Name], [Device Voltage Category]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'Switchgear', 'MCB', 'LV'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'Switchgear', 'MCCB', 'LV'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'Switchgear', 'ACB', 'LV'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'Switchgear', 'HRC Fuse', 'LV'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'Switchgear', 'VCB', 'MV');

-- MCB: IEC 60898-1 rated currents.
CREATE TABLE [MCB] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Device Name] TEXT(255),
    [Current Rating (Amp)] DOUBLE
);
INSERT INTO [MCB] ([PID], [ID], [VNo], [VDate], [Device Name], [Current Rating (Amp)]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'MCB', 6),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'MCB', 10),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'MCB', 13),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'MCB', 16),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'MCB', 20),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'MCB', 25),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'MCB', 32),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'MCB', 40),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 'MCB', 50),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 'MCB', 63),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 'MCB', 80),
    (12, 12, '1.0.1.5', '2024-03-25 00:00:00', 'MCB', 100),
    (13, 13, '1.0.1.5', '2024-03-25 00:00:00', 'MCB', 125);

-- MCCB: IEC 60947-2 rated currents.
CREATE TABLE [MCCB] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Device Name] TEXT(255),
    [Current Rating (Amp)] DOUBLE
);
INSERT INTO [MCCB] ([PID], [ID], [VNo], [VDate], [Device Name], [Current Rating (Amp)]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 16),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 20),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 25),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 32),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 40),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 50),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 63),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 80),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 100),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 125),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 160),
    (12, 12, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 200),
    (13, 13, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 250),
    (14, 14, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 320),
    (15, 15, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 400),
    (16, 16, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 500),
    (17, 17, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 630),
    (18, 18, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 800),
    (19, 19, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 1000),
    (20, 20, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 1250),
    (21, 21, '1.0.1.5', '2024-03-25 00:00:00', 'MCCB', 1600);

-- ACB: IEC 60947-2 rated currents.
CREATE TABLE [ACB] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Device Name] TEXT(255),
    [Current Rating (Amp)] DOUBLE
);
INSERT INTO [ACB] ([PID], [ID], [VNo], [VDate], [Device Name], [Current Rating (Amp)]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'ACB', 630),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'ACB', 800),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'ACB', 1000),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'ACB', 1250),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'ACB', 1600),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'ACB', 2000),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'ACB', 2500),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'ACB', 3200),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 'ACB', 4000),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 'ACB', 5000),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 'ACB', 6300);

-- HRC Fuse: IEC 60269-2 rated currents.
CREATE TABLE [HRC Fuse] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Device Name] TEXT(255),
    [Current Rating (Amp)] DOUBLE
);
INSERT INTO [HRC Fuse] ([PID], [ID], [VNo], [VDate], [Device Name], [Current Rating (Amp)]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 2),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 4),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 6),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 10),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 16),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 20),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 25),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 32),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 35),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 40),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 50),
    (12, 12, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 63),
    (13, 13, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 80),
    (14, 14, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 100),
    (15, 15, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 125),
    (16, 16, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 160),
    (17, 17, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 200),
    (18, 18, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 250),
    (19, 19, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 315),
    (20, 20, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 400),
    (21, 21, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 500),
    (22, 22, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 630),
    (23, 23, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 800),
    (24, 24, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 1000),
    (25, 25, '1.0.1.5', '2024-03-25 00:00:00', 'HRC Fuse', 1250);

-- VCB: IEC 62271-1 rated normal currents (R10 series).
CREATE TABLE [VCB] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Device Name] TEXT(255),
    [Current Rating (Amp)] DOUBLE
);
INSERT INTO [VCB] ([PID], [ID], [VNo], [VDate], [Device Name], [Current Rating (Amp)]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'VCB', 630),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'VCB', 800),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'VCB', 1250),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'VCB', 1600),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'VCB', 2000),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'VCB', 2500),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'VCB', 3150),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'VCB', 4000);
