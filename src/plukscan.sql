-- The database of Plukscan, C:\plukscan\plukscan.mdb, with the tables and columns of plukscanDataSet.
CREATE TABLE plukscan (
    teller INTEGER PRIMARY KEY,
    datumtijd DATETIME,
    Percafd_ID VARCHAR(15),
    werk_ID VARCHAR(15),
    plukker_NR SMALLINT,
    fust_ID VARCHAR(15),
    rij_NR VARCHAR(15),
    aantalfust DOUBLE,
    recordmode VARCHAR(15),
    stoptijd DATETIME
);
CREATE TABLE instellingen (
    bedrijfsnaam VARCHAR(50),
    programmacode INTEGER
);
CREATE TABLE tabfust (
    fust_ID VARCHAR(15) PRIMARY KEY,
    omschrijving VARCHAR(50),
    gewicht REAL
);
CREATE TABLE tabPerc_afd (
    Percafd_ID VARCHAR(15) PRIMARY KEY,
    omschrijving VARCHAR(50),
    oppervlakte REAL
);
CREATE TABLE tabwerk (
    werk_ID VARCHAR(15) PRIMARY KEY,
    [werk omschrijving] VARCHAR(50),
    oogsten BOOLEAN
);
