-- Vaillant.mdb of the program's working folder, as the SQLite database the Jet stand-in (stubs/OleDb) opens; the build makes it from this file.
-- Tables and columns come from the program's SQL and the columns it reads; the rows are the plainest data its jobs read.
-- Text columns compare without regard to case, as Jet's do.
CREATE TABLE Caracteristicas_vaillant (id INT, caracteristicas MEMO COLLATE NOCASE, imagen TEXT(255) COLLATE NOCASE, ruta_tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Xeradores_de_calor_Vaillant (id INT, Definicion TEXT(255) COLLATE NOCASE, Gama TEXT(255) COLLATE NOCASE, Tipo_xerador TEXT(255) COLLATE NOCASE, Destinado_a TEXT(255) COLLATE NOCASE, Modelo TEXT(255) COLLATE NOCASE);
