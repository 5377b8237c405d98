-- GALDALOR.gmsdb: the lookup tables GaldalorData.LoadLookupTables reads (Jet file of the program,
-- kept here as SQL text; AppData.targets builds it into an SQLite file with sqlite3).
-- Column types follow what the code expects: BIT -> Boolean, TINYINT -> Byte, SMALLINT -> Int16,
-- INT -> Int32, DOUBLE -> Double, TEXT -> String.
CREATE TABLE lkp_TipiCentrale (
  IDTipoCent INT NOT NULL PRIMARY KEY, DescTipoCent TEXT, CodFw INT, ModSupported TEXT,
  ModuliLoop BIT, SensoriSuLoop BIT, FlagMini BIT, Kinetis BIT, Rack BIT, Disabled BIT,
  HardwareKey BIT, Zone BIT, LatchEventi BIT, SIL INT, FormatoConfig TEXT, NumBus TINYINT,
  MaxInputMod INT, MaxOutputMod INT, MaxNumEquazioni INT, MaxConfigSize INT,
  EventLogSignature INT, FileExt TEXT, RS232Settings TEXT,
  DefaultConfigFolder TEXT, DefaultLogFolder TEXT);
INSERT INTO lkp_TipiCentrale VALUES
 (4, 'Rack panel 16', 110, '1,2,3,4,5,6,7,8,9,42,45,49', 1, 1, 0, 1, 1, 0, 0, 1, 1, 1, NULL, 2,
  64, 64, 255, 262144, 18259, 'gms', '115200|N|8|1', 'Configurations', 'Logs'),
 (5, 'Park panel 8', 111, '1,2,3,4,5,6,8,9,42', 1, 1, 0, 1, 1, 0, 0, 1, 1, 1, 'PARK', 4,
  32, 32, 128, 262144, 18259, 'gmp', '115200|N|8|1', 'Park Configurations', 'Park Logs'),
 (6, 'Rack panel 32', 112, '1,2,3,4,5,6,7,8,9,42,45,49', 1, 1, 0, 1, 1, 0, 0, 1, 1, 1, NULL, 2,
  128, 128, 255, 262144, 18259, 'gms', '115200|N|8|1', 'Configurations', 'Logs'),
 (7, 'Multisystem 32', 74, '1,3,5,6', 0, 0, 0, 0, 1, 1, 0, 1, 0, 1, NULL, 1,
  32, 32, 64, 131072, 18258, 'gmm', '115200|N|8|1', 'Multisystem Configurations', 'Multisystem Logs');

CREATE TABLE lkp_TipiMod (
  IDTipoMod INT NOT NULL PRIMARY KEY, DescTipoMod TEXT, ModType TEXT, CodFw INT, NumChan INT, NumAddr INT);
INSERT INTO lkp_TipiMod VALUES
 (1, 'CPU Input Module', 'IN', 1, 8, 1),
 (2, 'Loop Module', 'IN', 2, 32, 1),
 (3, 'Relay Module 8', 'OUT', 10, 8, 1),
 (4, 'Relay Ext', 'OUT', 11, 8, 1),
 (5, 'CPU Relay Module', 'OUT', 5, 4, 1),
 (6, 'Analog Input Module 8', 'IN', 20, 8, 1),
 (7, 'Digital Input Module 8', 'IN', 21, 8, 1),
 (8, 'Gas Sensor', 'SENS', 30, 1, 1),
 (9, 'Gas Sensor Dual', 'SENS', 31, 2, 2),
 (42, 'Monitor', 'IN', 42, 1, 1),
 (43, 'Monitor control', 'OUT', 43, 1, 1),
 (45, 'Analog Input Thermal 6', 'IN', 45, 6, 1),
 (49, 'Analog Input Thermal Relays', 'OUT', 49, 4, 1);

CREATE TABLE lkp_TipiEvtRelay (
  IDTipoEvtRelay INT NOT NULL PRIMARY KEY, CodFw INT, TipoEvt TEXT, Sensore BIT, Modulo BIT,
  DescTipoEvtRelay TEXT, DescTipoEvtRelayen TEXT, DescTipoEvtRelayit TEXT,
  DescTipoEvtRelayes TEXT, DescTipoEvtRelaypt TEXT, DescTipoEvtRelayde TEXT);
