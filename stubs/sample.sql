-- Stand-in for a control-panel job database (an Access file on Windows): the tables and
-- queries that the program reads, with rows for two jobs, one of them with two versions.
-- Make it with: sqlite3 sample.db < stubs/sample.sql
CREATE TABLE Jobs (JobID INTEGER PRIMARY KEY, Description TEXT);
INSERT INTO Jobs VALUES (0, 'Template'), (1, 'Pump House'), (2, 'Boiler Room');

CREATE TABLE JobVersions (JobID INTEGER, VersionNo INTEGER);
INSERT INTO JobVersions VALUES (0, 1), (1, 1), (1, 2), (2, 1);

CREATE TABLE SYSDevTypes (DevTypeID INTEGER PRIMARY KEY, Tag TEXT);
INSERT INTO SYSDevTypes VALUES (1, 'Smoke'), (2, 'Heat'), (3, 'Call Point');
CREATE TABLE SYSProcTypes (ProcTypeID INTEGER PRIMARY KEY, Tag TEXT);
INSERT INTO SYSProcTypes VALUES (1, 'Fire'), (2, 'Fault'), (3, 'Alarm');

CREATE TABLE InputMsgs (JobID INTEGER, VersionNo INTEGER, Input INTEGER, DevTypeID INTEGER, ProcTypeID INTEGER, Message TEXT);
-- Job 1 version 2 has enough inputs to print on more than one page.
INSERT INTO InputMsgs
  WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 120)
  SELECT 1, 2, i, i % 3 + 1, i % 3 + 1, 'Zone ' || i || ' detector' FROM n;
INSERT INTO InputMsgs VALUES (1, 1, 1, 1, 1, 'Pump room smoke'), (1, 1, 2, 3, 3, 'Plant room call point'),
  (2, 1, 1, 2, 1, 'Boiler heat'), (2, 1, 2, 2, 2, 'Boiler heat fault');
CREATE VIEW IptMsgs AS
  SELECT i.JobID, i.VersionNo, i.Input, d.Tag AS "SYSDevTypes.Tag", p.Tag AS "SYSProcTypes.Tag", i.Message
  FROM InputMsgs i JOIN SYSDevTypes d ON d.DevTypeID = i.DevTypeID JOIN SYSProcTypes p ON p.ProcTypeID = i.ProcTypeID;

CREATE TABLE DupInputs (JobID INTEGER, VersionNo INTEGER, Input INTEGER, Tag TEXT);
INSERT INTO DupInputs VALUES (1, 1, 4, 'Pump room smoke'), (1, 2, 7, 'Zone 7 detector'), (2, 1, 2, 'Boiler heat');
CREATE TABLE DupInputOutputs (JobID INTEGER, VersionNo INTEGER, Input INTEGER, Output INTEGER, Tag TEXT);
INSERT INTO DupInputOutputs VALUES (1, 1, 2, 3, 'Sounders'), (2, 1, 1, 1, 'Gas valve');
CREATE TABLE DupOpts (JobID INTEGER, VersionNo INTEGER, Output INTEGER, Tag TEXT);
INSERT INTO DupOpts VALUES (1, 1, 3, 'Sounders'), (1, 2, 3, 'Sounders'), (2, 1, 1, 'Gas valve');
CREATE TABLE IOCorr (JobID INTEGER, VersionNo INTEGER, Input INTEGER, Output INTEGER, Tag TEXT);
INSERT INTO IOCorr VALUES (1, 1, 1, 3, 'Pump room smoke to sounders'), (1, 1, 2, 4, 'Call point to pump stop'),
  (1, 2, 1, 3, 'Zone 1 to sounders'), (2, 1, 1, 1, 'Boiler heat to gas valve');
CREATE TABLE LedGroups (JobID INTEGER, VersionNo INTEGER, GroupNo INTEGER, LED INTEGER, Tag TEXT);
INSERT INTO LedGroups VALUES (1, 1, 1, 1, 'Pump room'), (1, 1, 1, 2, 'Plant room'), (1, 2, 1, 1, 'Zones'), (2, 1, 1, 1, 'Boiler');
CREATE TABLE UDACTMapIP (JobID INTEGER, VersionNo INTEGER, Input INTEGER, Code INTEGER, Message TEXT);
INSERT INTO UDACTMapIP VALUES (1, 1, 1, 110, 'Pump room smoke'), (1, 2, 1, 110, 'Zone 1 detector'), (2, 1, 1, 111, 'Boiler heat');
CREATE TABLE UDACTMapOP (JobID INTEGER, VersionNo INTEGER, Output INTEGER, Code INTEGER, Tag TEXT);
INSERT INTO UDACTMapOP VALUES (1, 1, 3, 320, 'Sounders'), (1, 2, 3, 320, 'Sounders'), (2, 1, 1, 330, 'Gas valve');
