-- Project table of "DG Set Exhaust Pipe Back Pressure" (eDDGBackPresureCalculationF): the columns its save writes, in save order.
CREATE TABLE [DG Set Exhaust Pipe Back Pressure] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Project Name] TEXT(255),
    [Design ID] TEXT(255),
    [Revision No] TEXT(255),
    [Revision Date] TEXT(255),
    [Design By] TEXT(255),
    [Equipment ID] TEXT(255),
    [Exhuast Gas Flow] DOUBLE,
    [Exhuast Gas Temperature] DOUBLE,
    [Pipe Diameter] DOUBLE,
    [Pipe Length] DOUBLE,
    [No of 45 o Bands] DOUBLE,
    [No of 90 o Bands] DOUBLE,
    [Exhuast Silencer Size] DOUBLE,
    [Total Pipe Exhuast Back Pressure] DOUBLE,
    [Silencer Back Pressure] DOUBLE,
    [Total Exhuast System Back Pressure] DOUBLE,
    [Remarks] TEXT(255)
);
