-- The catalogue database GalsaRel.mdb: the tables that the Converter reads, as SQLite.

CREATE TABLE [ANA_BLOCCO] (
  [Id_Blocco] INTEGER PRIMARY KEY,
  [Descri_Blocco] TEXT,
  [ID_RAG] INTEGER,
  [DESCRI_RAG] TEXT,
  [ABILITA_TNC] BIT,
  [ID_SYMBOL] INTEGER,
  [Block_Type] TEXT,
  [Id_WMF_Block_Default] INTEGER,
  [Block_Cancellabile] BIT,
  [Block_Selezionabile] BIT,
  [Tercom_PI] BIT,
  [Block_Isolante] BIT,
  [Block_Chiamata] TEXT,
  [Block_Bus_Trascinamento] TEXT,
  [Block_Z_Trascinamento] TEXT,
  [Block_N_Forzato__Trascinamento] TEXT,
  [Block_MF_Posizionamento] TEXT,
  [Block_L_Posizionamento] TEXT,
  [Block_Categoria_Posizionamento] TEXT,
  [Block_Max_IO_Contemporanei] INTEGER,
  [Block_Top] INTEGER,
  [Block_Left] INTEGER,
  [Block_Width] INTEGER,
  [Block_Height] INTEGER
);

CREATE TABLE [ANA_PACK] (
  [ID_Pack] DOUBLE PRIMARY KEY,
  [Descri_Pack] TEXT,
  [Codice_Pack] TEXT,
  [Id_Blocco] INTEGER,
  [Descri_Blocco] TEXT
);

CREATE TABLE [ANA_IO] (
  [Id_IO] INTEGER NOT NULL,
  [Id_Blocco] INTEGER NOT NULL,
  [IO_InOut] TEXT,
  [IO_Type] TEXT,
  [IO_Passthrough] BIT,
  [IO_Loads] INTEGER,
  [Link_Type] TEXT,
  [IO_BUS] TEXT,
  [IO_Z] TEXT,
  [IO_N] TEXT,
  [IO_Top] INTEGER,
  [IO_Left] INTEGER,
  [Link_Style] INTEGER,
  [DeltaX_Link] INTEGER,
  [DeltaY_Link] INTEGER,
  PRIMARY KEY ([Id_IO], [Id_Blocco])
);

CREATE TABLE [ANA_CABIN_TT] (
  [COUNTER] INTEGER PRIMARY KEY,
  [ID_CABIN] INTEGER,
  [DESCRI_CABIN] TEXT,
  [VALUE_DEFAULT] BIT,
  [N_LINES] INTEGER,
  [n_trasfo] INTEGER,
  [BMP_CABIN] TEXT,
  [POSITION] TEXT,
  [ID_BLOCCO_START] INTEGER
);

CREATE TABLE [ANA_CABIN_TN] (
  [COUNTER] INTEGER PRIMARY KEY,
  [ID_CABIN] INTEGER,
  [DESCRI_CABIN] TEXT,
  [VALUE_DEFAULT] BIT,
  [N_LINES] INTEGER,
  [n_trasfo] INTEGER,
  [BMP_CABIN] TEXT,
  [POSITION] TEXT,
  [ID_BLOCCO_START] INTEGER
);

CREATE TABLE [TIS_SEARCH] (
  [ID_SEARCH] INTEGER PRIMARY KEY,
  [CODE_ART] TEXT,
  [CODE_ART_DIFF] TEXT,
  [SELECTION_GROUP] TEXT
);

CREATE TABLE [TIS_Technical_Dati] (
  [COUNTER] INTEGER PRIMARY KEY,
  [ID_SEARCH] INTEGER,
  [ID_SYMBOL] INTEGER,
  [ID_WMF_BLOCK_CUSTOM] INTEGER,
  [ID_POLES] INTEGER,
  [GROUP] INTEGER,
  [SUB_GROUP] INTEGER,
  [PHASE_CALIBRATION_IB] DOUBLE,
  [PHASE_CALIBRATION] DOUBLE,
  [ID_ADJUSTING_PHASE_CALIBRATION] INTEGER,
  [CALIBRATION_NEUTRAL] DOUBLE,
  [ID_ADJUSTING_MAGNETIC] INTEGER,
  [ID_DIFF_TYPE] INTEGER,
  [ID_RESIDUAL_CURRENT] INTEGER,
  [ID_ELECTRONIC] INTEGER,
  [TIPO_CURVA_TC] INTEGER,
  [MAX_ICC] DOUBLE,
  [N_CURVE_TC] INTEGER,
  [N_CURVE_I2T] INTEGER,
  [POWER_WATT] REAL,
  [K_RIDUZ] REAL,
  [POWER_WATT_RIDUZ] REAL,
  [ID_ART_PICTURE] INTEGER,
  [BACK_UP_SELE] TEXT
);

