namespace Tipos_de_datos
{
    /// <summary>
    /// Enumerados nests the enumerations shared by every part.
    /// </summary>
    public class Enumerados
    {
        public enum Actividade_do_sector
        {
        }

        public enum Clasificacion_local
        {
            _220,
            _221,
            _222,
            clasif_especial_alto_1,
            clasif_especial_bajo_2,
            Local_de_publica_concurrencia,
            O_outros,
        }

        public enum Colegios_arquitectos
        {
            TORTAFEN,
            Cscae,
            A_andalucia,
            A_aragon,
            A_astur,
            A_baleares,
            A_canarias,
            A_cantabria,
            A_Mancha,
            A_centro,
            A_catalunha,
            A_ceuta,
            A_Extremadura,
            A_Leon,
            A_madrid,
            A_melilla,
            A_murcia,
            A_rioja,
            A_valencia,
            A_vasco,
            Almeria,
            Cadiz,
            Cordoba,
            Granada,
            Huelva,
            Jaen,
            Malaga,
            Sevilla,
            Galicia,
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
            COA_Andalucia,
            COA_Aragon,
            COA_Asturias,
            COA_Baleares,
            COA_Canarias,
            COA_Cantabria,
            COA_CMancha,
            COA_Castilla_Leon_Este,
            COA_Cataluña,
            COA_Ceuta,
            COA_Extremadura,
            COA_Leon,
            COA_Madrid,
            COA_Melilla,
            COA_Murcia,
            COA_La_Rioja,
            COA_Valencia,
            COA_Vasco_Navarro,
            COA_Almeria,
            COA_Cadiz,
            COA_Cordoba,
            COA_Granada,
            COA_Huelva,
            COA_Jaen,
            COA_Malaga,
            COA_Sevilla,
            A_Coruña,
            Lugo,
            COAM,
            VALENCIA,
            ALICANTE_CASTELLON,
            santiago,
            Catalunya,
            vigo,
            Arquitectos,
            PORTUGAL,
            Compostela,
            COATG,
            Arquitectos_Coruna,
        }

        public enum DB_HE_Tipo_Peche_creacion
        {
            Parede_contra_solo,
            Parede_contra_teito_NC_VC,
            Parede_contra_garaxe,
            Tipos_envolventes,
            muro_baixa,
            suelo_baixa,
            muro_encontacto_terreo_baixa,
            huecos,
        }

        public enum DB_HE_peche_aire_exterior
        {
            muro,
            cuberta,
            solo,
        }

        public enum DB_HE_peche_contacto_terreo
        {
            muro_con_cuberta_en_contacto,
            muro_contacto,
        }

        public enum DB_HE_peche_solos
        {
            exterior,
            terreno,
            no_habitable,
            suelo_contactoterreno_posicion_horizontal_menos_05metro,
            suelo_contactoterreno_posicion_horizontal_mas_05metro_pla,
            suelo_contactospaciosnoacondicionados_camarasanitaria_si,
            suelo_contactospaciosnoacondicionados_camarasanitaria_no,
            suelo_contactoaireexterior,
            camara_sanitaria,
            espazo_no_habitable,
        }

        public enum DB_HE_peche_solos_espazos_no_habitables
        {
            tipo1,
            tipo2,
            tipo3,
            Câmara_sanitaria_con_puerta_no_mejorable,
            Acceso_a_piscina_Vestibulos_de_independencia_con_puertas_suficientes,
            Locales_no_habitables_con_huecos,
        }

        public enum DB_HE_peche_solos_illamento
        {
            horizontal,
            vertical,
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
            OutrosAxentes,
        }

        public enum Escaleiras_Tipo_de_escaleira
        {
            Protexida,
            Especialmente_protexida,
            Estanca,
            No_protexida,
        }

        public enum Escaleiras_Tipo_de_evacuacion
        {
            Protexida,
            Evacuacion_ascendente,
            Ascendente,
            Descendente,
        }

        public enum Escaleiras_Usos_previstos
        {
            Residencial_vivienda,
            Administrativo2,
            Comercial,
            Pública_concurrencia,
            Usos_restantes,
            Aparcamiento,
            Administrativo_Docente,
            Comercial_Pu_blica_concurrencia,
            Residencial_Publico,
            Hospitalario_Zonas_de_hospitalizacion_e_tratamiento_intensivo,
            Hospitalario_Outras_zonas,
        }

        public enum Grafica_condensacion
        {
            solo_Rsi,
            con_higrotermia,
            Pior_CASO,
            grafica,
            tabla_clima,
            puntual,
        }

