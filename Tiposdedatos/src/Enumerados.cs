namespace Tipos_de_datos
{
    /// <summary>
    /// Enumerados holds no state; it only nests the enumerations the parts share. A value that a
    /// combo box index, a stored number or another form fixes is written out; the other members
    /// follow in the order their callers use them. Visual Basic callers bind to each name in any
    /// case, so every name stands once.
    /// </summary>
    public class Enumerados
    {
        /// <summary>
        /// The callers name no member; a field of this type holds the stored number, the index of
        /// its combo box where one shows it.
        /// </summary>
        public enum Actividade_do_sector
        {
        }

        /// <summary>
        /// Index into Control_Locais.C_TIPOS_RISCOS (220 normal, 221 special of little importance,
        /// 222 special important); the normal and the little important make a local a low or medium
        /// risk facility wherever a facility is built from it, the important one a high risk one.
        /// </summary>
        public enum Clasificacion_local
        {
            _220 = 0,
            _221,
            _222,
            clasif_especial_alto_1 = 0,
            clasif_especial_bajo_2 = 1,
            Local_de_publica_concurrencia = 0,
            O_outros = 1
        }

        /// <summary>
        /// Association code: funciones.ComprobaPermisoProxecto grants code c from bit c of the
        /// permission string, FormTipoObra lists code c at item c - 1, and Datos_Proyecto.colexio
        /// stores it.
        /// </summary>
        public enum Colegios_arquitectos
        {
            Galicia = 1,
            Cscae,
            Andalucia,
            Aragon,
            Asturias,
            Baleares,
            Canarias,
            Cantabria,
            Castilla_la_mancha,
            Castilla_leon_este,
            Cataluña,
            Ceuta,
            Extremadura,
            Leon,
            Madrid,
            Melilla,
            Murcia,
            La_rioja,
            ComunidadValencia,
            VascoNavarro,
            Almeria,
            Cadiz,
            Cordoba,
            Granada,
            Huelva,
            Jaen,
            Malaga,
            Sevilla,
            tortafen = Galicia,
            Arquitectos_Coruna = Galicia,
            A_andalucia = Andalucia,
            A_aragon = Aragon,
            A_astur = Asturias,
            A_baleares = Baleares,
            A_canarias = Canarias,
            A_cantabria = Cantabria,
            A_Mancha = Castilla_la_mancha,
            A_centro = Castilla_leon_este,
            A_catalunha = Cataluña,
            A_ceuta = Ceuta,
            A_Extremadura = Extremadura,
            A_Leon = Leon,
            A_madrid = Madrid,
            A_melilla = Melilla,
            A_murcia = Murcia,
            A_rioja = La_rioja,
            A_valencia = ComunidadValencia,
            A_vasco = VascoNavarro,
            COA_Andalucia = Andalucia,
            COA_Aragon = Aragon,
            COA_Asturias = Asturias,
            COA_Baleares = Baleares,
            COA_Canarias = Canarias,
            COA_Cantabria = Cantabria,
            COA_CMancha = Castilla_la_mancha,
            COA_Castilla_Leon_Este = Castilla_leon_este,
            COA_Cataluña = Cataluña,
            COA_Ceuta = Ceuta,
            COA_Extremadura = Extremadura,
            COA_Leon = Leon,
            COA_Madrid = Madrid,
            COA_Melilla = Melilla,
            COA_Murcia = Murcia,
            COA_La_Rioja = La_rioja,
            COA_Valencia = ComunidadValencia,
            COA_Vasco_Navarro = VascoNavarro,
            COA_Almeria = Almeria,
            COA_Cadiz = Cadiz,
            COA_Cordoba = Cordoba,
            COA_Granada = Granada,
            COA_Huelva = Huelva,
            COA_Jaen = Jaen,
            COA_Malaga = Malaga,
            COA_Sevilla = Sevilla,
            Catalunya = Cataluña,
            COAM = Madrid,
            VALENCIA = ComunidadValencia,
            A_Coruña = 29,
            Lugo,
            santiago,
            vigo,
            Compostela,
            COATG,
            Arquitectos,
            PORTUGAL,
            ALICANTE_CASTELLON
        }

        public enum DB_HE_peche_aire_exterior
        {
            muro,
            cuberta,
            solo
        }

        public enum DB_HE_peche_contacto_terreo
        {
            muro_con_cuberta_en_contacto,
            muro_contacto
        }

        public enum DB_HE_peche_solos
        {
            suelo_contactoterreno_posicion_horizontal_menos_05metro,
            suelo_contactoterreno_posicion_horizontal_mas_05metro_pla,
            suelo_contactospaciosnoacondicionados_camarasanitaria_si,
            suelo_contactospaciosnoacondicionados_camarasanitaria_no,
            suelo_contactoaireexterior,
            exterior,
            terreno,
            no_habitable,
            camara_sanitaria,
            espazo_no_habitable
        }

        /// <summary>
        /// The case number (1 to 3) of the checked radio.
        /// </summary>
        public enum DB_HE_peche_solos_espazos_no_habitables
        {
            Câmara_sanitaria_con_puerta_no_mejorable = 1,
            Acceso_a_piscina_Vestibulos_de_independencia_con_puertas_suficientes,
            Locales_no_habitables_con_huecos,
            tipo1 = 1,
            tipo2,
            tipo3
        }

        public enum DB_HE_peche_solos_illamento
        {
            horizontal,
            vertical
        }

        /// <summary>
        /// Form_DB_HE.Obter_Tipo_peche_creacion gives the first four names, the form then switches
        /// on the other four.
        /// </summary>
        public enum DB_HE_Tipo_Peche_creacion
        {
            Parede_contra_solo = 0,
            Parede_contra_teito_NC_VC,
            Parede_contra_garaxe,
            Tipos_envolventes,
            muro_baixa = Parede_contra_solo,
            muro_encontacto_terreo_baixa = Parede_contra_teito_NC_VC,
            suelo_baixa = Parede_contra_garaxe,
            huecos = Tipos_envolventes
        }

        public enum Enumerado_tipo_axente_LOE
        {
            Promotor,
            Proyectista,
            Constructor,
            DirectorObra,
            DirectorEjecucionObra,
            EntLabControlCalidad,
            Suministradores,
            PropietarioUsuario,
            OutrosAxentes
        }

        /// <summary>
        /// Item order of Ccf_p_minima_proxecto.
        /// </summary>
        public enum Escaleiras_Tipo_de_escaleira
        {
            No_protexida = 0,
            Protexida,
            Especialmente_protexida,
            Estanca
        }

        /// <summary>
        /// Item order of Ccf_tipo_de_evacuacion.
        /// </summary>
        public enum Escaleiras_Tipo_de_evacuacion
        {
            Ascendente = 0,
            Descendente,
            Protexida,
            Evacuacion_ascendente = Ascendente
        }

        /// <summary>
        /// Item order of Ccf_Uso_previsto_de_escaleira.
        /// </summary>
        public enum Escaleiras_Usos_previstos
        {
            Residencial_Vivienda = 0,
            Administrativo_Docente,
            Comercial_Pu_blica_concurrencia,
            Residencial_Publico,
            Hospitalario_Zonas_de_hospitalizacion_e_tratamiento_intensivo,
            Hospitalario_Outras_zonas,
            Aparcamiento,
            Administrativo2 = Administrativo_Docente,
            Comercial = Comercial_Pu_blica_concurrencia,
            Pública_concurrencia = Comercial_Pu_blica_concurrencia,
            Usos_restantes = Aparcamiento
        }

        /// <summary>
        /// Form_Calculo_Termico_Dos_Peches_CTE hands its value on to Form_datos_Condensaciones,
        /// which reads it under the second names.
        /// </summary>
        public enum Grafica_condensacion
        {
            Pior_CASO = 0,
            solo_Rsi,
            con_higrotermia,
            grafica = Pior_CASO,
            tabla_clima = solo_Rsi,
            puntual = con_higrotermia
        }

        /// <summary>
        /// The callers name no member; a field of this type holds the stored number, the index of
        /// its combo box where one shows it.
        /// </summary>
        public enum Material_da_seccion_transversal_do_sector
        {
        }

        /// <summary>
        /// The callers name no member; a field of this type holds the stored number, the index of
        /// its combo box where one shows it.
        /// </summary>
        public enum Material_incendiado_do_sector
        {
        }

        public enum mensaxes
        {
            ERROR_CARGA_CERRAMIENTOS = 99,
            ERROR_Abrindo_BD = 10
        }

        public enum Orientacion
        {
            Orientacion_Non_Establecida = 0,
            Non_Orientado
        }

        public enum Portas_de_evacuacion_num_persoas
        {
            persoas_ata_100,
            persoas_ata_200,
            persoas_ata_200_mais,
            persoas_ata_50
        }

        public enum Portas_de_evacuacion_tipo_de_manobra
        {
            persoa_,
            incorporados_elevadores,
            proteccion_electrica,
            proteccion_neumatica,
            proteccion_hidraulica,
            Proteccion_mecanica,
            Pole_de_emerxencia
        }

        public enum Portas_de_evacuacion_tipo_de_porta
        {
            Pivotantes,
            Correderas
        }

        /// <summary>
        /// Index of the recinto_uso_1 to recinto_uso_10 messages in ccf_tipo_uso (CTE DB-SI table
        /// 2.1 order), as the occupancy densities and evacuation lengths of the recinto controls
        /// read it.
        /// </summary>
        public enum recinto_tipo_de_uso
        {
            General = 0,
            Pública_concurrencia,
            Residencial_vivendas,
            Oficinas,
            Reunión,
            Sanitaria,
            Docente_primario,
            Parques_infantis,
            Comercial,
            ARCHIVOS_E_ALMACéNS,
            Aparcamento = 3,
            ND = 6,
            Ningun = 6,
            Residencial_vivenda = 1,
            Residencial_viviendas_reges_por_1978_estatal = 1,
            VIV = 1,
            Residencial_publico_Residencia_vivienda_hospedaxe_internado_G2 = 2,
            RPU = 2,
            DOCENTE_RESIDENCIAS_HABITACIóN = 2,
            Residencial_publico = 3,
            Aparcamiento_alternativo = 3,
            APARCADOR = 3,
            Administrativo = 4,
            Docente = 5,
            SANATORIAL_SOCCORIDO = 6,
            ASISTENCIAL = 6,
            Publica_concurrencia = 7,
            Pblc_concdta = 7,
            Publica_concurrencia_estacions_transporte = 7,
            Publica_concurrencia_Outros_excepto_comercial = 9,
            Outros = 9,
            INDUSTRIAL = 10
        }

        public enum recinto_tipo_saida
        {
            Generico
        }

        /// <summary>
        /// Index of the activity zone of a Docente recinto.
        /// </summary>
        public enum recinto_zona_actividade
        {
            primaria = 2,
            escuela_infantil
        }

        public enum Resistencia_ao_lume_dos_elementos_estructurais_do_sector
        {
            __FF,
            _Sin_Resistencia,
            __EI30,
            __EI60,
            __EI120
        }

        /// <summary>
        /// The callers name no member; a field of this type holds the stored number, the index of
        /// its combo box where one shows it.
        /// </summary>
        public enum resistencia_o_fogo_de_paredes_e_teitos
        {
        }

        /// <summary>
        /// The callers name no member; a field of this type holds the stored number, the index of
        /// its combo box where one shows it.
        /// </summary>
        public enum resistencia_o_fogo_de_portas
        {
        }

        /// <summary>
        /// The callers name no member; a field of this type holds the stored number, the index of
        /// its combo box where one shows it.
        /// </summary>
        public enum sector_usos_previstos
        {
        }

        /// <summary>
        /// 0 opens a new element, 1 an existing one (Form_Calculo_Termico_Dos_Peches).
        /// </summary>
        public enum tipo_acceso
        {
            nuevo = 0,
            modificar,
            acceso_comun = nuevo
        }

        /// <summary>
        /// The callers name no member; a field of this type holds the stored number, the index of
        /// its combo box where one shows it.
        /// </summary>
        public enum Tipo_aparcamento
        {
        }

        /// <summary>
        /// carga_termica 1 is high load and 2 low load; the low-load handlers pass Calor and the
        /// high-load ones Frio.
        /// </summary>
        public enum Tipo_carga_Termica
        {
            Alta = 1,
            Baixa,
            Baja = Baixa,
            Calor = Baixa,
            Frio = Alta
        }

        /// <summary>
        /// Default 1 (access) as in forms_comunes.form_cargar_material; the other names pair the
        /// general database (0) with the project's (1).
        /// </summary>
        public enum tipo_conexion
        {
            mysql = 0,
            access,
            Express,
            firebird,
            ACC = access,
            ambas = access,
            Global = 0,
            Proxecto,
            Proyecto = Proxecto,
            globales = Global,
            ESTUDO = Global,
            OBRA = Proxecto,
            Estudio_actual = Global,
            Catalogo_de_peches = Proxecto,
            central = Global,
            local = Proxecto,
            Conex_Access = Global,
            Conex_Bd_peche = Proxecto,
            CONEXION_BASE = Global,
            Constructor_de_Opacos = 2
        }

        /// <summary>
        /// The callers name no member; a field of this type holds the stored number, the index of
        /// its combo box where one shows it.
        /// </summary>
        public enum Tipo_de_dato_Altura_do_edificio
        {
        }

        /// <summary>
        /// The callers name no member; a field of this type holds the stored number, the index of
        /// its combo box where one shows it.
        /// </summary>
        public enum Tipo_de_dato_Clase_de_terreo
        {
        }

        /// <summary>
        /// Item order of Ccf_coef_permeabilidade; Clasificar (-1) is an element not classified yet.
        /// </summary>
        public enum Tipo_de_dato_Coeficiente_de_permeabilidade
        {
            Clasificar = -1,
            K_10_a_16 = 0,
            k_10_a_15,
            K_9,
            valores_menores_a = 0,
            valores_menores_b,
            valores_mayores
        }

        /// <summary>
        /// Item order of the grade combos ("1" to "5"); the grade is the value plus one.
        /// </summary>
        public enum Tipo_de_dato_Grado_impermeabilidade
        {
            Clasificar = -1,
            Grado1 = 0,
            Grado2,
            Grado3,
            Grado4,
            Grado5,
            Grado_1 = 0,
            Grado_2,
            Grado_3,
            Grado_4,
            Grado_5
        }

        /// <summary>
        /// Item order of Ccf_tipo_impermeabilizacion (interior, exterior, parcialmente estanco).
        /// </summary>
        public enum Tipo_de_dato_Impermeabilizacion
        {
            Interior_Armarios = 0,
            Exterior,
            Tipo_I2 = 0,
            Tipo_I2_mas_I3,
            Tipo_V1
        }

        /// <summary>
        /// Item order of Ccf_tipo_de_intervencion.
        /// </summary>
        public enum Tipo_de_dato_Intervencion_no_terreo
        {
            Clasificar = -1,
            ION_I = 0,
            ION_II,
            ION_III
        }

        /// <summary>
        /// Item order of Ccf_presencia_auga; Clasificar (-1) is an element not classified yet.
        /// </summary>
        public enum Tipo_de_dato_Presencia_auga
        {
            Clasificar = -1,
            Nula = 0,
            Baixa,
            Alta,
            pequena = 0,
            media,
            grande
        }

        /// <summary>
        /// Item order of the Si/No combos.
        /// </summary>
        public enum Tipo_de_dato_SI_NON
        {
            Si = 0,
            No
        }

        /// <summary>
        /// Item order of Ccf_tipo_solo.
        /// </summary>
        public enum Tipo_de_dato_Tipo_de_solo
        {
            Clasificar = -1,
            TS_I = 0,
            TS_II,
            TS_III
        }

        /// <summary>
        /// Item order of the wall type combos (gravedad, flexorresistente, pantalla).
        /// </summary>
        public enum Tipo_de_dato_Tipo_muro
        {
            Clasificar = -1,
            Rigido = 0,
            Flexorresistente,
            Flexorresistente_con_camara_ventilada,
            TM_I = 0,
            TM_II,
            TM_III
        }

        /// <summary>
        /// The callers name no member; a field of this type holds the stored number, the index of
        /// its combo box where one shows it.
        /// </summary>
        public enum Tipo_de_dato_Zona_eolica_CTE
        {
        }

        /// <summary>
        /// The callers name no member; a field of this type holds the stored number, the index of
        /// its combo box where one shows it.
        /// </summary>
        public enum Tipo_de_dato_Zona_pluviometrica
        {
        }

        public enum tipo_de_directorio_para_o_proxecto
        {
            nombre_fora_de_Configuracion,
            memoria_noutro_colexio,
            directorio_de_proxecto,
            directorio_admitido_que_estabiguo,
            direcotiorio_non_existente,
            directorio_valido,
            ruta_de_rede
        }

        /// <summary>
        /// 1 to 13 are the Tag values of the FormTipoObra radios.
        /// </summary>
        public enum Tipo_de_obras
        {
            vivienda = 1,
            edificios_de_oficinas,
            edificios_da_administracion,
            hoteis,
            Centro_de_ensino,
            Centros_sanitarios,
            Centros_socio_culturales,
            Centros_deportivos,
            Estacions,
            Equipamentos_en_medio_natural,
            locales_comercias,
            Centros_de_produccion_e_artes_gaficas,
            Naves_Industriales,
            Obra_existente,
            Nueva,
            casas_unifamiliares,
            vivendas_plurifamiliares,
            hospedaxes,
            residencias_de_anciaos_ou_persoas_dependentes,
            residencia_de_estudantes,
            hospitais,
            clinicas,
            garaxes,
            centros_comerciais,
            coliseos,
            centros_de_ocio,
            aparcamentos,
            Nova_Planta,
            _2180,
            _2183,
            _2201,
            _2202,
            _2203,
            Obra_nova,
            nueva_inspeccion,
            Centro_comercial,
            Estacion_de_transporte,
            Centros_de_traballo,
            Exposicion_e_congresos,
            Espectaculos_e_hosteleria,
            Sanitaria,
            Residencias,
            Hostaleria,
            Residencial_vivendas,
            Recreativo_lecer,
            Culto,
            Uso_docente_primario,
            Industrial_Almacen,
            Nova_rehabilitacion,
            VIV_PLURI_OBR_NUEVA,
            VIV_PLURI_HISTORICO,
            VIV_PLURI_DOTACION,
            VIV_UNIF_OBRANUEVA,
            VIV_UNIF_HISTORICO,
            TER_DOTACION,
            TER_ESPECIF_DOTACION,
            TER_OBR_NUEVA_DESCRIP,
            APARC_DOTACION,
            COMERC_DOTACION,
            CONCEP_DOTACION,
            HOSP_DOTACION,
            IND_DOTACION,
            XERAL,
            ampliacion_a_cambiado_uso,
            vivenda,
            Reforma,
            ObxRef,
            Nova_construcion,
            Obra_Nueva,
            Residencial_público,
            Obras_e_edificacions,
            _vacio,
            Refoma_mayor,
            PISCINA,
            ALTERACION,
            Rehabilitacion_integral,
            Ampliacion,
            Proyectos_de_cambio_de_uso,
            Rehabilitar,
            Nueva_rehabilitacion_condificionada,
            VIVENDA_UNIFAMILIAR_MEDIANEIRA,
            VIVENDA_UNIFAMILIAR_AILADA,
            EDIFICIO_DE_VIVENDAS,
            ADMINISTRATIVO_PUBLICA_CONCURRENCIA,
            EDIFICIO_DE_VIVENDAS_EN_ALTURA,
            DOCENTE_HOSTALEIRO,
            Cambio_de_uso_caraterizante,
            Cambio_de_uso,
            Ninguna,
            Rehabilitacion,
            Obra_Nova_de_ampliacion_de_instalacion_existente,
            OALT,
            OALC,
            OPLT,
            PIST,
            OE_Sin_soportes_sin_malla_contra_pajaros,
            Sin_soportes_con_malla_contra_pajaros,
            OE_Con_soportes_sin_malla_contra_pajaros,
            OE_Con_soportes_con_malla_contra_pajaros,
            normal,
            ObraNueva,
            RHU,
            Terowa,
            Catalogados,
            Rehabilitacion_parcial,
            Neutra,
            Basico,
            Ejecucion,
            Final,
            BAJANTES,
            SANEAMENTO,
            REDE_AUGA,
            AMP_006,
            AMP_008,
            AMP_011,
            Nueva_edific,
            Nuevo,
            mixto,
            ampliacion_de_vivienda,
            reforma_de_vivienda,
            vivienda_de_nueva_construccion,
            Obras_de_edificios_pubLbics,
            RESIDENCIAL_PLURIFAMILIAR,
            Mantemento,
            RESIDENCIA_EN_RURAL,
            Edificio,
            Local,
            PARCIALMENTE_INTERVENIDO,
            INTEGRALMENTE_INTERVENIDO
        }

        public enum tipo_documento_arbol
        {
            Pliego_cond_tec = 0,
            Manual_Uso,
            Manual_mantemento,
            PCTE = Pliego_cond_tec,
            MU = Manual_Uso,
            MM = Manual_mantemento
        }

        /// <summary>
        /// A row the user adds (RECINTO_COMPROBAR_CTE) keeps the use combo of Publica_concurrencia.
        /// </summary>
        public enum Tipo_dotacion
        {
            O_XERAL = 0,
            Publica_concurrencia,
            REC,
            LOC,
            LRE,
            LOCAL_PREDEFINIDO,
            LOCAL_PREDEFINIDO_HOMOLOGADO,
            RECINTO_PREDEFINIDO,
            Aparcamiento_exterior,
            Aparcamiento_interior,
            Salas_de_maquinas_dentro_edificio_con_potencia_11,
            Subestacion_eléctrica,
            Ningunidentificado,
            RECINTO_COMPROBAR_CTE = Publica_concurrencia,
            Recinto = REC,
            Locales_de_riesgo_especial_baixo_ou_medio = LOC,
            Locales_de_riesgo_especial_alto = LRE
        }

        public enum tipo_estado_bd
        {
            C_bd_con_problemas,
            A_bd_aberta,
            B_bd_pechada,
            D_bd_non_existe
        }

        /// <summary>
        /// Item order of the Si/No combos of the facilities; the two facility builders give a local
        /// or recinto Facultativa or Non, and No_se_especifica or Sen_datos, in the same places.
        /// </summary>
        public enum Tipo_estado_dotacion
        {
            si = 0,
            no,
            no_procede,
            No_se_especifica,
            Non = no,
            Facultativa = no,
            NON_INSTALADO = no,
            NON_EXIXINTE = no_procede,
            Sen_datos = No_se_especifica
        }

        /// <summary>
        /// The sixteen envelope groups of the DB HE forms, with the codes
        /// Form_DB_HE.comprobar_valores_max_y_med_peches passes for them (1 to 16); every name a
        /// form or panel uses for a group has the group's code.
        /// </summary>
        public enum Tipo_Paramento_Peche
        {
            transmitancia_baixa = 0,
            MurosEste = 1,
            MurosOeste = 2,
            MurosSur = 3,
            MurosNorte = 4,
            MurosSuroeste = 5,
            MurosSureste = 6,
            MurosContraTerreno = 7,
            Suelos = 8,
            CubiertasLucernarios = 9,
            Lucernarios = 10,
            HuecosEste = 11,
            HuecosOeste = 12,
            HuecosSur = 13,
            HuecosNorte = 14,
            HuecosSuroeste = 15,
            HuecosSureste = 16,
            MurosN = MurosNorte,
            e_murosN = MurosNorte,
            muros_Norte = MurosNorte,
            Muro_Norte = MurosNorte,
            Fachada = MurosNorte,
            PAREDE_CONTRA_SOLO = MurosNorte,
            Muro_en_contacto_espacio_non_habitable_ven = MurosNorte,
            MurosE = MurosEste,
            e_murosE = MurosEste,
            muros_Este = MurosEste,
            Muro_Este = MurosEste,
            Peche_hoiza = MurosEste,
            PAREDE_CON_SOLO_FORXADO = MurosEste,
            Paramento = MurosEste,
            Muro_exterior = MurosEste,
            MurosO = MurosOeste,
            e_murosO = MurosOeste,
            muros_Oeste = MurosOeste,
            Muro_Oeste = MurosOeste,
            Forxado_cuberta = MurosOeste,
            PAREDE_CON_ESPACIO_SOBRE_TERREO = MurosOeste,
            MuroEspacioNo = MurosOeste,
            Muro_con_espacio_non_habitable = MurosOeste,
            MurosS = MurosSur,
            e_murosS = MurosSur,
            muros_Sur = MurosSur,
            Muro_Sur = MurosSur,
            Forxado_peche_hoiza = MurosSur,
            PAREDE_CONTRA_CUBERTA_INCLI_MEN_50 = MurosSur,
            Muro = MurosSur,
            MurosSE = MurosSureste,
            e_murosSE = MurosSureste,
            muros_SE = MurosSureste,
            Muro_Sureste = MurosSureste,
            Cuberta_inclinada = MurosSureste,
            PAREDE_CONTRA_CUBERTA_INCLI_MAI_50 = MurosSureste,
            Pechos_Verticales_aire = MurosSureste,
            MUROS_ALTERADOS = MurosSureste,
            MurosSO = MurosSuroeste,
            e_murosSO = MurosSuroeste,
            muros_SO = MurosSuroeste,
            Muro_Suroeste = MurosSuroeste,
            Cuberta_plana = MurosSuroeste,
            PAREDE_CONTRA_PELVA_DE_SOLAR = MurosSuroeste,
            Puente_Termico = MurosSuroeste,
            muro_ambiente_sup_ponte_termico_caixa_de_persiana = MurosSuroeste,
            MurosC_Ter = MurosContraTerreno,
            e_murosC_Ter = MurosContraTerreno,
            muros_compartimentacion_terreos = MurosContraTerreno,
            Muro_con_el_terreno = MurosContraTerreno,
            Peche_cuberta = MurosContraTerreno,
            PAREDE_CONTRA_TEITO_NC_VC = MurosContraTerreno,
            CTerrenoSuperior = MurosContraTerreno,
            MUROS_TERRENO = MurosContraTerreno,
            e_Suelos = Suelos,
            Suelo = Suelos,
            Solo_en_contacto_terreo = Suelos,
            PAREDE_CONTRA_GARAXE = Suelos,
            soleira = Suelos,
            Solo = Suelos,
            e_CubiertasLucernarios = CubiertasLucernarios,
            cubiertas_lucernarios = CubiertasLucernarios,
            Cubierta = CubiertasLucernarios,
            Solo_en_contacto_solo = CubiertasLucernarios,
            PAREDE_CONTRA_FOXO_XERAL = CubiertasLucernarios,
            coberta = CubiertasLucernarios,
            Cuberta = CubiertasLucernarios,
            e_Lucernarios = Lucernarios,
            Lucernario = Lucernarios,
            Solo_en_contacto_garaxe = Lucernarios,
            TERREO_SOBRE_SOLO = Lucernarios,
            paramento_solar = Lucernarios,
            HuecosN = HuecosNorte,
            e_huecosN = HuecosNorte,
            huecos_Norte = HuecosNorte,
            Particion_interior_forxado = HuecosNorte,
            TIPO_ENVOLVENTE = HuecosNorte,
            Piar_complexo = HuecosNorte,
            Lucernario_o_claraboya = HuecosNorte,
            HuecosE = HuecosEste,
            e_huecosE = HuecosEste,
            huecos_Este = HuecosEste,
            Particion_interior_vertical = HuecosEste,
            Esquina_Cerr_Exter = HuecosEste,
            Dintel__Padieira__arranque_arco_ = HuecosEste,
            Fachada_con_cámara = HuecosEste,
            HuecosO = HuecosOeste,
            e_huecosO = HuecosOeste,
            huecos_Oeste = HuecosOeste,
            Particion_interior_horizontal_pav = HuecosOeste,
            Paso_rugoso = HuecosOeste,
            Pilar = HuecosOeste,
            HuecosBajaCarga = HuecosOeste,
            HuecosS = HuecosSur,
            e_huecosS = HuecosSur,
            huecos_Sur = HuecosSur,
            Medianeria = HuecosSur,
            Separacion_VN = HuecosSur,
            hueco_fachada = HuecosSur,
            Huecos = HuecosSur,
            HuecosSE = HuecosSureste,
            e_huecosSE = HuecosSureste,
            huecos_SE = HuecosSureste,
            huecos_sureste = HuecosSureste,
            Particion_interior_vertical0 = HuecosSureste,
            Conexion_cubierta_fachada = HuecosSureste,
            peche_exterior_envolventes = HuecosSureste,
            HuecosSO = HuecosSuroeste,
            e_huecosSO = HuecosSuroeste,
            huecos_SO = HuecosSuroeste,
            Huecos_suroeste = HuecosSuroeste,
            Particion_interior_horizontal_cub = HuecosSuroeste,
            Conexion_solera_fachada = HuecosSuroeste,
            Ocos_SO = HuecosSuroeste,
            HUECOS_VIDRIO = HuecosSuroeste
        }

        /// <summary>
        /// The callers name no member; a field of this type holds the stored number, the index of
        /// its combo box where one shows it.
        /// </summary>
        public enum Tipos_de_alturas_de_evacuacion
        {
        }

        public enum tipos_de_usos
        {
            Servicio_Administrativo_Y_De_Gestion_De_Edificios_U_Oficinas_En_General
        }

        public enum Tipos_elementos_de_evacuacion
        {
            Pasos,
            Escaleira_protexida,
            Escaleira_no_protexida,
            Escaleira_especialmente_protexida,
            Escaleira_estanca,
            Porta
        }

        /// <summary>
        /// PanelGraficoPeches draws the temperature or the pressure scale; the forms choose them as
        /// centigrados and Kelvin.
        /// </summary>
        public enum unidades_termicas
        {
            temperatura = 0,
            Presion,
            centigrados = temperatura,
            Kelvin = Presion,
            kCal_H_M_C,
            SI,
            Imperial
        }

        /// <summary>
        /// Index into Control_Locais.C_TIPOS_USOS and the ccf_01 combo; eUso_local stores it.
        /// </summary>
        public enum Usos_dos_locales
        {
            _204 = 0,
            _205,
            _206,
            _207,
            _208,
            _209,
            _210,
            _211,
            _212,
            _213,
            _214,
            _215,
            _216,
            _217,
            _218,
            _219,
            locais_uso_16,
            locais_uso_17,
            locais_uso_18,
            locais_uso_19,
            locais_uso_20,
            locais_uso_21,
            locais_uso_22,
            locais_uso_23,
            Aparcamentos,
            Comercial,
            Sen_uso,
            Docente__baixas_ca1_persoa,
            Hospitalario_con_internamiento,
            Motor,
            Pública_con_ca200_persoas,
            Residencial_Público
        }

        public enum Usos_dos_locales_ventilacion
        {
            dormitorio
        }

        /// <summary>
        /// Ccf_uso item i stands for value i + 2; 0 and 1 are the special risk locals.
        /// </summary>
        public enum Usos_previstos_dotacion
        {
            LRE = 0,
            LOC_CRE_RIE_ESP_ALT,
            General,
            Residencial_vivienda,
            Administrativo,
            Residencial_publico,
            hospitalario,
            Docente,
            Comercial,
            Publica_concurrencia,
            Aparcamiento,
            Locales_de_riesgo_especial_alto = LRE,
            Locales_de_reisgo_especial_bujo_ou_medio = LOC_CRE_RIE_ESP_ALT,
            GEN = General,
            xeral = General,
            INDUSTRIAL = General,
            REC_VIV = Residencial_vivienda,
            VIVENDA = Residencial_vivienda,
            residencial_vivenda = Residencial_vivienda,
            REC_ADM = Administrativo,
            OFICINAS = Administrativo,
            TERCIARIO = Administrativo,
            REC_RES_PUB = Residencial_publico,
            RESIDENCIAL_PUBLICA = Residencial_publico,
            REC_DOC = Docente,
            REC_COM = Comercial,
            REC_PUB_CON = Publica_concurrencia,
            APARCAMENTO = Aparcamiento,
            REC_AP_SU_S_2 = Aparcamiento
        }
    }
}
