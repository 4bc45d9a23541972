-- CAT.mdb of the program's working folder, as the SQLite database the Jet stand-in (stubs/OleDb) opens; the build makes it from this file.
-- Tables and columns come from the program's SQL and the columns it reads; the rows are the plainest data its jobs read.
-- Text columns compare without regard to case, as Jet's do.
CREATE TABLE Car_Con_Val_Idioma (Valor TEXT COLLATE NOCASE, Id_Relacionado INT);
CREATE TABLE CTE_Ins_Cal_Bom_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE CTE_Ins_Cal_Chi_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE CTE_Ins_Cal_Com_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE CTE_Ins_Cal_Con_Ext_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE CTE_Ins_Cal_Con_Int_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE CTE_Ins_Cal_Des_Viv_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE CTE_Ins_Cal_Gen_Cal_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE CTE_Ins_Cal_Jus_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE CTE_Ins_Cal_Nor_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE CTE_Ins_Cal_Pot_Cal_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE CTE_Ins_Cal_Red_Tub_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE CTE_Ins_Cal_Sis_Cal_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE CTE_Ins_Cal_Tip_Edi_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE CTE_Ins_Cal_Vas_Exp_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE datos_finca_textos (idioma INT, obra_ampliacion_arq MEMO COLLATE NOCASE, obra_ampliacion_no_arq MEMO COLLATE NOCASE, situacion_parcela MEMO COLLATE NOCASE, superficie_parcela MEMO COLLATE NOCASE, lindes MEMO COLLATE NOCASE);
INSERT INTO datos_finca_textos (idioma, obra_ampliacion_arq, obra_ampliacion_no_arq, situacion_parcela, superficie_parcela, lindes) VALUES (0, '@arquitecto_reforma!, ', '', '@direccion_parcela! @numero_parcela!, @municipio_parcela! (@provincia_parcela!)', '@superficie_parcela! m2', ''), (1, '@arquitecto_reforma!, ', '', '@direccion_parcela! @numero_parcela!, @municipio_parcela! (@provincia_parcela!)', '@superficie_parcela! m2', '');
CREATE TABLE DB_HE4_contribucion_solar_ (demanda TEXT COLLATE NOCASE, zona_climatica TEXT COLLATE NOCASE, valor TEXT COLLATE NOCASE);
CREATE TABLE DB_HE4_contribucion_solar_general (demanda INT, zona_climatica TEXT COLLATE NOCASE, valor INT);
INSERT INTO DB_HE4_contribucion_solar_general VALUES (50,'I',30),(50,'II',30),(50,'III',50),(50,'IV',60),(50,'V',70),(5000,'I',30),(5000,'II',30),(5000,'III',55),(5000,'IV',65),(5000,'V',70),(6000,'I',30),(6000,'II',35),(6000,'III',61),(6000,'IV',70),(6000,'V',70),(7000,'I',30),(7000,'II',45),(7000,'III',63),(7000,'IV',70),(7000,'V',70),(8000,'I',30),(8000,'II',52),(8000,'III',65),(8000,'IV',70),(8000,'V',70),(9000,'I',30),(9000,'II',55),(9000,'III',70),(9000,'IV',70),(9000,'V',70),(10000,'I',30),(10000,'II',65),(10000,'III',70),(10000,'IV',70),(10000,'V',70),(12500,'I',30),(12500,'II',70),(12500,'III',70),(12500,'IV',70),(12500,'V',70),(15000,'I',35),(15000,'II',70),(15000,'III',70),(15000,'IV',70),(15000,'V',70),(17500,'I',45),(17500,'II',70),(17500,'III',70),(17500,'IV',70),(17500,'V',70),(20000,'I',52),(20000,'II',70),(20000,'III',70),(20000,'IV',70),(20000,'V',70);
CREATE TABLE DB_HE4_contribucion_solar_joule (demanda INT, zona_climatica TEXT COLLATE NOCASE, valor INT);
INSERT INTO DB_HE4_contribucion_solar_joule VALUES (50,'I',50),(50,'II',60),(50,'III',70),(50,'IV',70),(50,'V',70),(1000,'I',50),(1000,'II',63),(1000,'III',70),(1000,'IV',70),(1000,'V',70),(2000,'I',50),(2000,'II',66),(2000,'III',70),(2000,'IV',70),(2000,'V',70),(3000,'I',51),(3000,'II',69),(3000,'III',70),(3000,'IV',70),(3000,'V',70),(4000,'I',58),(4000,'II',70),(4000,'III',70),(4000,'IV',70),(4000,'V',70),(5000,'I',62),(5000,'II',70),(5000,'III',70),(5000,'IV',70),(5000,'V',70),(6000,'I',70),(6000,'II',70),(6000,'III',70),(6000,'IV',70),(6000,'V',70);
CREATE TABLE DB_HE_Seccion4_criterios_demanda (Criterio_demanda TEXT COLLATE NOCASE);
CREATE TABLE DB_HE_Tabla_zona_climatica_localidad (id_Provincia INT, Nombre_capital TEXT(255) COLLATE NOCASE, Zona_capital TEXT(50) COLLATE NOCASE, Altura_referencia DOUBLE, Tmed DOUBLE, HRmed DOUBLE, Desnivel_1 TEXT(50) COLLATE NOCASE, Desnivel_2 TEXT(50) COLLATE NOCASE, Desnivel_3 TEXT(50) COLLATE NOCASE, Desnivel_4 TEXT(50) COLLATE NOCASE, Desnivel_5 TEXT(50) COLLATE NOCASE);
-- CTE DB-HE 1 appendix D: the capital's climate zone and those 200-400, 400-600, 600-800, 800-1000 and over 1000 m above it; January mean temperature and humidity
INSERT INTO DB_HE_Tabla_zona_climatica_localidad VALUES (15, 'A Coruña', 'C1', 0, 10.2, 77, 'C1', 'D1', 'D1', 'E1', 'E1'), (27, 'Lugo', 'D1', 412, 5.4, 86, 'E1', 'E1', 'E1', 'E1', 'E1'), (32, 'Ourense', 'C2', 327, 7.3, 83, 'D1', 'E1', 'E1', 'E1', 'E1'), (36, 'Pontevedra', 'C1', 77, 9.8, 79, 'C1', 'D1', 'D1', 'E1', 'E1');
CREATE TABLE DB_HE_Valores_limite_zona_climatica (zona_climatica TEXT COLLATE NOCASE, transmitancia_muros TEXT COLLATE NOCASE, transmitancia_suelos TEXT COLLATE NOCASE, transmitancia_cubiertas TEXT COLLATE NOCASE, factor_solar_lucernarios TEXT COLLATE NOCASE);
CREATE TABLE DB_HE_valores_transmitancia_huecos (zona_climatica TEXT COLLATE NOCASE, porcentaje_huecos TEXT COLLATE NOCASE);
CREATE TABLE Documentos (Id_form INT, Id_idioma INT, nom_archivo TEXT(255) COLLATE NOCASE, dir_archivo TEXT(255) COLLATE NOCASE, titulo TEXT(255) COLLATE NOCASE, menu INT);
CREATE TABLE Documentos_anteproyecto (MENU TEXT(255) COLLATE NOCASE, ORDEN INT, orden_memoria INT, Id_form INT, TIPO_OBRA TEXT(255) COLLATE NOCASE, colexios TEXT(255) COLLATE NOCASE);
CREATE TABLE Documentos_estudio_previo (MENU TEXT(255) COLLATE NOCASE, ORDEN INT, orden_memoria INT, Id_form INT, TIPO_OBRA TEXT(255) COLLATE NOCASE, colexios TEXT(255) COLLATE NOCASE);
CREATE TABLE Documentos_libro_del_edificio (MENU TEXT(255) COLLATE NOCASE, ORDEN INT, orden_memoria INT, Id_form INT, TIPO_OBRA TEXT(255) COLLATE NOCASE, colexios TEXT(255) COLLATE NOCASE);
CREATE TABLE Documentos_otros_documentos (MENU TEXT(255) COLLATE NOCASE, ORDEN INT, orden_memoria INT, Id_form INT, TIPO_OBRA TEXT(255) COLLATE NOCASE, colexios TEXT(255) COLLATE NOCASE);
CREATE TABLE Documentos_planos (MENU TEXT(255) COLLATE NOCASE, ORDEN INT, orden_memoria INT, Id_form INT, TIPO_OBRA TEXT(255) COLLATE NOCASE, colexios TEXT(255) COLLATE NOCASE);
CREATE TABLE Documentos_proyecto_basico (MENU TEXT(255) COLLATE NOCASE, ORDEN INT, orden_memoria INT, Id_form INT, TIPO_OBRA TEXT(255) COLLATE NOCASE, colexios TEXT(255) COLLATE NOCASE);
CREATE TABLE Documentos_proyecto_basico_ejecucion (MENU TEXT(255) COLLATE NOCASE, ORDEN INT, orden_memoria INT, Id_form INT, TIPO_OBRA TEXT(255) COLLATE NOCASE, colexios TEXT(255) COLLATE NOCASE);
CREATE TABLE Documentos_proyecto_ejecucion (MENU TEXT(255) COLLATE NOCASE, ORDEN INT, orden_memoria INT, Id_form INT, TIPO_OBRA TEXT(255) COLLATE NOCASE, colexios TEXT(255) COLLATE NOCASE);
CREATE TABLE Documentos_visado_memoria (id_visado INT, id_memoria INT, proxecto INT);
CREATE TABLE Documentos_visado_nombres (id INT, idioma INT, nombre TEXT(255) COLLATE NOCASE, ruta TEXT(255) COLLATE NOCASE);
CREATE TABLE Est_Ace_Sis_Idioma (id INT, idioma INT, texto TEXT COLLATE NOCASE);
INSERT INTO Est_Ace_Sis_Idioma (id, idioma, texto) VALUES (1, 0, 'De acuerdo con la norma NCSE-02, no es preceptivo considerar la acción sísmica en el cálculo.'), (1, 1, 'De acordo coa norma NCSE-02, non é preceptivo considerar a acción sísmica no cálculo.'), (2, 0, 'De acuerdo con la norma NCSE-02, se ha considerado la acción sísmica en el cálculo, con la aceleración sísmica de cálculo indicada.'), (2, 1, 'De acordo coa norma NCSE-02, considerouse a acción sísmica no cálculo, coa aceleración sísmica de cálculo indicada.');
CREATE TABLE Est_Aceiro_Datos (Clase_aceiro TEXT COLLATE NOCASE, Caracteristicas TEXT COLLATE NOCASE, limite_acero1 TEXT, limite_acero2 TEXT, limite_acero3 TEXT, alarga_acero1 TEXT, alarga_acero2 TEXT, alarga_acero3 TEXT, alarga_acero4 TEXT, acero_resis1 TEXT, acero_resis12 TEXT, acero_resis2 TEXT, acero_resis22 TEXT, coef_seguridad TEXT, doblado TEXT, resilencia_acero TEXT, modulo_yang TEXT, modulo_elast TEXT, coef_poisson TEXT, densidad_acero TEXT);
INSERT INTO Est_Aceiro_Datos VALUES ('S 235 JR', 'fy = 235 N/mm²  fu = 360 N/mm²', '235', '225', '215', '26', '25', '24', '22', '360', '510', '340', '470', '1', NULL, '27', '210000', '81000', '0,3', '7850'), ('S 275 JR', 'fy = 275 N/mm²  fu = 410 N/mm²', '275', '265', '255', '22', '21', '20', '18', '430', '580', '410', '560', '1', NULL, '27', '210000', '81000', '0,3', '7850'), ('S 355 JR', 'fy = 355 N/mm²  fu = 490 N/mm²', '355', '345', '335', '22', '21', '20', '18', '510', '680', '490', '630', '1', NULL, '27', '210000', '81000', '0,3', '7850');
CREATE TABLE Est_Acero_Datos (combo1 TEXT COLLATE NOCASE, tipo_calculo TEXT COLLATE NOCASE);
CREATE TABLE Est_Bas_Seg_Sal_Aca_Equ_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Aca_Equ_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Mascarilla con filtro para pinturas', 'acabados', 'Mascarilla con filtro para pinturas', 'No'), (1, 1, 'C', 'Máscara con filtro para pinturas', 'acabados', 'Máscara con filtro para pinturas', 'No'), (2, 0, 'C', 'Gafas antiproyecciones en los acabados', 'acabados', 'Gafas antiproyecciones en los acabados', 'No'), (2, 1, 'C', 'Lentes antiproxeccións nos acabados', 'acabados', 'Lentes antiproxeccións nos acabados', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Aca_Med_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Aca_Med_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Ventilación de los locales durante el pintado', 'acabados', 'Ventilación de los locales durante el pintado', 'No'), (1, 1, 'C', 'Ventilación dos locais durante o pintado', 'acabados', 'Ventilación dos locais durante o pintado', 'No'), (2, 0, 'C', 'Orden y limpieza de los tajos de acabados', 'acabados', 'Orden y limpieza de los tajos de acabados', 'No'), (2, 1, 'C', 'Orde e limpeza dos tallos de acabados', 'acabados', 'Orde e limpeza dos tallos de acabados', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Aca_Rie_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Aca_Rie_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Inhalación de vapores de pinturas y disolventes', 'acabados', 'Inhalación de vapores de pinturas y disolventes', 'No'), (1, 1, 'C', 'Inhalación de vapores de pinturas e disolventes', 'acabados', 'Inhalación de vapores de pinturas e disolventes', 'No'), (2, 0, 'C', 'Proyección de partículas en los acabados', 'acabados', 'Proyección de partículas en los acabados', 'No'), (2, 1, 'C', 'Proxección de partículas nos acabados', 'acabados', 'Proxección de partículas nos acabados', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Cer_Equ_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Cer_Equ_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Guantes de goma para el manejo del mortero', 'cerramientos', 'Guantes de goma para el manejo del mortero', 'No'), (1, 1, 'C', 'Luvas de goma para o manexo do morteiro', 'cerramientos', 'Luvas de goma para o manexo do morteiro', 'No'), (2, 0, 'C', 'Gafas de protección para el corte de piezas', 'cerramientos', 'Gafas de protección para el corte de piezas', 'No'), (2, 1, 'C', 'Lentes de protección para o corte de pezas', 'cerramientos', 'Lentes de protección para o corte de pezas', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Cer_Med_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Cer_Med_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Barandillas en los huecos de fachada', 'cerramientos', 'Barandillas en los huecos de fachada', 'No'), (1, 1, 'C', 'Varandas nos ocos de fachada', 'cerramientos', 'Varandas nos ocos de fachada', 'No'), (2, 0, 'C', 'Plataformas de trabajo con rodapié en los cerramientos', 'cerramientos', 'Plataformas de trabajo con rodapié en los cerramientos', 'No'), (2, 1, 'C', 'Plataformas de traballo con rodapé nos peches', 'cerramientos', 'Plataformas de traballo con rodapé nos peches', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Cer_Rie_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Cer_Rie_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Caída de personas por los huecos de fachada', 'cerramientos', 'Caída de personas por los huecos de fachada', 'No'), (1, 1, 'C', 'Caída de persoas polos ocos de fachada', 'cerramientos', 'Caída de persoas polos ocos de fachada', 'No'), (2, 0, 'C', 'Golpes con los materiales de los cerramientos', 'cerramientos', 'Golpes con los materiales de los cerramientos', 'No'), (2, 1, 'C', 'Golpes cos materiais dos peches', 'cerramientos', 'Golpes cos materiais dos peches', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Cim_Equ_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Cim_Equ_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Guantes de cuero para el manejo de armaduras', 'cimentacion', 'Guantes de cuero para el manejo de armaduras', 'No'), (1, 1, 'C', 'Luvas de coiro para o manexo de armaduras', 'cimentacion', 'Luvas de coiro para o manexo de armaduras', 'No'), (2, 0, 'C', 'Botas de goma para el hormigonado', 'cimentacion', 'Botas de goma para el hormigonado', 'No'), (2, 1, 'C', 'Botas de goma para o formigonado', 'cimentacion', 'Botas de goma para o formigonado', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Cim_Med_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Cim_Med_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Barandillas en el borde de las zanjas de cimentación', 'cimentacion', 'Barandillas en el borde de las zanjas de cimentación', 'No'), (1, 1, 'C', 'Varandas no bordo das gabias de cimentación', 'cimentacion', 'Varandas no bordo das gabias de cimentación', 'No'), (2, 0, 'C', 'Protección de las esperas de las armaduras', 'cimentacion', 'Protección de las esperas de las armaduras', 'No'), (2, 1, 'C', 'Protección das esperas das armaduras', 'cimentacion', 'Protección das esperas das armaduras', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Cim_Rie_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Cim_Rie_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Caída de personas a zanjas y pozos de cimentación', 'cimentacion', 'Caída de personas a zanjas y pozos de cimentación', 'No'), (1, 1, 'C', 'Caída de persoas a gabias e pozos de cimentación', 'cimentacion', 'Caída de persoas a gabias e pozos de cimentación', 'No'), (2, 0, 'C', 'Cortes y pinchazos con las armaduras', 'cimentacion', 'Cortes y pinchazos con las armaduras', 'No'), (2, 1, 'C', 'Cortes e picadas coas armaduras', 'cimentacion', 'Cortes e picadas coas armaduras', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Cub_Equ_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Cub_Equ_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Arnés de seguridad anclado en la cubierta', 'cubiertas', 'Arnés de seguridad anclado en la cubierta', 'No'), (1, 1, 'C', 'Arnés de seguridade ancorado na cuberta', 'cubiertas', 'Arnés de seguridade ancorado na cuberta', 'No'), (2, 0, 'C', 'Calzado antideslizante en la cubierta', 'cubiertas', 'Calzado antideslizante en la cubierta', 'No'), (2, 1, 'C', 'Calzado antiescorregadizo na cuberta', 'cubiertas', 'Calzado antiescorregadizo na cuberta', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Cub_Med_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Cub_Med_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Redes o barandillas en el perímetro de la cubierta', 'cubiertas', 'Redes o barandillas en el perímetro de la cubierta', 'No'), (1, 1, 'C', 'Redes ou varandas no perímetro da cuberta', 'cubiertas', 'Redes ou varandas no perímetro da cuberta', 'No'), (2, 0, 'C', 'Acopio de materiales repartido sobre la cubierta', 'cubiertas', 'Acopio de materiales repartido sobre la cubierta', 'No'), (2, 1, 'C', 'Acopio de materiais repartido sobre a cuberta', 'cubiertas', 'Acopio de materiais repartido sobre a cuberta', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Cub_Rie_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Cub_Rie_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Caída de personas desde la cubierta', 'cubiertas', 'Caída de personas desde la cubierta', 'No'), (1, 1, 'C', 'Caída de persoas desde a cuberta', 'cubiertas', 'Caída de persoas desde a cuberta', 'No'), (2, 0, 'C', 'Caída de materiales desde la cubierta', 'cubiertas', 'Caída de materiales desde la cubierta', 'No'), (2, 1, 'C', 'Caída de materiais desde a cuberta', 'cubiertas', 'Caída de materiais desde a cuberta', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Dem_Equ_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Dem_Equ_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Casco de seguridad en la demolición', 'demoliciones', 'Casco de seguridad en la demolición', 'No'), (1, 1, 'C', 'Casco de seguridade na demolición', 'demoliciones', 'Casco de seguridade na demolición', 'No'), (2, 0, 'C', 'Mascarilla antipolvo en la demolición', 'demoliciones', 'Mascarilla antipolvo en la demolición', 'No'), (2, 1, 'C', 'Máscara antipo na demolición', 'demoliciones', 'Máscara antipo na demolición', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Dem_Med_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Dem_Med_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Demolición en orden inverso al de construcción', 'demoliciones', 'Demolición en orden inverso al de construcción', 'No'), (1, 1, 'C', 'Demolición en orde inversa á de construción', 'demoliciones', 'Demolición en orde inversa á de construción', 'No'), (2, 0, 'C', 'Riego de los escombros para evitar el polvo', 'demoliciones', 'Riego de los escombros para evitar el polvo', 'No'), (2, 1, 'C', 'Rega dos cascallos para evitar o po', 'demoliciones', 'Rega dos cascallos para evitar o po', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Dem_Rie_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Dem_Rie_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Caída de escombros durante la demolición', 'demoliciones', 'Caída de escombros durante la demolición', 'No'), (1, 1, 'C', 'Caída de cascallos durante a demolición', 'demoliciones', 'Caída de cascallos durante a demolición', 'No'), (2, 0, 'C', 'Derrumbe de los elementos por demoler', 'demoliciones', 'Derrumbe de los elementos por demoler', 'No'), (2, 1, 'C', 'Derrubamento dos elementos por demoler', 'demoliciones', 'Derrubamento dos elementos por demoler', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Emp_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Emp_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Obra en núcleo urbano, con acceso desde la vía pública', 'emplazamiento', 'Obra en núcleo urbano, con acceso desde la vía pública', 'No'), (1, 1, 'C', 'Obra en núcleo urbano, con acceso desde a vía pública', 'emplazamiento', 'Obra en núcleo urbano, con acceso desde a vía pública', 'No'), (2, 0, 'C', 'Tráfico rodado y peatonal en el entorno de la obra', 'emplazamiento', 'Tráfico rodado y peatonal en el entorno de la obra', 'No'), (2, 1, 'C', 'Tráfico rodado e peonil na contorna da obra', 'emplazamiento', 'Tráfico rodado e peonil na contorna da obra', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Fas_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Est_Bas_Seg_Sal_fas_tabla (ID INT, Texto_Doc TEXT COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_fas_tabla (ID, Texto_Doc) VALUES (1, '{\trowd\cellx8504\pard\intbl \cell\row }{\trowd\cellx8504\pard\intbl #demoliciones!@nombre_demoliciones!#demoliciones!\cell\row }'), (2, '{\trowd\cellx8504\pard\intbl \cell\row }{\trowd\cellx8504\pard\intbl #movimiento_tierras!@nombre_movimiento_tierras!#movimiento_tierras!\cell\row }'), (3, '{\trowd\cellx8504\pard\intbl \cell\row }{\trowd\cellx8504\pard\intbl #cimentacion!@nombre_cimentacion!#cimentacion!\cell\row }'), (4, '{\trowd\cellx8504\pard\intbl \cell\row }{\trowd\cellx8504\pard\intbl #cubiertas!@nombre_cubiertas!#cubiertas!\cell\row }'), (5, '{\trowd\cellx8504\pard\intbl \cell\row }{\trowd\cellx8504\pard\intbl #cerramientos!@nombre_cerramientos!#cerramientos!\cell\row }'), (6, '{\trowd\cellx8504\pard\intbl \cell\row }{\trowd\cellx8504\pard\intbl #acabados!@nombre_acabados!#acabados!\cell\row }'), (7, '{\trowd\cellx8504\pard\intbl \cell\row }{\trowd\cellx8504\pard\intbl #instalaciones!@nombre_instalaciones!#instalaciones!\cell\row }');
CREATE TABLE Est_Bas_Seg_Sal_Ins_Equ_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Ins_Equ_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Guantes aislantes para trabajos eléctricos', 'instalaciones', 'Guantes aislantes para trabajos eléctricos', 'No'), (1, 1, 'C', 'Luvas illantes para traballos eléctricos', 'instalaciones', 'Luvas illantes para traballos eléctricos', 'No'), (2, 0, 'C', 'Pantalla de soldador', 'instalaciones', 'Pantalla de soldador', 'No'), (2, 1, 'C', 'Pantalla de soldador', 'instalaciones', 'Pantalla de soldador', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Ins_Med_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Ins_Med_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Trabajos eléctricos sin tensión', 'instalaciones', 'Trabajos eléctricos sin tensión', 'No'), (1, 1, 'C', 'Traballos eléctricos sen tensión', 'instalaciones', 'Traballos eléctricos sen tensión', 'No'), (2, 0, 'C', 'Extintor junto a los trabajos de soldadura', 'instalaciones', 'Extintor junto a los trabajos de soldadura', 'No'), (2, 1, 'C', 'Extintor xunto aos traballos de soldadura', 'instalaciones', 'Extintor xunto aos traballos de soldadura', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Ins_Rie_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Ins_Rie_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Contactos eléctricos en las instalaciones', 'instalaciones', 'Contactos eléctricos en las instalaciones', 'No'), (1, 1, 'C', 'Contactos eléctricos nas instalacións', 'instalaciones', 'Contactos eléctricos nas instalacións', 'No'), (2, 0, 'C', 'Quemaduras en la soldadura de tuberías', 'instalaciones', 'Quemaduras en la soldadura de tuberías', 'No'), (2, 1, 'C', 'Queimaduras na soldadura de tubaxes', 'instalaciones', 'Queimaduras na soldadura de tubaxes', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Ins_San_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Ins_San_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Vestuarios con taquillas y asientos', 'instalacion_sanitaria', 'Vestuarios con taquillas y asientos', 'No'), (1, 1, 'C', 'Vestiarios con armarios e asentos', 'instalacion_sanitaria', 'Vestiarios con armarios e asentos', 'No'), (2, 0, 'C', 'Aseos con inodoro, lavabo y ducha', 'instalacion_sanitaria', 'Aseos con inodoro, lavabo y ducha', 'No'), (2, 1, 'C', 'Aseos con inodoro, lavabo e ducha', 'instalacion_sanitaria', 'Aseos con inodoro, lavabo e ducha', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Jus_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Est_Bas_Seg_Sal_Maq_Pes_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Maq_Pes_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Retroexcavadora', 'maquinaria_pesada', 'Retroexcavadora', 'No'), (1, 1, 'C', 'Retroescavadora', 'maquinaria_pesada', 'Retroescavadora', 'No'), (2, 0, 'C', 'Camión basculante', 'maquinaria_pesada', 'Camión basculante', 'No'), (2, 1, 'C', 'Camión basculante', 'maquinaria_pesada', 'Camión basculante', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Med_Aux_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Med_Aux_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Andamios tubulares', 'medio_auxiliar', 'Andamios tubulares', 'No'), (1, 1, 'C', 'Estadas tubulares', 'medio_auxiliar', 'Estadas tubulares', 'No'), (2, 0, 'C', 'Escaleras de mano', 'medio_auxiliar', 'Escaleras de mano', 'No'), (2, 1, 'C', 'Escadas de man', 'medio_auxiliar', 'Escadas de man', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Mov_Equ_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Mov_Equ_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Botas de seguridad en el movimiento de tierras', 'movimiento_tierras', 'Botas de seguridad en el movimiento de tierras', 'No'), (1, 1, 'C', 'Botas de seguridade no movemento de terras', 'movimiento_tierras', 'Botas de seguridade no movemento de terras', 'No'), (2, 0, 'C', 'Chaleco reflectante en el movimiento de tierras', 'movimiento_tierras', 'Chaleco reflectante en el movimiento de tierras', 'No'), (2, 1, 'C', 'Chaleco reflector no movemento de terras', 'movimiento_tierras', 'Chaleco reflector no movemento de terras', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Mov_Med_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Mov_Med_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Entibación de los taludes de la excavación', 'movimiento_tierras', 'Entibación de los taludes de la excavación', 'No'), (1, 1, 'C', 'Entibación dos noiros da escavación', 'movimiento_tierras', 'Entibación dos noiros da escavación', 'No'), (2, 0, 'C', 'Señalización de la zona de trabajo de las máquinas', 'movimiento_tierras', 'Señalización de la zona de trabajo de las máquinas', 'No'), (2, 1, 'C', 'Sinalización da zona de traballo das máquinas', 'movimiento_tierras', 'Sinalización da zona de traballo das máquinas', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Mov_Rie_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Mov_Rie_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Desprendimiento de tierras en la excavación', 'movimiento_tierras', 'Desprendimiento de tierras en la excavación', 'No'), (1, 1, 'C', 'Desprendemento de terras na escavación', 'movimiento_tierras', 'Desprendemento de terras na escavación', 'No'), (2, 0, 'C', 'Atropellos por la maquinaria de excavación', 'movimiento_tierras', 'Atropellos por la maquinaria de excavación', 'No'), (2, 1, 'C', 'Atropelos pola maquinaria de escavación', 'movimiento_tierras', 'Atropelos pola maquinaria de escavación', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Pre_Equ_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Pre_Equ_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Arnés de seguridad para el mantenimiento', 'prevision_equipo', 'Arnés de seguridad para el mantenimiento', 'No'), (1, 1, 'C', 'Arnés de seguridade para o mantemento', 'prevision_equipo', 'Arnés de seguridade para o mantemento', 'No'), (2, 0, 'C', 'Guantes aislantes para el mantenimiento', 'prevision_equipo', 'Guantes aislantes para el mantenimiento', 'No'), (2, 1, 'C', 'Luvas illantes para o mantemento', 'prevision_equipo', 'Luvas illantes para o mantemento', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Pre_Med_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Pre_Med_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Ganchos de anclaje en la cubierta para el mantenimiento', 'prevision_medida', 'Ganchos de anclaje en la cubierta para el mantenimiento', 'No'), (1, 1, 'C', 'Ganchos de ancoraxe na cuberta para o mantemento', 'prevision_medida', 'Ganchos de ancoraxe na cuberta para o mantemento', 'No'), (2, 0, 'C', 'Acceso seguro a la cubierta', 'prevision_medida', 'Acceso seguro a la cubierta', 'No'), (2, 1, 'C', 'Acceso seguro á cuberta', 'prevision_medida', 'Acceso seguro á cuberta', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Pre_Rie_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Pre_Rie_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Caídas en el mantenimiento de la cubierta', 'prevision_riesgo', 'Caídas en el mantenimiento de la cubierta', 'No'), (1, 1, 'C', 'Caídas no mantemento da cuberta', 'prevision_riesgo', 'Caídas no mantemento da cuberta', 'No'), (2, 0, 'C', 'Contactos eléctricos en el mantenimiento de las instalaciones', 'prevision_riesgo', 'Contactos eléctricos en el mantenimiento de las instalaciones', 'No'), (2, 1, 'C', 'Contactos eléctricos no mantemento das instalacións', 'prevision_riesgo', 'Contactos eléctricos no mantemento das instalacións', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Rie_Esp_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Rie_Esp_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Trabajos con riesgo de sepultamiento o hundimiento', 'riesgo_especial', 'Trabajos con riesgo de sepultamiento o hundimiento', 'No'), (1, 1, 'C', 'Traballos con risco de sepultamento ou afundimento', 'riesgo_especial', 'Traballos con risco de sepultamento ou afundimento', 'No'), (2, 0, 'C', 'Trabajos con riesgo de caída de altura', 'riesgo_especial', 'Trabajos con riesgo de caída de altura', 'No'), (2, 1, 'C', 'Traballos con risco de caída de altura', 'riesgo_especial', 'Traballos con risco de caída de altura', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Rie_Evi_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Rie_Evi_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Rotura de instalaciones existentes', 'riesgo_evitable', 'Rotura de instalaciones existentes', 'No'), (1, 1, 'C', 'Rotura de instalacións existentes', 'riesgo_evitable', 'Rotura de instalacións existentes', 'No'), (2, 0, 'C', 'Contacto con líneas eléctricas aéreas o enterradas', 'riesgo_evitable', 'Contacto con líneas eléctricas aéreas o enterradas', 'No'), (2, 1, 'C', 'Contacto con liñas eléctricas aéreas ou enterradas', 'riesgo_evitable', 'Contacto con liñas eléctricas aéreas ou enterradas', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Tod_Equ_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Tod_Equ_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Casco de seguridad en toda la obra', 'obra_equipo', 'Casco de seguridad en toda la obra', 'No'), (1, 1, 'C', 'Casco de seguridade en toda a obra', 'obra_equipo', 'Casco de seguridade en toda a obra', 'No'), (2, 0, 'C', 'Ropa de trabajo', 'obra_equipo', 'Ropa de trabajo', 'No'), (2, 1, 'C', 'Roupa de traballo', 'obra_equipo', 'Roupa de traballo', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Tod_Med_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Tod_Med_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Vallado del perímetro de la obra', 'obra_medida', 'Vallado del perímetro de la obra', 'No'), (1, 1, 'C', 'Valado do perímetro da obra', 'obra_medida', 'Valado do perímetro da obra', 'No'), (2, 0, 'C', 'Señalización de seguridad en los accesos', 'obra_medida', 'Señalización de seguridad en los accesos', 'No'), (2, 1, 'C', 'Sinalización de seguridade nos accesos', 'obra_medida', 'Sinalización de seguridade nos accesos', 'No');
CREATE TABLE Est_Bas_Seg_Sal_Tod_Rie_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Bas_Seg_Sal_Tod_Rie_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Caída de objetos en toda la obra', 'obra_riesgo', 'Caída de objetos en toda la obra', 'No'), (1, 1, 'C', 'Caída de obxectos en toda a obra', 'obra_riesgo', 'Caída de obxectos en toda a obra', 'No'), (2, 0, 'C', 'Golpes y cortes con herramientas', 'obra_riesgo', 'Golpes y cortes con herramientas', 'No'), (2, 1, 'C', 'Golpes e cortes con ferramentas', 'obra_riesgo', 'Golpes e cortes con ferramentas', 'No');
-- the H&S study's boxes saved by name (Form_estudio_bas_seguridad_salud.cargar_controles_no_almacenados), captions from its designer
INSERT INTO Est_Bas_Seg_Sal_Fas_idioma (id, idioma, Tipo, Texto_Form, Texto_xml) VALUES (1, 0, 'C', 'Demoliciones', 'fases_obra1'), (1, 1, 'C', 'Demolicións', 'fases_obra1'), (2, 0, 'C', 'Movimiento de tierras', 'fases_obra2'), (2, 1, 'C', 'Movemento de terras', 'fases_obra2'), (3, 0, 'C', 'Cimentación y estructuras', 'fases_obra3'), (3, 1, 'C', 'Cimentación e estruturas', 'fases_obra3'), (4, 0, 'C', 'Cubiertas', 'fases_obra4'), (4, 1, 'C', 'Cubertas', 'fases_obra4'), (5, 0, 'C', 'Albañilería y cerramientos', 'fases_obra5'), (5, 1, 'C', 'Albanelaría e peches', 'fases_obra5'), (6, 0, 'C', 'Acabados', 'fases_obra6'), (6, 1, 'C', 'Acabados', 'fases_obra6'), (7, 0, 'C', 'Instalaciones', 'fases_obra7'), (7, 1, 'C', 'Instalacións', 'fases_obra7');
INSERT INTO Est_Bas_Seg_Sal_Jus_idioma (id, idioma, Tipo, Texto_Form, Texto_xml) VALUES (1, 0, 'N', '¿Presupuesto de ejecución material (PEM)?', 'PEM'), (1, 1, 'N', 'Orzamento de execución material (PEM)?', 'PEM'), (2, 0, 'N', '% Gastos generados', 'gastos_generales'), (2, 1, 'N', '% Gastos xerais', 'gastos_generales'), (3, 0, 'N', '% Beneficio industrial', 'beneficio_industrial'), (3, 1, 'N', '% Beneficio industrial', 'beneficio_industrial'), (4, 0, 'N', '% I.V.A.', 'iva'), (4, 1, 'N', '% I.V.E.', 'iva'), (5, 0, 'N', 'Presupuesto Ejecución por Contrata (PEC)', 'PEC_total'), (5, 1, 'N', 'Orzamento de execución por contrata (PEC)', 'PEC_total'), (6, 0, 'N', 'Plazo de ejecución previsto', 'plazo_ejecucion'), (6, 1, 'N', 'Prazo de execución previsto', 'plazo_ejecucion'), (7, 0, 'N', 'Número de trabajadores que trabajan simultáneamente', 'numero_trabajadores'), (7, 1, 'N', 'Número de traballadores que traballan simultaneamente', 'numero_trabajadores'), (8, 0, 'N', 'Número aproximado de jornadas', 'numero_jornadas'), (8, 1, 'N', 'Número aproximado de xornadas', 'numero_jornadas'), (9, 0, 'R', 'Sí', 'tipo_obra1'), (9, 1, 'R', 'Si', 'tipo_obra1'), (10, 0, 'R', 'No', 'tipo_obra2'), (10, 1, 'R', 'Non', 'tipo_obra2'), (11, 0, 'T', 'Coordinador de Seguridad y Salud', 'coordinador_ss_obra'), (11, 1, 'T', 'Coordinador de seguridade e saúde', 'coordinador_ss_obra');
CREATE TABLE Est_Caract_Acero (id INT, idioma INT, tabla_acero MEMO COLLATE NOCASE);
INSERT INTO Est_Caract_Acero (id, idioma, tabla_acero) VALUES (1, 0, 'Aceros laminados en caliente de las clases S 235, S 275 y S 355 (UNE-EN 10025).'), (1, 1, 'Aceiros laminados en quente das clases S 235, S 275 e S 355 (UNE-EN 10025).');
CREATE TABLE Est_Caract_Materiales (id INT, idioma INT, tabla_acero MEMO COLLATE NOCASE, texto1 MEMO COLLATE NOCASE);
INSERT INTO Est_Caract_Materiales (id, idioma, texto1) VALUES (1, 0, 'Hormigón armado, con hormigón y acero para armaduras según la instrucción EHE.'), (1, 1, 'Formigón armado, con formigón e aceiro para armaduras segundo a instrución EHE.'), (2, 0, 'Fábrica resistente según la norma NBE-FL-90.'), (2, 1, 'Fábrica resistente segundo a norma NBE-FL-90.'), (3, 0, 'Acero laminado según la norma NBE-EA-95.'), (3, 1, 'Aceiro laminado segundo a norma NBE-EA-95.'), (4, 0, 'Madera estructural según el Eurocódigo 5.'), (4, 1, 'Madeira estrutural segundo o Eurocódigo 5.');
CREATE TABLE Est_Cim_Com_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Est_Cim_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Est_Cim_Com_Tip_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Est_Cim_Textos (Id INT, idioma INT, Nombre TEXT(255) COLLATE NOCASE, Texto1 MEMO COLLATE NOCASE);
INSERT INTO Est_Cim_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Tabla) VALUES (1, 0, 'R', 'Zapatas aisladas', 'cimentacion_zapatas_aisladas', 'No'), (1, 1, 'R', 'Zapatas illadas', 'cimentacion_zapatas_aisladas', 'No'), (2, 0, 'R', 'Zapatas corridas', 'cimentacion_zapatas_corridas', 'No'), (2, 1, 'R', 'Zapatas corridas', 'cimentacion_zapatas_corridas', 'No'), (3, 0, 'R', 'Losa de cimentación', 'cimentacion_losa', 'No'), (3, 1, 'R', 'Lousa de cimentación', 'cimentacion_losa', 'No'), (4, 0, 'R', 'Pilotes', 'cimentacion_pilotes', 'No'), (4, 1, 'R', 'Pilotes', 'cimentacion_pilotes', 'No');
INSERT INTO Est_Cim_Com_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Tabla) VALUES (1, 0, 'C', 'Cimentación complementaria', 'cimentacion_complementaria', 'Tip'), (1, 1, 'C', 'Cimentación complementaria', 'cimentacion_complementaria', 'Tip');
INSERT INTO Est_Cim_Com_Tip_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Tabla) VALUES (1, 0, 'R', 'Zapatas aisladas', 'cimentacion_comp_zapatas_aisladas', 'No'), (1, 1, 'R', 'Zapatas illadas', 'cimentacion_comp_zapatas_aisladas', 'No'), (2, 0, 'R', 'Zapatas corridas', 'cimentacion_comp_zapatas_corridas', 'No'), (2, 1, 'R', 'Zapatas corridas', 'cimentacion_comp_zapatas_corridas', 'No'), (3, 0, 'R', 'Losa de cimentación', 'cimentacion_comp_losa', 'No'), (3, 1, 'R', 'Lousa de cimentación', 'cimentacion_comp_losa', 'No'), (4, 0, 'R', 'Pilotes', 'cimentacion_comp_pilotes', 'No'), (4, 1, 'R', 'Pilotes', 'cimentacion_comp_pilotes', 'No');
INSERT INTO Est_Cim_Textos (Id, idioma, Nombre, Texto1) VALUES (1, 0, 'Zapatas aisladas', 'zapatas aisladas'), (1, 1, 'Zapatas illadas', 'zapatas illadas'), (2, 0, 'Zapatas corridas', 'zapatas corridas'), (2, 1, 'Zapatas corridas', 'zapatas corridas'), (3, 0, 'Losa de cimentación', 'losa de cimentación'), (3, 1, 'Lousa de cimentación', 'lousa de cimentación'), (4, 0, 'Pilotes', 'pilotes'), (4, 1, 'Pilotes', 'pilotes');
CREATE TABLE Est_Com_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Com_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'R', 'CYPE', 'programa_comprobacion', 'La estructura se ha comprobado con el programa CYPE.', 'No'), (1, 1, 'R', 'CYPE', 'programa_comprobacion', 'A estrutura comprobouse co programa CYPE.', 'No'), (2, 0, 'R', 'TRICALC', 'programa_comprobacion', 'La estructura se ha comprobado con el programa TRICALC.', 'No'), (2, 1, 'R', 'TRICALC', 'programa_comprobacion', 'A estrutura comprobouse co programa TRICALC.', 'No'), (3, 0, 'R', 'Otro programa', 'programa_comprobacion', 'La estructura se ha comprobado con otro programa informático.', 'No'), (3, 1, 'R', 'Outro programa', 'programa_comprobacion', 'A estrutura comprobouse con outro programa informático.', 'No');
CREATE TABLE Est_Con_Cli_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Con_Cli_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Zona con heladas frecuentes', 'condicion_climatica', 'Zona con heladas frecuentes', 'No'), (1, 1, 'C', 'Zona con xeadas frecuentes', 'condicion_climatica', 'Zona con xeadas frecuentes', 'No'), (2, 0, 'C', 'Ambiente marino, a menos de 5 km de la costa', 'condicion_climatica', 'Ambiente marino, a menos de 5 km de la costa', 'No'), (2, 1, 'C', 'Ambiente mariño, a menos de 5 km da costa', 'condicion_climatica', 'Ambiente mariño, a menos de 5 km da costa', 'No'), (3, 0, 'C', 'Zona con carga de nieve significativa', 'condicion_climatica', 'Zona con carga de nieve significativa', 'No'), (3, 1, 'C', 'Zona con carga de neve significativa', 'condicion_climatica', 'Zona con carga de neve significativa', 'No');
CREATE TABLE Est_Emp_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Emp_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'T', 'Empresa que realizó el estudio geotécnico', 'empresa_geotecnica', NULL, 'No'), (1, 1, 'T', 'Empresa que realizou o estudo xeotécnico', 'empresa_geotecnica', NULL, 'No');
CREATE TABLE Est_Est_Res_Com_idioma (idioma INT, Texto_Doc TEXT COLLATE NOCASE);
INSERT INTO Est_Est_Res_Com_idioma (idioma, Texto_Doc) VALUES (0, 'Además de la estructura principal, el edificio tiene una estructura resistente complementaria.'), (1, 'Ademais da estrutura principal, o edificio ten unha estrutura resistente complementaria.');
CREATE TABLE Est_Estructura_For_Textos (ID_estr INT, Texto_forjado TEXT COLLATE NOCASE);
INSERT INTO Est_Estructura_For_Textos (ID_estr, Texto_forjado) VALUES (1, 'Estructura de hormigón armado: los forjados apoyan en vigas y pilares o muros de hormigón armado.'), (2, 'Estructura de muros de carga de fábrica, sobre los que apoyan los forjados.'), (3, 'Estructura de acero laminado: los forjados apoyan en vigas y pilares metálicos.'), (4, 'Estructura de madera: los forjados apoyan en vigas y pilares de madera.');
CREATE TABLE Est_Exc_Sot_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Exc_Sot_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Excavación a cielo abierto con taludes estables', 'excavacion_sotano', 'Excavación a cielo abierto con taludes estables', 'No'), (1, 1, 'C', 'Escavación a ceo aberto con noiros estables', 'excavacion_sotano', 'Escavación a ceo aberto con noiros estables', 'No'), (2, 0, 'C', 'Excavación por bataches junto a las medianeras', 'excavacion_sotano', 'Excavación por bataches junto a las medianeras', 'No'), (2, 1, 'C', 'Escavación por bataches xunto ás medianeiras', 'excavacion_sotano', 'Escavación por bataches xunto ás medianeiras', 'No'), (3, 0, 'C', 'Contención de tierras con muro pantalla', 'excavacion_sotano', 'Contención de tierras con muro pantalla', 'No'), (3, 1, 'C', 'Contención de terras con muro pantalla', 'excavacion_sotano', 'Contención de terras con muro pantalla', 'No'), (4, 0, 'C', 'Agotamiento del agua durante la excavación', 'excavacion_sotano', 'Agotamiento del agua durante la excavación', 'No'), (4, 1, 'C', 'Esgotamento da auga durante a escavación', 'excavacion_sotano', 'Esgotamento da auga durante a escavación', 'No');
CREATE TABLE Est_Fab_Tipo (id INT, idioma INT, Tipo_fabrica TEXT(255) COLLATE NOCASE, combo1 TEXT COLLATE NOCASE, combo2 TEXT COLLATE NOCASE, combo3 TEXT COLLATE NOCASE, combo4 TEXT COLLATE NOCASE, combo5 TEXT COLLATE NOCASE, mat_fab TEXT COLLATE NOCASE, otros TEXT COLLATE NOCASE);
CREATE TABLE Est_Fabrica_Datos (combo1 TEXT COLLATE NOCASE, combo2 TEXT COLLATE NOCASE, combo3 TEXT COLLATE NOCASE, combo4 TEXT COLLATE NOCASE, combo5 TEXT COLLATE NOCASE, otros TEXT COLLATE NOCASE, mat_fab TEXT COLLATE NOCASE, mortero TEXT COLLATE NOCASE, esp_juntas TEXT COLLATE NOCASE, tipo_calculo TEXT COLLATE NOCASE);
CREATE TABLE Est_Hormigon_Armadura (Id INT, designacion TEXT COLLATE NOCASE, limite_elastico TEXT COLLATE NOCASE, alargamiento_rotura TEXT COLLATE NOCASE, relacion_ensayo TEXT COLLATE NOCASE);
INSERT INTO Est_Hormigon_Armadura VALUES (1, 'B 400 S', '400', '14', '1,05'), (2, 'B 500 S', '500', '12', '1,05');
CREATE TABLE Est_Hormigon_Consistencia (Id INT, Idioma INT, asiento TEXT COLLATE NOCASE, compactacion TEXT COLLATE NOCASE, consistencia TEXT COLLATE NOCASE);
INSERT INTO Est_Hormigon_Consistencia VALUES (1, 0, '0 - 2 cm', 'Vibrado enérgico', 'Seca'), (1, 1, '0 - 2 cm', 'Vibrado enérxico', 'Seca'), (2, 0, '3 - 5 cm', 'Vibrado normal', 'Plástica'), (2, 1, '3 - 5 cm', 'Vibrado normal', 'Plástica'), (3, 0, '6 - 9 cm', 'Vibrado normal', 'Blanda'), (3, 1, '6 - 9 cm', 'Vibrado normal', 'Branda'), (4, 0, '10 - 15 cm', 'Picado con barra', 'Fluida'), (4, 1, '10 - 15 cm', 'Picado con barra', 'Fluída');
CREATE TABLE Est_Hormigon_NivelControl1 (id INT, idioma INT, nivel_control TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Hormigon_NivelControl1 VALUES (1, 0, 'Reducido'), (1, 1, 'Reducido'), (2, 0, 'Al 100 por 100'), (2, 1, 'Ao 100 por 100'), (3, 0, 'Estadístico'), (3, 1, 'Estatístico');
CREATE TABLE Est_Hormigon_NivelControl2 (id INT, idioma INT, nivel_control TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Hormigon_NivelControl2 VALUES (1, 0, 'Normal'), (1, 1, 'Normal'), (2, 0, 'Reducido'), (2, 1, 'Reducido');
CREATE TABLE Est_Hormigon_NivelControl3 (id INT, idioma INT, nivel_control TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Hormigon_NivelControl3 VALUES (1, 0, 'Intenso'), (1, 1, 'Intenso'), (2, 0, 'Normal'), (2, 1, 'Normal'), (3, 0, 'Reducido'), (3, 1, 'Reducido');
CREATE TABLE Est_Hormigon_Tipo_Cemento (id INT, tipo_cemento TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Hormigon_Tipo_Cemento VALUES (1, 'CEM I'), (2, 'CEM II'), (3, 'CEM III'), (4, 'CEM IV'), (5, 'CEM V');
CREATE TABLE Est_Los_Nec_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Los_Nec_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'C', 'Losa de escalera', 'losa_necesaria', 'Losa de escalera', 'No'), (1, 1, 'C', 'Lousa de escaleira', 'losa_necesaria', 'Lousa de escaleira', 'No'), (2, 0, 'C', 'Losa de rampa de garaje', 'losa_necesaria', 'Losa de rampa de garaje', 'No'), (2, 1, 'C', 'Lousa de rampla de garaxe', 'losa_necesaria', 'Lousa de rampla de garaxe', 'No'), (3, 0, 'C', 'Losa de balcones en voladizo', 'losa_necesaria', 'Losa de balcones en voladizo', 'No'), (3, 1, 'C', 'Lousa de balcóns en voadizo', 'losa_necesaria', 'Lousa de balcóns en voadizo', 'No');
CREATE TABLE Est_Madera_Datos (combo1 TEXT COLLATE NOCASE, combo2 TEXT COLLATE NOCASE, madera_esc TEXT COLLATE NOCASE, madera_lam TEXT COLLATE NOCASE, controllume1 TEXT COLLATE NOCASE, controllume2 TEXT COLLATE NOCASE, especie_esc TEXT COLLATE NOCASE, especie_lam TEXT COLLATE NOCASE, tipo_calculo TEXT COLLATE NOCASE, Tipo_madera TEXT COLLATE NOCASE, Clase_resist TEXT COLLATE NOCASE);
CREATE TABLE Est_Niv_Fre_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Niv_Fre_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'R', 'No se ha detectado nivel freático', 'nivel_freatico', 'No se ha detectado nivel freático en el reconocimiento del terreno.', 'No'), (1, 1, 'R', 'Non se detectou nivel freático', 'nivel_freatico', 'Non se detectou nivel freático no recoñecemento do terreo.', 'No'), (2, 0, 'R', 'Por debajo de la cota de cimentación', 'nivel_freatico', 'El nivel freático queda por debajo de la cota de cimentación.', 'No'), (2, 1, 'R', 'Por debaixo da cota de cimentación', 'nivel_freatico', 'O nivel freático queda por debaixo da cota de cimentación.', 'No'), (3, 0, 'R', 'Por encima de la cota de cimentación', 'nivel_freatico', 'El nivel freático queda por encima de la cota de cimentación: se impermeabilizan y drenan los elementos enterrados.', 'No'), (3, 1, 'R', 'Por riba da cota de cimentación', 'nivel_freatico', 'O nivel freático queda por riba da cota de cimentación: impermeabilízanse e drénanse os elementos enterrados.', 'No');
CREATE TABLE Est_Pre_Adm_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Pre_Adm_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'N', 'Presión admisible del terreno (N/mm²)', 'presion_admisible', NULL, 'No'), (1, 1, 'N', 'Presión admisible do terreo (N/mm²)', 'presion_admisible', NULL, 'No');
CREATE TABLE Est_Red_For_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Red_For_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'R', 'Sin redistribución de momentos', 'redistribucion_forjados', 'No se han considerado redistribuciones plásticas de momentos en forjados.', 'No'), (1, 1, 'R', 'Sen redistribución de momentos', 'redistribucion_forjados', 'Non se consideraron redistribucións plásticas de momentos en forxados.', 'No'), (2, 0, 'R', 'Redistribución de momentos del 15 %', 'redistribucion_forjados', 'Se ha considerado una redistribución plástica de momentos del 15 % en forjados.', 'No'), (2, 1, 'R', 'Redistribución de momentos do 15 %', 'redistribucion_forjados', 'Considerouse unha redistribución plástica de momentos do 15 % en forxados.', 'No');
CREATE TABLE Est_Red_Vig_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Red_Vig_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'R', 'Sin redistribución de momentos', 'redistribucion_vigas', 'No se han considerado redistribuciones plásticas de momentos en vigas.', 'No'), (1, 1, 'R', 'Sen redistribución de momentos', 'redistribucion_vigas', 'Non se consideraron redistribucións plásticas de momentos en vigas.', 'No'), (2, 0, 'R', 'Redistribución de momentos del 15 %', 'redistribucion_vigas', 'Se ha considerado una redistribución plástica de momentos del 15 % en vigas.', 'No'), (2, 1, 'R', 'Redistribución de momentos do 15 %', 'redistribucion_vigas', 'Considerouse unha redistribución plástica de momentos do 15 % en vigas.', 'No');
CREATE TABLE Est_Tip_Cal_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
INSERT INTO Est_Tip_Cal_idioma (id, idioma, Tipo, Texto_Form, Texto_xml, Texto_Doc, Tabla) VALUES (1, 0, 'R', 'Manual', 'tipo_calculo_cimentacion', 'Cálculo manual', 'No'), (1, 1, 'R', 'Manual', 'tipo_calculo_cimentacion', 'Cálculo manual', 'No'), (2, 0, 'R', 'CYPE', 'tipo_calculo_cimentacion', 'Cálculo con el programa CYPE', 'No'), (2, 1, 'R', 'CYPE', 'tipo_calculo_cimentacion', 'Cálculo co programa CYPE', 'No'), (3, 0, 'R', 'TRICALC', 'tipo_calculo_cimentacion', 'Cálculo con el programa TRICALC', 'No'), (3, 1, 'R', 'TRICALC', 'tipo_calculo_cimentacion', 'Cálculo co programa TRICALC', 'No'), (4, 0, 'R', 'Otros', 'tipo_calculo_cimentacion', 'Cálculo con otro programa informático', 'No'), (4, 1, 'R', 'Outros', 'tipo_calculo_cimentacion', 'Cálculo con outro programa informático', 'No');
CREATE TABLE Est_Tip_Cal_Ace_Textos (Id INT, idioma INT, Texto1 TEXT COLLATE NOCASE, Texto2 TEXT COLLATE NOCASE, Texto3 TEXT COLLATE NOCASE, Texto4 TEXT COLLATE NOCASE, Texto5 TEXT COLLATE NOCASE, Texto6 TEXT COLLATE NOCASE);
INSERT INTO Est_Tip_Cal_Ace_Textos VALUES (1, 0, 'Cálculo manual', 'La estructura se ha calculado manualmente por métodos elásticos lineales, con las solicitaciones de cada elemento obtenidas de sus condiciones de apoyo.', 'Se han considerado las acciones de la NBE-AE-88 y las ponderaciones de la NBE-EA-95 para estructuras de acero.', 'Se comprueban la resistencia de las secciones, el pandeo de las barras, el pandeo lateral de las vigas y las uniones.', 'Se limitan las flechas de las vigas y los desplomes de los pilares a los valores de la NBE-EA-95.', 'Los cálculos se recogen en el anejo de cálculo de la estructura.'), (1, 1, 'Cálculo manual', 'A estrutura calculouse manualmente por métodos elásticos lineais, coas solicitacións de cada elemento obtidas das súas condicións de apoio.', 'Consideráronse as accións da NBE-AE-88 e as ponderacións da NBE-EA-95 para estruturas de aceiro.', 'Compróbanse a resistencia das seccións, a encurvadura das barras, a encurvadura lateral das vigas e as unións.', 'Limítanse as frechas das vigas e os desaprumos dos piares aos valores da NBE-EA-95.', 'Os cálculos recóllense no anexo de cálculo da estrutura.'), (2, 0, 'Cálculo con el programa CYPE', 'La estructura se ha calculado con el programa CYPE, que obtiene las solicitaciones por el método matricial de la rigidez sobre un modelo tridimensional de barras.', 'Se han considerado las acciones de la NBE-AE-88 y las ponderaciones de la NBE-EA-95 para estructuras de acero.', 'Se comprueban la resistencia de las secciones, el pandeo de las barras, el pandeo lateral de las vigas y las uniones.', 'Se limitan las flechas de las vigas y los desplomes de los pilares a los valores de la NBE-EA-95.', 'Los listados del programa se recogen en el anejo de cálculo de la estructura.'), (2, 1, 'Cálculo co programa CYPE', 'A estrutura calculouse co programa CYPE, que obtén as solicitacións polo método matricial da rixidez sobre un modelo tridimensional de barras.', 'Consideráronse as accións da NBE-AE-88 e as ponderacións da NBE-EA-95 para estruturas de aceiro.', 'Compróbanse a resistencia das seccións, a encurvadura das barras, a encurvadura lateral das vigas e as unións.', 'Limítanse as frechas das vigas e os desaprumos dos piares aos valores da NBE-EA-95.', 'As listaxes do programa recóllense no anexo de cálculo da estrutura.'), (3, 0, 'Cálculo con el programa TRICALC', 'La estructura se ha calculado con el programa TRICALC, que obtiene las solicitaciones por el método matricial de la rigidez sobre un modelo tridimensional de barras.', 'Se han considerado las acciones de la NBE-AE-88 y las ponderaciones de la NBE-EA-95 para estructuras de acero.', 'Se comprueban la resistencia de las secciones, el pandeo de las barras, el pandeo lateral de las vigas y las uniones.', 'Se limitan las flechas de las vigas y los desplomes de los pilares a los valores de la NBE-EA-95.', 'Los listados del programa se recogen en el anejo de cálculo de la estructura.'), (3, 1, 'Cálculo co programa TRICALC', 'A estrutura calculouse co programa TRICALC, que obtén as solicitacións polo método matricial da rixidez sobre un modelo tridimensional de barras.', 'Consideráronse as accións da NBE-AE-88 e as ponderacións da NBE-EA-95 para estruturas de aceiro.', 'Compróbanse a resistencia das seccións, a encurvadura das barras, a encurvadura lateral das vigas e as unións.', 'Limítanse as frechas das vigas e os desaprumos dos piares aos valores da NBE-EA-95.', 'As listaxes do programa recóllense no anexo de cálculo da estrutura.'), (4, 0, 'Cálculo con otro programa informático', 'La estructura se ha calculado con un programa informático de cálculo matricial sobre un modelo de barras.', 'Se han considerado las acciones de la NBE-AE-88 y las ponderaciones de la NBE-EA-95 para estructuras de acero.', 'Se comprueban la resistencia de las secciones, el pandeo de las barras, el pandeo lateral de las vigas y las uniones.', 'Se limitan las flechas de las vigas y los desplomes de los pilares a los valores de la NBE-EA-95.', 'Los listados del programa se recogen en el anejo de cálculo de la estructura.'), (4, 1, 'Cálculo con outro programa informático', 'A estrutura calculouse cun programa informático de cálculo matricial sobre un modelo de barras.', 'Consideráronse as accións da NBE-AE-88 e as ponderacións da NBE-EA-95 para estruturas de aceiro.', 'Compróbanse a resistencia das seccións, a encurvadura das barras, a encurvadura lateral das vigas e as unións.', 'Limítanse as frechas das vigas e os desaprumos dos piares aos valores da NBE-EA-95.', 'As listaxes do programa recóllense no anexo de cálculo da estrutura.'), (5, 0, 'Cálculo con el programa CYPE Metal 3D', 'La estructura se ha calculado con el programa CYPE Metal 3D, que obtiene las solicitaciones por el método matricial de la rigidez sobre un modelo tridimensional de barras.', 'Se han considerado las acciones de la NBE-AE-88 y las ponderaciones de la NBE-EA-95 para estructuras de acero.', 'Se comprueban la resistencia de las secciones, el pandeo de las barras, el pandeo lateral de las vigas y las uniones.', 'Se limitan las flechas de las vigas y los desplomes de los pilares a los valores de la NBE-EA-95.', 'Los listados del programa se recogen en el anejo de cálculo de la estructura.'), (5, 1, 'Cálculo co programa CYPE Metal 3D', 'A estrutura calculouse co programa CYPE Metal 3D, que obtén as solicitacións polo método matricial da rixidez sobre un modelo tridimensional de barras.', 'Consideráronse as accións da NBE-AE-88 e as ponderacións da NBE-EA-95 para estruturas de aceiro.', 'Compróbanse a resistencia das seccións, a encurvadura das barras, a encurvadura lateral das vigas e as unións.', 'Limítanse as frechas das vigas e os desaprumos dos piares aos valores da NBE-EA-95.', 'As listaxes do programa recóllense no anexo de cálculo da estrutura.');
CREATE TABLE Est_Tip_Cal_Fab_Textos (Id INT, idioma INT, Texto1 TEXT COLLATE NOCASE, Texto2 TEXT COLLATE NOCASE, Texto3 TEXT COLLATE NOCASE, Texto4 TEXT COLLATE NOCASE, Texto5 TEXT COLLATE NOCASE, Texto6 TEXT COLLATE NOCASE);
INSERT INTO Est_Tip_Cal_Fab_Textos VALUES (1, 0, 'Cálculo manual', 'La estructura se ha calculado manualmente por métodos elásticos lineales, con las solicitaciones de cada elemento obtenidas de sus condiciones de apoyo.', 'Se han considerado las acciones de la NBE-AE-88 y el método de cálculo de la NBE-FL-90 para muros resistentes de fábrica de ladrillo.', 'Se comprueba la tensión de cada muro frente a la resistencia de cálculo de la fábrica, con su excentricidad y su esbeltez.', 'Se limitan las deformaciones de los forjados que apoyan en los muros.', 'Los cálculos se recogen en el anejo de cálculo de la estructura.'), (1, 1, 'Cálculo manual', 'A estrutura calculouse manualmente por métodos elásticos lineais, coas solicitacións de cada elemento obtidas das súas condicións de apoio.', 'Consideráronse as accións da NBE-AE-88 e o método de cálculo da NBE-FL-90 para muros resistentes de fábrica de ladrillo.', 'Compróbase a tensión de cada muro fronte á resistencia de cálculo da fábrica, coa súa excentricidade e a súa esvelteza.', 'Limítanse as deformacións dos forxados que apoian nos muros.', 'Os cálculos recóllense no anexo de cálculo da estrutura.'), (2, 0, 'Cálculo con el programa CYPE', 'La estructura se ha calculado con el programa CYPE, que obtiene las solicitaciones por el método matricial de la rigidez sobre un modelo tridimensional de barras.', 'Se han considerado las acciones de la NBE-AE-88 y el método de cálculo de la NBE-FL-90 para muros resistentes de fábrica de ladrillo.', 'Se comprueba la tensión de cada muro frente a la resistencia de cálculo de la fábrica, con su excentricidad y su esbeltez.', 'Se limitan las deformaciones de los forjados que apoyan en los muros.', 'Los listados del programa se recogen en el anejo de cálculo de la estructura.'), (2, 1, 'Cálculo co programa CYPE', 'A estrutura calculouse co programa CYPE, que obtén as solicitacións polo método matricial da rixidez sobre un modelo tridimensional de barras.', 'Consideráronse as accións da NBE-AE-88 e o método de cálculo da NBE-FL-90 para muros resistentes de fábrica de ladrillo.', 'Compróbase a tensión de cada muro fronte á resistencia de cálculo da fábrica, coa súa excentricidade e a súa esvelteza.', 'Limítanse as deformacións dos forxados que apoian nos muros.', 'As listaxes do programa recóllense no anexo de cálculo da estrutura.'), (3, 0, 'Cálculo con el programa TRICALC', 'La estructura se ha calculado con el programa TRICALC, que obtiene las solicitaciones por el método matricial de la rigidez sobre un modelo tridimensional de barras.', 'Se han considerado las acciones de la NBE-AE-88 y el método de cálculo de la NBE-FL-90 para muros resistentes de fábrica de ladrillo.', 'Se comprueba la tensión de cada muro frente a la resistencia de cálculo de la fábrica, con su excentricidad y su esbeltez.', 'Se limitan las deformaciones de los forjados que apoyan en los muros.', 'Los listados del programa se recogen en el anejo de cálculo de la estructura.'), (3, 1, 'Cálculo co programa TRICALC', 'A estrutura calculouse co programa TRICALC, que obtén as solicitacións polo método matricial da rixidez sobre un modelo tridimensional de barras.', 'Consideráronse as accións da NBE-AE-88 e o método de cálculo da NBE-FL-90 para muros resistentes de fábrica de ladrillo.', 'Compróbase a tensión de cada muro fronte á resistencia de cálculo da fábrica, coa súa excentricidade e a súa esvelteza.', 'Limítanse as deformacións dos forxados que apoian nos muros.', 'As listaxes do programa recóllense no anexo de cálculo da estrutura.'), (4, 0, 'Cálculo con otro programa informático', 'La estructura se ha calculado con un programa informático de cálculo matricial sobre un modelo de barras.', 'Se han considerado las acciones de la NBE-AE-88 y el método de cálculo de la NBE-FL-90 para muros resistentes de fábrica de ladrillo.', 'Se comprueba la tensión de cada muro frente a la resistencia de cálculo de la fábrica, con su excentricidad y su esbeltez.', 'Se limitan las deformaciones de los forjados que apoyan en los muros.', 'Los listados del programa se recogen en el anejo de cálculo de la estructura.'), (4, 1, 'Cálculo con outro programa informático', 'A estrutura calculouse cun programa informático de cálculo matricial sobre un modelo de barras.', 'Consideráronse as accións da NBE-AE-88 e o método de cálculo da NBE-FL-90 para muros resistentes de fábrica de ladrillo.', 'Compróbase a tensión de cada muro fronte á resistencia de cálculo da fábrica, coa súa excentricidade e a súa esvelteza.', 'Limítanse as deformacións dos forxados que apoian nos muros.', 'As listaxes do programa recóllense no anexo de cálculo da estrutura.');
CREATE TABLE Est_Tip_Cal_Hor_Textos (Id INT, idioma INT, Texto1 TEXT COLLATE NOCASE, Texto2 TEXT COLLATE NOCASE, Texto3 TEXT COLLATE NOCASE, Texto4 TEXT COLLATE NOCASE, Texto5 TEXT COLLATE NOCASE, Texto6 TEXT COLLATE NOCASE);
INSERT INTO Est_Tip_Cal_Hor_Textos VALUES (1, 0, 'Cálculo manual', 'La estructura se ha calculado manualmente por métodos elásticos lineales, con las solicitaciones de cada elemento obtenidas de sus condiciones de apoyo.', 'Se han considerado las acciones de la NBE-AE-88 y las combinaciones de la instrucción EHE para las situaciones persistentes y accidentales.', 'Se comprueban los estados límite de equilibrio, agotamiento por solicitaciones normales y tangentes, pandeo y anclaje.', 'Se comprueban los estados límite de fisuración y de deformación de vigas y forjados.', 'Los cálculos se recogen en el anejo de cálculo de la estructura.'), (1, 1, 'Cálculo manual', 'A estrutura calculouse manualmente por métodos elásticos lineais, coas solicitacións de cada elemento obtidas das súas condicións de apoio.', 'Consideráronse as accións da NBE-AE-88 e as combinacións da instrución EHE para as situacións persistentes e accidentais.', 'Compróbanse os estados límite de equilibrio, esgotamento por solicitacións normais e tanxenciais, encurvadura e ancoraxe.', 'Compróbanse os estados límite de fisuración e de deformación de vigas e forxados.', 'Os cálculos recóllense no anexo de cálculo da estrutura.'), (2, 0, 'Cálculo con el programa CYPE', 'La estructura se ha calculado con el programa CYPE, que obtiene las solicitaciones por el método matricial de la rigidez sobre un modelo tridimensional de barras.', 'Se han considerado las acciones de la NBE-AE-88 y las combinaciones de la instrucción EHE para las situaciones persistentes y accidentales.', 'Se comprueban los estados límite de equilibrio, agotamiento por solicitaciones normales y tangentes, pandeo y anclaje.', 'Se comprueban los estados límite de fisuración y de deformación de vigas y forjados.', 'Los listados del programa se recogen en el anejo de cálculo de la estructura.'), (2, 1, 'Cálculo co programa CYPE', 'A estrutura calculouse co programa CYPE, que obtén as solicitacións polo método matricial da rixidez sobre un modelo tridimensional de barras.', 'Consideráronse as accións da NBE-AE-88 e as combinacións da instrución EHE para as situacións persistentes e accidentais.', 'Compróbanse os estados límite de equilibrio, esgotamento por solicitacións normais e tanxenciais, encurvadura e ancoraxe.', 'Compróbanse os estados límite de fisuración e de deformación de vigas e forxados.', 'As listaxes do programa recóllense no anexo de cálculo da estrutura.'), (3, 0, 'Cálculo con el programa TRICALC', 'La estructura se ha calculado con el programa TRICALC, que obtiene las solicitaciones por el método matricial de la rigidez sobre un modelo tridimensional de barras.', 'Se han considerado las acciones de la NBE-AE-88 y las combinaciones de la instrucción EHE para las situaciones persistentes y accidentales.', 'Se comprueban los estados límite de equilibrio, agotamiento por solicitaciones normales y tangentes, pandeo y anclaje.', 'Se comprueban los estados límite de fisuración y de deformación de vigas y forjados.', 'Los listados del programa se recogen en el anejo de cálculo de la estructura.'), (3, 1, 'Cálculo co programa TRICALC', 'A estrutura calculouse co programa TRICALC, que obtén as solicitacións polo método matricial da rixidez sobre un modelo tridimensional de barras.', 'Consideráronse as accións da NBE-AE-88 e as combinacións da instrución EHE para as situacións persistentes e accidentais.', 'Compróbanse os estados límite de equilibrio, esgotamento por solicitacións normais e tanxenciais, encurvadura e ancoraxe.', 'Compróbanse os estados límite de fisuración e de deformación de vigas e forxados.', 'As listaxes do programa recóllense no anexo de cálculo da estrutura.'), (4, 0, 'Cálculo con otro programa informático', 'La estructura se ha calculado con un programa informático de cálculo matricial sobre un modelo de barras.', 'Se han considerado las acciones de la NBE-AE-88 y las combinaciones de la instrucción EHE para las situaciones persistentes y accidentales.', 'Se comprueban los estados límite de equilibrio, agotamiento por solicitaciones normales y tangentes, pandeo y anclaje.', 'Se comprueban los estados límite de fisuración y de deformación de vigas y forjados.', 'Los listados del programa se recogen en el anejo de cálculo de la estructura.'), (4, 1, 'Cálculo con outro programa informático', 'A estrutura calculouse cun programa informático de cálculo matricial sobre un modelo de barras.', 'Consideráronse as accións da NBE-AE-88 e as combinacións da instrución EHE para as situacións persistentes e accidentais.', 'Compróbanse os estados límite de equilibrio, esgotamento por solicitacións normais e tanxenciais, encurvadura e ancoraxe.', 'Compróbanse os estados límite de fisuración e de deformación de vigas e forxados.', 'As listaxes do programa recóllense no anexo de cálculo da estrutura.');
CREATE TABLE Est_Tip_Cal_Mad_Textos (Id INT, idioma INT, Texto1 TEXT COLLATE NOCASE, Texto2 TEXT COLLATE NOCASE, Texto3 TEXT COLLATE NOCASE, Texto4 TEXT COLLATE NOCASE, Texto5 TEXT COLLATE NOCASE, Texto6 TEXT COLLATE NOCASE);
INSERT INTO Est_Tip_Cal_Mad_Textos VALUES (1, 0, 'Cálculo manual', 'La estructura se ha calculado manualmente por métodos elásticos lineales, con las solicitaciones de cada elemento obtenidas de sus condiciones de apoyo.', 'Se han considerado las acciones de la NBE-AE-88 y los coeficientes parciales del Eurocódigo 5 para estructuras de madera.', 'Se comprueban la resistencia de las secciones, la inestabilidad de las piezas y las uniones según su clase de servicio.', 'Se limitan las deformaciones instantáneas y diferidas de las piezas.', 'Los cálculos se recogen en el anejo de cálculo de la estructura.'), (1, 1, 'Cálculo manual', 'A estrutura calculouse manualmente por métodos elásticos lineais, coas solicitacións de cada elemento obtidas das súas condicións de apoio.', 'Consideráronse as accións da NBE-AE-88 e os coeficientes parciais do Eurocódigo 5 para estruturas de madeira.', 'Compróbanse a resistencia das seccións, a inestabilidade das pezas e as unións segundo a súa clase de servizo.', 'Limítanse as deformacións instantáneas e diferidas das pezas.', 'Os cálculos recóllense no anexo de cálculo da estrutura.'), (3, 0, 'Cálculo con el programa TRICALC', 'La estructura se ha calculado con el programa TRICALC, que obtiene las solicitaciones por el método matricial de la rigidez sobre un modelo tridimensional de barras.', 'Se han considerado las acciones de la NBE-AE-88 y los coeficientes parciales del Eurocódigo 5 para estructuras de madera.', 'Se comprueban la resistencia de las secciones, la inestabilidad de las piezas y las uniones según su clase de servicio.', 'Se limitan las deformaciones instantáneas y diferidas de las piezas.', 'Los listados del programa se recogen en el anejo de cálculo de la estructura.'), (3, 1, 'Cálculo co programa TRICALC', 'A estrutura calculouse co programa TRICALC, que obtén as solicitacións polo método matricial da rixidez sobre un modelo tridimensional de barras.', 'Consideráronse as accións da NBE-AE-88 e os coeficientes parciais do Eurocódigo 5 para estruturas de madeira.', 'Compróbanse a resistencia das seccións, a inestabilidade das pezas e as unións segundo a súa clase de servizo.', 'Limítanse as deformacións instantáneas e diferidas das pezas.', 'As listaxes do programa recóllense no anexo de cálculo da estrutura.'), (4, 0, 'Cálculo con otro programa informático', 'La estructura se ha calculado con un programa informático de cálculo matricial sobre un modelo de barras.', 'Se han considerado las acciones de la NBE-AE-88 y los coeficientes parciales del Eurocódigo 5 para estructuras de madera.', 'Se comprueban la resistencia de las secciones, la inestabilidad de las piezas y las uniones según su clase de servicio.', 'Se limitan las deformaciones instantáneas y diferidas de las piezas.', 'Los listados del programa se recogen en el anejo de cálculo de la estructura.'), (4, 1, 'Cálculo con outro programa informático', 'A estrutura calculouse cun programa informático de cálculo matricial sobre un modelo de barras.', 'Consideráronse as accións da NBE-AE-88 e os coeficientes parciais do Eurocódigo 5 para estruturas de madeira.', 'Compróbanse a resistencia das seccións, a inestabilidade das pezas e as unións segundo a súa clase de servizo.', 'Limítanse as deformacións instantáneas e diferidas das pezas.', 'As listaxes do programa recóllense no anexo de cálculo da estrutura.'), (5, 0, 'Cálculo con el programa CYPE Metal 3D', 'La estructura se ha calculado con el programa CYPE Metal 3D, que obtiene las solicitaciones por el método matricial de la rigidez sobre un modelo tridimensional de barras.', 'Se han considerado las acciones de la NBE-AE-88 y los coeficientes parciales del Eurocódigo 5 para estructuras de madera.', 'Se comprueban la resistencia de las secciones, la inestabilidad de las piezas y las uniones según su clase de servicio.', 'Se limitan las deformaciones instantáneas y diferidas de las piezas.', 'Los listados del programa se recogen en el anejo de cálculo de la estructura.'), (5, 1, 'Cálculo co programa CYPE Metal 3D', 'A estrutura calculouse co programa CYPE Metal 3D, que obtén as solicitacións polo método matricial da rixidez sobre un modelo tridimensional de barras.', 'Consideráronse as accións da NBE-AE-88 e os coeficientes parciais do Eurocódigo 5 para estruturas de madeira.', 'Compróbanse a resistencia das seccións, a inestabilidade das pezas e as unións segundo a súa clase de servizo.', 'Limítanse as deformacións instantáneas e diferidas das pezas.', 'As listaxes do programa recóllense no anexo de cálculo da estrutura.');
CREATE TABLE Est_Tip_For_Textos (Id INT, idioma INT, Texto1 TEXT COLLATE NOCASE);
INSERT INTO Est_Tip_For_Textos VALUES (1, 0, 'Forjado unidireccional de semiviguetas de hormigón armado, bovedillas y capa de compresión.'), (1, 1, 'Forxado unidireccional de semiviguetas de formigón armado, bovedillas e capa de compresión.'), (2, 0, 'Forjado unidireccional de semiviguetas de hormigón pretensado, bovedillas y capa de compresión.'), (2, 1, 'Forxado unidireccional de semiviguetas de formigón pretensado, bovedillas e capa de compresión.'), (3, 0, 'Forjado unidireccional de losas alveoladas de hormigón pretensado con capa de compresión.'), (3, 1, 'Forxado unidireccional de lousas alveoladas de formigón pretensado con capa de compresión.'), (4, 0, 'Forjado unidireccional de nervios de hormigón armado in situ, piezas de entrevigado y capa de compresión.'), (4, 1, 'Forxado unidireccional de nervios de formigón armado in situ, pezas de entrebigado e capa de compresión.'), (5, 0, 'Forjado reticular bidireccional de hormigón armado con casetones o bloques aligerantes y capa de compresión.'), (5, 1, 'Forxado reticular bidireccional de formigón armado con casetóns ou bloques aliviadores e capa de compresión.'), (6, 0, 'Losa maciza de hormigón armado.'), (6, 1, 'Lousa maciza de formigón armado.'), (7, 0, 'Forjado mixto de hormigón armado sobre chapa de acero grecada.'), (7, 1, 'Forxado mixto de formigón armado sobre chapa de aceiro grecada.'), (8, 0, 'Forjado de vigas y tablero de madera.'), (8, 1, 'Forxado de vigas e taboleiro de madeira.'), (9, 0, 'Forjado mixto de vigas de madera y losa de hormigón.'), (9, 1, 'Forxado mixto de vigas de madeira e lousa de formigón.');
CREATE TABLE Estados_a_actualizar (ID_FORM INT, ID_IDIOMA INT, VERSION TEXT(50) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Dis_Sop_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Equ_Pro_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Jus_Tub_Ret_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Marca_Xerador_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Nor_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Par_Dis_Inf_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Par_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Par_Tub_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Par_Tub_Ret_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Vaillant_1_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Vaillant_2_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Vaillant_3_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Vaillant_4_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Vaillant_5_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Vaillant_6_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Vaillant_7_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Vaillant_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Cal_Vaillant_mod1_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Cal_Pre_Gru_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Cal_Pre_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Cal_Pre_Otr_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Car_Agu_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Nor_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Par_Cal_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Par_Der_Ent_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Par_Dis_Int_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Par_Sop_Tub_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Par_Tub_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Par_Ult_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Red_Cau_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Red_Cau_Ubi_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Red_Dat_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Red_Pre_Nec_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Agu_Fri_Red_Pre_Suf_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Bom_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Chi_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Com_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Con_Ext_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Con_Int_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Des_Viv_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Gen_Cal_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Jus_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Nor_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Pot_Cal_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Red_Tub_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Sis_Cal_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Tip_Edi_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cal_Vas_Exp_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cpi_Alt_Asc_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cpi_Alt_Des_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cpi_Des_Viv_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cpi_Est_Por_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cpi_Ins_Pro_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cpi_Ins_Ter_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cpi_Jus_Est_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cpi_Ori_Eva_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cpi_Rec_Eva_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cpi_Sec_Inc_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Cpi_Viv_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Aco_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Ani_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Ase_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Caj_Pro_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Car_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Con_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Cto_Med_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Cua_Man_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Der_Ind_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Gra_Ele_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Itc_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Nor_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Pto_Ins_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Pto_Pue_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Pue_Tie_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Red_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Ele_Sec_Con_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Car_Red_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Des_Ins_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Des_Mat_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Dim_Baj_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Dim_Col_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Dim_Ele_Esp_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Efl_Agu_Plu_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Efl_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Jun_Tub_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Nor_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Red_Baj_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Red_Col_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Red_Col_Sub_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Red_Peq_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_San_Sit_Edi_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Tel_Des_Inf_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Tel_Inf_Ban_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Tel_Inf_Rds_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Tel_Inf_Rtv_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Tel_Nor_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Tel_Obj_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE Ins_Tel_Ser_Pre_idioma (id INT, idioma INT, tipo_obra TEXT COLLATE NOCASE, Tipo TEXT(50) COLLATE NOCASE, Texto_Form TEXT COLLATE NOCASE, Texto_xml TEXT COLLATE NOCASE, Texto_Doc MEMO COLLATE NOCASE, Tabla TEXT(255) COLLATE NOCASE);
CREATE TABLE LE_Gestion_Residuos (Codigo TEXT(50) COLLATE NOCASE, Descripcion TEXT(255) COLLATE NOCASE, Nivel INT);
CREATE TABLE LibroEdificioEficiencia_Tablas (tipo_edificio TEXT COLLATE NOCASE, num_tabla TEXT COLLATE NOCASE, compacidad TEXT COLLATE NOCASE, texto_tabla_zona TEXT COLLATE NOCASE, opcion TEXT COLLATE NOCASE, texto_compacidad TEXT COLLATE NOCASE, calefaccion1 TEXT COLLATE NOCASE, calefaccion2 TEXT COLLATE NOCASE, calefaccion3 TEXT COLLATE NOCASE, calefaccion4 TEXT COLLATE NOCASE, calefaccion5 TEXT COLLATE NOCASE, calefaccion6 TEXT COLLATE NOCASE, calefaccion7 TEXT COLLATE NOCASE, calefaccion8 TEXT COLLATE NOCASE, calefaccion9 TEXT COLLATE NOCASE, refrigeracion1 TEXT COLLATE NOCASE, refrigeracion2 TEXT COLLATE NOCASE, refrigeracion3 TEXT COLLATE NOCASE, acs1 TEXT COLLATE NOCASE, acs2 TEXT COLLATE NOCASE, acs3 TEXT COLLATE NOCASE, acs4 TEXT COLLATE NOCASE);
CREATE TABLE meses (id_mes INT, id_idioma INT, nombre_mes TEXT(50) COLLATE NOCASE);
CREATE TABLE Municipios (CodigoProvincia INT, municipio TEXT(255) COLLATE NOCASE, Aceleracion_sismica DOUBLE);
CREATE TABLE Provincias (CodigoProvincia INT, Provincia TEXT(255) COLLATE NOCASE, Nombre_capital TEXT(255) COLLATE NOCASE, ZonaTermicaMas800 TEXT(50) COLLATE NOCASE, ZonaTermicaMenos800 TEXT(50) COLLATE NOCASE, color TEXT(50) COLLATE NOCASE);
CREATE TABLE Tipo_edificacion (id INT, nombre TEXT(255) COLLATE NOCASE, idioma INT);
CREATE TABLE Unidades (id_tipo INT, unidad TEXT(255) COLLATE NOCASE, conversion DOUBLE, id_idioma INT);
CREATE TABLE unidades_tipo (id INT, tipo TEXT(255) COLLATE NOCASE, id_idioma INT);
INSERT INTO Provincias (CodigoProvincia, Provincia, Nombre_capital, ZonaTermicaMenos800, ZonaTermicaMas800, color) VALUES (15, 'A Coruña', 'A Coruña', 'Z', 'Y', '255000000'), (27, 'Lugo', 'Lugo', 'Y', 'X', '000255000'), (32, 'Ourense', 'Ourense', 'Y', 'X', '000000255'), (36, 'Pontevedra', 'Pontevedra', 'Z', 'Y', '255255000');
INSERT INTO Municipios (CodigoProvincia, municipio) VALUES (15, 'A Coruña'), (15, 'Santiago de Compostela'), (27, 'Lugo'), (32, 'Ourense'), (36, 'Pontevedra'), (36, 'Vigo');
-- the building types of Tipos_de_datos.Enumerados.Tipo_de_obras, which Proyectos.tipo_edificio holds
INSERT INTO Tipo_edificacion (id, nombre) VALUES (1, 'vivienda'), (2, 'edificios de oficinas'), (3, 'edificios da administracion'), (4, 'hoteis'), (5, 'Centro de ensino'), (6, 'Centros sanitarios'), (7, 'Centros socio culturales'), (8, 'Centros deportivos'), (9, 'Estacions'), (10, 'Equipamentos en medio natural'), (11, 'locales comercias'), (12, 'Centros de produccion e artes gaficas'), (13, 'Naves Industriales');
INSERT INTO LE_Gestion_Residuos (Codigo, Descripcion, Nivel) VALUES
 ('17 05 04', 'Tierra y piedras distintas de las especificadas en el código 17 05 03.', 1),
 ('17 05 06', 'Lodos de drenaje distintos de los especificados en el código 17 05 05.', 1),
 ('17 05 08', 'Balasto de vías férreas distinto del especificado en el código 17 05 07.', 1),
 ('17 03 02', 'Mezclas bituminosas distintas de las especificadas en el código 17 03 01.', 2),
 ('17 02 01', 'Madera.', 2),
 ('17 04 01', 'Cobre, bronce, latón.', 2),
 ('17 04 02', 'Aluminio.', 2),
 ('17 04 03', 'Plomo.', 2),
 ('17 04 04', 'Zinc.', 2),
 ('17 04 05', 'Hierro y acero.', 2),
 ('17 04 06', 'Estaño.', 2),
 ('17 04 07', 'Metales mezclados.', 2),
 ('17 04 11', 'Cables distintos de los especificados en el código 17 04 10.', 2),
 ('20 01 01', 'Papel y cartón.', 2),
 ('17 02 03', 'Plástico.', 2),
 ('17 02 02', 'Vidrio.', 2),
 ('17 08 02', 'Materiales de construcción a partir de yeso distintos de los especificados en el código 17 08 01.', 2),
 ('01 04 08', 'Residuos de grava y rocas trituradas distintos de los mencionados en el código 01 04 07.', 2),
 ('01 04 09', 'Residuos de arena y arcillas.', 2),
 ('17 01 01', 'Hormigón.', 2),
 ('17 01 02', 'Ladrillos.', 2),
 ('17 01 03', 'Tejas y materiales cerámicos.', 2),
 ('17 01 07', 'Mezclas de hormigón, ladrillos, tejas y materiales cerámicos distintas de las especificadas en el código 17 01 06.', 2),
 ('17 09 04', 'Residuos mezclados de construcción y demolición distintos de los especificados en los códigos 17 09 01, 17 09 02 y 17 09 03.', 2),
 ('20 02 01', 'Residuos biodegradables.', 2),
 ('20 03 01', 'Mezclas de residuos municipales.', 2),
 ('17 01 06*', 'Mezclas, o fracciones separadas, de hormigón, ladrillos, tejas y materiales cerámicos que contienen sustancias peligrosas.', 2),
 ('17 02 04*', 'Vidrio, plástico y madera que contienen sustancias peligrosas o están contaminados por ellas.', 2),
 ('17 03 01*', 'Mezclas bituminosas que contienen alquitrán de hulla.', 2),
 ('17 03 03*', 'Alquitrán de hulla y productos alquitranados.', 2),
 ('17 04 09*', 'Residuos metálicos contaminados con sustancias peligrosas.', 2),
 ('17 04 10*', 'Cables que contienen hidrocarburos, alquitrán de hulla y otras sustancias peligrosas.', 2),
 ('17 06 01*', 'Materiales de aislamiento que contienen amianto.', 2),
 ('17 06 03*', 'Otros materiales de aislamiento que consisten en, o contienen, sustancias peligrosas.', 2),
 ('17 06 05*', 'Materiales de construcción que contienen amianto.', 2),
 ('17 08 01*', 'Materiales de construcción a partir de yeso contaminados con sustancias peligrosas.', 2),
 ('17 09 01*', 'Residuos de construcción y demolición que contienen mercurio.', 2),
 ('17 09 02*', 'Residuos de construcción y demolición que contienen PCB.', 2),
 ('17 09 03*', 'Otros residuos de construcción y demolición (incluidos los residuos mezclados) que contienen sustancias peligrosas.', 2),
 ('17 06 04', 'Materiales de aislamiento distintos de los especificados en los códigos 17 06 01 y 17 06 03.', 2),
 ('17 05 03*', 'Tierra y piedras que contienen sustancias peligrosas.', 2),
 ('17 05 05*', 'Lodos de drenaje que contienen sustancias peligrosas.', 2),
 ('17 05 07*', 'Balasto de vías férreas que contiene sustancias peligrosas.', 2),
 ('15 02 02*', 'Absorbentes, materiales de filtración, trapos de limpieza y ropas protectoras contaminados por sustancias peligrosas.', 2),
 ('13 02 05*', 'Aceites minerales no clorados de motor, de transmisión mecánica y lubricantes.', 2),
 ('13 07 03*', 'Otros combustibles (incluidas mezclas).', 2),
 ('16 01 07*', 'Filtros de aceite.', 2),
 ('15 01 10*', 'Envases que contienen restos de sustancias peligrosas o están contaminados por ellas.', 2),
 ('16 06 01*', 'Baterías de plomo.', 2),
 ('16 06 03*', 'Pilas que contienen mercurio.', 2),
 ('16 06 04', 'Pilas alcalinas (excepto 16 06 03).', 2),
 ('20 01 21*', 'Tubos fluorescentes y otros residuos que contienen mercurio.', 2),
 ('08 01 11*', 'Residuos de pintura y barniz que contienen disolventes orgánicos u otras sustancias peligrosas.', 2),
 ('14 06 03*', 'Otros disolventes y mezclas de disolventes.', 2),
 ('07 07 01*', 'Líquidos de limpieza y licores madre acuosos.', 2),
 ('16 05 04*', 'Gases en recipientes a presión (incluidos los halones) que contienen sustancias peligrosas.', 2),
 ('08 04 09*', 'Residuos de adhesivos y sellantes que contienen disolventes orgánicos u otras sustancias peligrosas.', 2);
INSERT INTO unidades_tipo (id, tipo, id_idioma) VALUES (1, 'Longitud', 0), (1, 'Lonxitude', 1), (2, 'Temperatura', 0), (2, 'Temperatura', 1);
INSERT INTO Unidades (id_tipo, unidad, conversion, id_idioma) VALUES (1, 'm', 1, 0), (1, 'cm', 0.01, 0), (1, 'mm', 0.001, 0), (1, 'm', 1, 1), (1, 'cm', 0.01, 1), (1, 'mm', 0.001, 1), (2, 'Celsius', 1, 0), (2, 'Fahrenheit', 1, 0), (2, 'Kelvin', 1, 0), (2, 'Rankine', 1, 0), (2, 'Celsius', 1, 1), (2, 'Fahrenheit', 1, 1), (2, 'Kelvin', 1, 1), (2, 'Rankine', 1, 1);
INSERT INTO meses (id_mes, id_idioma, nombre_mes) VALUES (1, 0, 'enero'), (2, 0, 'febrero'), (3, 0, 'marzo'), (4, 0, 'abril'), (5, 0, 'mayo'), (6, 0, 'junio'), (7, 0, 'julio'), (8, 0, 'agosto'), (9, 0, 'septiembre'), (10, 0, 'octubre'), (11, 0, 'noviembre'), (12, 0, 'diciembre'),
 (1, 1, 'xaneiro'), (2, 1, 'febreiro'), (3, 1, 'marzo'), (4, 1, 'abril'), (5, 1, 'maio'), (6, 1, 'xuño'), (7, 1, 'xullo'), (8, 1, 'agosto'), (9, 1, 'setembro'), (10, 1, 'outubro'), (11, 1, 'novembro'), (12, 1, 'decembro');
INSERT INTO Documentos (Id_form, Id_idioma, nom_archivo, dir_archivo, titulo) VALUES
 (1, 0, 'contrato_pres_serv_esp', '\00 Documentos\Otros', 'contrato pres serv'),
 (1, 1, 'contrato_pres_serv_gal', '\00 Documentos\Otros', 'contrato pres serv'),
 (2, 0, 'memoria_visado_esp', '\01 Memoria\Expositiva y descriptiva', 'memoria visado'),
 (2, 1, 'memoria_visado_gal', '\01 Memoria\Expositiva y descriptiva', 'memoria visado'),
 (4, 0, 'ficha_oficio_direccion_esp', '\00 Documentos\Otros', 'ficha oficio direccion'),
 (4, 1, 'ficha_oficio_direccion_gal', '\00 Documentos\Otros', 'ficha oficio direccion'),
 (5, 0, 'final_direcc_obra_mayor_esp', '\00 Documentos\Otros', 'final direcc obra mayor'),
 (5, 1, 'final_direcc_obra_mayor_gal', '\00 Documentos\Otros', 'final direcc obra mayor'),
 (6, 0, 'final_direcc_obra_esp', '\00 Documentos\Otros', 'final direcc obra'),
 (6, 1, 'final_direcc_obra_gal', '\00 Documentos\Otros', 'final direcc obra'),
 (7, 0, 'certificacion_solidez_esp', '\00 Documentos\Otros', 'certificacion solidez'),
 (7, 1, 'certificacion_solidez_gal', '\00 Documentos\Otros', 'certificacion solidez'),
 (9, 0, 'solicitud_visado_esp', '\00 Documentos\Otros', 'solicitud visado'),
 (9, 1, 'solicitud_visado_gal', '\00 Documentos\Otros', 'solicitud visado'),
 (11, 0, 'axente_promotor_esp', '\01 Memoria\Expositiva y descriptiva', 'axente promotor'),
 (11, 1, 'axente_promotor_gal', '\01 Memoria\Expositiva y descriptiva', 'axente promotor'),
 (12, 0, 'Proyecto_Basico_def_trabajo_esp', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Basico def trabajo'),
 (12, 1, 'Proyecto_Basico_def_trabajo_gal', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Basico def trabajo'),
 (13, 0, 'Proyecto_Basico_datos_finca_esp', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Basico datos finca'),
 (13, 1, 'Proyecto_Basico_datos_finca_gal', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Basico datos finca'),
 (14, 0, 'Proy_Basico_programa_necesidades_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Basico programa necesidades'),
 (14, 1, 'Proy_Basico_programa_necesidades_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Basico programa necesidades'),
 (15, 0, 'solucion_adoptada_esp', '\01 Memoria\Expositiva y descriptiva', 'solucion adoptada'),
 (15, 1, 'solucion_adoptada_gal', '\01 Memoria\Expositiva y descriptiva', 'solucion adoptada'),
 (17, 0, 'FacturaHonorarios_esp', '\00 Documentos\Otros', 'FacturaHonorarios'),
 (17, 1, 'FacturaHonorarios_gal', '\00 Documentos\Otros', 'FacturaHonorarios'),
 (18, 0, 'comunicacion_encargo_esp', '\00 Documentos\Otros', 'comunicacion encargo'),
 (18, 1, 'comunicacion_encargo_gal', '\00 Documentos\Otros', 'comunicacion encargo'),
 (19, 0, 'reconocimiento_compatibilidad_esp', '\00 Documentos\Otros', 'reconocimiento compatibilidad'),
 (19, 1, 'reconocimiento_compatibilidad_gal', '\00 Documentos\Otros', 'reconocimiento compatibilidad'),
 (20, 0, 'planos_esp', '\02 Planos', 'planos'),
 (20, 1, 'planos_gal', '\02 Planos', 'planos'),
 (84, 0, 'planos_anteproxecto_esp', '\02 Planos', 'planos anteproxecto'),
 (84, 1, 'planos_anteproxecto_gal', '\02 Planos', 'planos anteproxecto'),
 (85, 0, 'planos_proxecto_basico_esp', '\02 Planos', 'planos proxecto basico'),
 (85, 1, 'planos_proxecto_basico_gal', '\02 Planos', 'planos proxecto basico'),
 (86, 0, 'planos_proxecto_execucion_esp', '\02 Planos', 'planos proxecto execucion'),
 (86, 1, 'planos_proxecto_execucion_gal', '\02 Planos', 'planos proxecto execucion'),
 (124, 0, 'planos_libro_edificio_esp', '\02 Planos', 'planos libro edificio'),
 (124, 1, 'planos_libro_edificio_gal', '\02 Planos', 'planos libro edificio'),
 (21, 0, 'Proy_Bas_orzamento_esp', '\01 Memoria\Presupuesto', 'Proy Bas orzamento'),
 (21, 1, 'Proy_Bas_orzamento_gal', '\01 Memoria\Presupuesto', 'Proy Bas orzamento'),
 (23, 0, 'Proy_Basi_normativa_urbanistica_valencia_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Basi normativa urbanistica valencia'),
 (23, 1, 'Proy_Basi_normativa_urbanistica_valencia_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Basi normativa urbanistica valencia'),
 (24, 0, 'Proy_Basico_param_prev_tecn_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Basico param prev tecn'),
 (24, 1, 'Proy_Basico_param_prev_tecn_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Basico param prev tecn'),
 (25, 0, 'normativa_oblig_cump_esp', '\01 Memoria\Justificativa', 'normativa oblig cump'),
 (25, 1, 'normativa_oblig_cump_gal', '\01 Memoria\Justificativa', 'normativa oblig cump'),
 (26, 0, 'instal_cpi_esp', '\01 Memoria\Justificativa', 'instal cpi'),
 (26, 1, 'instal_cpi_gal', '\01 Memoria\Justificativa', 'instal cpi'),
 (27, 0, 'Proyecto_Basico_habitabilidad_viviendas_galicia_esp', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Basico habitabilidad viviendas galicia'),
 (27, 1, 'Proyecto_Basico_habitabilidad_viviendas_galicia_gal', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Basico habitabilidad viviendas galicia'),
 (30, 0, 'Proy_Ejecucion_sistema_estructural_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion sistema estructural'),
 (30, 1, 'Proy_Ejecucion_sistema_estructural_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion sistema estructural'),
 (31, 0, 'caracteristicas_cons_esp', '\01 Memoria\Expositiva y descriptiva', 'caracteristicas cons'),
 (31, 1, 'caracteristicas_cons_gal', '\01 Memoria\Expositiva y descriptiva', 'caracteristicas cons'),
 (32, 0, 'instal_aguaf_esp', '\01 Memoria\Justificativa', 'instal aguaf'),
 (32, 1, 'instal_aguaf_gal', '\01 Memoria\Justificativa', 'instal aguaf'),
 (33, 0, 'Auga_Quente_esp', '\01 Memoria\Justificativa', 'Auga Quente'),
 (33, 1, 'Auga_Quente_gal', '\01 Memoria\Justificativa', 'Auga Quente'),
 (34, 0, 'instal_saneamiento_esp', '\01 Memoria\Justificativa', 'instal saneamiento'),
 (34, 1, 'instal_saneamiento_gal', '\01 Memoria\Justificativa', 'instal saneamiento'),
 (35, 0, 'instal_calefaccion_CT79_esp', '\01 Memoria\Expositiva y descriptiva', 'instal calefaccion CT79'),
 (35, 1, 'instal_calefaccion_CT79_gal', '\01 Memoria\Expositiva y descriptiva', 'instal calefaccion CT79'),
 (36, 0, 'instal_electricidad_esp', '\01 Memoria\Justificativa', 'instal electricidad'),
 (36, 1, 'instal_electricidad_gal', '\01 Memoria\Justificativa', 'instal electricidad'),
 (37, 0, 'instal_teleco_esp', '\01 Memoria\Justificativa', 'instal teleco'),
 (37, 1, 'instal_teleco_gal', '\01 Memoria\Justificativa', 'instal teleco'),
 (38, 0, 'ficha_esp', '\01 Memoria\Justificativa', 'ficha'),
 (38, 1, 'ficha_gal', '\01 Memoria\Justificativa', 'ficha'),
 (39, 0, 'ficha_acustica_esp', '\01 Memoria\Justificativa', 'ficha acustica'),
 (39, 1, 'ficha_acustica_gal', '\01 Memoria\Justificativa', 'ficha acustica'),
 (40, 0, 'contaminacion_acus_regulacion_esp', '\01 Memoria\Justificativa', 'contaminacion acus regulacion'),
 (40, 1, 'contaminacion_acus_regulacion_gal', '\01 Memoria\Justificativa', 'contaminacion acus regulacion'),
 (43, 0, 'estudio_bas_seguridad_salud_esp', '\01 Memoria\Justificativa', 'estudio bas seguridad salud'),
 (43, 1, 'estudio_bas_seguridad_salud_gal', '\01 Memoria\Justificativa', 'estudio bas seguridad salud'),
 (44, 0, 'Proyecto_Ejecucion_pliego_generales_esp', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Ejecucion pliego generales'),
 (44, 1, 'Proyecto_Ejecucion_pliego_generales_gal', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Ejecucion pliego generales'),
 (45, 0, 'Proyecto_Ejecucion_pliego_particulares_esp', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Ejecucion pliego particulares'),
 (45, 1, 'Proyecto_Ejecucion_pliego_particulares_gal', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Ejecucion pliego particulares'),
 (47, 0, 'doc_loe2_esp', '\00 Documentos\Documentos LOE', 'doc loe2'),
 (47, 1, 'doc_loe2_gal', '\00 Documentos\Documentos LOE', 'doc loe2'),
 (48, 0, 'doc_loe3_esp', '\00 Documentos\Documentos LOE', 'doc loe3'),
 (48, 1, 'doc_loe3_gal', '\00 Documentos\Documentos LOE', 'doc loe3'),
 (49, 0, 'doc_loe4_esp', '\00 Documentos\Documentos LOE', 'doc loe4'),
 (49, 1, 'doc_loe4_gal', '\00 Documentos\Documentos LOE', 'doc loe4'),
 (50, 0, 'doc_loe5_esp', '\00 Documentos\Documentos LOE', 'doc loe5'),
 (50, 1, 'doc_loe5_gal', '\00 Documentos\Documentos LOE', 'doc loe5'),
 (51, 0, 'doc_loe6_esp', '\00 Documentos\Documentos LOE', 'doc loe6'),
 (51, 1, 'doc_loe6_gal', '\00 Documentos\Documentos LOE', 'doc loe6'),
 (52, 0, 'doc_loe7_esp', '\00 Documentos\Documentos LOE', 'doc loe7'),
 (52, 1, 'doc_loe7_gal', '\00 Documentos\Documentos LOE', 'doc loe7'),
 (53, 0, 'doc_loe8_esp', '\00 Documentos\Documentos LOE', 'doc loe8'),
 (53, 1, 'doc_loe8_gal', '\00 Documentos\Documentos LOE', 'doc loe8'),
 (54, 0, 'doc_loe9_esp', '\00 Documentos\Documentos LOE', 'doc loe9'),
 (54, 1, 'doc_loe9_gal', '\00 Documentos\Documentos LOE', 'doc loe9'),
 (55, 0, 'doc_loe10_esp', '\00 Documentos\Documentos LOE', 'doc loe10'),
 (55, 1, 'doc_loe10_gal', '\00 Documentos\Documentos LOE', 'doc loe10'),
 (57, 0, 'ficha_estadistica_edificacion_esp', '\00 Documentos\Otros', 'ficha estadistica edificacion'),
 (57, 1, 'ficha_estadistica_edificacion_gal', '\00 Documentos\Otros', 'ficha estadistica edificacion'),
 (58, 0, 'Proyecto_Basico_equipamiento_urbano_esp', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Basico equipamiento urbano'),
 (58, 1, 'Proyecto_Basico_equipamiento_urbano_gal', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Basico equipamiento urbano'),
 (59, 0, 'Proyecto_Basico_servidumbres_aparentes_esp', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Basico servidumbres aparentes'),
 (59, 1, 'Proyecto_Basico_servidumbres_aparentes_gal', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Basico servidumbres aparentes'),
 (62, 0, 'DB_SU_esp', '\01 Memoria\Justificativa', 'DB SU'),
 (62, 1, 'DB_SU_gal', '\01 Memoria\Justificativa', 'DB SU'),
 (65, 0, 'DB_SI_esp', '\01 Memoria\Justificativa', 'DB SI'),
 (65, 1, 'DB_SI_gal', '\01 Memoria\Justificativa', 'DB SI'),
 (67, 0, 'Proyecto_Basico_antecendentes_esp', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Basico antecendentes'),
 (67, 1, 'Proyecto_Basico_antecendentes_gal', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Basico antecendentes'),
 (68, 0, 'Proy_Basico_definicion_finca_e_entorno_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Basico definicion finca e entorno'),
 (68, 1, 'Proy_Basico_definicion_finca_e_entorno_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Basico definicion finca e entorno'),
 (69, 0, 'DB_HE_esp', '\01 Memoria\Justificativa', 'DB HE'),
 (69, 1, 'DB_HE_gal', '\01 Memoria\Justificativa', 'DB HE'),
 (70, 0, 'Proy_Basico_memoria_constructiva_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Basico memoria constructiva'),
 (70, 1, 'Proy_Basico_memoria_constructiva_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Basico memoria constructiva'),
 (71, 0, 'Proy_Ejecucion_envolvinte_compartimentacion_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion envolvinte compartimentacion'),
 (71, 1, 'Proy_Ejecucion_envolvinte_compartimentacion_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion envolvinte compartimentacion'),
 (72, 0, 'Proy_Ejecucion_acabados_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion acabados'),
 (72, 1, 'Proy_Ejecucion_acabados_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion acabados'),
 (80, 0, 'Proy_Ejecucion_ctrl_calidade_galicia_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion ctrl calidade galicia'),
 (80, 1, 'Proy_Ejecucion_ctrl_calidade_galicia_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion ctrl calidade galicia'),
 (81, 0, 'Proy_Ejecucion_control_obra_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion control obra'),
 (81, 1, 'Proy_Ejecucion_control_obra_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion control obra'),
 (82, 0, 'Proy_Basico_requisitos_basicos_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Basico requisitos basicos'),
 (82, 1, 'Proy_Basico_requisitos_basicos_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Basico requisitos basicos'),
 (83, 0, 'instal_calefaccion_CTE_esp', '\01 Memoria\Justificativa', 'instal calefaccion CTE'),
 (83, 1, 'instal_calefaccion_CTE_gal', '\01 Memoria\Justificativa', 'instal calefaccion CTE'),
 (87, 0, 'Proy_Basico_sustentacion_do_edificio_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Basico sustentacion do edificio'),
 (87, 1, 'Proy_Basico_sustentacion_do_edificio_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Basico sustentacion do edificio'),
 (88, 0, 'DB_HS_esp', '\01 Memoria\Justificativa', 'DB HS'),
 (88, 1, 'DB_HS_gal', '\01 Memoria\Justificativa', 'DB HS'),
 (89, 0, 'DB_SE_esp', '\01 Memoria\Justificativa', 'DB SE'),
 (89, 1, 'DB_SE_gal', '\01 Memoria\Justificativa', 'DB SE'),
 (90, 0, 'Proy_Ejecucion_sistema_estructural_CTE_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion sistema estructural CTE'),
 (90, 1, 'Proy_Ejecucion_sistema_estructural_CTE_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion sistema estructural CTE'),
 (91, 0, 'cumplimiento_CTE_esp', '\01 Memoria\Expositiva y descriptiva', 'cumplimiento CTE'),
 (91, 1, 'cumplimiento_CTE_gal', '\01 Memoria\Expositiva y descriptiva', 'cumplimiento CTE'),
 (92, 0, 'Proy_Ejecucion_sistema_acodicionamento_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion sistema acodicionamento'),
 (92, 1, 'Proy_Ejecucion_sistema_acodicionamento_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion sistema acodicionamento'),
 (93, 0, 'Proyecto_Ejecucion_pliego_CTE_esp', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Ejecucion pliego CTE'),
 (93, 1, 'Proyecto_Ejecucion_pliego_CTE_gal', '\01 Memoria\Expositiva y descriptiva', 'Proyecto Ejecucion pliego CTE'),
 (94, 0, 'Proy_Ejecucion_Pliego_cond_Seg_Sal_esp', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion Pliego cond Seg Sal'),
 (94, 1, 'Proy_Ejecucion_Pliego_cond_Seg_Sal_gal', '\01 Memoria\Expositiva y descriptiva', 'Proy Ejecucion Pliego cond Seg Sal'),
 (100, 0, 'DB_HS_S1_esp', '\01 Memoria\Justificativa', 'DB HS S1'),
 (100, 1, 'DB_HS_S1_gal', '\01 Memoria\Justificativa', 'DB HS S1'),
 (101, 0, 'DB_HS_S2_esp', '\01 Memoria\Justificativa', 'DB HS S2'),
 (101, 1, 'DB_HS_S2_gal', '\01 Memoria\Justificativa', 'DB HS S2'),
 (102, 0, 'DB_HS_S3_esp', '\01 Memoria\Justificativa', 'DB HS S3'),
 (102, 1, 'DB_HS_S3_gal', '\01 Memoria\Justificativa', 'DB HS S3'),
 (103, 0, 'DB_HS_S4_esp', '\01 Memoria\Justificativa', 'DB HS S4'),
 (103, 1, 'DB_HS_S4_gal', '\01 Memoria\Justificativa', 'DB HS S4'),
 (105, 0, 'LE_Proyecto_esp', '\00 Documentos\Libro Edificio', 'LE Proyecto'),
 (105, 1, 'LE_Proyecto_gal', '\00 Documentos\Libro Edificio', 'LE Proyecto'),
 (106, 0, 'LE_Agentes_esp', '\00 Documentos\Libro Edificio', 'LE Agentes'),
 (106, 1, 'LE_Agentes_gal', '\00 Documentos\Libro Edificio', 'LE Agentes'),
 (108, 0, 'LE_InstalacionTermica_esp', '\00 Documentos\Libro Edificio', 'LE InstalacionTermica'),
 (108, 1, 'LE_InstalacionTermica_gal', '\00 Documentos\Libro Edificio', 'LE InstalacionTermica'),
 (112, 0, 'LE_SituacionJuridica_esp', '\00 Documentos\Libro Edificio', 'LE SituacionJuridica'),
 (112, 1, 'LE_SituacionJuridica_gal', '\00 Documentos\Libro Edificio', 'LE SituacionJuridica'),
 (113, 0, 'LE_DatosTecnicos_esp', '\00 Documentos\Libro Edificio', 'LE DatosTecnicos'),
 (113, 1, 'LE_DatosTecnicos_gal', '\00 Documentos\Libro Edificio', 'LE DatosTecnicos'),
 (114, 0, 'LE_Manual_Uso_esp', '\01 Memoria\Expositiva y descriptiva', 'LE Manual Uso'),
 (114, 1, 'LE_Manual_Uso_gal', '\01 Memoria\Expositiva y descriptiva', 'LE Manual Uso'),
 (115, 0, 'LE_Manual_mantemento_esp', '\01 Memoria\Expositiva y descriptiva', 'LE Manual mantemento'),
 (115, 1, 'LE_Manual_mantemento_gal', '\01 Memoria\Expositiva y descriptiva', 'LE Manual mantemento'),
 (116, 0, 'LE_Certificacion_Proyecto_esp', '\00 Documentos\Libro Edificio', 'LE Certificacion Proyecto'),
 (116, 1, 'LE_Certificacion_Proyecto_gal', '\00 Documentos\Libro Edificio', 'LE Certificacion Proyecto'),
 (118, 0, 'LE_Certificacion_Edificio_Terminado_esp', '\00 Documentos\Libro Edificio', 'LE Certificacion Edificio Terminado'),
 (118, 1, 'LE_Certificacion_Edificio_Terminado_gal', '\00 Documentos\Libro Edificio', 'LE Certificacion Edificio Terminado'),
 (122, 0, 'LE_Xestion_Residuos_esp', '\00 Documentos\Libro Edificio', 'LE Xestion Residuos'),
 (122, 1, 'LE_Xestion_Residuos_gal', '\00 Documentos\Libro Edificio', 'LE Xestion Residuos'),
 (125, 0, 'proy_ejec_PGCTE_esp', '\01 Memoria\Expositiva y descriptiva', 'proy ejec PGCTE'),
 (125, 1, 'proy_ejec_PGCTE_gal', '\01 Memoria\Expositiva y descriptiva', 'proy ejec PGCTE'),
 (126, 0, 'DB_HR_esp', '\01 Memoria\Justificativa', 'DB HR'),
 (126, 1, 'DB_HR_gal', '\01 Memoria\Justificativa', 'DB HR');
INSERT INTO Documentos_proyecto_basico (MENU, ORDEN, orden_memoria, Id_form) VALUES
 ('proxecto_basico', 1, 1, 67),
 ('proxecto_basico', 1, 2, 12),
 ('proxecto_basico', 1, 3, 13),
 ('proxecto_basico', 1, 4, 68),
 ('proxecto_basico', 1, 5, 58),
 ('proxecto_basico', 1, 6, 59),
 ('proxecto_basico', 1, 7, 14),
 ('proxecto_basico', 1, 8, 15),
 ('proxecto_basico', 1, 9, 91),
 ('proxecto_basico', 1, 10, 82),
 ('proxecto_basico', 1, 11, 87),
 ('proxecto_basico', 1, 12, 24),
 ('proxecto_basico', 1, 13, 23),
 ('proxecto_basico', 1, 14, 27),
 ('proxecto_basico', 1, 15, 25),
 ('proxecto_basico', 1, 16, 26),
 ('proxecto_basico', 1, 17, 65),
 ('proxecto_basico', 1, 18, 21);
INSERT INTO Documentos_proyecto_ejecucion (MENU, ORDEN, orden_memoria, Id_form) VALUES
 ('proxecto_execucion', 1, 1, 70),
 ('proxecto_execucion', 1, 2, 71),
 ('proxecto_execucion', 1, 3, 72),
 ('proxecto_execucion', 1, 4, 30),
 ('proxecto_execucion', 1, 5, 92),
 ('proxecto_execucion', 1, 6, 32),
 ('proxecto_execucion', 1, 7, 33),
 ('proxecto_execucion', 1, 8, 34),
 ('proxecto_execucion', 1, 9, 36),
 ('proxecto_execucion', 1, 10, 83),
 ('proxecto_execucion', 1, 11, 35),
 ('proxecto_execucion', 1, 12, 69),
 ('proxecto_execucion', 1, 13, 88),
 ('proxecto_execucion', 1, 14, 100),
 ('proxecto_execucion', 1, 15, 101),
 ('proxecto_execucion', 1, 16, 102),
 ('proxecto_execucion', 1, 17, 103),
 ('proxecto_execucion', 1, 18, 62),
 ('proxecto_execucion', 1, 19, 89),
 ('proxecto_execucion', 1, 20, 126),
 ('proxecto_execucion', 1, 21, 43),
 ('proxecto_execucion', 1, 22, 44),
 ('proxecto_execucion', 1, 23, 45),
 ('proxecto_execucion', 1, 24, 93),
 ('proxecto_execucion', 1, 25, 94),
 ('proxecto_execucion', 1, 26, 125),
 ('proxecto_execucion', 1, 27, 80),
 ('proxecto_execucion', 1, 28, 81);
INSERT INTO Documentos_proyecto_basico_ejecucion (MENU, ORDEN, orden_memoria, Id_form) VALUES
 ('proxecto_basico_execucion', 1, 1, 67),
 ('proxecto_basico_execucion', 1, 2, 12),
 ('proxecto_basico_execucion', 1, 3, 13),
 ('proxecto_basico_execucion', 1, 4, 68),
 ('proxecto_basico_execucion', 1, 5, 58),
 ('proxecto_basico_execucion', 1, 6, 59),
 ('proxecto_basico_execucion', 1, 7, 14),
 ('proxecto_basico_execucion', 1, 8, 15),
 ('proxecto_basico_execucion', 1, 9, 91),
 ('proxecto_basico_execucion', 1, 10, 82),
 ('proxecto_basico_execucion', 1, 11, 87),
 ('proxecto_basico_execucion', 1, 12, 24),
 ('proxecto_basico_execucion', 1, 13, 23),
 ('proxecto_basico_execucion', 1, 14, 27),
 ('proxecto_basico_execucion', 1, 15, 25),
 ('proxecto_basico_execucion', 1, 16, 26),
 ('proxecto_basico_execucion', 1, 17, 65),
 ('proxecto_basico_execucion', 1, 18, 21),
 ('proxecto_basico_execucion', 1, 19, 70),
 ('proxecto_basico_execucion', 1, 20, 71),
 ('proxecto_basico_execucion', 1, 21, 72),
 ('proxecto_basico_execucion', 1, 22, 30),
 ('proxecto_basico_execucion', 1, 23, 92),
 ('proxecto_basico_execucion', 1, 24, 32),
 ('proxecto_basico_execucion', 1, 25, 33),
 ('proxecto_basico_execucion', 1, 26, 34),
 ('proxecto_basico_execucion', 1, 27, 36),
 ('proxecto_basico_execucion', 1, 28, 83),
 ('proxecto_basico_execucion', 1, 29, 35),
 ('proxecto_basico_execucion', 1, 30, 69),
 ('proxecto_basico_execucion', 1, 31, 88),
 ('proxecto_basico_execucion', 1, 32, 100),
 ('proxecto_basico_execucion', 1, 33, 101),
 ('proxecto_basico_execucion', 1, 34, 102),
 ('proxecto_basico_execucion', 1, 35, 103),
 ('proxecto_basico_execucion', 1, 36, 62),
 ('proxecto_basico_execucion', 1, 37, 89),
 ('proxecto_basico_execucion', 1, 38, 126),
 ('proxecto_basico_execucion', 1, 39, 43),
 ('proxecto_basico_execucion', 1, 40, 44),
 ('proxecto_basico_execucion', 1, 41, 45),
 ('proxecto_basico_execucion', 1, 42, 93),
 ('proxecto_basico_execucion', 1, 43, 94),
 ('proxecto_basico_execucion', 1, 44, 125),
 ('proxecto_basico_execucion', 1, 45, 80),
 ('proxecto_basico_execucion', 1, 46, 81);
INSERT INTO Documentos_estudio_previo (MENU, ORDEN, orden_memoria, Id_form) VALUES
 ('estudo_previo', 1, 1, 12),
 ('estudo_previo', 1, 2, 13),
 ('estudo_previo', 1, 3, 14),
 ('estudo_previo', 1, 4, 15),
 ('estudo_previo', 1, 5, 23),
 ('estudo_previo', 1, 6, 21);
INSERT INTO Documentos_anteproyecto (MENU, ORDEN, orden_memoria, Id_form) VALUES
 ('anteproxecto', 1, 1, 12),
 ('anteproxecto', 1, 2, 13),
 ('anteproxecto', 1, 3, 14),
 ('anteproxecto', 1, 4, 15),
 ('anteproxecto', 1, 5, 23),
 ('anteproxecto', 1, 6, 21);
INSERT INTO Documentos_planos (MENU, ORDEN, orden_memoria, Id_form) VALUES
 ('planos', 1, 1, 20),
 ('planos', 1, 2, 84),
 ('planos', 1, 3, 85),
 ('planos', 1, 4, 86),
 ('planos', 1, 5, 124);
INSERT INTO Documentos_otros_documentos (MENU, ORDEN, orden_memoria, Id_form) VALUES
 ('outros_documentos', 1, 1, 1),
 ('outros_documentos', 1, 2, 18),
 ('outros_documentos', 1, 3, 17),
 ('outros_documentos', 1, 4, 4),
 ('outros_documentos', 1, 5, 5),
 ('outros_documentos', 1, 6, 6),
 ('outros_documentos', 1, 7, 7),
 ('outros_documentos', 1, 8, 9),
 ('outros_documentos', 1, 9, 19),
 ('outros_documentos', 1, 10, 57),
 ('outros_documentos', 1, 11, 47),
 ('outros_documentos', 1, 12, 48),
 ('outros_documentos', 1, 13, 49),
 ('outros_documentos', 1, 14, 50),
 ('outros_documentos', 1, 15, 51),
 ('outros_documentos', 1, 16, 52),
 ('outros_documentos', 1, 17, 53),
 ('outros_documentos', 1, 18, 54),
 ('outros_documentos', 1, 19, 55);
INSERT INTO Documentos_libro_del_edificio (MENU, ORDEN, orden_memoria, Id_form) VALUES
 ('libro_edificio', 1, 1, 105),
 ('libro_edificio', 1, 2, 108),
 ('libro_edificio', 1, 3, 112),
 ('libro_edificio', 1, 4, 113),
 ('libro_edificio', 1, 5, 116),
 ('libro_edificio', 1, 6, 118),
 ('libro_edificio', 1, 7, 47),
 ('libro_edificio', 1, 8, 49),
 ('libro_edificio', 1, 9, 51),
 ('libro_edificio', 1, 10, 124),
 ('libro_edificio', 1, 11, 106),
 ('libro_edificio', 1, 12, 114),
 ('libro_edificio', 1, 13, 115);
CREATE TABLE tabla_portada (Id_form INT, Id_idioma INT, nom_archivo TEXT(255) COLLATE NOCASE, dir_archivo TEXT(255) COLLATE NOCASE, titulo TEXT(255) COLLATE NOCASE);
INSERT INTO tabla_portada (Id_form, Id_idioma, nom_archivo, dir_archivo, titulo) VALUES
 (1, 0, 'portada_estudo_previo_esp', '\01 Memoria\Portada', 'Estudio previo'),
 (1, 1, 'portada_estudo_previo_gal', '\01 Memoria\Portada', 'Estudo previo'),
 (2, 0, 'portada_anteproxecto_esp', '\01 Memoria\Portada', 'Anteproyecto'),
 (2, 1, 'portada_anteproxecto_gal', '\01 Memoria\Portada', 'Anteproxecto'),
 (3, 0, 'portada_proxecto_basico_esp', '\01 Memoria\Portada', 'Proyecto básico'),
 (3, 1, 'portada_proxecto_basico_gal', '\01 Memoria\Portada', 'Proxecto básico'),
 (4, 0, 'portada_proxecto_execucion_esp', '\01 Memoria\Portada', 'Proyecto de ejecución'),
 (4, 1, 'portada_proxecto_execucion_gal', '\01 Memoria\Portada', 'Proxecto de execución'),
 (5, 0, 'portada_proxecto_basico_execucion_esp', '\01 Memoria\Portada', 'Proyecto básico y de ejecución'),
 (5, 1, 'portada_proxecto_basico_execucion_gal', '\01 Memoria\Portada', 'Proxecto básico e de execución'),
 (7, 0, 'portada_planos_e_outros_documentos_esp', '\01 Memoria\Portada', 'Planos y otros documentos'),
 (7, 1, 'portada_planos_e_outros_documentos_gal', '\01 Memoria\Portada', 'Planos e outros documentos'),
 (9, 0, 'portada_libro_do_edificio_esp', '\01 Memoria\Portada', 'Libro del edificio'),
 (9, 1, 'portada_libro_do_edificio_gal', '\01 Memoria\Portada', 'Libro do edificio'),
 (6, 0, 'introduccion_esp', '\01 Memoria\Portada', 'Introducción'),
 (6, 1, 'introduccion_gal', '\01 Memoria\Portada', 'Introdución');