CREATE TABLE [TIS_Technical_Dati_PI] (
  [ID_SEARCH] INTEGER NOT NULL,
  [VOLTAGE] INTEGER NOT NULL,
  [POLES] TEXT NOT NULL,
  [NORME] INTEGER NOT NULL,
  [ICU] DOUBLE,
  [ICS] DOUBLE,
  [SINGLE_POLE] DOUBLE,
  [MIN_INTERRUPTING] INTEGER,
  [MAX_INTERRUPTING] INTEGER,
  [TYPE_STATION] TEXT,
  PRIMARY KEY ([ID_SEARCH], [VOLTAGE], [POLES], [NORME])
);

CREATE TABLE [TIS_Adjusting_Magnetic] (
  [COUNTER] INTEGER PRIMARY KEY,
  [ID_ADJUSTING_MAGNETIC] INTEGER,
  [VALUE_ADJUSTING_MAGNETIC] DOUBLE,
  [MAGNETIC_DELAY] DOUBLE,
  [TERMIC_DELAY] DOUBLE,
  [NEUTRAL_PROTECTION] INTEGER,
  [SELECTIVITY] TEXT,
  [DESCRI_ADJUSTING_MAGNETIC] TEXT,
  [DEFAULT] BIT
);

CREATE TABLE [TIS_Search_Light] (
  [COUNTER] DOUBLE PRIMARY KEY,
  [ID_SEARCH] DOUBLE,
  [CODE_ART] TEXT,
  [CODE_ART_DIFF] TEXT,
  [SELECTION_GROUP] TEXT,
  [ID_SYMBOL] DOUBLE,
  [DESCRI_SYMBOL] TEXT,
  [ID_POLES] DOUBLE,
  [DESCRI_POLES] TEXT,
  [PHASE_CALIBRATION] DOUBLE,
  [WATT] DOUBLE,
  [ID_ART_PICTURE] DOUBLE,
  [FILE_ART_PICTURE] TEXT
);

CREATE TABLE [TIS_CABLES] (
  [COUNTER] INTEGER PRIMARY KEY,
  [STANDARD] INTEGER,
  [DESCRI_STANDARD] TEXT,
  [ID_CABLE_TYPE] INTEGER,
  [VISIBILE] BIT,
  [ID_INSTALLATION_GROUP] INTEGER,
  [ID_INSTALLATION_TYPE] INTEGER,
  [INSTALLATION_CODE] TEXT,
  [INSULATOR] TEXT,
  [N_CABLES] INTEGER,
  [MATERIAL] TEXT,
  [KEY_GROUPING] INTEGER,
  [KEY_TEMPERATURE] INTEGER,
  [FILE_INSTALLATION_TYPE] TEXT
);

CREATE TABLE [TIS_K_Temp] (
  [COUNTER] INTEGER PRIMARY KEY,
  [STANDARD] INTEGER,
  [DESCRI_STANDARD] TEXT,
  [KEY_TEMPERATURE] INTEGER,
  [VALORE_TEMPERATURE] REAL,
  [VALUE_DEFAULT] BIT,
  [K_TEMPERATURE] DOUBLE,
  [MATERIAL] TEXT
);

CREATE TABLE [TIS_KEY_GROUP] (
  [COUNTER] INTEGER PRIMARY KEY,
  [STANDARD] INTEGER,
  [DESCRI_STANDARD] TEXT,
  [KEY_GROUPING] INTEGER,
  [N_CIRCUITS] INTEGER,
  [N_PASS] INTEGER,
  [DISTANCE] INTEGER,
  [K_GROUPING] DOUBLE
);

CREATE TABLE [TIS_BLOCCHI_AUSILIARI] (
  [Ordine] INTEGER PRIMARY KEY,
  [Num_Blocco_AUX] INTEGER,
  [Descri] TEXT,
  [Nome_File] TEXT
);

CREATE TABLE [TIS_BLINDO_ZUCCHINI] (
  [COUNTER] INTEGER,
  [KEY] TEXT PRIMARY KEY,
  [ID_DESCRI] INTEGER,
  [DESCRI] TEXT,
  [KEY_TEMPERATURE] INTEGER,
  [MATERIAL] TEXT,
  [FILE_INSTALLATION_TYPE] TEXT,
  [PORTATA] DOUBLE
);

