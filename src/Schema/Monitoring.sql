-- The tables of Monitoring.mdb that the dashboard counts.
CREATE TABLE Monipermohonan (Id INTEGER PRIMARY KEY, Jenis TEXT);
CREATE TABLE config_mf (Id INTEGER PRIMARY KEY);
CREATE TABLE Stok_pokok (Id INTEGER PRIMARY KEY);
CREATE TABLE Stok_prodkopi (Id INTEGER PRIMARY KEY);
