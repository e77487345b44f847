-- The PneumSize catalogue. The build runs `sqlite3 pneumatic.db < pneumatic.sql` and puts pneumatic.db
-- beside the exe, where My.Settings.pneumaticConnectionString finds it. Ratings are invented but
-- plausible: inches, pounds, pound-inches, psi.
-- Flags: 1 means "not offered" (Allow External/Adj Shock, Tube Supports, Float Mounts, Mounting
-- Plates, Auxiliary Carrier w/ and wo/piston, Dual 180, Long Carrier, 4 port, dcHall, Proximiity
-- Sensors); the Boolean columns are read as -1 for True. Every column has a value.
BEGIN TRANSACTION;

CREATE TABLE PnActDat (
    Actuator TEXT NOT NULL PRIMARY KEY, Family TEXT NOT NULL, [Bore Size] REAL NOT NULL,
    [Allow External Shock] SMALLINT NOT NULL DEFAULT 0, [Allow Adj Shock] SMALLINT NOT NULL DEFAULT 0,
    [Caliper Disk Brake] SMALLINT NOT NULL DEFAULT 1, [Foot Mounts] SMALLINT NOT NULL DEFAULT 0,
    [Tube Supports] SMALLINT NOT NULL DEFAULT 0, [Float Mounts] SMALLINT NOT NULL DEFAULT 0,
    [Mounting Plates] INTEGER NOT NULL DEFAULT 0, [Auxiliary Carrier w/piston] SMALLINT NOT NULL DEFAULT 0,
    [Auxiliary Carrier wo/piston] SMALLINT NOT NULL DEFAULT 0, [Dual 180] SMALLINT NOT NULL DEFAULT 0,
    [Proximiity Sensors] SMALLINT NOT NULL DEFAULT 0, [Long Carrier] SMALLINT NOT NULL DEFAULT 0,
    [4 port] SMALLINT NOT NULL DEFAULT 0, [Single End Port] SMALLINT NOT NULL DEFAULT 1,
    dcReeds SMALLINT NOT NULL DEFAULT 0, acTriac SMALLINT NOT NULL DEFAULT 0, dcHall SMALLINT NOT NULL DEFAULT 0,
    [Kinetic Energy] REAL NOT NULL DEFAULT 0, [Load Factor] REAL NOT NULL DEFAULT 1,
    BendingX REAL NOT NULL, BendingY REAL NOT NULL, BendingZ REAL NOT NULL,
    [Max Load Fz] REAL NOT NULL, [Max Load Fy] REAL NOT NULL, [Length of Carrier] REAL NOT NULL DEFAULT 0,
    [Dual Carrier Bending X] REAL NOT NULL DEFAULT 0, [Dual Carrier Bending Y] REAL NOT NULL DEFAULT 0,
    [Dual Carrier Bending Z] REAL NOT NULL DEFAULT 0, [Dual Carrier Max Load Fz] REAL NOT NULL DEFAULT 0,
    [Dual Carrier Max Load Fy] REAL NOT NULL DEFAULT 0, [Weight per Inch] REAL NOT NULL,
    [Base Weight] REAL NOT NULL, [Weight per inch Dual 180] REAL NOT NULL DEFAULT 0,
    [Base Weight Dual 180] REAL NOT NULL DEFAULT 0, Ix DOUBLE NOT NULL, Iy DOUBLE NOT NULL DEFAULT 0,
    J DOUBLE NOT NULL DEFAULT 0, CrossArea REAL NOT NULL DEFAULT 0,
    [Aux Carrier Distance w/piston] REAL NOT NULL DEFAULT 0, [Aux Carrier Distance wo/piston] REAL NOT NULL DEFAULT 0,
    [Length of Ends] REAL NOT NULL DEFAULT 0, [BreakAway Pressure Single] REAL NOT NULL DEFAULT 0,
    [BreakAway Pressure Aux w/piston] REAL NOT NULL DEFAULT 0, [BreakAway Pressure Aux wo/piston] REAL NOT NULL DEFAULT 0,
    [BreakAway Pressure Two Dual] REAL NOT NULL DEFAULT 0, [Maximum Stroke] REAL NOT NULL,
    Shock TEXT NOT NULL, [Allow TNuts] SMALLINT NOT NULL DEFAULT 1,
    [Long Carrier My] REAL NOT NULL DEFAULT 0, [Long Carrier Mz] REAL NOT NULL DEFAULT 0,
    [Auxiliary Carrier Multiplier] REAL NOT NULL DEFAULT 0, [Dual Magnets Allowed] BIT NOT NULL DEFAULT 0,
    [Call Out Magnet] BIT NOT NULL DEFAULT 0, [Parallel Porting Allowed] BIT NOT NULL DEFAULT 0,
    [Need Shock Kit] BIT NOT NULL DEFAULT 0, DeadLength REAL NOT NULL DEFAULT 0,
    [Cushion Length] REAL NOT NULL DEFAULT 0, [Weight Carrier] REAL NOT NULL,
    Extra2 TEXT NOT NULL DEFAULT '', Extra3 TEXT NOT NULL DEFAULT '', [Allow APF] SMALLINT NOT NULL DEFAULT 0);