CREATE TABLE [Tabellacorrispondenze_51_70] (
  [PROG] INTEGER PRIMARY KEY,
  [SEGNO_IN] INTEGER,
  [ART_IN] TEXT,
  [DIFF_IN] TEXT,
  [SEGNO_OUT] INTEGER,
  [ART_OUT] TEXT,
  [DIFF_OUT] TEXT
);

-- Catalogue rows that a conversion needs.

-- The cabins' block chains (Block_Chiamata names the next block; empty at the end of a chain)
-- and one block for each symbol that ConvertionID_SYMBOL can return.
INSERT INTO ANA_BLOCCO (Id_Blocco, Descri_Blocco, ID_SYMBOL, Block_Type, Id_WMF_Block_Default, Block_Chiamata, Block_Bus_Trascinamento, Block_Z_Trascinamento, Block_N_Forzato__Trascinamento, Block_MF_Posizionamento, Block_L_Posizionamento) VALUES
  (1001, 'Transformer', 21, 'TRF', 21, '1002', '1', '1', '', '1', '1'),
  (1002, 'Cabin output', 21, 'OUT_CAB', 21, '', '1', '2', '', '2', '1'),
  (1011, 'Transformer 1', 21, 'TRF', 21, '1012', '1', '1', '', '1', '1'),
  (1012, 'Transformer 2', 21, 'TRF', 21, '1013', '1', '1', '', '2', '2'),
  (1013, 'Changeover', 36, 'CNG', 36, '1014', '1', '2', '', '3', '1'),
  (1014, 'Cabin output', 21, 'OUT_CAB', 21, '', '1', '3', '', '4', '1'),
  (2001, 'Energy meter', 21, 'WH_TT', 21, '2002', '1', '1', '', '1', '1'),
  (2002, 'Cabin output', 21, 'OUT_CAB_TT', 21, '', '1', '2', '', '2', '1'),
  (2011, 'Energy meter', 21, 'WH_TT', 21, '2012', '1', '1', '', '1', '1'),
  (2012, 'Cabin output 1', 21, 'OUT_CAB_TT', 21, '2013', '1', '2', '', '2', '1'),
  (2013, 'Cabin output 2', 21, 'OUT_CAB_TT', 21, '', '1', '2', '', '3', '2'),
  (21, 'Symbol 21', 21, 'DEVICE', 21, '', '1', '', '', '0', ''),
  (26, 'Symbol 26', 26, 'DEVICE', 26, '', '1', '', '', '0', ''),
  (31, 'Symbol 31', 31, 'DEVICE', 31, '', '1', '', '', '0', ''),
  (36, 'Symbol 36', 36, 'DEVICE', 36, '', '1', '', '', '0', ''),
  (41, 'Symbol 41', 41, 'DEVICE', 41, '', '1', '', '', '0', ''),
  (43, 'Symbol 43', 43, 'DEVICE', 43, '', '1', '', '', '0', ''),
  (44, 'Symbol 44', 44, 'DEVICE', 44, '', '1', '', '', '0', ''),
  (46, 'Symbol 46', 46, 'DEVICE', 46, '', '1', '', '', '0', ''),
  (51, 'Symbol 51', 51, 'DEVICE', 51, '', '1', '', '', '0', ''),
  (53, 'Symbol 53', 53, 'DEVICE', 53, '', '1', '', '', '0', ''),
  (54, 'Symbol 54', 54, 'DEVICE', 54, '', '1', '', '', '0', ''),
  (56, 'Symbol 56', 56, 'DEVICE', 56, '', '1', '', '', '0', ''),
  (61, 'Symbol 61', 61, 'DEVICE', 61, '', '1', '', '', '0', ''),
  (63, 'Symbol 63', 63, 'DEVICE', 63, '', '1', '', '', '0', ''),
  (66, 'Symbol 66', 66, 'DEVICE', 66, '', '1', '', '', '0', ''),
  (71, 'Symbol 71', 71, 'DEVICE', 71, '', '1', '', '', '0', ''),
  (76, 'Symbol 76', 76, 'DEVICE', 76, '', '1', '', '', '0', ''),
  (77, 'Symbol 77', 77, 'DEVICE', 77, '', '1', '', '', '0', ''),
  (81, 'Symbol 81', 81, 'DEVICE', 81, '', '1', '', '', '0', ''),
  (83, 'Symbol 83', 83, 'DEVICE', 83, '', '1', '', '', '0', ''),
  (86, 'Symbol 86', 86, 'DEVICE', 86, '', '1', '', '', '0', ''),
  (91, 'Symbol 91', 91, 'DEVICE', 91, '', '1', '', '', '0', ''),
  (96, 'Symbol 96', 96, 'DEVICE', 96, '', '1', '', '', '0', ''),
  (99, 'Symbol 99', 99, 'DEVICE', 99, '', '1', '', '', '0', ''),
  (102, 'Symbol 102', 102, 'DEVICE', 102, '', '1', '', '', '0', ''),
  (105, 'Symbol 105', 105, 'DEVICE', 105, '', '1', '', '', '0', ''),
  (108, 'Symbol 108', 108, 'DEVICE', 108, '', '1', '', '', '0', ''),
  (111, 'Symbol 111', 111, 'DEVICE', 111, '', '1', '', '', '0', ''),
  (114, 'Symbol 114', 114, 'DEVICE', 114, '', '1', '', '', '0', ''),
  (120, 'Symbol 120', 120, 'DEVICE', 120, '', '1', '', '', '0', '');

