-- No Of ThunderStorm Days: mean annual thunderstorm days of Indian cities, rounded, as read from the IMD thunderstorm-day map
-- that IS 2309 uses (approximate values).
CREATE TABLE [No Of ThunderStorm Days] (
    [PID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] LONG,
    [VNo] TEXT(255),
    [VDate] DATETIME,
    [Name Of Place] TEXT(255),
    [Annual Thunder-Storm Days] DOUBLE,
    [Database Owner] TEXT(255)
);
INSERT INTO [No Of ThunderStorm Days] ([PID], [ID], [VNo], [VDate], [Name Of Place], [Annual Thunder-Storm Days], [Database Owner]) VALUES
    (1, 1, '1.0.1.5', '2024-03-25 00:00:00', 'Ahmedabad', 18.0, 'dradaRio'),
    (2, 2, '1.0.1.5', '2024-03-25 00:00:00', 'Bengaluru', 60.0, 'dradaRio'),
    (3, 3, '1.0.1.5', '2024-03-25 00:00:00', 'Bhopal', 40.0, 'dradaRio'),
    (4, 4, '1.0.1.5', '2024-03-25 00:00:00', 'Bhubaneswar', 75.0, 'dradaRio'),
    (5, 5, '1.0.1.5', '2024-03-25 00:00:00', 'Chennai', 47.0, 'dradaRio'),
    (6, 6, '1.0.1.5', '2024-03-25 00:00:00', 'Delhi', 30.0, 'dradaRio'),
    (7, 7, '1.0.1.5', '2024-03-25 00:00:00', 'Guwahati', 72.0, 'dradaRio'),
    (8, 8, '1.0.1.5', '2024-03-25 00:00:00', 'Hyderabad', 40.0, 'dradaRio'),
    (9, 9, '1.0.1.5', '2024-03-25 00:00:00', 'Jaipur', 38.0, 'dradaRio'),
    (10, 10, '1.0.1.5', '2024-03-25 00:00:00', 'Kolkata', 70.0, 'dradaRio'),
    (11, 11, '1.0.1.5', '2024-03-25 00:00:00', 'Lucknow', 33.0, 'dradaRio'),
    (12, 12, '1.0.1.5', '2024-03-25 00:00:00', 'Mumbai', 17.0, 'dradaRio'),
    (13, 13, '1.0.1.5', '2024-03-25 00:00:00', 'Nagpur', 46.0, 'dradaRio'),
    (14, 14, '1.0.1.5', '2024-03-25 00:00:00', 'Patna', 56.0, 'dradaRio'),
    (15, 15, '1.0.1.5', '2024-03-25 00:00:00', 'Pune', 42.0, 'dradaRio'),
    (16, 16, '1.0.1.5', '2024-03-25 00:00:00', 'Thiruvananthapuram', 80.0, 'dradaRio');
INSERT INTO [Library Master Table] ([ID], [VNo], [VDate], [Group Name], [Database], [Database Columns], [Columns Weightage]) VALUES
    (1, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'No Of ThunderStorm Days', 'PID', 'VIMP'),
    (2, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'No Of ThunderStorm Days', 'ID', 'VIMP'),
    (3, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'No Of ThunderStorm Days', 'VNo', 'VIMP'),
    (4, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'No Of ThunderStorm Days', 'VDate', 'VIMP'),
    (5, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'No Of ThunderStorm Days', 'Name Of Place', 'IMP'),
    (6, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'No Of ThunderStorm Days', 'Annual Thunder-Storm Days', 'IMP'),
    (7, '1.0.1.5', '2024-03-25 00:00:00', 'Earthing Data', 'No Of ThunderStorm Days', 'Database Owner', 'VIMP');
