-- DataBase.db of TelneLio: the tables and columns the program reads (SQLiteDB.vb and its callers).
-- The build runs this script into DataBase.db beside TelneLio.exe. DECIMAL and INT keep the column
-- types the code reads (Field(Of Decimal), Field(Of Int32)); register names not known are numbered.

CREATE TABLE Device_Parameters (ID INT PRIMARY KEY, Address INT, Type TEXT, Parameter TEXT, "Parameter Duet" TEXT, "Parameter Duet Rev1" TEXT,
    "Parameter PC" TEXT, "Parameter WELVINIALight" TEXT, Data INT, Unit TEXT, Scaler DECIMAL, "Scaler Duet Rev0" DECIMAL, "Scaler Duet Rev1" DECIMAL,
    "Scaler WELVINIALight" DECIMAL, "Signed/Unsigned" TEXT, Size TEXT, Display TEXT, "Display Duet" TEXT, "Display PC" TEXT, "Display WELVINIALight" TEXT);
-- One row per register 0..767, in address order (Read_DriveScaler takes the row position as the address).
CREATE TEMP TABLE Block (Type TEXT, First INT, Last INT, Label TEXT);
INSERT INTO Block VALUES ('Generic', 0, 127, 'Generic Parameter'), ('Axis1', 128, 319, 'Axis #1 Parameter'), ('Axis2', 320, 511, 'Axis #2 Parameter'), ('GenericI', 512, 539, 'Generic Input'), ('Axis1I', 540, 589, 'Axis #1 Input'), ('Axis2I', 590, 639, 'Axis #2 Input'), ('GenericO', 640, 667, 'Generic Output'), ('Axis1O', 668, 717, 'Axis #1 Output'), ('Axis2O', 718, 767, 'Axis #2 Output');
WITH RECURSIVE R(A) AS (SELECT 0 UNION ALL SELECT A + 1 FROM R WHERE A < 767)
INSERT INTO Device_Parameters SELECT A + 1, A, Type, Label || ' ' || (A - First), NULL, NULL, NULL, NULL, 0, '-', 1, 1, 1, 1, 'Signed', '16Bit', 'Y', 'Y', 'Y', 'Y'
    FROM R JOIN Block ON A BETWEEN First AND Last ORDER BY A;
CREATE TEMP TABLE Known (Address INT, Name TEXT);
INSERT INTO Known VALUES (2, 'Bus Voltage'), (5, 'Modbus Baud Rate'), (8, 'CANopen Node ID Axis #1'), (9, 'CANopen Node ID Axis #2'), (10, 'CANopen Bit Rate'), (14, 'Enable User Program'), (94, 'Global Gain'), (229, 'Position Feedback Phase'), (421, 'Position Feedback Phase'), (515, 'Restore Default Parameters'), (516, 'Reset Drive'), (517, 'Start Bootloader'), (546, 'Control Word'), (596, 'Control Word'), (640, 'Firmware Version'), (653, 'DC Bus'), (666, 'Bootloader Version'), (667, 'Flash Status'), (668, 'Status Word'), (669, 'Fault Word'), (670, 'Mode of Operation'), (706, 'Fieldbus State'), (717, 'Run Feedback'), (718, 'Status Word'), (719, 'Fault Word'), (720, 'Mode of Operation'), (756, 'Fieldbus State'), (767, 'Run Feedback');
UPDATE Device_Parameters SET Parameter = COALESCE((SELECT Name FROM Known WHERE Known.Address = Device_Parameters.Address), Parameter);
UPDATE Device_Parameters SET "Parameter Duet" = Parameter, "Parameter Duet Rev1" = Parameter, "Parameter PC" = Parameter, "Parameter WELVINIALight" = Parameter;
-- Axis parameters held in two registers, low word first: the row of the low word shows the value, the high word's row is hidden.
UPDATE Device_Parameters SET Size = '32Bit' WHERE Type IN ('Axis1', 'Axis2') AND (Address - 128) % 192 IN (20, 26, 28, 30, 32, 34, 36, 38, 40, 42, 44, 52, 54, 56, 58, 86, 104, 106, 108, 110, 112, 114);
UPDATE Device_Parameters SET Display = 'N', "Display Duet" = 'N', "Display PC" = 'N', "Display WELVINIALight" = 'N' WHERE Type IN ('Axis1', 'Axis2') AND (Address - 128) % 192 IN (21, 27, 29, 31, 33, 35, 37, 39, 41, 43, 45, 53, 55, 57, 59, 87, 105, 107, 109, 111, 113, 115);
-- Thousandths: velocity feed-forward (shown /1000 by Control_Loops), current set-point and actual current (mA, shown in A by Run).
UPDATE Device_Parameters SET Scaler = 1000, "Scaler Duet Rev0" = 1000, "Scaler Duet Rev1" = 1000, "Scaler WELVINIALight" = 1000 WHERE Address IN (139, 331, 552, 602, 674, 724);

CREATE TABLE Scope (ID INT PRIMARY KEY, Name TEXT, Unit TEXT, Scaler DECIMAL, "Scaler Duet" DECIMAL, "Scaler Duet Rev0" DECIMAL, "Scaler Duet Rev1" DECIMAL,
    "Scaler WELVINIALight" DECIMAL, "Signed/Unsigned" TEXT, Axis TEXT, "Conversion Factor" TEXT, Mode TEXT);