INSERT INTO ANA_PACK (ID_Pack, Descri_Pack, Codice_Pack, Id_Blocco, Descri_Blocco) VALUES
  (1, 'MV/LV substation', 'PK-TRF', 1001, 'Transformer'),
  (2, 'MV/LV substation, two transformers', 'PK-TRF2', 1011, 'Transformer 1'),
  (3, 'Metering', 'PK-WH', 2001, 'Energy meter'),
  (4, 'Metering', 'PK-WH', 2011, 'Energy meter');

-- Every block has one input and one output connection.
INSERT INTO ANA_IO (Id_IO, Id_Blocco, IO_InOut, IO_Type, IO_Passthrough, IO_Loads, Link_Type, IO_BUS, IO_Z, IO_N, IO_Top, IO_Left, Link_Style, DeltaX_Link, DeltaY_Link)
  SELECT 1, Id_Blocco, 'IN', 'POWER', 0, 1, 'CABLE', '1', '', '', 0, 20, 0, 0, 0 FROM ANA_BLOCCO;
INSERT INTO ANA_IO (Id_IO, Id_Blocco, IO_InOut, IO_Type, IO_Passthrough, IO_Loads, Link_Type, IO_BUS, IO_Z, IO_N, IO_Top, IO_Left, Link_Style, DeltaX_Link, DeltaY_Link)
  SELECT 2, Id_Blocco, 'OUT', 'POWER', 0, 1, 'CABLE', '1', '', '', 40, 20, 0, 0, 0 FROM ANA_BLOCCO;

-- One cabin per configuration that ReadPlant can give (0 to 7).
INSERT INTO ANA_CABIN_TN (COUNTER, ID_CABIN, DESCRI_CABIN, VALUE_DEFAULT, N_LINES, n_trasfo, BMP_CABIN, POSITION, ID_BLOCCO_START) VALUES
  (1, 0, 'No cabin', 0, 1, 1, 'cabin0.bmp', 'TOP', 1001),
  (2, 1, 'One transformer', 1, 1, 1, 'cabin1.bmp', 'TOP', 1001),
  (3, 2, 'One transformer, metering', 0, 1, 1, 'cabin2.bmp', 'TOP', 1001),
  (4, 3, 'One transformer, two lines', 0, 1, 1, 'cabin3.bmp', 'TOP', 1001),
  (5, 4, 'Two transformers', 0, 1, 2, 'cabin4.bmp', 'TOP', 1011),
  (6, 5, 'Two transformers, metering', 0, 1, 2, 'cabin5.bmp', 'TOP', 1011),
  (7, 6, 'Two transformers, two lines', 0, 1, 2, 'cabin6.bmp', 'TOP', 1011),
  (8, 7, 'Two transformers, changeover', 0, 1, 2, 'cabin7.bmp', 'TOP', 1011);