-- Sizing reads Actuator positions in this order. At 60 psi a 5 lb load fits every bore; a 500 lb
-- load fails every bore whose Max Load Fz is under 500 (bores of 1 in and under also lack the force).
INSERT INTO PnActDat (Actuator, Family, [Bore Size], [Max Load Fz], [Max Load Fy], BendingX, BendingY, BendingZ,
    [Maximum Stroke], [Weight per Inch], [Base Weight], [Weight Carrier], Ix, Shock) VALUES
    ('BC210',  'BC2',   1,      60,  30,  15,   60,  20, 120, 0.10,  1.8, 0.35, 0.045, 'ECO08-'),
    ('BC215',  'BC2',   1.5,   150,  75,  40,  150,  50, 120, 0.17,  3.2, 0.70, 0.18,  'ECO10-'),
    ('BC220',  'BC2',   2,     300, 150,  80,  300, 100, 120, 0.28,  5.6, 1.30, 0.52,  'ECO12-'),
    ('BC310',  'BC3',   1,     120,  60,  30,  120,  40, 240, 0.12,  2.1, 0.45, 0.06,  'ECO08-'),
    ('BC315',  'BC3',   1.5,   300, 150,  80,  300, 100, 240, 0.20,  3.8, 0.85, 0.24,  'ECO10-'),
    ('BC320',  'BC3',   2,     600, 300, 160,  600, 200, 240, 0.33,  6.5, 1.60, 0.66,  'ECO12-'),
    ('BC325',  'BC3',   2.5,   900, 450, 250,  900, 300, 240, 0.50, 10.0, 2.50, 1.50,  'ECO14-'),
    ('BC415',  'BC4',   1.5,   450, 225, 120,  450, 150, 240, 0.26,  4.9, 1.10, 0.30,  'ECO10-'),
    ('BC420',  'BC4',   2,     900, 450, 240,  900, 300, 240, 0.42,  8.4, 2.00, 0.85,  'ECO12-'),
    ('BC425',  'BC4',   2.5,  1400, 700, 400, 1400, 450, 240, 0.62, 13.0, 3.20, 1.90,  'ECO14-'),
    ('LS06',   'LS',    0.625,  40,  40,  10,   30,  30,  36, 0.09,  1.2, 0.30, 0.02,  'ECO06-'),
    ('LS10',   'LS',    1,     100, 100,  25,   75,  75,  48, 0.16,  2.3, 0.60, 0.07,  'ECO08-'),
    ('LS15',   'LS',    1.5,   250, 250,  60,  180, 180,  60, 0.28,  4.5, 1.20, 0.25,  'ECO10-'),
    ('MXP16N', 'MXP-N', 0.625,  60,  40,  10,   30,  20,  80, 0.07,  0.9, 0.20, 0.015, 'ECO06-'),
    ('MXP25N', 'MXP-N', 1,     150, 100,  30,   80,  50, 100, 0.12,  1.7, 0.40, 0.05,  'ECO08-'),
    ('MXP32N', 'MXP-N', 1.25,  260, 180,  60,  150, 100, 120, 0.18,  2.6, 0.65, 0.10,  'ECO08-'),
    ('MXP16S', 'MXP-S', 0.625, 120,  80,  20,   60,  40,  80, 0.08,  1.0, 0.25, 0.015, 'ECO06-'),
    ('MXP25S', 'MXP-S', 1,     300, 200,  60,  160, 100, 100, 0.14,  1.9, 0.50, 0.05,  'ECO08-'),
    ('MXP32S', 'MXP-S', 1.25,  520, 360, 120,  300, 200, 120, 0.20,  2.9, 0.80, 0.10,  'ECO08-'),
    ('MXP25P', 'MXP-P', 1,     350, 350, 100,  250, 250, 100, 0.17,  2.4, 0.70, 0.05,  'ECO08-'),
    ('MXP32P', 'MXP-P', 1.25,  600, 600, 180,  450, 450, 120, 0.24,  3.5, 1.00, 0.10,  'ECO10-'),
    ('MXP40P', 'MXP-P', 1.5,   900, 900, 300,  700, 700, 120, 0.32,  4.8, 1.40, 0.24,  'ECO10-');

-- What each family offers.
UPDATE PnActDat SET [Allow Adj Shock] = 1, [Foot Mounts] = 1, [Dual 180] = 1, [Long Carrier] = 1,
    [4 port] = 1, [Dual Magnets Allowed] = 1, [Call Out Magnet] = 1, [Need Shock Kit] = 1 WHERE Family = 'BC2';
UPDATE PnActDat SET [Caliper Disk Brake] = 0, [Foot Mounts] = 1, [Single End Port] = 2, [Allow TNuts] = 0,
    [Dual Magnets Allowed] = 1, [Call Out Magnet] = 1, [Parallel Porting Allowed] = 1, [Need Shock Kit] = 1,
    [Allow APF] = 1 WHERE Family = 'BC3';
UPDATE PnActDat SET [Caliper Disk Brake] = 0, [Foot Mounts] = 1, [Single End Port] = 2, [Allow TNuts] = 0,
    [Dual Magnets Allowed] = 1, [Call Out Magnet] = 1, [Parallel Porting Allowed] = 1 WHERE Family = 'BC4';