        public enum Material_da_seccion_transversal_do_sector
        {
        }

        public enum Material_incendiado_do_sector
        {
        }

        public enum Orientacion
        {
            Orientacion_Non_Establecida,
            Non_Orientado,
        }

        public enum Portas_de_evacuacion_num_persoas
        {
            persoas_ata_100,
            persoas_ata_200,
            persoas_ata_200_mais,
            persoas_ata_50,
        }

        public enum Portas_de_evacuacion_tipo_de_manobra
        {
            persoa_,
            incorporados_elevadores,
            proteccion_electrica,
            proteccion_neumatica,
            proteccion_hidraulica,
            Proteccion_mecanica,
            Pole_de_emerxencia,
        }

        public enum Portas_de_evacuacion_tipo_de_porta
        {
            Pivotantes,
            Correderas,
        }

        public enum Resistencia_ao_lume_dos_elementos_estructurais_do_sector
        {
            __FF,
            _Sin_Resistencia,
            __EI30,
            __EI60,
            __EI120,
        }

        public enum Tipo_Paramento_Peche
        {
            MurosNorte,
            MurosEste,
            MurosOeste,
            MurosSur,
            MurosSureste,
            MurosSuroeste,
            MurosContraTerreno,
            Suelos,
            CubiertasLucernarios,
            Lucernarios,
            HuecosNorte,
            HuecosEste,
            HuecosOeste,
            HuecosSur,
            HuecosSureste,
            HuecosSuroeste,
            Fachada,
            Peche_hoiza,
            Forxado_cuberta,
            Forxado_peche_hoiza,
            Cuberta_inclinada,
            Cuberta_plana,
            Peche_cuberta,
            Solo_en_contacto_terreo,
            Solo_en_contacto_solo,
            Solo_en_contacto_garaxe,
            Particion_interior_forxado,
            Particion_interior_vertical,
            Particion_interior_horizontal_pav,
            Medianeria,
            Particion_interior_vertical0,
            Particion_interior_horizontal_cub,
            MurosN,
            MurosE,
            MurosO,
            MurosS,
            MurosSE,
            MurosSO,
            MurosC_Ter,
            HuecosN,
            HuecosE,
            HuecosO,
            HuecosS,
            HuecosSE,
            HuecosSO,
            muros_Norte,
            muros_Este,
            muros_Oeste,
            muros_Sur,
            muros_SE,
            muros_SO,
            muros_compartimentacion_terreos,
            cubiertas_lucernarios,
            huecos_Norte,
            huecos_Este,
            huecos_Oeste,
            huecos_Sur,
            huecos_SE,
            huecos_SO,
            e_murosN,
            e_murosE,
            e_murosO,
            e_murosS,
            e_murosSE,
            e_murosSO,
            e_murosC_Ter,
            e_CubiertasLucernarios,
            e_Suelos,
            e_Lucernarios,
            e_huecosN,
            e_huecosE,
            e_huecosO,
            e_huecosS,
            e_huecosSE,
            e_huecosSO,
            transmitancia_baixa,
            TIPO_ENVOLVENTE,
            Esquina_Cerr_Exter,
            Paso_rugoso,
            Separacion_VN,
            Conexion_cubierta_fachada,
            Conexion_solera_fachada,
            PAREDE_CONTRA_SOLO,
            PAREDE_CON_SOLO_FORXADO,
            PAREDE_CON_ESPACIO_SOBRE_TERREO,
            PAREDE_CONTRA_CUBERTA_INCLI_MEN_50,
            PAREDE_CONTRA_CUBERTA_INCLI_MAI_50,
            PAREDE_CONTRA_PELVA_DE_SOLAR,
            PAREDE_CONTRA_TEITO_NC_VC,
            PAREDE_CONTRA_GARAXE,
            PAREDE_CONTRA_FOXO_XERAL,
            TERREO_SOBRE_SOLO,
            Muro_Norte,
            Muro_Este,
            Muro_Oeste,
            Muro_Sur,
            Muro_Sureste,
            Muro_Suroeste,
            Muro_con_el_terreno,
            Suelo,
            Cubierta,
            Lucernario,
            huecos_sureste,
            Huecos_suroeste,
            Pilar,
            Dintel__Padieira__arranque_arco_,
            Piar_complexo,
            paramento_solar,
            coberta,
            soleira,
            CTerrenoSuperior,
            Puente_Termico,
            Pechos_Verticales_aire,
            HuecosBajaCarga,
            Fachada_con_cámara,
            Lucernario_o_claraboya,
            Cuberta,
            Solo,
            Muro,
            Muro_exterior,
            Muro_en_contacto_espacio_non_habitable_ven,
            Muro_con_espacio_non_habitable,
            Ocos_SO,
            MuroEspacioNo,
            Paramento,
            peche_exterior_envolventes,
            Huecos,
            muro_ambiente_sup_ponte_termico_caixa_de_persiana,
            hueco_fachada,
            HUECOS_VIDRIO,
            MUROS_TERRENO,
            MUROS_ALTERADOS,
        }