INSERT INTO ANA_CABIN_TT (COUNTER, ID_CABIN, DESCRI_CABIN, VALUE_DEFAULT, N_LINES, n_trasfo, BMP_CABIN, POSITION, ID_BLOCCO_START) VALUES
  (1, 0, 'No cabin', 0, 1, 0, 'cabintt0.bmp', 'TOP', 2001),
  (2, 1, 'Energy meter, one line', 1, 1, 0, 'cabintt1.bmp', 'TOP', 2001),
  (3, 2, 'Energy meter, one line', 0, 1, 0, 'cabintt2.bmp', 'TOP', 2001),
  (4, 3, 'Energy meter, one line', 0, 1, 0, 'cabintt3.bmp', 'TOP', 2001),
  (5, 4, 'Energy meter, two lines', 0, 2, 0, 'cabintt4.bmp', 'TOP', 2011),
  (6, 5, 'Energy meter, two lines', 0, 2, 0, 'cabintt5.bmp', 'TOP', 2011),
  (7, 6, 'Energy meter, two lines', 0, 2, 0, 'cabintt6.bmp', 'TOP', 2011),
  (8, 7, 'Energy meter, two lines', 0, 2, 0, 'cabintt7.bmp', 'TOP', 2011);

-- Articles: an empty DIFF is stored as '00' in TIS_SEARCH.
INSERT INTO TIS_SEARCH (ID_SEARCH, CODE_ART, CODE_ART_DIFF, SELECTION_GROUP) VALUES
  (1, 'A100', '00', 'MCCB 100 A'),
  (2, 'A160', '00', 'MCCB 160 A'),
  (3, 'A063', '30', 'RCBO 63 A 30 mA'),
  (4, 'U040', '00', 'MCB 40 A');
INSERT INTO TIS_Technical_Dati (COUNTER, ID_SEARCH, ID_SYMBOL, ID_WMF_BLOCK_CUSTOM, ID_POLES, [GROUP], SUB_GROUP, PHASE_CALIBRATION_IB, PHASE_CALIBRATION, ID_ADJUSTING_PHASE_CALIBRATION, CALIBRATION_NEUTRAL, ID_ADJUSTING_MAGNETIC, ID_DIFF_TYPE, ID_RESIDUAL_CURRENT, ID_ELECTRONIC, TIPO_CURVA_TC, MAX_ICC, N_CURVE_TC, N_CURVE_I2T, POWER_WATT, K_RIDUZ, POWER_WATT_RIDUZ, ID_ART_PICTURE, BACK_UP_SELE) VALUES
  (1, 1, 21, 21, 3000, 0, 0, 100, 100, 1, 100, 1, 0, 0, 1, 0, 36, 1, 1, 12, 1, 12, 0, 'S'),
  (2, 2, 21, 22, 3000, 0, 0, 160, 160, 2, 160, 2, 0, 0, 2, 0, 36, 1, 1, 18, 1, 18, 0, 'S'),
  (3, 3, 26, 26, 2000, 0, 0, 63, 63, 1, 63, 1, 1, 30, 0, 0, 10, 1, 1, 6, 1, 6, 0, 'B'),
  (4, 4, 21, 21, 3000, 2, 0, 40, 40, 1, 40, 1, 0, 0, 0, 0, 10, 1, 1, 4, 1, 4, 0, 'B');
INSERT INTO TIS_Adjusting_Magnetic (COUNTER, ID_ADJUSTING_MAGNETIC, VALUE_ADJUSTING_MAGNETIC, MAGNETIC_DELAY, TERMIC_DELAY, NEUTRAL_PROTECTION, SELECTIVITY, DESCRI_ADJUSTING_MAGNETIC, [DEFAULT]) VALUES
  (1, 1, 10, 0, 0, 1, 'N', 'Fixed, 10 In', 1),
  (2, 2, 5, 0.1, 0, 0, 'S', 'Adjustable, 5 In', 0);
-- Breaking capacities by poles, voltage range and panel standard.
INSERT INTO TIS_Technical_Dati_PI (ID_SEARCH, VOLTAGE, POLES, NORME, ICU, ICS, SINGLE_POLE, MIN_INTERRUPTING, MAX_INTERRUPTING, TYPE_STATION) VALUES
  (1, 400, '3F', 947, 36, 36, 0, 380, 415, 'AC5'),
  (1, 400, '3F', 898, 10, 7.5, 0, 380, 415, 'AC5'),
  (1, 230, '1F', 947, 20, 20, 0, 220, 240, 'AC5'),
  (1, 230, '1F', 898, 6, 6, 0, 220, 240, 'AC5'),
  (1, 220, '1F', 947, 20, 20, 0, 220, 240, 'AC5'),
  (1, 220, '1F', 898, 6, 6, 0, 220, 240, 'AC5');