UPDATE PnActDat SET [Allow Adj Shock] = 1, [Tube Supports] = 1, [Float Mounts] = 1, [Auxiliary Carrier w/piston] = 1,
    [Auxiliary Carrier wo/piston] = 1, [Dual 180] = 1, [Proximiity Sensors] = 1, [Long Carrier] = 1, [4 port] = 1,
    dcHall = 1, [Call Out Magnet] = 1 WHERE Family = 'LS';
UPDATE PnActDat SET [Foot Mounts] = 1, [Float Mounts] = 1, [Mounting Plates] = 1, [Auxiliary Carrier wo/piston] = 1,
    [Dual 180] = 1, [Proximiity Sensors] = 1, [Long Carrier] = 1, [Single End Port] = 0, [Allow TNuts] = 0
    WHERE Family LIKE 'MXP-%';

-- Figures that follow from the bore and the single-carrier ratings.
UPDATE PnActDat SET Iy = ROUND(Ix * 0.8, 4), J = ROUND(Ix * 1.8, 4), CrossArea = ROUND(0.35 * [Bore Size] * [Bore Size] + 0.15, 3),
    [Length of Carrier] = 2.5 + 2.5 * [Bore Size], [Length of Ends] = 1 + 0.8 * [Bore Size],
    [Kinetic Energy] = ROUND(20 * [Bore Size] * [Bore Size] * [Bore Size], 1), [Cushion Length] = 0.4 + 0.25 * [Bore Size],
    DeadLength = 0.75 + 0.5 * [Bore Size], [BreakAway Pressure Single] = 6 - [Bore Size],
    [BreakAway Pressure Aux w/piston] = 1.5 * (6 - [Bore Size]), [BreakAway Pressure Aux wo/piston] = 1.2 * (6 - [Bore Size]),
    [BreakAway Pressure Two Dual] = 1.8 * (6 - [Bore Size]);
UPDATE PnActDat SET [Aux Carrier Distance w/piston] = 4 + 3 * [Bore Size] WHERE [Auxiliary Carrier w/piston] = 0;
UPDATE PnActDat SET [Aux Carrier Distance wo/piston] = 3 + 2 * [Bore Size], [Auxiliary Carrier Multiplier] = BendingZ / 4
    WHERE [Auxiliary Carrier wo/piston] = 0;
UPDATE PnActDat SET [Dual Carrier Bending X] = 2 * BendingX, [Dual Carrier Bending Y] = 2.5 * BendingY,
    [Dual Carrier Bending Z] = 2.5 * BendingZ, [Dual Carrier Max Load Fz] = [Max Load Fz], [Dual Carrier Max Load Fy] = [Max Load Fy],
    [Weight per inch Dual 180] = 1.1 * [Weight per Inch], [Base Weight Dual 180] = 2 * [Base Weight] WHERE [Dual 180] = 0;
UPDATE PnActDat SET [Long Carrier My] = 2 * BendingY, [Long Carrier Mz] = 2 * BendingZ WHERE [Long Carrier] = 0;

-- Shock absorbers: rows named as PnActDat.Shock, one per damping constant (the name shown is
-- Shock Name & Damping Constant; "-1" is the light one). Energies in in-lb, force in lb, speeds in in/s.
CREATE TABLE Shocks (ID INTEGER PRIMARY KEY, [Shock Name] TEXT NOT NULL, [Damping Constant] SMALLINT NOT NULL,
    Bore REAL NOT NULL, Stroke REAL NOT NULL, [Energy Cycle Max] REAL NOT NULL, [Energy Cycle Min] REAL NOT NULL,
    [Energy Hour Limit] REAL NOT NULL, [Drive Force Limit] INTEGER NOT NULL, [Effective Weight Max] REAL NOT NULL,
    [Effective Weight Min] REAL NOT NULL, [Velocity Max] INTEGER NOT NULL, [Velocity Min] REAL NOT NULL,
    Effeciency REAL NOT NULL);
INSERT INTO Shocks ([Shock Name], [Damping Constant], Bore, Stroke, [Energy Cycle Max], [Energy Cycle Min],
    [Energy Hour Limit], [Drive Force Limit], [Effective Weight Max], [Effective Weight Min], [Velocity Max],
    [Velocity Min], Effeciency) VALUES
    ('ECO06-', 1, 0.25, 0.25,  25, 0.5,  120000,  40,    15,  0.5, 120, 4, 0.8),
    ('ECO06-', 2, 0.25, 0.25,  25, 0.5,  120000,  40,    60,   10, 120, 4, 0.8),
    ('ECO06-', 3, 0.25, 0.25,  25, 0.5,  120000,  40,   250,   50, 120, 4, 0.8),
    ('ECO08-', 1, 0.31, 0.4,   60, 1,    250000, 100,    40,    1, 150, 4, 0.8),
    ('ECO08-', 2, 0.31, 0.4,   60, 1,    250000, 100,   150,   30, 150, 4, 0.8),
    ('ECO08-', 3, 0.31, 0.4,   60, 1,    250000, 100,   600,  120, 150, 4, 0.8),
    ('ECO10-', 1, 0.44, 0.5,  150, 2,    500000, 250,   100,    3, 150, 4, 0.85),
    ('ECO10-', 2, 0.44, 0.5,  150, 2,    500000, 250,   400,   80, 150, 4, 0.85),
    ('ECO10-', 3, 0.44, 0.5,  150, 2,    500000, 250,  1500,  300, 150, 4, 0.85),
    ('ECO12-', 1, 0.5,  0.75, 400, 5,    900000, 500,   250,    8, 150, 4, 0.85),
    ('ECO12-', 2, 0.5,  0.75, 400, 5,    900000, 500,  1000,  200, 150, 4, 0.85),
    ('ECO12-', 3, 0.5,  0.75, 400, 5,    900000, 500,  4000,  800, 150, 4, 0.85),
    ('ECO14-', 1, 0.62, 1,    900, 10,  1600000, 900,   600,   20, 150, 4, 0.9),
    ('ECO14-', 2, 0.62, 1,    900, 10,  1600000, 900,  2500,  500, 150, 4, 0.9),
    ('ECO14-', 3, 0.62, 1,    900, 10,  1600000, 900, 10000, 2000, 150, 4, 0.9);

