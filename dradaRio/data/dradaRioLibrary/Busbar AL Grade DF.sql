-- Busbar AL Grade DF: aluminium busbar grades (IS 5082 / IS 733 designations): EC grade E91E (61 % IACS) as base, the
-- alloys by the square root of their conductivity ratio (63401 57 %, 6063 53 %, 64430 47 % IACS).
CREATE TABLE [Busbar AL Grade DF] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Grade Of AL] TEXT(255),
    [Derating Factor] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [Busbar AL Grade DF] ([PID], [ID], [VNo], [VDate], [Grade Of AL], [Derating Factor], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'E91E', 1.0, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', '63401', 0.97, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', '6063', 0.93, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', '64430', 0.88, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar AL Grade DF', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar AL Grade DF', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar AL Grade DF', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar AL Grade DF', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar AL Grade DF', 'Grade Of AL', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar AL Grade DF', 'Derating Factor', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Panel Data', 'Busbar AL Grade DF', 'Database Owner', 'VIMP');
