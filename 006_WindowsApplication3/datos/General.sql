-- General.mdb of the program's working folder, as the SQLite database the Jet stand-in (stubs/OleDb) opens; the build makes it from this file.
-- Tables and columns come from the program's SQL and the columns it reads; the rows are the plainest data its jobs read.
CREATE TABLE Agentes_LOE (id INTEGER PRIMARY KEY AUTOINCREMENT, Nombre TEXT(255), Apellido TEXT(255), NIF TEXT(50), Colegiado_Cod TEXT(50), Colegio TEXT(255), CCC TEXT(50), Direccion TEXT(255), CP TEXT(50), Municipio TEXT(255), Provincia TEXT(255), Telefono TEXT(50), Fax TEXT(50), Movil TEXT(50), Otro_Telefono TEXT(50), correo_e TEXT(255), Observaciones MEMO, fecha TEXT(50), titulacion TEXT(255), AgenteLOE_1 BIT, AgenteLOE_2 BIT, AgenteLOE_3 BIT, AgenteLOE_4 BIT, AgenteLOE_5 BIT, AgenteLOE_6 BIT, AgenteLOE_7 BIT, AgenteLOE_8 BIT, AgenteLOE_9 BIT);
CREATE TABLE Agentes_Proyectos (id_proyecto INT, id_agente INT);
CREATE TABLE Calefaccion_emisores (Marca TEXT, id INTEGER PRIMARY KEY AUTOINCREMENT, modelo TEXT);
CREATE TABLE Calefaccion_marca (marca TEXT);
CREATE TABLE cerramiento (srutaimaxe TEXT, creacionK INT, nombre TEXT, num_materiales INT, Kc TEXT, he TEXT, hi TEXT);
CREATE TABLE cerramiento_CTE (nombre TEXT, kc TEXT, num_materiales INT, srutaimaxe TEXT, he TEXT, hi TEXT, creacionK INT);
CREATE TABLE Cerramientos_Materiales (espesor DOUBLE, nombre_cerramiento TEXT, nombre_material TEXT, posicion INT, color TEXT);
CREATE TABLE Cerramientos_Materiales_CTE (nombre_cerramiento TEXT);
CREATE TABLE Datos_Agentes (id INTEGER PRIMARY KEY AUTOINCREMENT, id_tipo INT, Nombre TEXT(255), Apellido TEXT(255), NIF TEXT(50), Colegiado_Cod TEXT(50), Colegio TEXT(255), CCC TEXT(50), Direccion TEXT(255), CP TEXT(50), Municipio TEXT(255), Provincia TEXT(255), Telefono TEXT(50), Fax TEXT(50), Movil TEXT(50), Otro_Telefono TEXT(50), correo_e TEXT(255), Observaciones MEMO, fecha TEXT(50), sexo TEXT(50), Delegacion TEXT(255), Representante TEXT(255));
CREATE TABLE Datos_Programa_Memorias (ruta_proxectos TEXT(255));
CREATE TABLE idioma_memoria (Idioma TEXT(50));
CREATE TABLE material (resistividad TEXT(50), nombre TEXT, en_norma BIT, conductividad DOUBLE, color INT, Tipo_Material TEXT, Textura TEXT, Nome TEXT);
CREATE TABLE Materiales_nuevos (Nombre TEXT, en_norma BIT, Tipo_Material TEXT, Conductividad DOUBLE, Color INT, Textura TEXT, Resistividad TEXT(50), subtipo_material TEXT, densidad TEXT, cp TEXT);
CREATE TABLE Opciones_ayuda (Bienvenida BIT, colexio_por_defecto INT);
CREATE TABLE Proyectos (id_proyecto INTEGER PRIMARY KEY AUTOINCREMENT, nombre_proy TEXT(255), descripcion MEMO, fecha TEXT(50), direccion TEXT(255), numero_direccion TEXT(50), municipio TEXT(255), provincia TEXT(255), num_plantas INT, num_sotanos INT, ruta_proyecto TEXT(255), tipo_edificio TEXT(50), version TEXT(50), colexio INT);
INSERT INTO Datos_Programa_Memorias (ruta_proxectos) VALUES ('');
INSERT INTO Opciones_ayuda (Bienvenida, colexio_por_defecto) VALUES (0, 1);
INSERT INTO idioma_memoria (Idioma) VALUES ('espanol');