        public enum Tipo_aparcamento
        {
        }

        public enum Tipo_carga_Termica
        {
            Alta,
            Baja,
            Calor,
            Frio,
            baixa,
        }

        public enum Tipo_de_dato_Altura_do_edificio
        {
        }

        public enum Tipo_de_dato_Clase_de_terreo
        {
        }

        public enum Tipo_de_dato_Coeficiente_de_permeabilidade
        {
            K_10_a_16,
            k_10_a_15,
            K_9,
            Clasificar,
            valores_menores_a,
            valores_menores_b,
            valores_mayores,
        }

        public enum Tipo_de_dato_Grado_impermeabilidade
        {
            Grado1,
            Grado2,
            Grado3,
            Grado4,
            Grado5,
            Clasificar,
            Grado_1,
            Grado_2,
            Grado_3,
            Grado_4,
            Grado_5,
        }

        public enum Tipo_de_dato_Impermeabilizacion
        {
            Tipo_I2,
            Tipo_I2_mas_I3,
            Tipo_V1,
            Exterior,
            Interior_Armarios,
        }

        public enum Tipo_de_dato_Intervencion_no_terreo
        {
            Clasificar,
            ION_I,
            ION_II,
            ION_III,
        }

        public enum Tipo_de_dato_Presencia_auga
        {
            Nula,
            Baixa,
            Alta,
            Clasificar,
            pequena,
            media,
            grande,
        }

        public enum Tipo_de_dato_SI_NON
        {
            No,
            Si,
        }

        public enum Tipo_de_dato_Tipo_de_solo
        {
            Clasificar,
            TS_I,
            TS_II,
            TS_III,
        }

        public enum Tipo_de_dato_Tipo_muro
        {
            Flexorresistente,
            Rigido,
            Flexorresistente_con_camara_ventilada,
            Clasificar,
            TM_I,
            TM_II,
            TM_III,
        }

        public enum Tipo_de_dato_Zona_eolica_CTE
        {
        }

        public enum Tipo_de_dato_Zona_pluviometrica
        {
        }

        public enum Tipo_de_obras
        {
            Obra_existente,
            Nueva,
            casas_unifamiliares,
            vivendas_plurifamiliares,
            hospedaxes,
            residencias_de_anciaos_ou_persoas_dependentes,
            residencia_de_estudantes,
            hoteis,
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
            vivienda,
            edificios_de_oficinas,
            edificios_da_administracion,
            Centro_de_ensino,
            Centros_sanitarios,
            Centros_socio_culturales,
            Centros_deportivos,
            Estacions,
            Equipamentos_en_medio_natural,
            locales_comercias,
            Centros_de_produccion_e_artes_gaficas,
            Naves_Industriales,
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
            INTEGRALMENTE_INTERVENIDO,
        }

        public enum Tipo_dotacion
        {
            RECINTO_COMPROBAR_CTE,
            O_XERAL,
            LOCAL_PREDEFINIDO,
            LOCAL_PREDEFINIDO_HOMOLOGADO,
            RECINTO_PREDEFINIDO,
            LOC,
            LRE,
            REC,
            Ningunidentificado,
            Publica_concurrencia,
            Aparcamiento_exterior,
            Salas_de_maquinas_dentro_edificio_con_potencia_11,
            Subestacion_eléctrica,
            Aparcamiento_interior,
            Recinto,
            Locales_de_riesgo_especial_baixo_ou_medio,
            Locales_de_riesgo_especial_alto,
        }

        public enum Tipo_estado_dotacion
        {
            NON_EXIXINTE,
            NON_INSTALADO,
            Sen_datos,
            Non,
            no,
            si,
            no_procede,
            Facultativa,
            No_se_especifica,
        }

        public enum Tipos_de_alturas_de_evacuacion
        {
        }

        public enum Tipos_elementos_de_evacuacion
        {
            Pasos,
            Escaleira_protexida,
            Escaleira_no_protexida,
            Escaleira_especialmente_protexida,
            Escaleira_estanca,
            Porta,
        }