INSERT INTO lkp_TipiEvtRelay VALUES
 (1, 1, 'ALARM1', 1, 0, 'Alarm 1', 'Alarm 1', 'Allarme 1', 'Alarma 1', 'Alarme 1', 'Alarm 1'),
 (2, 2, 'ALARM2', 1, 0, 'Alarm 2', 'Alarm 2', 'Allarme 2', 'Alarma 2', 'Alarme 2', 'Alarm 2'),
 (3, 3, 'ALARM3', 1, 0, 'Alarm 3', 'Alarm 3', 'Allarme 3', 'Alarma 3', 'Alarme 3', 'Alarm 3'),
 (4, 4, 'OVERRANGE', 1, 0, 'Overrange', 'Overrange', 'Fuori scala', 'Fuera de escala', 'Fora de escala', 'Messbereichsüberschreitung'),
 (5, 5, 'UNDERSCALE', 1, 0, 'Underscale', 'Underscale', 'Sotto scala', 'Bajo escala', 'Abaixo da escala', 'Messbereichsunterschreitung'),
 (6, 6, 'FAULT', 1, 1, 'Fault', 'Fault', 'Guasto', 'Avería', 'Falha', 'Störung'),
 (7, 7, 'INPUT', 0, 1, 'Input active', 'Input active', 'Ingresso attivo', 'Entrada activa', 'Entrada ativa', 'Eingang aktiv'),
 (10, 10, 'GENERIC', 0, 0, 'General fault', 'General fault', 'Guasto generale', 'Avería general', 'Falha geral', 'Sammelstörung'),
 (13, 13, 'GENERIC', 0, 0, 'Power failure', 'Power failure', 'Mancanza rete', 'Fallo de red', 'Falha de rede', 'Netzausfall'),
 (20, 20, 'ALARM3', 1, 0, 'Alarm 3 persistent', 'Alarm 3 persistent', 'Allarme 3 persistente', 'Alarma 3 persistente', 'Alarme 3 persistente', 'Alarm 3 dauerhaft');

CREATE TABLE lkp_TipiBus (
  IDTipoBus INT NOT NULL PRIMARY KEY, CodFw INT, NumLoop INT, LoopAperti BIT, Pos INT,
  DescTipoBus TEXT, DescTipoBusen TEXT, DescTipoBusit TEXT,
  DescTipoBuses TEXT, DescTipoBuspt TEXT, DescTipoBusde TEXT);
INSERT INTO lkp_TipiBus VALUES
 (1, 1, 1, 0, 1, '1 closed loop', '1 closed loop', '1 loop chiuso', '1 lazo cerrado', '1 laço fechado', '1 geschlossene Schleife'),
 (2, 2, 2, 0, 2, '2 closed loops', '2 closed loops', '2 loop chiusi', '2 lazos cerrados', '2 laços fechados', '2 geschlossene Schleifen'),
 (3, 3, 1, 1, 3, '1 open bus', '1 open bus', '1 bus aperto', '1 bus abierto', '1 barramento aberto', '1 offener Bus'),
 (4, 4, 2, 1, 4, '2 open buses', '2 open buses', '2 bus aperti', '2 buses abiertos', '2 barramentos abertos', '2 offene Busse');

CREATE TABLE lkp_TipiBus_old (IDTipoBus INT NOT NULL PRIMARY KEY, CodFw INT, DescTipoBus TEXT);
INSERT INTO lkp_TipiBus_old VALUES (1, 1, '1 loop'), (2, 2, '2 loops'), (3, 3, '1 bus'), (4, 4, '2 buses');

CREATE TABLE lkp_TipiDev (IDTipoDev INT NOT NULL PRIMARY KEY, IDTipoCent INT, CodFw INT, DescTipoDev TEXT);
INSERT INTO lkp_TipiDev VALUES
 (1, 4, 1, 'CPU'), (2, 4, 2, 'Sensor'), (3, 4, 3, 'Module'),
 (4, 5, 1, 'CPU'), (5, 5, 2, 'Sensor'), (6, 5, 3, 'Module'),
 (7, 7, 1, 'CPU'), (8, 7, 2, 'Sensor'), (9, 7, 3, 'Module');

CREATE TABLE lkp_TipiEvt (IDTipoEvt INT NOT NULL PRIMARY KEY, CodFw INT, DescTipoEvt TEXT, DescTipoEvten TEXT, DescTipoEvtit TEXT,
  DescTipoEvtes TEXT, DescTipoEvtpt TEXT, DescTipoEvtde TEXT);
INSERT INTO lkp_TipiEvt VALUES
 (1, 1, 'Alarm', 'Alarm', 'Allarme', 'Alarma', 'Alarme', 'Alarm'), (2, 2, 'Fault', 'Fault', 'Guasto', 'Avería', 'Falha', 'Störung'),
 (3, 3, 'Reset', 'Reset', 'Reset', 'Reinicio', 'Reposição', 'Rücksetzen'), (4, 4, 'User access', 'User access', 'Accesso utente', 'Acceso de usuario', 'Acesso de utilizador', 'Benutzerzugriff');

CREATE TABLE lkp_TipiUtente (IDTipoUtente INT NOT NULL PRIMARY KEY, DescTipoUtente TEXT);
INSERT INTO lkp_TipiUtente VALUES (1, 'Technician'), (2, 'Maintainer'), (3, 'User');

CREATE TABLE lkp_TipiEvtMini (IdEventMini INT NOT NULL PRIMARY KEY, DescEventMini TEXT);
INSERT INTO lkp_TipiEvtMini VALUES (1, 'Alarm 1'), (2, 'Alarm 2'), (3, 'Fault');
