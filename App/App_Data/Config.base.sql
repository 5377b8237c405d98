-- Config.base: the empty configuration. NewConfig loads it, SaveConfig copies it to the saved
-- file and inserts the dataset's rows, LoadConfig opens such a copy. AppData.targets builds it
-- into an SQLite file with sqlite3. tab_Centrale starts empty: LoadConfigInternal writes the
-- panel row (IDCent 1, the chosen IDTipoCent) and the defaults below fill the rest of it.
CREATE TABLE tab_Centrale (
  IDCent INT NOT NULL, IDTipoCent INT, Distributor TEXT, ContactDetails TEXT, PanelType TEXT,
  SN TEXT, Company TEXT, Plant TEXT, PlantContactDetails TEXT, Resp TEXT, RespContactDetails TEXT,
  WarmupTime SMALLINT DEFAULT 2, IDTipoBus INT DEFAULT 1, SlaveAddr TINYINT DEFAULT 1,
  MaintenanceTime SMALLINT DEFAULT 12, BuzzerReactTime SMALLINT DEFAULT 0);

CREATE TABLE tab_Zone (IDCent INT NOT NULL, IDZona INT NOT NULL, DescZona TEXT);
INSERT INTO tab_Zone VALUES (1, 1, 'Zone 1');

CREATE TABLE tab_Moduli (
  IDZona INT, Address INT NOT NULL, IDTipoMod INT, DescMod TEXT, Loop INT, OtherInfo TEXT, SN INT);

CREATE TABLE tab_Channels (
  ModAddr INT NOT NULL, Address INT NOT NULL, Status TINYINT, DescChan TEXT, IDZona INT,
  IDProf INT, IDGas INT, IDRiv INT, RedundantChannelMod INT, RedundantChannelChan INT,
  InputType TINYINT DEFAULT 0,
  UseInstantThr BIT, UseAveThr BIT, Thr1 DOUBLE, Thr2 DOUBLE, Thr3 DOUBLE,
  AveThr1 DOUBLE, AveThr2 DOUBLE, AveThr3 DOUBLE,
  LatchingAlarm1 BIT, LatchingAlarm2 BIT, LatchingAlarm3 BIT,
  LatchingAlarm1A BIT, LatchingAlarm2A BIT, LatchingAlarm3A BIT,
  LatchingOverrange BIT, LBlkOverrange BIT, BlkOverRange BIT,
  BlkT1 BIT, BlkT2 BIT, BlkT3 BIT, BlkL1 BIT, BlkL2 BIT, BlkL3 BIT,
  BlkT1A BIT, BlkT2A BIT, BlkT3A BIT, BlkL1A BIT, BlkL2A BIT, BlkL3A BIT,
  TipoSoglie TINYINT, LowerScale DOUBLE, UnderScale DOUBLE, FullScale DOUBLE, UM TEXT,
  MinThr DOUBLE, MaxThr DOUBLE, MinAveThr DOUBLE, MaxAveThr DOUBLE, Overrange DOUBLE,
  Hysteresis DOUBLE, MinHysteresis DOUBLE, MaxHysteresis DOUBLE, BlkHysteresis BIT,
  AverageTime SMALLINT, MinAveTime SMALLINT, MaxAveTime SMALLINT,
  AveTime1 SMALLINT, AveTime2 SMALLINT, AveTime3 SMALLINT,
  BlkAveTime BIT, BlkAveTime1 BIT, BlkAveTime2 BIT, BlkAveTime3 BIT, HideAveTime BIT, HideAveTime1 BIT,
  DisableBuzzForThr1 BIT, MaintenanceInterval SMALLINT, ConversionFactor DOUBLE,
  LifeTime SMALLINT, StepTime SMALLINT, StepValue DOUBLE, NumDecimali TINYINT,
  PersistenceHyst DOUBLE, MinPersistenceHyst DOUBLE, MaxPersistenceHyst DOUBLE,
  Alarm3PersistenceTime INT, MinAlarm3PersistenceTime INT, MaxAlarm3PersistenceTime INT,
  AveAlarmTime INT, MinAveAlarmTime INT, MaxAveAlarmTime INT,
  AveSensorTime INT, MinAveSensorTime INT, MaxAveSensorTime INT,
  TipoRelay TINYINT, IDTipoEvtRelay INT, Gestione TEXT, Voting TINYINT,
  NormalmenteEccitato BIT, LatchingRelay BIT, OperationMode TEXT,
  DelayAtt SMALLINT, DelayDisatt SMALLINT, MinDelayAtt SMALLINT, MaxDelayAtt SMALLINT,
  MinDelayDisatt SMALLINT, MaxDelayDisatt SMALLINT,
  DisableCpu1 BIT, DisableCpu2 BIT, FaultAsAlarm BIT);

-- Column order matters: AddEvent* add rows by position.
CREATE TABLE tab_Eventi (
  RelayMod INT NOT NULL, RelayChan INT NOT NULL, IDEvt INT, ModAddr INT, ChanAddr INT, CodEvento INT);

CREATE TABLE tab_UtentiCentrale (IDUtenteCent INT, Nome TEXT, Password TEXT, IDTipoUtente TINYINT);

-- The event log viewer (FormEventLog.LeggiLog) adds its six display columns to the open
-- configuration's log, and SaveConfig stores every column of it.
CREATE TABLE tab_EventLog (
  IDCent INT, IDEvento INT, Data DATETIME, Evento TEXT, Valore TEXT, UM TEXT, CPU TINYINT,
  IDUtenteCent TINYINT, CodTipoEvt TINYINT, CodTipoDev TINYINT, IDZona TINYINT,
  AddrMod TINYINT, AddrCh TINYINT, Loop TEXT,
  DescTipoDev TEXT, Channel TEXT, DescZona TEXT, DescCpu TEXT, DescUtente TEXT, DescEvt TEXT);
