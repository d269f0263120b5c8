-- WStationPro.mdb: the station ID of the last connect and the aliases of the station's points.
-- The build makes the database file beside the exe from this script.
CREATE TABLE StationID (iID INTEGER);
INSERT INTO StationID VALUES (1);

CREATE TABLE DI ([Index] INTEGER PRIMARY KEY, Alias TEXT);
CREATE TABLE DQ ([Index] INTEGER PRIMARY KEY, Alias TEXT);
CREATE TABLE AI ([Index] INTEGER PRIMARY KEY, Alias TEXT);
CREATE TABLE AQ ([Index] INTEGER PRIMARY KEY, Alias TEXT);
INSERT INTO DI VALUES (0, 'I0'), (1, 'I1'), (2, 'I2'), (3, 'I3'), (4, 'I4'), (5, 'I5'), (6, 'I6'), (7, 'I7'), (8, 'I8'), (9, 'I9'), (10, 'I10'), (11, 'I11'), (12, 'I12'), (13, 'I13'), (14, 'I14'), (15, 'I15'), (16, 'I16'), (17, 'I17'), (18, 'I18'), (19, 'I19'), (20, 'I20'), (21, 'I21'), (22, 'I22'), (23, 'I23'), (24, 'I24'), (25, 'I25'), (26, 'I26'), (27, 'I27'), (28, 'I28'), (29, 'I29'), (30, 'I30'), (31, 'I31');
INSERT INTO DQ VALUES (0, 'Q0'), (1, 'Q1'), (2, 'Q2'), (3, 'Q3'), (4, 'Q4'), (5, 'Q5'), (6, 'Q6'), (7, 'Q7'), (8, 'Q8'), (9, 'Q9'), (10, 'Q10'), (11, 'Q11'), (12, 'Q12'), (13, 'Q13'), (14, 'Q14'), (15, 'Q15');
INSERT INTO AI VALUES (0, 'AI0'), (1, 'AI1'), (2, 'AI2'), (3, 'AI3'), (4, 'AI4'), (5, 'AI5'), (6, 'AI6'), (7, 'AI7');
INSERT INTO AQ VALUES (0, 'AQ0'), (1, 'AQ1'), (2, 'AQ2'), (3, 'AQ3');
