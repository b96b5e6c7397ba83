-- Project table of "Earthing Conductor Costing" (eDCostCalculationF): the columns its save writes, in save order.
CREATE TABLE [Earthing Conductor Costing] (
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
    [PEC Shape] TEXT(255),
    [PEC Material] TEXT(255),
    [PEC Size] TEXT(255),
    [Length] TEXT(255),
    [Rate] TEXT(255),
    [Weight] TEXT(255),
    [Density] TEXT(255),
    [Cost] TEXT(255),
    [Total Cost] DOUBLE,
    [Remarks] TEXT(255)
);
