-- bd_radiadores.mdb of the program's working folder, as the SQLite database the Jet stand-in (stubs/OleDb) opens; the build makes it from this file.
-- Tables and columns come from the program's SQL and the columns it reads; the rows are the plainest data its jobs read.
-- Text columns compare without regard to case, as Jet's do.
CREATE TABLE radiadores (marca TEXT COLLATE NOCASE, idioma INT);
CREATE TABLE radiadores_roca (serie TEXT COLLATE NOCASE, modelo TEXT COLLATE NOCASE, id INTEGER PRIMARY KEY AUTOINCREMENT, cotas_en_mm_A TEXT COLLATE NOCASE, cotas_en_mm_B TEXT COLLATE NOCASE, cotas_en_mm_C TEXT COLLATE NOCASE, cotas_en_mm_D TEXT COLLATE NOCASE, capacidad_agua_l TEXT COLLATE NOCASE, peso_aprox_kg TEXT COLLATE NOCASE, Kcal_por_elemento_50 TEXT COLLATE NOCASE, exponente_n TEXT COLLATE NOCASE, imagen TEXT COLLATE NOCASE);
CREATE TABLE radiadores_usuario (nombre TEXT COLLATE NOCASE, w_h TEXT COLLATE NOCASE, id INTEGER PRIMARY KEY AUTOINCREMENT);
INSERT INTO radiadores (marca, idioma) VALUES ('Definidos por el usuario', 0), ('Definidos polo usuario', 1);
