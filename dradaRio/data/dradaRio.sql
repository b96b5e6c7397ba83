-- dradaRio.eDB: the program's own data (licensee, sign-in users, options, sign-in log, theme).
-- Built by data.targets with the sqlite3 CLI, then shipped only as the encrypted halves
-- dradaRio.eDB.1 / dradaRio.eDB.2 (as dradaRioSplitDataBase makes them).
-- Column types are Jet type names, so Mono.Data.Sqlite gives the .NET types the code expects.
-- The rows are a fresh, unlicensed install: first run, no licensee, no installation drive serial.

-- Read by dradaRioGlobalsInitialisation / dradaRioIntegrityCheck; row PID 1 written by the setup.
CREATE TABLE [Licensee] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Licensee] TEXT(255),
    [SrNo] TEXT(255),
    [Address] TEXT(255),
    [City] TEXT(255),
    [ContactNo] TEXT(255),
    [EmailID] TEXT(255),
    [Installation Drive Name] TEXT(255),
    [Installation Drive Sr No] TEXT(255),
    [Installation Date] DATETIME,
    [FirstRun] YESNO,
    [OperationCount] LONG
);
INSERT INTO [Licensee] ([PID], [ID], [VNo], [VDate], [Licensee], [SrNo], [Address], [City], [ContactNo], [EmailID],
    [Installation Drive Name], [Installation Drive Sr No], [Installation Date], [FirstRun], [OperationCount])
VALUES (1, 1, '1.0.1.5', '2024-03-25 00:00:00', '', '', '', '', '', '', '', '', NULL, 1, 0);

-- Sign-in users: the first row is the Administrator (eDLoginF takes index 0 as Administrator).
CREATE TABLE [PW] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [User] TEXT(255),
    [Type] TEXT(255),
    [PW] TEXT(255),
    [AutoLogIn] TEXT(255)
);
INSERT INTO [PW] ([PID], [ID], [VNo], [VDate], [User], [Type], [PW], [AutoLogIn]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'Administrator', 'Administrator', 'eDAdmin2024', '0'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'Designer', 'Designer', 'eDDesign2024', '0');

-- ID: start minimised ("1") or not; VNo: minimised calculations list (";"-separated), a version
-- number (holding ".") means none. Empty directories mean the program folder; the setup fills them.
CREATE TABLE [Options] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [DefaultLibraryDirectory] TEXT(255),
    [DefaultProjectDirectory] TEXT(255),
    [DefaultProgramDirectory] TEXT(255),
    [DefaultReportDirectory] TEXT(255),
    [UserBackupDirectory] TEXT(255)
);
INSERT INTO [Options] ([PID], [ID], [VNo], [VDate], [DefaultLibraryDirectory], [DefaultProjectDirectory],
    [DefaultProgramDirectory], [DefaultReportDirectory], [UserBackupDirectory])
VALUES (1, 0, '1.0.1.5', '2024-03-25 00:00:00', '', '', '', '', '');

-- One row per sign-in (eDLoginF).
CREATE TABLE [LogInData] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [UserID] TEXT(255),
    [LogIndate] DATETIME,
    [LogInTime] TEXT(255)
);

-- Main window settings (eDMainF): "Windows 2010" light theme, "Windows 2007" dark theme.
CREATE TABLE [Theme Setting] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Windows 2007] YESNO,
    [Windows 2010] YESNO,
    [Calculator] YESNO,
    [Power Calculator] YESNO,
    [Show ToolTip] YESNO,
    [Add Form] TEXT(255),
    [Add Icon] TEXT(255)
);
INSERT INTO [Theme Setting] ([PID], [ID], [VNo], [VDate], [Windows 2007], [Windows 2010], [Calculator],
    [Power Calculator], [Show ToolTip], [Add Form], [Add Icon])
VALUES (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 0, 1, 1, 1, 1, 'Open Tools In New Window', 'Icon');
