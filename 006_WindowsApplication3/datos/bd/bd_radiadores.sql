-- bd_radiadores.mdb of the program's working folder, as the SQLite database the Jet stand-in (stubs/OleDb) opens; the build makes it from this file.
-- Tables and columns come from the program's SQL and the columns it reads; the rows are the plainest data its jobs read.
CREATE TABLE radiadores (idioma INT, marca TEXT);
CREATE TABLE radiadores_roca (serie TEXT, modelo TEXT, id INTEGER PRIMARY KEY AUTOINCREMENT, cotas_en_mm_A TEXT, cotas_en_mm_B TEXT, cotas_en_mm_C TEXT, cotas_en_mm_D TEXT, capacidad_agua_l TEXT, peso_aprox_kg TEXT, Kcal_por_elemento_50 TEXT, exponente_n TEXT, imagen TEXT);
CREATE TABLE radiadores_usuario (nombre TEXT, w_h TEXT, id INTEGER PRIMARY KEY AUTOINCREMENT);
