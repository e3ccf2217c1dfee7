CREATE TABLE Product (
    ID BIGINT IDENTITY(1,1) PRIMARY KEY,
    Name VARCHAR(250),
    OraclePartNumber VARCHAR(250),
    UPC VARCHAR(250),
    MasterPackQty FLOAT,
    WeightEach FLOAT,
    MasterPackTargetWeight FLOAT,
    MasterPackLowTolerance FLOAT,
    MasterPackHighTolerance FLOAT,
    EnteredDate DATETIME,
    EditedDate DATETIME
);

CREATE TABLE ApplicationLog (
    ID BIGINT IDENTITY(1,1) PRIMARY KEY,
    WorkstationName VARCHAR(50),
    ErrorDate DATETIME,
    ErrorDesc VARCHAR(2000)
);

CREATE TABLE LabelScanLog (
    ID BIGINT IDENTITY(1,1) PRIMARY KEY,
    ScanData VARCHAR(250),
    TorqueValue VARCHAR(50),
    PrintDate DATETIME,
    WorkstationName VARCHAR(50)
);
