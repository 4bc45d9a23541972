-- CAT.mdb of the program's working folder, as the SQLite database the Jet stand-in (stubs/OleDb) opens; the build makes it from this file.
-- Tables and columns come from the program's SQL and the columns it reads; the rows are the plainest data its jobs read.
-- Text columns compare without regard to case, as Jet's do.
CREATE TABLE Car_Con_Val_Idioma (Valor TEXT COLLATE NOCASE, Id_Relacionado INT);
CREATE TABLE DB_HE4_contribucion_solar_ (demanda TEXT COLLATE NOCASE, zona_climatica TEXT COLLATE NOCASE, valor TEXT COLLATE NOCASE);
CREATE TABLE DB_HE_Seccion4_criterios_demanda (Criterio_demanda TEXT COLLATE NOCASE);
CREATE TABLE DB_HE_Tabla_zona_climatica_localidad (id_Provincia INT, Nombre_capital TEXT(255) COLLATE NOCASE, Zona_capital TEXT(50) COLLATE NOCASE, Altura_referencia DOUBLE, Tmed DOUBLE, HRmed DOUBLE);
CREATE TABLE DB_HE_Valores_limite_zona_climatica (zona_climatica TEXT COLLATE NOCASE, transmitancia_muros TEXT COLLATE NOCASE, transmitancia_suelos TEXT COLLATE NOCASE, transmitancia_cubiertas TEXT COLLATE NOCASE, factor_solar_lucernarios TEXT COLLATE NOCASE);
CREATE TABLE DB_HE_valores_transmitancia_huecos (zona_climatica TEXT COLLATE NOCASE, porcentaje_huecos TEXT COLLATE NOCASE);
CREATE TABLE Documentos (Id_form INT, Id_idioma INT, nom_archivo TEXT(255) COLLATE NOCASE, dir_archivo TEXT(255) COLLATE NOCASE, titulo TEXT(255) COLLATE NOCASE, menu INT);
CREATE TABLE Documentos_visado_nombres (id INT, idioma INT, nombre TEXT COLLATE NOCASE, ruta TEXT COLLATE NOCASE);
CREATE TABLE Est_Ace_Sis_Idioma (id INT, idioma INT, texto TEXT COLLATE NOCASE);
CREATE TABLE Est_Aceiro_Datos (Clase_aceiro TEXT COLLATE NOCASE, Caracteristicas TEXT COLLATE NOCASE);
CREATE TABLE Est_Acero_Datos (combo1 TEXT COLLATE NOCASE, tipo_calculo TEXT COLLATE NOCASE);
CREATE TABLE Est_Bas_Seg_Sal_fas_tabla (ID INT, Texto_Doc TEXT COLLATE NOCASE);
CREATE TABLE Est_Est_Res_Com_idioma (idioma INT, Texto_Doc TEXT COLLATE NOCASE);
CREATE TABLE Est_Estructura_For_Textos (ID_estr INT, Texto_forjado TEXT COLLATE NOCASE);
CREATE TABLE Est_Fabrica_Datos (combo1 TEXT COLLATE NOCASE, combo2 TEXT COLLATE NOCASE, combo3 TEXT COLLATE NOCASE, combo4 TEXT COLLATE NOCASE, combo5 TEXT COLLATE NOCASE, otros TEXT COLLATE NOCASE, mat_fab TEXT COLLATE NOCASE, mortero TEXT COLLATE NOCASE, esp_juntas TEXT COLLATE NOCASE, tipo_calculo TEXT COLLATE NOCASE);
CREATE TABLE Est_Hormigon_Armadura (Id INT, designacion TEXT COLLATE NOCASE, limite_elastico TEXT COLLATE NOCASE, alargamiento_rotura TEXT COLLATE NOCASE, relacion_ensayo TEXT COLLATE NOCASE);
CREATE TABLE Est_Hormigon_Consistencia (Id INT, Idioma INT, asiento TEXT COLLATE NOCASE, compactacion TEXT COLLATE NOCASE);
CREATE TABLE Est_Madera_Datos (combo1 TEXT COLLATE NOCASE, combo2 TEXT COLLATE NOCASE, madera_esc TEXT COLLATE NOCASE, madera_lam TEXT COLLATE NOCASE, controllume1 TEXT COLLATE NOCASE, controllume2 TEXT COLLATE NOCASE, especie_esc TEXT COLLATE NOCASE, especie_lam TEXT COLLATE NOCASE, tipo_calculo TEXT COLLATE NOCASE, Tipo_madera TEXT COLLATE NOCASE, Clase_resist TEXT COLLATE NOCASE);
CREATE TABLE LibroEdificioEficiencia_Tablas (tipo_edificio TEXT COLLATE NOCASE, num_tabla TEXT COLLATE NOCASE, compacidad TEXT COLLATE NOCASE, texto_tabla_zona TEXT COLLATE NOCASE, opcion TEXT COLLATE NOCASE, texto_compacidad TEXT COLLATE NOCASE, calefaccion1 TEXT COLLATE NOCASE, calefaccion2 TEXT COLLATE NOCASE, calefaccion3 TEXT COLLATE NOCASE, calefaccion4 TEXT COLLATE NOCASE, calefaccion5 TEXT COLLATE NOCASE, calefaccion6 TEXT COLLATE NOCASE, calefaccion7 TEXT COLLATE NOCASE, calefaccion8 TEXT COLLATE NOCASE, calefaccion9 TEXT COLLATE NOCASE, refrigeracion1 TEXT COLLATE NOCASE, refrigeracion2 TEXT COLLATE NOCASE, refrigeracion3 TEXT COLLATE NOCASE, acs1 TEXT COLLATE NOCASE, acs2 TEXT COLLATE NOCASE, acs3 TEXT COLLATE NOCASE, acs4 TEXT COLLATE NOCASE);
CREATE TABLE meses (id_mes INT, id_idioma INT, nombre_mes TEXT(50) COLLATE NOCASE);
CREATE TABLE Municipios (CodigoProvincia INT, municipio TEXT(255) COLLATE NOCASE, Aceleracion_sismica DOUBLE);
CREATE TABLE Provincias (CodigoProvincia INT, Provincia TEXT(255) COLLATE NOCASE, Nombre_capital TEXT(255) COLLATE NOCASE, ZonaTermicaMas800 TEXT(50) COLLATE NOCASE, ZonaTermicaMenos800 TEXT(50) COLLATE NOCASE, color TEXT(50) COLLATE NOCASE);
CREATE TABLE Tipo_edificacion (id INT, nombre TEXT(255) COLLATE NOCASE, idioma INT);
CREATE TABLE Unidades (id_tipo INT, unidad TEXT(255) COLLATE NOCASE, conversion DOUBLE, id_idioma INT);
CREATE TABLE unidades_tipo (id INT, tipo TEXT(255) COLLATE NOCASE, id_idioma INT);
INSERT INTO unidades_tipo (id, tipo, id_idioma) VALUES (1, 'Longitud', 0), (1, 'Lonxitude', 1);
INSERT INTO Unidades (id_tipo, unidad, conversion, id_idioma) VALUES (1, 'm', 1, 0), (1, 'cm', 0.01, 0), (1, 'mm', 0.001, 0), (1, 'm', 1, 1), (1, 'cm', 0.01, 1), (1, 'mm', 0.001, 1);
INSERT INTO meses (id_mes, id_idioma, nombre_mes) VALUES (1, 0, 'enero'), (2, 0, 'febrero'), (3, 0, 'marzo'), (4, 0, 'abril'), (5, 0, 'mayo'), (6, 0, 'junio'), (7, 0, 'julio'), (8, 0, 'agosto'), (9, 0, 'septiembre'), (10, 0, 'octubre'), (11, 0, 'noviembre'), (12, 0, 'diciembre'),
 (1, 1, 'xaneiro'), (2, 1, 'febreiro'), (3, 1, 'marzo'), (4, 1, 'abril'), (5, 1, 'maio'), (6, 1, 'xuño'), (7, 1, 'xullo'), (8, 1, 'agosto'), (9, 1, 'setembro'), (10, 1, 'outubro'), (11, 1, 'novembro'), (12, 1, 'decembro');
