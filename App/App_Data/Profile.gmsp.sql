-- Profile.gmsp: gases, detectors and the detector settings of each profile (GaldalorData.LoadProfile,
-- AddGas, AddDetector). AppData.targets builds it into an SQLite file with sqlite3.
-- AddGas inserts by position, so lkp_Gas keeps exactly three columns.
CREATE TABLE lkp_Gas (IDGas INT NOT NULL PRIMARY KEY, DescGas TEXT, GasFormula TEXT);
INSERT INTO lkp_Gas VALUES (1, 'Methane', 'CH4'), (2, 'Carbon monoxide', 'CO'),
 (3, 'Oxygen', 'O2'), (4, 'Hydrogen sulphide', 'H2S');

CREATE TABLE tab_Profiles (IDProf INT NOT NULL PRIMARY KEY, DescProf TEXT);
INSERT INTO tab_Profiles VALUES (1, 'Explosive'), (2, 'Toxic'), (3, 'Oxygen');
-- PageCanali offers a PARK panel's channels profiles 9, 10 and 11 alone, and the others the rest.
-- Profile 11 is the Park LFL profile, as profile 1 is the others' (CtlManageEvents, CTLALLARMI).
INSERT INTO tab_Profiles VALUES (9, 'Park oxygen'), (10, 'Park toxic'), (11, 'Park explosive');

-- Detectors keep the fields of the older detector list, which ImporterVecchiaConfig reads by
-- those names.
CREATE TABLE lkp_Rivelatori (
  IDRiv INT NOT NULL PRIMARY KEY, CodRiv TEXT, DescRiv TEXT,
  useIstant BIT, useAverage BIT, StepValue DOUBLE, UnderScale DOUBLE, FullScale DOUBLE, MiuFullScale TEXT,
  BlkT1 BIT, BlkT2 BIT, BlkT3 BIT, BlkL1 BIT, BlkL2 BIT, BlkL3 BIT,
  BlkT1A BIT, BlkT2A BIT, BlkT3A BIT, BlkL1A BIT, BlkL2A BIT, BlkL3A BIT,
  MinInstantAllarmThreshold DOUBLE, MaxInstantAllarmThreshold DOUBLE,
  MinAverageAllarmThreshold DOUBLE, MaxAverageAllarmThreshold DOUBLE,
  AllarmThresholdExeededGoingDown SMALLINT, LatchingInOverRange SMALLINT, BlkOverRange BIT,
  AverageTimeBlk TEXT, hideAvgTime BIT, hideAvgThreshold1 TEXT,
  MinAverageTime SMALLINT, MaxAverageTime SMALLINT, BlkHysteresys BIT,
  MinHysteresis DOUBLE, MaxHysteresis DOUBLE, MaintennanceInterval SMALLINT,
  ConversionFactor DOUBLE, LifeTime SMALLINT, StepTime SMALLINT);
INSERT INTO lkp_Rivelatori VALUES
 (1, 'CAT-CH4', 'Catalytic methane detector', 1, 0, 1, 0, 100, '%LFL', 0, 0, 0, 0, 0, 0, 1, 1, 1, 1, 1, 1,
  5, 60, 5, 60, 1, 1, 0, '1', 1, '1', 1, 60, 0, 0, 5, 6, 60, 5, 0),
 (2, 'EC-CO', 'Electrochemical carbon monoxide detector', 1, 1, 1, 0, 300, 'ppm', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0,
  3, 300, 3, 300, 1, 0, 0, '0', 0, '0', 1, 60, 0, 0, 5, 6, 1, 3, 0),
 (3, 'EC-O2', 'Electrochemical oxygen detector', 1, 0, 0.1, 0, 25, '%Vol', 0, 0, 0, 0, 0, 0, 1, 1, 1, 1, 1, 1,
  0.3, 25, 0.3, 25, 3, 0, 0, '1', 1, '1', 1, 60, 0, 0, 3, 6, 1, 2, 0),
 (268, 'REMOTE-ACK', 'Remote acknowledge', 1, 0, 1, 0, 100, '', 0, 0, 0, 0, 0, 0, 1, 1, 1, 1, 1, 1,
  1, 100, 0, 0, 0, 0, 0, '1', 1, '1', 1, 60, 0, 0, 5, 6, 1, 0, 0);

