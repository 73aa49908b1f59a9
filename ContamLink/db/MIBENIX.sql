-- Schema of the MIBENIX database for ContamLink: the tables and columns that MibenixDB.vb reads.
-- Make a database file from it with: sqlite3 <file> < MIBENIX.sql

CREATE TABLE [Contaminant] (
    [CAS] TEXT,
    [Coeff_1] REAL,
    [Coeff_10] REAL,
    [Coeff_2] REAL,
    [Coeff_3] REAL,
    [Coeff_4] REAL,
    [Coeff_5] REAL,
    [Coeff_6] REAL,
    [Coeff_7] REAL,
    [Coeff_8] REAL,
    [Coeff_9] REAL,
    [Contam_ID] INTEGER,
    [ContamDescription] TEXT,
    [ETest_ID] INTEGER,
    [Headspace conc] REAL,
    [Max emission factor] REAL,
    [Model_ID] INTEGER,
    [Nominal emission factor] REAL,
    [Property_ID] INTEGER,
    [RH factor] REAL,
    [T factor] REAL,
    [Time scale 1] REAL,
    [Time scale 2] REAL,
    PRIMARY KEY ([Contam_ID])
);
CREATE TABLE [Equation] (
    [A1] REAL,
    [A10] REAL,
    [A2] REAL,
    [A3] REAL,
    [A4] REAL,
    [A5] REAL,
    [A6] REAL,
    [A7] REAL,
    [A8] REAL,
    [A9] REAL,
    [Description] TEXT,
    [Equation] TEXT,
    [Equation_ID] INTEGER,
    [NoOfCoef] INTEGER,
    PRIMARY KEY ([Equation_ID])
);
CREATE TABLE [ETest] (
    [Date] TEXT,
    [ETest_ID] INTEGER,
    [ETestNotes] TEXT,
    [Initial mass] REAL,
    [Lab_ID] INTEGER,
    [MaterialType_ID] INTEGER,
    [Sample loading] REAL,
    [Sample name] TEXT,
    [Sample size] TEXT,
    [Sample substrate] TEXT,
    [Sample type] TEXT,
    [Surface area] REAL,
    [TestCond_ID] INTEGER,
    [TestDode] TEXT,
    [Thickness] REAL,
    PRIMARY KEY ([ETest_ID])
);
CREATE TABLE [Material] (
    [MaterialType_ID] INTEGER,
    [MaterialTypeName] TEXT,
    [MatNotes] TEXT,
    [MCat_ID] INTEGER,
    [MFDiv_ID] INTEGER,
    [MFSubdiv_ID] INTEGER,
    [MSubcat_ID] INTEGER,
    [wetordry_id] INTEGER,
    PRIMARY KEY ([MaterialType_ID])
);
CREATE TABLE [MCategory] (
    [MCat_ID] INTEGER,
    [MCatName] TEXT,
    PRIMARY KEY ([MCat_ID])
);
CREATE TABLE [MFDivision] (
    [DivIDPlusName] TEXT,
    [DivName] TEXT,
    [MFDiv_ID] INTEGER,
    PRIMARY KEY ([MFDiv_ID])
);
CREATE TABLE [MFSubdiv] (
    [IDPlusName] TEXT,
    [MFDiv_ID] INTEGER,
    [MFSubdiv_ID] INTEGER,
    [SubdivName] TEXT,
    PRIMARY KEY ([MFSubdiv_ID])
);
CREATE TABLE [MSubcat] (
    [MCat_ID] INTEGER,
    [MSubcat_ID] INTEGER,
    [MSubcatName] TEXT,
    PRIMARY KEY ([MSubcat_ID])
);
CREATE TABLE [Property] (
    [CAS] TEXT,
    [ContamName] TEXT,
    [Property_ID] INTEGER,
    [MolecularWeight] REAL,
    PRIMARY KEY ([CAS])
);
CREATE TABLE [Testcond] (
    [Air change rate] REAL,
    [Chamber dimention] TEXT,
    [Chamber volume] REAL,
    [Humidity] REAL,
    [TCondNotes] TEXT,
    [Temperature] REAL,
    [TestCond_ID] INTEGER,
    [Turbulence] REAL,
    [Velocity] REAL,
    PRIMARY KEY ([TestCond_ID])
);
