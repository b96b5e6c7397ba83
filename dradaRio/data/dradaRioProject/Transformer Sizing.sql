-- Project table of "Transformer Sizing" (eDTransformerSizingF): the columns its save writes, in save order.
CREATE TABLE [Transformer Sizing] (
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
    [Remarks] TEXT(255),
    [Panel Name] TEXT(255),
    [Panel Parent Name] TEXT(255),
    [Connected Load (kW)] DOUBLE,
    [Demand Load (kW)] DOUBLE,
    [Demand Load (kVA)] DOUBLE,
    [Demand Load (Amp)] DOUBLE,
    [PF] DOUBLE,
    [DF] DOUBLE
);