        public enum Usos_dos_locales
        {
            locais_uso_22,
            locais_uso_16,
            locais_uso_18,
            _206,
            _204,
            _205,
            _210,
            _211,
            _213,
            _214,
            _215,
            _218,
            _219,
            locais_uso_17,
            _207,
            _209,
            _212,
            _216,
            _217,
            locais_uso_19,
            locais_uso_20,
            locais_uso_21,
            _208,
            locais_uso_23,
            Aparcamentos,
            Comercial,
            Sen_uso,
            Docente__baixas_ca1_persoa,
            Hospitalario_con_internamiento,
            Motor,
            Pública_con_ca200_persoas,
            Residencial_Público,
        }

        public enum Usos_dos_locales_ventilacion
        {
            dormitorio,
        }

        public enum Usos_previstos_dotacion
        {
            VIVENDA,
            TERCIARIO,
            aparcamento,
            comercial,
            OFICINAS,
            RESIDENCIAL_PUBLICA,
            INDUSTRIAL,
            LOC_CRE_RIE_ESP_ALT,
            LRE,
            REC_VIV,
            REC_RES_PUB,
            REC_AP_SU_S_2,
            REC_ADM,
            REC_DOC,
            REC_COM,
            REC_PUB_CON,
            GEN,
            xeral,
            residencial_vivenda,
            hospitalario,
            administrativo,
            residencial_publico,
            docente,
            publica_concurrencia,
            Residencial_vivienda,
            Aparcamiento,
            General,
            Locales_de_reisgo_especial_bujo_ou_medio,
            Locales_de_riesgo_especial_alto,
        }

        public enum mensaxes
        {
            ERROR_CARGA_CERRAMIENTOS,
            ERROR_Abrindo_BD,
        }

        public enum recinto_tipo_de_uso
        {
            Pública_concurrencia,
            Sanitaria,
            Residencial_vivendas,
            Parques_infantis,
            Reunión,
            Docente_primario,
            Oficinas,
            Aparcamento,
            VIV,
            RPU,
            Administrativo,
            Docente,
            Comercial,
            PUBLICA_CONCURRENCIA,
            General,
            Ningun,
            Outros,
            Residencial_publico,
            Residencial_vivenda,
            Pblc_concdta,
            DOCENTE_RESIDENCIAS_HABITACIóN,
            APARCADOR,
            SANATORIAL_SOCCORIDO,
            ASISTENCIAL,
            ARCHIVOS_E_ALMACéNS,
            INDUSTRIAL,
            Residencial_viviendas_reges_por_1978_estatal,
            Residencial_publico_Residencia_vivienda_hospedaxe_internado_G2,
            Aparcamiento_alternativo,
            Publica_concurrencia_estacions_transporte,
            ND,
            Publica_concurrencia_Outros_excepto_comercial,
        }

        public enum resistencia_o_fogo_de_paredes_e_teitos
        {
        }

        public enum resistencia_o_fogo_de_portas
        {
        }

        public enum sector_usos_previstos
        {
        }

        public enum tipo_acceso
        {
            nuevo,
            modificar,
            acceso_comun,
        }

        public enum tipo_conexion
        {
            Proyecto,
            access,
            firebird,
            mysql,
            Express,
            ambas,
            Conex_Access,
            Conex_Bd_peche,
            ACC,
            ESTUDO,
            OBRA,
            CONEXION_BASE,
            globales,
            proxecto,
            Constructor_de_Opacos,
            Estudio_actual,
            Catalogo_de_peches,
            central,
            local,
            Global,
        }

        public enum tipo_de_directorio_para_o_proxecto
        {
            nombre_fora_de_Configuracion,
            memoria_noutro_colexio,
            directorio_de_proxecto,
            directorio_admitido_que_estabiguo,
            direcotiorio_non_existente,
            directorio_valido,
            ruta_de_rede,
        }

        public enum tipo_documento_arbol
        {
            PCTE,
            MU,
            MM,
            Pliego_cond_tec,
            Manual_Uso,
            Manual_mantemento,
        }

        public enum tipo_estado_bd
        {
            C_bd_con_problemas,
            A_bd_aberta,
            B_bd_pechada,
            D_bd_non_existe,
        }

        public enum tipos_de_usos
        {
            Servicio_Administrativo_Y_De_Gestion_De_Edificios_U_Oficinas_En_General,
        }

        public enum unidades_termicas
        {
            Presion,
            temperatura,
            kCal_H_M_C,
            SI,
            Kelvin,
            centigrados,
            Imperial,
        }
    }
}
