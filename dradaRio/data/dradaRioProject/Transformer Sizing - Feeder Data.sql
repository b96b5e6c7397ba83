-- Project table of "Transformer Sizing" (eDTransformerSizingF): the columns its save writes, in save order.
CREATE TABLE [Transformer Sizing - Feeder Data] (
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
    [Feeder Name] TEXT(255),
    [Load] DOUBLE,
    [Unit] TEXT(255),
    [Load Type] TEXT(255),
    [Power Factor] DOUBLE,
    [Starter Type] TEXT(255),
    [Load Factor] DOUBLE,
    [Quantity] DOUBLE
);
