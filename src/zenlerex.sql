-- The zenlerex database: the five tables the typed DataSet zenlerexDataSet fills, and the one
-- Passwords row the login reads (empty hashes: the first login goes through "Emergency").
-- Types: VARCHAR = Text, LONGTEXT = Memo, DOUBLE, SMALLINT = Integer, INTEGER = Long Integer,
-- TINYINT = Byte, BIT = Yes/No, DATETIME = Date/Time.

CREATE TABLE Client (
    ClientId VARCHAR(38) NOT NULL PRIMARY KEY,
    LastSavedDateTime DATETIME,
    LastMeasuredDate DATETIME,
    username VARCHAR(50),
    password VARCHAR(50),
    SName VARCHAR(50),
    FName VARCHAR(50),
    Gender TINYINT,
    Initial VARCHAR(10),
    DOB DATETIME,
    Address1 VARCHAR(50),
    Address2 VARCHAR(50),
    Address3 VARCHAR(50),
    City VARCHAR(50),
    State VARCHAR(50),
    PostCode VARCHAR(10),
    Country VARCHAR(50),
    Phone1 VARCHAR(20),
    Phone2 VARCHAR(20),
    Mobile VARCHAR(20),
    Fax VARCHAR(20),
    Email VARCHAR(50),
    InActiveCard BIT NOT NULL DEFAULT 0,
    Notes LONGTEXT,
    Weight DOUBLE,
    Height DOUBLE
);

CREATE TABLE Test (
    TestId VARCHAR(38) NOT NULL PRIMARY KEY,
    ClientId VARCHAR(38),
    DateTime DATETIME,
    Height DOUBLE,
    Weight DOUBLE,
    FIO2 DOUBLE,
    FICO2 DOUBLE,
    BarPress DOUBLE,
    RMR DOUBLE,
    FeO2 DOUBLE,
    FeCO2 DOUBLE,
    Note LONGTEXT,
    RQ DOUBLE,
    REP SMALLINT,
    BR DOUBLE,
    BV DOUBLE,
    Lipid DOUBLE,
    Glucose DOUBLE,
    MeasurementDeviceID VARCHAR(38),
    MeasurementCompanyID VARCHAR(38),
    PractitionerSummary LONGTEXT,
    Questionaires VARCHAR(255),
    Validation VARCHAR(255),
    ActiveTissueMass DOUBLE,
    AnthropometricData BIT NOT NULL DEFAULT 0,
    BodyFat DOUBLE,
    HipCircumference DOUBLE,
    Hydration DOUBLE,
    LeftMidBicep DOUBLE,
    LeftThigh DOUBLE,
    RightMidBicep DOUBLE,
    RightThigh DOUBLE,
    TotalBodyNumber DOUBLE,
    WaistCircumference DOUBLE,
    ActiveTissueMassPercent DOUBLE,
    BodyFatPercent DOUBLE,
    CO2ZeroPoint INTEGER,
    FirmwareVersion VARCHAR(255),
    FlowCalibrationConstant DOUBLE,
    LastCalibrationBaroPressure DOUBLE,
    LastCalibrationDate DATETIME,
    LastCalibrationHumidity DOUBLE,
    LastCalibrationTemp DOUBLE,
    NeckCircumference DOUBLE,
    O2CalibrationConstant DOUBLE,
    SensorChamberHumidity DOUBLE,
    SensorChamberTemp DOUBLE,
    SoftwareVersion VARCHAR(255),
    WaistToHipRatio DOUBLE,
    CO2CalibMethod VARCHAR(255),
    FastingPeriod DOUBLE
);

CREATE TABLE ZenleRexMeasurements (
    MeasurementId VARCHAR(38) NOT NULL PRIMARY KEY,
    TestId VARCHAR(38),
    Time DOUBLE,
    SampledTime DOUBLE,
    UserData BIT NOT NULL DEFAULT 0,
    VO2 DOUBLE,
    FEO2 DOUBLE,
    VCO2 DOUBLE,
    FECO2 DOUBLE,
    RR DOUBLE,
    RQ DOUBLE,
    kCal DOUBLE,
    Fat DOUBLE,
    VolEx DOUBLE
);

CREATE TABLE Passwords (
    ID INTEGER NOT NULL PRIMARY KEY,
    UPassword VARCHAR(32),
    APassword VARCHAR(32)
);

CREATE TABLE CompanyInfo (
    CompanyId VARCHAR(38) NOT NULL PRIMARY KEY,
    CompanyName VARCHAR(255),
    Name VARCHAR(255),
    Address1 VARCHAR(255),
    Address2 VARCHAR(255),
    Address3 VARCHAR(255),
    Suburb VARCHAR(255),
    State VARCHAR(255),
    PostCode VARCHAR(255),
    Phone1 VARCHAR(255),
    Email VARCHAR(255)
);

CREATE INDEX IX_Test_ClientId ON Test (ClientId);
CREATE INDEX IX_ZenleRexMeasurements_TestId ON ZenleRexMeasurements (TestId);

INSERT INTO Passwords (UPassword, APassword) VALUES ('', '');
