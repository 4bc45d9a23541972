-- General_nueva.mdb of the program's working folder, as the SQLite database the Jet stand-in (stubs/OleDb) opens; the build makes it from this file.
-- Tables and columns come from the program's SQL and the columns it reads; the rows are the plainest data its jobs read.
-- Text columns compare without regard to case, as Jet's do.
CREATE TABLE material (resistividad TEXT(50) COLLATE NOCASE, nombre TEXT COLLATE NOCASE, en_norma BIT, conductividad DOUBLE, color INT, Tipo_Material TEXT COLLATE NOCASE, Textura TEXT COLLATE NOCASE, Nome TEXT COLLATE NOCASE);
CREATE TABLE Materiales_nuevos (Nombre TEXT COLLATE NOCASE, en_norma BIT, Tipo_Material TEXT COLLATE NOCASE, Conductividad DOUBLE, Color INT, Textura TEXT COLLATE NOCASE, Resistividad TEXT(50) COLLATE NOCASE, subtipo_material TEXT COLLATE NOCASE, densidad TEXT COLLATE NOCASE, cp TEXT COLLATE NOCASE);
-- the materials catalogue the memory updates (Actualizar_Memorias 1.0.03 and 1.0.08) copy into General.mdb: conductivity in W/mK, colour as ARGB
INSERT INTO material (nombre, en_norma, conductividad, resistividad, color, Tipo_Material) VALUES ('Hormigón armado', -1, 2.3, '', -8355712, 'Hormigones'), ('Enlucido de yeso', -1, 0.57, '', -1, 'Yesos'), ('Poliestireno expandido (EPS)', -1, 0.039, '', -256, 'Aislantes');