-- Row 0 is "no trigger"; a row index is the signal number written to the scope channel registers.
INSERT INTO Scope VALUES
    (0, 'None', '-', 1, 1, 1, 1, 1, 'Signed', 'Generic', 'NoConv', 'User'),
    (1, 'Actual Position', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #1', 'Pos', 'User'),
    (2, 'Position Demand', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #1', 'Pos', 'User'),
    (3, 'Position Tracking Error', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #1', 'Pos', 'User'),
    (4, 'Actual Velocity', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #1', 'Vel', 'User'),
    (5, 'Velocity Demand', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #1', 'Vel', 'User'),
    (6, 'Actual Iq', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #1', 'NoConv', 'User'),
    (7, 'Iq Demand', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #1', 'NoConv', 'User'),
    (8, 'Actual Id', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #1', 'NoConv', 'User'),
    (9, 'Id Demand', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #1', 'NoConv', 'User'),
    (10, 'Actual Position - Axis #2', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #2', 'Pos', 'User'),
    (11, 'Position Demand - Axis #2', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #2', 'Pos', 'User'),
    (12, 'Position Tracking Error - Axis #2', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #2', 'Pos', 'User'),
    (13, 'Actual Velocity - Axis #2', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #2', 'Vel', 'User'),
    (14, 'Velocity Demand - Axis #2', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #2', 'Vel', 'User'),
    (15, 'Actual Iq - Axis #2', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #2', 'NoConv', 'User'),
    (16, 'Iq Demand - Axis #2', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #2', 'NoConv', 'User'),
    (17, 'Actual Id - Axis #2', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #2', 'NoConv', 'User'),
    (18, 'Id Demand - Axis #2', '-', 1, 1, 1, 1, 1, 'Signed', 'Axis #2', 'NoConv', 'User');

-- Row n is the text of fault bit n.
CREATE TABLE Drive_Fault (ID INT PRIMARY KEY, "WELVINIA Fault" TEXT, "WELVINIALight Fault" TEXT, "DMRPC Fault" TEXT, "DuetADCAN Fault" TEXT, "DuetADECS Fault" TEXT, "DuetADPN Fault" TEXT, "DuetADCAN Fault Rev1" TEXT, "DuetADECS Fault Rev1" TEXT, "DuetADPN Fault Rev1" TEXT);
WITH RECURSIVE R(B) AS (SELECT 0 UNION ALL SELECT B + 1 FROM R WHERE B < 15)
INSERT INTO Drive_Fault SELECT B + 1, 'Fault bit ' || B, 'Fault bit ' || B, 'Fault bit ' || B, 'Fault bit ' || B, 'Fault bit ' || B, 'Fault bit ' || B, 'Fault bit ' || B, 'Fault bit ' || B, 'Fault bit ' || B FROM R;

-- The register value of a function is its ID - 1; '-' leaves a row out of that list.
CREATE TABLE InOut_Functions (ID INT PRIMARY KEY, "Input Function" TEXT, "Output Function" TEXT, "Input Function WELVINIALight" TEXT, "Output Function WELVINIALight" TEXT);
INSERT INTO InOut_Functions VALUES
    (1, 'Not Used', 'Not Used', 'Not Used', 'Not Used'),
    (2, 'Input Function 1', 'Output Function 1', 'Input Function 1', 'Output Function 1'),
    (3, 'Input Function 2', 'Output Function 2', 'Input Function 2', 'Output Function 2'),
    (4, 'Input Function 3', 'Output Function 3', 'Input Function 3', 'Output Function 3'),
    (5, 'Input Function 4', '-', 'Input Function 4', '-'),
    (6, 'Input Function 5', '-', 'Input Function 5', '-'),
    (7, 'Input Function 6', '-', 'Input Function 6', '-'),
    (8, 'Input Function 7', '-', 'Input Function 7', '-');

-- The registers of the Dump page's last tab: 1990..2003 and 9980..9989.
CREATE TABLE Description_Registers (ID INT PRIMARY KEY, Address INT, Parameter TEXT, Data INT);
INSERT INTO Description_Registers VALUES
    (1, 1990, 'Scope Status', 0),
    (2, 1991, 'Scope Samples per Channel', 0),
    (3, 1992, 'Register 1992', 0),
    (4, 1993, 'Scope Sample Period (us)', 0),
    (5, 1994, 'Scope Fill Counter', 0),
    (6, 1995, 'Scope Divider', 0),
    (7, 1996, 'Register 1996', 0),
    (8, 1997, 'Register 1997', 0),
    (9, 1998, 'Register 1998', 0),
    (10, 1999, 'Register 1999', 0),
    (11, 2000, 'Register 2000', 0),
    (12, 2001, 'Register 2001', 0),
    (13, 2002, 'Register 2002', 0),
    (14, 2003, 'Register 2003', 0),
    (15, 9980, 'Register 9980', 0),
    (16, 9981, 'Register 9981', 0),
    (17, 9982, 'Register 9982', 0),
    (18, 9983, 'Register 9983', 0),
    (19, 9984, 'Register 9984', 0),
    (20, 9985, 'Register 9985', 0),
    (21, 9986, 'Register 9986', 0),
    (22, 9987, 'Register 9987', 0),
    (23, 9988, 'Register 9988', 0),
    (24, 9989, 'Register 9989', 0);