-- Prices. QueryPrice takes the first row whose Actuator contains the key and whose Option matches,
-- so each actuator's own rows come before the dual 180 ("D") rows. SK is per inch, SM per mm.
CREATE TABLE PnPrices (Actuator TEXT NOT NULL, [Option] TEXT NOT NULL, Price MONEY NOT NULL, Description TEXT NOT NULL);
CREATE TEMP TABLE ActPrice (Actuator TEXT, Base REAL, PerInch REAL);
INSERT INTO ActPrice VALUES ('BC210', 265, 5.1), ('BC215', 330, 6.2), ('BC220', 410, 7.6),
    ('BC310', 325, 6.4), ('BC315', 395, 7.8), ('BC320', 480, 9.4), ('BC325', 590, 11.6),
    ('BC415', 520, 9.9), ('BC420', 640, 12.1), ('BC425', 790, 14.8),
    ('LS06', 240, 8.2), ('LS10', 310, 10.4), ('LS15', 420, 13.5),
    ('MXP16N', 210, 4.3), ('MXP25N', 265, 5.2), ('MXP32N', 330, 6.4),
    ('MXP16S', 250, 5.1), ('MXP25S', 315, 6.3), ('MXP32S', 395, 7.7),
    ('MXP25P', 420, 8.9), ('MXP32P', 520, 10.8), ('MXP40P', 650, 13.2);
-- Options priced Price + PerBore x bore for the families listed (a space-separated list).
CREATE TEMP TABLE OptionPrice (Families TEXT, [Option] TEXT, Price REAL, PerBore REAL, Description TEXT);
INSERT INTO OptionPrice VALUES
    ('BC2 BC3 BC4 LS MXP-N MXP-S MXP-P', 'BASE', 0, 0, 'Base actuator'),
    ('BC2 BC3 BC4 LS MXP-N MXP-S MXP-P', 'SK', 0, 0, 'Stroke, per inch'),
    ('MXP-N MXP-S MXP-P', 'SM', 0, 0, 'Stroke, per mm'),
    ('BC3 BC4', 'L', 95, 40, 'Long carrier'),
    ('MXP-N MXP-S MXP-P', 'ST', 12, 4, 'Single end porting, Rc taper thread'),
    ('MXP-N MXP-S MXP-P', 'SG', 12, 4, 'Single end porting, G thread'),
    ('MXP-N MXP-S MXP-P', 'SN', 12, 4, 'Single end porting, NPT thread'),
    ('MXP-N MXP-S MXP-P', 'TP', 0, 0, 'Ports both ends, Rc taper thread'),
    ('MXP-N MXP-S MXP-P', 'GP', 0, 0, 'Ports both ends, G thread'),
    ('MXP-N MXP-S MXP-P', 'NP', 0, 0, 'Ports both ends, NPT thread'),
    ('BC2 BC3 BC4', 'NP', 38, 0, 'Sinking (NPN) proximity sensor'),
    ('BC2 BC3 BC4', 'PN', 38, 0, 'Sourcing (PNP) proximity sensor'),
    ('BC2 BC3 BC4 LS MXP-N MXP-S MXP-P', 'FM', 14, 8, 'Foot mount bracket'),
    ('BC2 BC3 BC4', 'FL', 30, 15, 'Float mount'),
    ('BC2 BC3 BC4 LS', 'MP', 18, 10, 'Mounting plate'),
    ('MXP-N MXP-S MXP-P', 'TC', 12, 6, 'Tube support clamp'),
    ('BC2 BC3 BC4', 'TS', 16, 8, 'Tube support'),
    ('BC3 BC4 MXP-N MXP-S MXP-P', 'TN', 2.5, 0, 'Additional T-nut'),
    ('BC2 BC3 BC4', 'SHOCKSTOP', 25, 10, 'Shock stop kit'),
    ('BC2 BC3 BC4 LS MXP-N MXP-S MXP-P', 'SL', 40, 20, 'Light duty shock, rigid mount'),
    ('BC2 BC3 BC4 LS MXP-N MXP-S MXP-P', 'SH', 50, 25, 'Heavy duty shock, rigid mount'),
    ('BC2 BC3 BC4 LS MXP-N MXP-S MXP-P', 'SD', 20, 8, 'Rigid shock mount hardware'),
    ('BC3 BC4 MXP-N MXP-S MXP-P', 'AL', 55, 20, 'Light duty shock, adjustable mount'),
    ('BC3 BC4 MXP-N MXP-S MXP-P', 'AH', 65, 25, 'Heavy duty shock, adjustable mount'),
    ('BC3 BC4 MXP-N MXP-S MXP-P', 'AD', 35, 8, 'Adjustable shock mount hardware'),
    ('BC2 BC3 BC4 MXP-N MXP-S MXP-P', 'DW', 90, 45, 'Auxiliary carrier with piston'),
    ('BC2 BC3 BC4', 'DO', 60, 30, 'Auxiliary carrier without piston'),
    ('BC3 BC4', 'HD', 20, 10, 'Single end porting head'),
    ('BC2 BC3 BC4 MXP-N MXP-S MXP-P', 'HDL', 35, 10, '4 port head, left end'),
    ('BC2 BC3 BC4 MXP-N MXP-S MXP-P', 'HDR', 35, 10, '4 port head, right end'),
    ('BC2 BC3 BC4 MXP-N MXP-S MXP-P', 'HDB', 65, 20, '4 port heads, both ends');