CREATE TABLE tab_RivOfProf (
  IDProf INT NOT NULL, IDGas INT NOT NULL, IDRiv INT NOT NULL, FullScale DOUBLE, UM TEXT,
  UseInstantThr BIT, UseAveThr BIT, Thr1 DOUBLE, Thr2 DOUBLE, Thr3 DOUBLE,
  AveThr1 DOUBLE, AveThr2 DOUBLE, AveThr3 DOUBLE,
  LatchingAlarm1 BIT, LatchingAlarm2 BIT, LatchingAlarm3 BIT,
  LatchingAlarm1A BIT, LatchingAlarm2A BIT, LatchingAlarm3A BIT,
  LatchingOverrange BIT, LBlkOverrange BIT, BlkOverRange BIT,
  BlkT1 BIT, BlkT2 BIT, BlkT3 BIT, BlkL1 BIT, BlkL2 BIT, BlkL3 BIT,
  BlkT1A BIT, BlkT2A BIT, BlkT3A BIT, BlkL1A BIT, BlkL2A BIT, BlkL3A BIT,
  TipoSoglie TINYINT, LowerScale DOUBLE, UnderScale DOUBLE,
  MinThr DOUBLE, MaxThr DOUBLE, MinAveThr DOUBLE, MaxAveThr DOUBLE, Overrange DOUBLE,
  Hysteresis DOUBLE, MinHysteresis DOUBLE, MaxHysteresis DOUBLE, BlkHysteresis BIT,
  AverageTime SMALLINT, MinAveTime SMALLINT, MaxAveTime SMALLINT,
  AveTime1 SMALLINT, AveTime2 SMALLINT, AveTime3 SMALLINT,
  BlkAveTime BIT, BlkAveTime1 BIT, BlkAveTime2 BIT, BlkAveTime3 BIT, HideAveTime BIT, HideAveTime1 BIT,
  MaintenanceInterval SMALLINT, ConversionFactor DOUBLE, LifeTime SMALLINT, StepTime SMALLINT,
  StepValue DOUBLE, NumDecimali TINYINT,
  PersistenceHyst DOUBLE, MinPersistenceHyst DOUBLE, MaxPersistenceHyst DOUBLE,
  Alarm3PersistenceTime INT, MinAlarm3PersistenceTime INT, MaxAlarm3PersistenceTime INT,
  AveAlarmTime INT, MinAveAlarmTime INT, MaxAveAlarmTime INT,
  AveSensorTime INT, MinAveSensorTime INT, MaxAveSensorTime INT);
INSERT INTO tab_RivOfProf (IDProf, IDGas, IDRiv, FullScale, UM, UseInstantThr, UseAveThr, Thr1, Thr2, Thr3,
  AveThr1, AveThr2, AveThr3, LatchingAlarm1, LatchingAlarm2, LatchingAlarm3, LatchingOverrange, LBlkOverrange,
  TipoSoglie, LowerScale, UnderScale, MinThr, MaxThr, MinAveThr, MaxAveThr, Overrange,
  Hysteresis, MinHysteresis, MaxHysteresis, AverageTime, MinAveTime, MaxAveTime,
  MaintenanceInterval, ConversionFactor, LifeTime, StepTime, StepValue, NumDecimali,
  PersistenceHyst, MinPersistenceHyst, MaxPersistenceHyst,
  Alarm3PersistenceTime, MinAlarm3PersistenceTime, MaxAlarm3PersistenceTime,
  AveAlarmTime, MinAveAlarmTime, MaxAveAlarmTime, AveSensorTime, MinAveSensorTime, MaxAveSensorTime) VALUES
 (1, 1, 1, 100, '%LFL', 1, 0, 10, 20, 30, 0, 0, 0, 0, 0, 1, 1, 1,
  1, 0, 0, 1, 60, 0, 0, 100, 3, 0, 5, 0, 0, 0, 6, 60, 5, 0, 1, 0, 3, 0, 5, 0, 0, 600, 0, 0, 60, 0, 0, 60),
 (2, 2, 2, 300, 'ppm', 1, 1, 30, 60, 150, 25, 50, 100, 0, 0, 1, 0, 0,
  1, 0, 0, 3, 300, 3, 300, 300, 3, 0, 5, 15, 1, 60, 6, 1, 3, 0, 1, 0, 3, 0, 5, 0, 0, 600, 15, 1, 60, 15, 1, 60),
 (3, 3, 3, 25, '%Vol', 1, 0, 19.5, 18, 23.5, 0, 0, 0, 0, 0, 1, 0, 0,
  3, 0, 0, 0.3, 25, 0, 0, 25, 3, 0, 3, 0, 0, 0, 6, 1, 2, 0, 0.1, 1, 3, 0, 3, 0, 0, 600, 0, 0, 60, 0, 0, 60),
 (11, 1, 1, 100, '%LFL', 1, 1, 10, 20, 30, 10, 20, 30, 0, 0, 1, 1, 1,
  1, 0, 0, 1, 60, 1, 60, 100, 3, 0, 5, 15, 1, 60, 6, 60, 5, 0, 1, 0, 3, 0, 5, 0, 0, 600, 15, 1, 60, 15, 1, 60),
 (10, 2, 2, 300, 'ppm', 1, 1, 30, 60, 150, 25, 50, 100, 0, 0, 1, 0, 0,
  1, 0, 0, 3, 300, 3, 300, 300, 3, 0, 5, 15, 1, 60, 6, 1, 3, 0, 1, 0, 3, 0, 5, 0, 0, 600, 15, 1, 60, 15, 1, 60),
 (9, 3, 3, 25, '%Vol', 1, 0, 19.5, 18, 23.5, 0, 0, 0, 0, 0, 1, 0, 0,
  3, 0, 0, 0.3, 25, 0, 0, 25, 3, 0, 3, 0, 0, 0, 6, 1, 2, 0, 0.1, 1, 3, 0, 3, 0, 0, 600, 0, 0, 60, 0, 0, 60),
-- PageCanali's Remote acknowledge (a thermal module's inputs 5 and 6) selects profile 3, gas 4,
-- full scale 100 and detector 268.
 (3, 4, 268, 100, '', 1, 0, 10, 20, 30, 0, 0, 0, 0, 0, 0, 0, 0,
  1, 0, 0, 1, 100, 0, 0, 100, 3, 0, 5, 0, 0, 0, 6, 1, 0, 0, 1, 0, 3, 0, 5, 0, 0, 600, 0, 0, 60, 0, 0, 60);
