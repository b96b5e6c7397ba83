-- dradaRioLibrary.eDB: the engineering library. Built by data.targets with the sqlite3 CLI and
-- embedded as dradaRio.dradaRioLibrary.eDB.
-- Library Master Table has one row per column of each library table, in the table's column
-- order (dradaRioAddColumnName shows or hides grid column N by row N): Group Name (Library
-- ribbon group), Database (the table name), Database Columns (the column name) and Columns
-- Weightage (VIMP: always hidden; IMP: shown; NIMP: hidden, offered in the column menu).
CREATE TABLE [Library Master Table] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Group Name] TEXT(255),
    [Database] TEXT(255),
    [Database Columns] TEXT(255),
    [Columns Weightage] TEXT(255)
);

-- The library tables follow here, each added with the tool that reads it, with its Library
-- Master Table rows. Each starts with PID (counter), ID, VNo, VDate and ends with
-- [Database Owner] TEXT(255), which dradaRioDataGridViewSetup hides.