-- Dual 180 carriers are priced as the actuator name followed by D.
CREATE TEMP TABLE PriceKey AS SELECT p.Actuator AS Actuator, p.Actuator AS Name, a.Family AS Family,
    a.[Bore Size] AS Bore, p.Base AS Base, p.PerInch AS PerInch, 0 AS Dual FROM ActPrice p JOIN PnActDat a ON a.Actuator = p.Actuator
    UNION ALL SELECT p.Actuator || 'D', p.Actuator, a.Family, a.[Bore Size], ROUND(p.Base * 1.7), ROUND(p.PerInch * 1.9, 2), 1
    FROM ActPrice p JOIN PnActDat a ON a.Actuator = p.Actuator WHERE a.[Dual 180] = 0;
INSERT INTO PnPrices SELECT k.Actuator, o.[Option],
    CASE o.[Option] WHEN 'BASE' THEN k.Base WHEN 'SK' THEN k.PerInch WHEN 'SM' THEN ROUND(k.PerInch / 25.4, 3)
        ELSE o.Price + o.PerBore * k.Bore END, o.Description
    FROM PriceKey k JOIN OptionPrice o ON instr(' ' || o.Families || ' ', ' ' || k.Family || ' ') > 0
    ORDER BY k.Dual, (SELECT rowid FROM PnActDat WHERE Actuator = k.Name), o.rowid;
INSERT INTO PnPrices VALUES
    ('ANY', 'APF', 4.5, 'Absolute position feedback, per inch'),
    ('ANY', 'APFA', 310, 'APF sensor, 0 - 10 V output'),
    ('ANY', 'APFG', 335, 'APF sensor, -10 to 10 V output'),
    ('ANY', 'APFB', 290, 'APF sensor for BC310, 0 - 10 V output'),
    ('ANY', 'APFH', 315, 'APF sensor for BC310, -10 to 10 V output'),
    ('ANY', 'FCA', 42, 'APF cable'),
    ('ANY', 'MAGNET', 12, 'Switch magnet'),
    ('ANY', 'MDR', 18, 'Dual reed magnet'),
    ('ANY', 'MDH', 22, 'Dual Hall magnet'),
    ('ANY', 'BT', 34, 'Reed switch, form C, 5 m lead'),
    ('ANY', 'BU', 38, 'Reed switch, form C, pigtail QD'),
    ('ANY', 'BM', 41, 'Reed switch, form C, 5 m QD lead'),
    ('ANY', 'RT', 30, 'Reed switch, form A, 5 m lead'),
    ('ANY', 'RU', 34, 'Reed switch, form A, pigtail QD'),
    ('ANY', 'RM', 37, 'Reed switch, form A, 5 m QD lead'),
    ('ANY', 'CT', 46, 'AC triac switch, 5 m lead'),
    ('ANY', 'CU', 50, 'AC triac switch, pigtail QD'),
    ('ANY', 'CM', 53, 'AC triac switch, 5 m QD lead'),
    ('ANY', 'KT', 44, 'Hall switch, sinking, 5 m lead'),
    ('ANY', 'KU', 48, 'Hall switch, sinking, pigtail QD'),
    ('ANY', 'KM', 51, 'Hall switch, sinking, 5 m QD lead'),
    ('ANY', 'TT', 44, 'Hall switch, sourcing, 5 m lead'),
    ('ANY', 'TU', 48, 'Hall switch, sourcing, pigtail QD'),
    ('ANY', 'TM', 51, 'Hall switch, sourcing, 5 m QD lead'),
    ('ANY', 'RY', 29, 'Reed switch, N.O., 5 m lead'),
    ('ANY', 'RK', 36, 'Reed switch, N.O., 5 m QD lead'),
    ('ANY', 'NY', 31, 'Reed switch, N.C., 5 m lead'),
    ('ANY', 'NK', 38, 'Reed switch, N.C., 5 m QD lead'),
    ('ANY', 'TY', 42, 'Solid state, N.O., PNP, 5 m lead'),
    ('ANY', 'TK', 49, 'Solid state, N.O., PNP, 5 m QD lead'),
    ('ANY', 'KY', 42, 'Solid state, N.O., NPN, 5 m lead'),
    ('ANY', 'KK', 49, 'Solid state, N.O., NPN, 5 m QD lead'),
    ('ANY', 'PY', 45, 'Solid state, N.C., PNP, 5 m lead'),
    ('ANY', 'PK', 52, 'Solid state, N.C., PNP, 5 m QD lead'),
    ('ANY', 'HY', 45, 'Solid state, N.C., NPN, 5 m lead'),
    ('ANY', 'HK', 52, 'Solid state, N.C., NPN, 5 m QD lead');

