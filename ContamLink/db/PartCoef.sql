-- Schema of the PartCoef database for ContamLink: the tables and columns that PartCoefDB.vb reads.
-- Make a database file from it with: sqlite3 <file> < PartCoef.sql

CREATE TABLE [Chemical] (
    [Air Diffusion Coefficient (m^2/s)] DOUBLE,
    [CASN] TEXT,
    [Chemical ID] INTEGER,
    [Chemical Name] TEXT,
    [Molecular Weight] DOUBLE,
    [Notes] TEXT,
    [Vapor Pressure (Pa)] DOUBLE,
    [VP Temperature ( C)] DOUBLE,
    PRIMARY KEY ([Chemical ID])
);
CREATE TABLE [Material] (
    [Material Bulk Density (kg/m^3)] DOUBLE,
    [Material Description] TEXT,
    [Material ID] INTEGER,
    [Material Name] TEXT,
    [Material Type] INTEGER,
    [Notes] TEXT,
    PRIMARY KEY ([Material ID])
);
CREATE TABLE [Material Type] (
    [Material Type] TEXT,
    [Material type ID] INTEGER,
    PRIMARY KEY ([Material type ID])
);
CREATE TABLE [Partition Coefficient] (
    [Analytical Method] TEXT,
    [Chemical Name] INTEGER,
    [Material Name] INTEGER,
    [Notes] TEXT,
    [Number of Experiments] INTEGER,
    [Partition Coefficient (g air/g material)] DOUBLE,
    [Partition Coefficient ID] INTEGER,
    [Standard Deviation (g air/g material)] DOUBLE,
    [Standard Error (g air/g material)] DOUBLE,
    [Test Conditions] TEXT,
    PRIMARY KEY ([Partition Coefficient ID])
);
CREATE TABLE [Reference] (
    [Authors] TEXT,
    [Complete Citation] TEXT,
    [Journal name] TEXT,
    [Reference ID] TEXT,
    [Reference Title] TEXT,
    [Year of Publication] TEXT,
    PRIMARY KEY ([Reference ID])
);
CREATE TABLE [Test Conditions] (
    [Air Change Rates (1/h)] DOUBLE,
    [AirVelocity (m/s)] DOUBLE,
    [Material Pre-conditioning] TEXT,
    [Material Preparation] TEXT,
    [Mixer Speed (rpm)] DOUBLE,
    [Mixing Time (h)] DOUBLE,
    [Notes] TEXT,
    [Relative Humidty (%)] DOUBLE,
    [Temperature ( C)] DOUBLE,
    [Test Conditions ID] TEXT,
    [Test Facility] TEXT,
    PRIMARY KEY ([Test Conditions ID])
);
CREATE TABLE [Test Facility] (
    [Facility Mixing Mechanism] TEXT,
    [Notes] TEXT,
    [Reference] TEXT,
    [Test Facility Description] TEXT,
    [Test Facility ID] TEXT,
    [Test Facility Location] TEXT,
    [Test Facility Material] TEXT,
    [Test Facility Type] TEXT,
    [Test Facility Volume (m^3)] DOUBLE,
    PRIMARY KEY ([Test Facility ID])
);
