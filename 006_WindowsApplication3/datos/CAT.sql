-- CAT.mdb of the program's working folder, as the SQLite database the Jet stand-in (stubs/OleDb) opens; the build makes it from this file.
-- Tables and columns come from the program's SQL and the columns it reads; the rows are the plainest data its jobs read.
CREATE TABLE Car_Con_Val_Idioma (Valor TEXT, Id_Relacionado INT);
CREATE TABLE DB_HE4_contribucion_solar_ (demanda TEXT, zona_climatica TEXT, valor TEXT);
CREATE TABLE DB_HE_Seccion4_criterios_demanda (Criterio_demanda TEXT);
CREATE TABLE DB_HE_Tabla_zona_climatica_localidad (id_Provincia INT, Nombre_capital TEXT(255), Zona_capital TEXT(50), Altura_referencia DOUBLE, Tmed DOUBLE, HRmed DOUBLE);
CREATE TABLE DB_HE_Valores_limite_zona_climatica (zona_climatica TEXT, transmitancia_muros TEXT, transmitancia_suelos TEXT, transmitancia_cubiertas TEXT, factor_solar_lucernarios TEXT);
CREATE TABLE DB_HE_valores_transmitancia_huecos (zona_climatica TEXT, porcentaje_huecos TEXT);
CREATE TABLE Documentos (Id_form INT, Id_idioma INT, nom_archivo TEXT(255), dir_archivo TEXT(255), titulo TEXT(255), menu INT);
CREATE TABLE Documentos_visado_nombres (id INT, idioma INT, nombre TEXT, ruta TEXT);
CREATE TABLE Est_Ace_Sis_Idioma (id INT, idioma INT, texto TEXT);
CREATE TABLE Est_Aceiro_Datos (Clase_aceiro TEXT, Caracteristicas TEXT);
CREATE TABLE Est_Acero_Datos (combo1 TEXT, tipo_calculo TEXT);
CREATE TABLE Est_Bas_Seg_Sal_fas_tabla (ID INT, Texto_Doc TEXT);
CREATE TABLE Est_Est_Res_Com_idioma (idioma INT, Texto_Doc TEXT);
CREATE TABLE Est_Estructura_For_Textos (ID_estr INT, Texto_forjado TEXT);
CREATE TABLE Est_Fabrica_Datos (combo1 TEXT, combo2 TEXT, combo3 TEXT, combo4 TEXT, combo5 TEXT, otros TEXT, mat_fab TEXT, mortero TEXT, esp_juntas TEXT, tipo_calculo TEXT);
CREATE TABLE Est_Hormigon_Armadura (Id INT, designacion TEXT, limite_elastico TEXT, alargamiento_rotura TEXT, relacion_ensayo TEXT);
CREATE TABLE Est_Hormigon_Consistencia (Id INT, Idioma INT, asiento TEXT, compactacion TEXT);
CREATE TABLE Est_Madera_Datos (combo1 TEXT, combo2 TEXT, madera_esc TEXT, madera_lam TEXT, controllume1 TEXT, controllume2 TEXT, especie_esc TEXT, especie_lam TEXT, tipo_calculo TEXT, Tipo_madera TEXT, Clase_resist TEXT);
CREATE TABLE LibroEdificioEficiencia_Tablas (tipo_edificio TEXT, num_tabla TEXT, compacidad TEXT, texto_tabla_zona TEXT, opcion TEXT, texto_compacidad TEXT, calefaccion1 TEXT, calefaccion2 TEXT, calefaccion3 TEXT, calefaccion4 TEXT, calefaccion5 TEXT, calefaccion6 TEXT, calefaccion7 TEXT, calefaccion8 TEXT, calefaccion9 TEXT, refrigeracion1 TEXT, refrigeracion2 TEXT, refrigeracion3 TEXT, acs1 TEXT, acs2 TEXT, acs3 TEXT, acs4 TEXT);
CREATE TABLE meses (id_mes INT, id_idioma INT, nombre_mes TEXT(50));
CREATE TABLE Municipios (CodigoProvincia INT, municipio TEXT(255), Aceleracion_sismica DOUBLE);
CREATE TABLE Provincias (CodigoProvincia INT, Provincia TEXT(255), Nombre_capital TEXT(255), ZonaTermicaMas800 TEXT(50), ZonaTermicaMenos800 TEXT(50), color TEXT(50));
CREATE TABLE Tipo_edificacion (id INT, nombre TEXT(255), idioma INT);
CREATE TABLE Unidades (id_tipo INT, unidad TEXT(255), conversion DOUBLE, id_idioma INT);
CREATE TABLE unidades_tipo (id INT, tipo TEXT(255), id_idioma INT);
INSERT INTO unidades_tipo (id, tipo, id_idioma) VALUES (1, 'Longitud', 0), (1, 'Lonxitude', 1);
INSERT INTO Unidades (id_tipo, unidad, conversion, id_idioma) VALUES (1, 'm', 1, 0), (1, 'cm', 0.01, 0), (1, 'mm', 0.001, 0), (1, 'm', 1, 1), (1, 'cm', 0.01, 1), (1, 'mm', 0.001, 1);
INSERT INTO meses (id_mes, id_idioma, nombre_mes) VALUES (1, 0, 'enero'), (2, 0, 'febrero'), (3, 0, 'marzo'), (4, 0, 'abril'), (5, 0, 'mayo'), (6, 0, 'junio'), (7, 0, 'julio'), (8, 0, 'agosto'), (9, 0, 'septiembre'), (10, 0, 'octubre'), (11, 0, 'noviembre'), (12, 0, 'diciembre'),
 (1, 1, 'xaneiro'), (2, 1, 'febreiro'), (3, 1, 'marzo'), (4, 1, 'abril'), (5, 1, 'maio'), (6, 1, 'xuño'), (7, 1, 'xullo'), (8, 1, 'agosto'), (9, 1, 'setembro'), (10, 1, 'outubro'), (11, 1, 'novembro'), (12, 1, 'decembro');