-- The price-sheet code "MM/YY" that Common.CheckPassword compares.
CREATE TABLE GetPasswordData (Description TEXT NOT NULL);
INSERT INTO GetPasswordData VALUES ('04/12');

-- The series check boxes of step 2: row 1 holds their count in Data, rows 2 ... N+1 the box text in
-- Data and the number of actuators in that series in Data2.
CREATE TABLE InfoLookup (ID1 INTEGER PRIMARY KEY, Data TEXT NOT NULL, Data2 TEXT NOT NULL);
INSERT INTO InfoLookup SELECT 1, '3', '0';
INSERT INTO InfoLookup SELECT 2 + (Family = 'MXP-S') + 2 * (Family = 'MXP-P'), Family, COUNT(*) FROM PnActDat
    WHERE Family LIKE 'MXP-%' GROUP BY Family;

-- The French texts: LangRetrieve reads French by ID, PriceLang by the English price description.
CREATE TABLE LangXref (ID INTEGER PRIMARY KEY, English TEXT NOT NULL, French TEXT NOT NULL);
INSERT INTO LangXref VALUES
    (3, '% of Load Supported by Actuator', '% de la charge supportée par le vérin'),
    (22, 'Absolute Distance', 'Position Totale'),
    (23, 'Absolute Time', 'Temps Total'),
    (29, 'Acceleration', 'Accélération'),
    (40, 'Actuator''s Maximum Rating', 'Capacité maximale du vérin'),
    (42, 'Add Force Element', 'Ajouter une force'),
    (43, 'Add Load Element', 'Ajouter une charge'),
    (52, 'Angle of Incline', 'Angle d''inclinaison'),
    (58, 'Application Values', 'Valeurs de l''application'),
    (59, 'Arrows show positive direction of forces and distances', 'Les flèches indiquent le sens positif des forces et des distances'),
    (60, 'Arrows show positive direction of loads and distances', 'Les flèches indiquent le sens positif des charges et des distances'),
    (76, 'Brief Description', 'Brève description'),
    (88, 'Configurator: ', 'Configurateur : '),
    (94, 'Customer', 'Client'),
    (96, 'Date:', 'Date :'),
    (97, ' Define Center of Gravity ', ' Définir le centre de gravité '),
    (98, 'Define Force on Actuator', 'Définir la force sur le vérin'),
    (99, 'Define Load on Actuator', 'Définir la charge sur le vérin'),
    (100, 'Degrees', 'Degrés'),
    (101, 'Delete', 'Supprimer'),
    (109, 'Distance Moved', 'Distance Déplacé'),
    (110, 'Other', 'Autre'),
    (112, 'Distributor', 'Distributeur'),
    (113, 'Done', 'Terminé'),
    (118, 'Dwell', 'Temps d''arrêt'),
    (119, 'Edit', 'Modifier'),
    (125, 'Ending Velocity', 'Vitesse Finale'),
    (132, 'Enter forces (not load) applied to carrier', 'Entrer les forces (hors charge) appliquées au chariot'),
    (133, 'Password', 'Mot de passe'),
    (134, 'Enter Load', 'Entrer la charge'),
    (144, 'Forces', 'Forces'),
    (150, 'Guides to Prevent Deflection', 'Guides empêchant la flèche'),
    (151, 'Guides to Prevent Moments', 'Guides empêchant les moments'),
    (175, 'Price', 'Prix'),
    (176, 'Load', 'Charge'),
    (179, 'Loads', 'Charges'),
    (180, 'Loads and Forces', 'Charges et forces'),
    (181, 'Loads and Forces Based upon Motion Profile', 'Charges et forces selon le profil de mouvement'),
    (195, 'Motion Data', 'Données de Mouvement'),
    (196, 'Actuator Motion Profile', 'Profil de Mouvement du Vérin'),
    (217, 'Actuator Specifications', 'Caractéristiques du vérin'),
    (252, 'Prevent Mx Moment', 'Empêcher le moment Mx'),
    (253, 'Prevent My Moment', 'Empêcher le moment My'),
    (254, 'Prevent Mz Moment', 'Empêcher le moment Mz'),
    (258, 'Profile', 'Profil'),
    (259, 'Profile #', 'Profil n°'),
    (263, 'Quote Expires:', 'Devis valable jusqu''au :'),
    (266, 'Option', 'Option'),
    (295, 'Segment', 'Segment'),
    (296, 'Segment Number', 'Numéro de Segment'),
    (297, 'Segments', 'Segments'),
    (309, 'Sizing Report', 'Rapport de dimensionnement'),
    (322, 'Description', 'Description'),
    (326, 'File:', 'Fichier :'),
    (332, 'Time', 'Temps'),
    (380, 'Fenlenex Pneumatic Sizing and Selection Software', 'Logiciel Fenlenex de dimensionnement et de sélection pneumatique'),
    (386, 'Velocity', 'Vitesse'),
    (395, 'Worst Loading At Motion Profile#:', 'Charge la plus défavorable au profil n° :'),
    (400, 'Display the first ', 'Afficher les premiers '),
    (401, 'Matching Actuators', 'Vérins correspondants'),
    (402, 'Display OFF scale actuators', 'Afficher les vérins hors limites'),
    (403, 'Sorting Options', 'Options de tri'),
    (418, 'Insert What?', 'Insérer quoi ?'),
    (521, 'Visit our web site', 'Visitez notre site web'),
    (522, 'About Fenlenex', 'À propos de Fenlenex'),
    (601, 'Base actuator', 'Vérin de base'),
    (602, 'Stroke, per inch', 'Course, par pouce'),
    (603, 'Stroke, per mm', 'Course, par mm'),
    (604, 'Long carrier', 'Chariot long'),
    (605, 'Single end porting, Rc taper thread', 'Alimentation d''un côté, filetage conique Rc'),
    (606, 'Single end porting, G thread', 'Alimentation d''un côté, filetage G'),
    (607, 'Single end porting, NPT thread', 'Alimentation d''un côté, filetage NPT'),
    (608, 'Ports both ends, Rc taper thread', 'Orifices aux deux extrémités, filetage conique Rc'),
    (609, 'Ports both ends, G thread', 'Orifices aux deux extrémités, filetage G'),
    (610, 'Ports both ends, NPT thread', 'Orifices aux deux extrémités, filetage NPT'),
    (611, 'Sinking (NPN) proximity sensor', 'Capteur de proximité NPN'),
    (612, 'Sourcing (PNP) proximity sensor', 'Capteur de proximité PNP'),
    (613, 'Foot mount bracket', 'Patte de fixation'),
    (614, 'Float mount', 'Fixation flottante'),
    (615, 'Mounting plate', 'Plaque de fixation'),
    (616, 'Tube support clamp', 'Collier de support de tube'),
    (617, 'Tube support', 'Support de tube'),
    (618, 'Additional T-nut', 'Écrou en T supplémentaire'),
    (619, 'Shock stop kit', 'Kit de butée d''amortisseur'),
    (620, 'Light duty shock, rigid mount', 'Amortisseur léger, fixation rigide'),
    (621, 'Heavy duty shock, rigid mount', 'Amortisseur renforcé, fixation rigide'),
    (622, 'Rigid shock mount hardware', 'Quincaillerie de fixation rigide d''amortisseur'),
    (623, 'Light duty shock, adjustable mount', 'Amortisseur léger, fixation réglable'),
    (624, 'Heavy duty shock, adjustable mount', 'Amortisseur renforcé, fixation réglable'),
    (625, 'Adjustable shock mount hardware', 'Quincaillerie de fixation réglable d''amortisseur'),
    (626, 'Auxiliary carrier with piston', 'Chariot auxiliaire avec piston'),
    (627, 'Auxiliary carrier without piston', 'Chariot auxiliaire sans piston'),
    (628, 'Single end porting head', 'Tête d''alimentation d''un côté'),
    (629, '4 port head, left end', 'Tête à 4 orifices, côté gauche'),
    (630, '4 port head, right end', 'Tête à 4 orifices, côté droit'),
    (631, '4 port heads, both ends', 'Têtes à 4 orifices, deux côtés'),
    (632, 'Absolute position feedback, per inch', 'Retour de position absolue, par pouce'),
    (633, 'APF sensor, 0 - 10 V output', 'Capteur APF, sortie 0 - 10 V'),
    (634, 'APF sensor, -10 to 10 V output', 'Capteur APF, sortie -10 à 10 V'),
    (635, 'APF sensor for BC310, 0 - 10 V output', 'Capteur APF pour BC310, sortie 0 - 10 V'),
    (636, 'APF sensor for BC310, -10 to 10 V output', 'Capteur APF pour BC310, sortie -10 à 10 V'),
    (637, 'APF cable', 'Câble APF'),
    (638, 'Switch magnet', 'Aimant de détecteur'),
    (639, 'Dual reed magnet', 'Double aimant pour détecteur reed'),
    (640, 'Dual Hall magnet', 'Double aimant pour détecteur Hall'),
    (641, 'Reed switch, form C, 5 m lead', 'Détecteur reed, forme C, câble 5 m'),
    (642, 'Reed switch, form C, pigtail QD', 'Détecteur reed, forme C, queue de cochon QD'),
    (643, 'Reed switch, form C, 5 m QD lead', 'Détecteur reed, forme C, câble QD 5 m'),
    (644, 'Reed switch, form A, 5 m lead', 'Détecteur reed, forme A, câble 5 m'),
    (645, 'Reed switch, form A, pigtail QD', 'Détecteur reed, forme A, queue de cochon QD'),
    (646, 'Reed switch, form A, 5 m QD lead', 'Détecteur reed, forme A, câble QD 5 m'),
    (647, 'AC triac switch, 5 m lead', 'Détecteur triac CA, câble 5 m'),
    (648, 'AC triac switch, pigtail QD', 'Détecteur triac CA, queue de cochon QD'),
    (649, 'AC triac switch, 5 m QD lead', 'Détecteur triac CA, câble QD 5 m'),
    (650, 'Hall switch, sinking, 5 m lead', 'Détecteur Hall NPN, câble 5 m'),
    (651, 'Hall switch, sinking, pigtail QD', 'Détecteur Hall NPN, queue de cochon QD'),
    (652, 'Hall switch, sinking, 5 m QD lead', 'Détecteur Hall NPN, câble QD 5 m'),
    (653, 'Hall switch, sourcing, 5 m lead', 'Détecteur Hall PNP, câble 5 m'),
    (654, 'Hall switch, sourcing, pigtail QD', 'Détecteur Hall PNP, queue de cochon QD'),
    (655, 'Hall switch, sourcing, 5 m QD lead', 'Détecteur Hall PNP, câble QD 5 m'),
    (656, 'Reed switch, N.O., 5 m lead', 'Détecteur reed, N.O., câble 5 m'),
    (657, 'Reed switch, N.O., 5 m QD lead', 'Détecteur reed, N.O., câble QD 5 m'),
    (658, 'Reed switch, N.C., 5 m lead', 'Détecteur reed, N.F., câble 5 m'),
    (659, 'Reed switch, N.C., 5 m QD lead', 'Détecteur reed, N.F., câble QD 5 m'),
    (660, 'Solid state, N.O., PNP, 5 m lead', 'Statique, N.O., PNP, câble 5 m'),
    (661, 'Solid state, N.O., PNP, 5 m QD lead', 'Statique, N.O., PNP, câble QD 5 m'),
    (662, 'Solid state, N.O., NPN, 5 m lead', 'Statique, N.O., NPN, câble 5 m'),
    (663, 'Solid state, N.O., NPN, 5 m QD lead', 'Statique, N.O., NPN, câble QD 5 m'),
    (664, 'Solid state, N.C., PNP, 5 m lead', 'Statique, N.F., PNP, câble 5 m'),
    (665, 'Solid state, N.C., PNP, 5 m QD lead', 'Statique, N.F., PNP, câble QD 5 m'),
    (666, 'Solid state, N.C., NPN, 5 m lead', 'Statique, N.F., NPN, câble 5 m'),
    (667, 'Solid state, N.C., NPN, 5 m QD lead', 'Statique, N.F., NPN, câble QD 5 m');

