-- General materiales.mdb of the program's working folder, as the SQLite database the Jet stand-in (stubs/OleDb) opens; the build makes it from this file.
-- Tables and columns come from the program's SQL and the columns it reads; the rows are the plainest data its jobs read.
-- Text columns compare without regard to case, as Jet's do.
CREATE TABLE Materiales_nuevos (Nombre TEXT COLLATE NOCASE, en_norma BIT, Tipo_Material TEXT COLLATE NOCASE, Conductividad DOUBLE, Color INT, Textura TEXT COLLATE NOCASE, Resistividad TEXT(50) COLLATE NOCASE, subtipo_material TEXT COLLATE NOCASE, densidad TEXT COLLATE NOCASE, cp TEXT COLLATE NOCASE);