INSERT INTO TIS_Search_Light (COUNTER, ID_SEARCH, CODE_ART, CODE_ART_DIFF, SELECTION_GROUP, ID_SYMBOL, DESCRI_SYMBOL, ID_POLES, DESCRI_POLES, PHASE_CALIBRATION, WATT, ID_ART_PICTURE, FILE_ART_PICTURE) VALUES
  (1, 101, 'L016', '', 'Light MCB 16 A', 31, 'Breaker', 1100, '1P+N', 16, 2, 0, ''),
  (2, 102, 'L010', '', 'Light MCB 10 A', 31, 'Breaker', 1100, '1P+N', 10, 2, 0, '');

-- Cables, temperature and grouping factors.
INSERT INTO TIS_CABLES (COUNTER, STANDARD, DESCRI_STANDARD, ID_CABLE_TYPE, VISIBILE, ID_INSTALLATION_GROUP, ID_INSTALLATION_TYPE, INSTALLATION_CODE, INSULATOR, N_CABLES, MATERIAL, KEY_GROUPING, KEY_TEMPERATURE, FILE_INSTALLATION_TYPE) VALUES
  (1, 947, 'EN 60947', 1, 1, 11, 100, 'A1', 'PVC', 3, 'CU', 10, 1, 'a1.wmf'),
  (2, 947, 'EN 60947', 1, 1, 11, 100, 'A1', 'PVC', 2, 'CU', 10, 1, 'a1.wmf'),
  (3, 898, 'EN 60898', 1, 1, 11, 100, 'A1', 'PVC', 3, 'CU', 10, 1, 'a1.wmf'),
  (4, 898, 'EN 60898', 1, 1, 11, 100, 'A1', 'PVC', 2, 'CU', 10, 1, 'a1.wmf'),
  (5, 947, 'EN 60947', 7, 1, 70, 7000, 'BUS', 'PVC', 3, 'AL', 10, 1, 'bus.wmf'),
  (6, 898, 'EN 60898', 7, 1, 70, 7000, 'BUS', 'PVC', 3, 'AL', 10, 1, 'bus.wmf');
INSERT INTO TIS_K_Temp (COUNTER, STANDARD, DESCRI_STANDARD, KEY_TEMPERATURE, VALORE_TEMPERATURE, VALUE_DEFAULT, K_TEMPERATURE, MATERIAL) VALUES
  (1, 1, 'IEC 60364', 1, 20, 0, 1.12, 'CU'),
  (2, 1, 'IEC 60364', 1, 25, 0, 1.06, 'CU'),
  (3, 1, 'IEC 60364', 1, 30, 1, 1, 'CU'),
  (4, 1, 'IEC 60364', 1, 35, 0, 0.94, 'CU'),
  (5, 1, 'IEC 60364', 1, 40, 0, 0.87, 'CU'),
  (6, 1, 'IEC 60364', 1, 30, 1, 1, 'AL');
INSERT INTO TIS_KEY_GROUP (COUNTER, STANDARD, DESCRI_STANDARD, KEY_GROUPING, N_CIRCUITS, N_PASS, DISTANCE, K_GROUPING) VALUES
  (1, 1, 'IEC 60364', 10, 1, 0, 0, 1),
  (2, 1, 'IEC 60364', 10, 2, 0, 0, 0.8),
  (3, 1, 'IEC 60364', 10, 3, 0, 0, 0.7);

-- Auxiliary blocks by the accessory configuration that MakeAccessorio4Device sums.
INSERT INTO TIS_BLOCCHI_AUSILIARI (Ordine, Num_Blocco_AUX, Descri, Nome_File) VALUES
  (1, 2, 'Shunt trip', 'AUX002.WMF'),
  (2, 32, 'Auxiliary contact', 'AUX032.WMF'),
  (3, 34, 'Auxiliary contact and shunt trip', 'AUX034.WMF'),
  (4, 96, 'Two auxiliary contacts', 'AUX096.WMF');
INSERT INTO TIS_BLINDO_ZUCCHINI (COUNTER, [KEY], ID_DESCRI, DESCRI, KEY_TEMPERATURE, MATERIAL, FILE_INSTALLATION_TYPE, PORTATA) VALUES
  (1, 'MR160', 1, 'Busbar trunking 160 A', 1, 'AL', 'bus.wmf', 160),
  (2, 'MR250', 1, 'Busbar trunking 250 A', 1, 'AL', 'bus.wmf', 250);
INSERT INTO Tabellacorrispondenze_51_70 (PROG, SEGNO_IN, ART_IN, DIFF_IN, SEGNO_OUT, ART_OUT, DIFF_OUT) VALUES
  (1, 21, 'A100X', '', 21, 'A100', ''),
  (2, 33, 'A063X', '30', 26, 'A063', '30');
