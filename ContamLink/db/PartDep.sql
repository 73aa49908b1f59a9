-- Schema of the PartDep database for ContamLink: the tables and columns that PartDepDB.vb reads.
-- Make a database file from it with: sqlite3 <file> < PartDep.sql

CREATE TABLE [Deposition Parameter] (
    [Air Change Rate (1/h)] DOUBLE,
    [DepositionParameterID] INTEGER,
    [DepositionRate (1/h)] DOUBLE,
    [DepositionVelocity (m/h)] DOUBLE,
    [maximum initial concentration (#/cm^3)] INTEGER,
    [Method of Determination of Deposition Parameters] TEXT,
    [Notes] TEXT,
    [Number of Experiments] INTEGER,
    [Particle Analysis Method] TEXT,
    [ParticleID] TEXT,
    [Standard Deviation (1/h)] DOUBLE,
    [Standard Deviation Velocity (m/h)] DOUBLE,
    [Standard Error (1/h)] DOUBLE,
    [TestCondID] TEXT,
    [Total Decay Rate (1/h)] DOUBLE,
    PRIMARY KEY ([DepositionParameterID])
);
CREATE TABLE [Particle] (
    [Mean Diameter (um)] DOUBLE,
    [Mean Volume (um^3)] DOUBLE,
    [Median Diameter (um)] DOUBLE,
    [MedianVol (um^3)] DOUBLE,
    [Notes] TEXT,
    [ParticleID] TEXT,
    [RangeMax (um)] DOUBLE,
    [RangeMin (um)] DOUBLE,
    PRIMARY KEY ([ParticleID])
);
CREATE TABLE [Reference] (
    [Authors] TEXT,
    [Complete Citation] TEXT,
    [Journal Name] TEXT,
    [Publication Year] TEXT,
    [Reference Title] TEXT,
    [ReferenceID] TEXT,
    PRIMARY KEY ([ReferenceID])
);
CREATE TABLE [Test Conditions] (
    [AirChangeRates (1/h)] TEXT,
    [AirCleaner] TEXT,
    [AirSpeed (m/s)] DOUBLE,
    [Ceiling Texture] TEXT,
    [Density (g/cm^3)] DOUBLE,
    [Floor Type] TEXT,
    [Flow Rate] DOUBLE,
    [FurnaceFilters] TEXT,
    [Furnishings] TEXT,
    [GenerationMethod] TEXT,
    [HVACFanStatus] TEXT,
    [Mixer Speed (rpm)] DOUBLE,
    [MixingTime (h)] DOUBLE,
    [Notes] TEXT,
    [Other Textures] TEXT,
    [Particle Shape] TEXT,
    [ParticleComposition] TEXT,
    [Particles Neutralized] INTEGER,
    [RelativeHumidity (%)] DOUBLE,
    [Temperature ( C)] DOUBLE,
    [TestCondID] TEXT,
    [TestFacilityID] TEXT,
    [Total Surface Area/Volume Ratio (1/m)] DOUBLE,
    [Wall Texture] TEXT,
    PRIMARY KEY ([TestCondID])
);
CREATE TABLE [Test Facility] (
    [Area/Volume Ratio (1/m)] DOUBLE,
    [Ceiling Height (m)] DOUBLE,
    [Floor Area (m^2)] DOUBLE,
    [Mixing Mechanism] TEXT,
    [Notes] TEXT,
    [ReferenceID] TEXT,
    [TestFacilityDescription] TEXT,
    [TestFacilityID] TEXT,
    [TestFacilityLocation] TEXT,
    [TestFacilityType] TEXT,
    [Volume (m^3)] DOUBLE,
    PRIMARY KEY ([TestFacilityID])
);
