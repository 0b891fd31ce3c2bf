-- The flight log database (Sample.db), made from this file when it is missing.
-- The tables as SampleDataSet declares them: airports (ICAO codes), planes, flights, pilots.
CREATE TABLE OACI (ID INTEGER PRIMARY KEY AUTOINCREMENT, terrain TEXT);
CREATE TABLE PLANE (ID INTEGER PRIMARY KEY AUTOINCREMENT, avion TEXT);
CREATE TABLE Vols (ID INTEGER PRIMARY KEY AUTOINCREMENT, DEST TEXT, BONUS TEXT, PAX TEXT, PLANE TEXT, DEP TEXT,
    [Real Flight Time] TEXT, [Estimated Elapsed Time] TEXT, [Flight status] TEXT, PILOT TEXT, PENALTY TEXT,
    [FLIGHT DATE] TEXT, [FLIGHT N°] TEXT);
CREATE TABLE PILOTE (ID INTEGER PRIMARY KEY AUTOINCREMENT, PILOT TEXT);
-- The airports of the simulator stand-in (stubs/sim/airports.txt)
INSERT INTO OACI (terrain) VALUES ('LFPG'), ('LFPB'), ('LFPO'), ('LFLL'), ('LFMN');
INSERT INTO PILOTE (PILOT) VALUES ('DUPONT');
