-- Schema of the EPA database for ContamLink: the tables and columns that IaqDB.vb reads.
-- Make a database file from it with: sqlite3 <file> < EPA.sql

CREATE TABLE [Category] (
    [category] TEXT,
    [CategoryID] INTEGER,
    PRIMARY KEY ([CategoryID])
);
CREATE TABLE [Contaminant] (
    [Analytical Method] TEXT,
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
    [Max emission factor] REAL,
    [Max emission uncertainty] REAL,
    [Mean emission factor] REAL,
    [Mean emission uncertainty] REAL,
    [Measurement time] TEXT,
    [Median emission factor] REAL,
    [Median emission uncertainty] REAL,
    [Min emission factor] REAL,
    [Min emission uncertainty] REAL,
    [Model_ID] INTEGER,
    [Property_ID] INTEGER,
    [Sampling Period (h)] TEXT,
    [Units] TEXT,
    [Sample Volume (m^3)] TEXT,
    PRIMARY KEY ([Contam_ID])
);
CREATE TABLE [Equation] (
    [Description] TEXT,
    [Equation] TEXT,
    [Equation_ID] INTEGER,
    [NoOfCoef] INTEGER,
    [Source Model Type] TEXT,
    PRIMARY KEY ([Equation_ID])
);
CREATE TABLE [ETest] (
    [ETest_ID] INTEGER,
    [ETestNotes] TEXT,
    [MaterialType_ID] INTEGER,
    [Product Age (h)] INTEGER,
    [ReferenceID] INTEGER,
    [Sample loading (1/m)] REAL,
    [Sample name] TEXT,
    [Surface area (m^2)] REAL,
    [TestCond_ID] INTEGER,
    [Sample substrate] TEXT,
    PRIMARY KEY ([ETest_ID])
);
CREATE TABLE [Material] (
    [MaterialType_ID] INTEGER,
    [MaterialTypeName] TEXT,
    [MatNotes] TEXT,
    [NAICS] TEXT,
    [TypeID] INTEGER,
    PRIMARY KEY ([MaterialType_ID])
);
CREATE TABLE [Property] (
    [CASN] TEXT,
    [ContamName] TEXT,
    [Molecular weight] REAL,
    [Property_ID] INTEGER,
    [PropNotes] TEXT,
    PRIMARY KEY ([Property_ID])
);
CREATE TABLE [Reference] (
    [Reference abbreviation] TEXT,
    [Reference degree] TEXT,
    [Reference name] TEXT,
    [ReferenceID] INTEGER,
    PRIMARY KEY ([ReferenceID])
);
CREATE TABLE [Testcond] (
    [Air change rate (1/h)] REAL,
    [Air change rate uncertainty (+/- 1/h)] REAL,
    [Test facility construction material] TEXT,
    [Test Facility Type] TEXT,
    [Humidity (%)] REAL,
    [Humidity Uncertainty (+/- %)] REAL,
    [Individual VOC <= 2 ug/m^3)] INTEGER,
    [Sum VOC <= 10 ug/m^3)] INTEGER,
    [Surface Air Velocity (m/s)] REAL,
    [TCondNotes] TEXT,
    [Temperature ( C)] REAL,
    [Temperature Uncertainty (+/- C)] REAL,
    [TestCond_ID] INTEGER,
    [Turbulent Kinetic Energy] REAL,
    [Test facility volume (m^3)] REAL,
    [Test Condition Name] TEXT,
    PRIMARY KEY ([TestCond_ID])
);
CREATE TABLE [Types] (
    [CatID] INTEGER,
    [Type] TEXT,
    [TypeID] INTEGER,
    PRIMARY KEY ([TypeID])
);