-- Tables the DataSet defines that no code fills here.
CREATE TABLE TempStorage (SizedNumber INTEGER PRIMARY KEY, SweepVolume REAL, AddedStroke REAL, TotalWeight REAL,
    ForceAvailable0 REAL, ForceAvailable1 REAL, IndividualPrice REAL, ConfigString TEXT, Actuator TEXT, Carrier SMALLINT,
    AuxPiston SMALLINT, Passed SMALLINT, StrokeLength TEXT, Pressure TEXT, Force0 TEXT, Force1 TEXT, Force2 TEXT,
    AuxCarrierError TEXT, AuxCarrierDefaultDist TEXT, CushionValue REAL, Bore REAL, MaxLoad REAL, AllowTNuts SMALLINT,
    AllowFloat SMALLINT, AllowMount SMALLINT, AllowSingleEnd SMALLINT, AllowDualMagnets SMALLINT, AllowParallel SMALLINT,
    Allow4Port SMALLINT, AllowHall SMALLINT, AllowTS SMALLINT, Proximity SMALLINT, CushionLength REAL,
    NeedShockKit SMALLINT, CallOutMagnet SMALLINT, FootMount SMALLINT, Moment0 TEXT, Moment1 TEXT, Moment2 TEXT,
    MomentValues0 REAL, MomentValues1 REAL, MomentValues2 REAL, ForceValues0 REAL, ForceValues1 REAL,
    ActuatorValues0 REAL, ActuatorValues1 REAL, ActuatorValues2 REAL, ActuatorValues3 REAL, Supports SMALLINT,
    ShockData0 REAL, ShockData1 REAL, ShockData2 REAL, ShockData3 REAL, ShockData4 REAL, SizeShock0 REAL,
    SizeShock1 REAL, SizeShock2 REAL, SizeShock3 REAL, SizeShock4 REAL, SizeShock5 REAL, ShockMount SMALLINT,
    TNuts SMALLINT, LoadFactor REAL, KE REAL, Decel REAL, ShockSelected TEXT, ShockMountError TEXT,
    CushionMountError TEXT, LoadFactorMessage TEXT);
CREATE TABLE Report (Reference TEXT, Engineer TEXT, DateCreated DATETIME, Customer TEXT, Distributor TEXT,
    Application TEXT, Stroke REAL, Orienation TEXT, Load REAL, Mx REAL, My REAL, Mz REAL, Fx REAL, Fy REAL, Fz REAL,
    Velocity REAL, Pressure REAL, Cycles REAL, Force REAL, Price MONEY, Configurator TEXT, Comments TEXT,
    LengthUnit TEXT, LoadUnit TEXT, MomentUnit TEXT, ForceUnit TEXT, VelocityUnit TEXT, PressureUnit TEXT,
    BreakdownOption TEXT, BreakdownPrice TEXT, BreakdownDescription TEXT);

COMMIT;
