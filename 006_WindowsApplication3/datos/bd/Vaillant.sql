-- Vaillant.mdb of the program's working folder, as the SQLite database the Jet stand-in (stubs/OleDb) opens; the build makes it from this file.
-- Tables and columns come from the program's SQL and the columns it reads; the rows are the plainest data its jobs read.
-- Text columns compare without regard to case, as Jet's do.
CREATE TABLE Xeradores_de_calor_Vaillant (Gama TEXT COLLATE NOCASE, Destinado_a TEXT COLLATE NOCASE, Modelo TEXT COLLATE NOCASE);
