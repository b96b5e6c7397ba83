-- Project table of "Reactor Sizing" (eDReactorSizingF): the columns its save writes, in save order.
CREATE TABLE [Reactor Sizing] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Project Name] TEXT(255),
    [Design ID] TEXT(255),
    [Design By] TEXT(255),
    [Revision No] TEXT(255),
    [Revision Date] TEXT(255),
    [Equipment ID] TEXT(255),
    [System Voltage] DOUBLE,
    [Load Current] DOUBLE,
    [Operating PF] DOUBLE,
    [Existing Short Circuit Level] DOUBLE,
    [Restricted Short Circuit Level] DOUBLE,
    [Reactor Rating] DOUBLE,
    [Reactor Voltage Drop] DOUBLE,
    [Remarks] TEXT(255)
);
