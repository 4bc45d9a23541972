namespace Tipos_de_datos
{
    using System.Windows.Forms;
    using System.Xml;
    /// <summary>
    /// Estructuras holds no state; it only nests the record types. All of them are structs, so each
    /// assignment, parameter pass or array read copies the whole record. Array and object fields
    /// inside a record are references, so two copies still point at the same arrays, controls and
    /// nodes.
    /// </summary>
    public class Estructuras
    {
        /// <summary>
        /// The constructor does nothing. None of the nested types need an Estructuras instance to
        /// be used.
        /// </summary>
        public Estructuras()
        {
        }

        /// <summary>
        /// In default(peche), materiais is null and num_materiais is 0. Nothing in the struct keeps
        /// num_materiais equal to materiais.Length, so code looping over the layers has to choose
        /// one as the bound and guard against the null array.
        /// </summary>
        public struct peche
        {

            /// <summary>
            /// Nome do peche
            /// </summary>
            public string nome;
            /// <summary>
            /// Indicaa cantos materiais componen o grosor do peche (Interior-Exterior)
            /// </summary>
            public int num_materiais;
            /// <summary>
            /// Conductividade total do peche
            /// </summary>
            public double Kc;
            /// <summary>
            /// Espesor total do peche.
            /// </summary>
            public double He;
            /// <summary>
            /// Espesor total do peche (metros).
            /// </summary>
            public double Hi;
            /// <summary>
            /// Ruta da imaxe representativa do material.
            /// </summary>
            public string ruta_imaxe;
            /// <summary>
            /// Array cos materiais que compoden o peche
            /// </summary>
            public Estructuras.material[] materiais;
            /// <summary>
            /// Indica se é un peche modificado.
            /// </summary>
            public bool modificado;
            public bool vacio;
            /// <summary>
            /// creado is an int here, while peches_contacto_terreo, peches_solos and peches_ocos
            /// use a bool creado. It starts at 0.
            /// </summary>
            public int creado;
            /// <summary>
            /// The whole record: setting it replaces every field with those of the peche given, so a
            /// closure read from the database fills an array slot in place.
            /// </summary>
            public Estructuras.peche parametros
            {
                get { return this; }
                set { this = value; }
            }
        }

        public struct peches_contacto_terreo
        {
            public Estructuras.peche[] peches;
            public double profundidade_peche1;
            public double profundidade_peche2;
            public Enumerados.DB_HE_peche_contacto_terreo opcion;
            public bool creado;
        }

        public struct imaxes_peches
        {
            public string tag;
            public string ruta;
        }

        /// <summary>
        /// This record holds peche, peches_contacto_terreo, peches_solos and peches_ocos by value,
        /// so one copy carries all four nested records. The arrays inside them stay shared between
        /// copies.
        /// </summary>
        public struct paramentos_peches
        {
            public string sNome;
            public string sTipo;
            public double dArea;
            public string sNomePeche;
            public double dTransmitancia;
            /// <summary>
            /// This is an integer field, so a fractional value has to be converted before storage.
            /// A cast truncates toward zero: (int)12.9 stores 12.
            /// </summary>
            public int iPorcentajeHuecos;
            public double dFactorSolar;
            /// <summary>
            /// A copy of oPeche shares its materiais array with the original. Changing a layer
            /// through either one changes both, while changing a scalar such as Kc changes only the
            /// copy it was made on.
            /// </summary>
            public Estructuras.peche oPeche;
            public Estructuras.peches_contacto_terreo peche_contacto_terreo;
            public Estructuras.peches_solos peche_solos;
            public Estructuras.peches_ocos peches_ocos;
        }
        /// <summary>
        /// Estructura paramentos peches seleccionados
        /// </summary>
        public struct paramentos_peches_seleccionado
        {
            /// <summary>
            /// Indica unha nova forma de numerar as capas.
            /// </summary>
            public Enumerados.Tipo_Paramento_Peche sNombreGrupoParamentos;
            /// <summary>
            /// Indice do peche seleccionado.
            /// </summary>
            public int iParamentoSeleccionado;
        }

        public struct item_colexio
        {
            /// <summary>
            /// Nome das imaxes que componen os logos.
            /// </summary>
            public string item;
            /// <summary>
            /// Indica se a imaxe dos colexios debese mostrar.
            /// </summary>
            public bool valor;
            /// <summary>
            /// Nome da imaxe
            /// </summary>
            public string nome_imaxe;
            /// <summary>
            /// Tipo enumerado dos colexios
            /// </summary>
            public Enumerados.Colegios_arquitectos tipo_colexio;
        }

        /// <summary>
        /// resistividade is text while conductividade is a double. Only conductividade can be used
        /// in arithmetic without parsing.
        /// </summary>
        public struct material
        {
            /// <summary>
            /// Indica o nome do material, sen o número de referencia
            /// </summary>
            public string nome;
            /// <summary>
            /// Tipo modificar, DBHE ou DBSI
            /// </summary>
            public string tipo_material;
            /// <summary>
            /// Cor do material
            /// </summary>
            public System.Drawing.Color cor;
            /// <summary>
            /// Grosor do material do peche expresado en «mm»
            /// </summary>
            public double grosor;
            /// <summary>
            /// Indica se o material esta en norma, ou é un material modificado.
            /// </summary>
            public bool en_norma;
            /// <summary>
            /// Resistividade do material
            /// </summary>
            public string resistividade;
            /// <summary>
            /// Conductividade do material
            /// </summary>
            public double conductividade;
            /// <summary>
            /// No caso de non ser un material normalizado, o Boton haberá que capturalo.
            /// </summary>
            public System.Windows.Forms.Control boton;
            /// <summary>
            /// nom_control and id_boton are plain values beside the Control in boton. Nothing ties
            /// them to it, so they keep their values when boton is replaced.
            /// </summary>
            public string nom_control;
            public int id_boton;
            /// <summary>
            /// Bitmap is a disposable reference type. Every copy of the material points at the same
            /// Bitmap, so disposing it through one copy leaves the others holding a disposed image.
            /// </summary>
            public System.Drawing.Bitmap imagen;
            public bool modificado;
            public string textura;
            /// <summary>
            /// Indica se a "capa" do material que debeh pertencer ao peche está vacía.
            /// </summary>
            public bool vacio;
        }
        public struct peches_solos
        {
            public Enumerados.DB_HE_peche_solos opcion;
            public Enumerados.DB_HE_peche_solos_illamento posicion_illamento;
            public Estructuras.material material_illamento;
            /// <summary>
            /// The width is kept as text, unlike lonxitude, area and profundidade. It has to be
            /// parsed before it takes part in arithmetic, and a parse of empty or non-numeric text
            /// fails.
            /// </summary>
            public string ancho;
            public double lonxitude;
            public double area;
            public double profundidade;
            public peche peche;
            public bool creado;
            public Enumerados.DB_HE_peche_solos_espazos_no_habitables opcion_espazos_no_hab;
            public double area_interior;
            public double area_exterior;
            public int index_nivel_estanqueidad;
            public bool camara_sanitaria_condicion1;
            public bool camara_sanitaria_condicion2;
        }
        /// <summary>
        /// Psat and Pn are seven named slots each, not arrays. A loop over them has to map the
        /// numbers 1 to 7 onto the fields by hand, and a different count means new fields.
        /// </summary>
        public struct paramentos_condensaciones
        {
            public string sTipo;
            public bool boolPuente_termico;
            public int iHigrometria;
            public double dFrsi;
            public double dFrsmin;
            public double Psat_1;
            public double Psat_2;
            public double Psat_3;
            public double Psat_4;
            public double Psat_5;
            public double Psat_6;
            public double Psat_7;
            public double Pn_1;
            public double Pn_2;
            public double Pn_3;
            public double Pn_4;
            public double Pn_5;
            public double Pn_6;
            public double Pn_7;
        }

        public struct peches_ocos
        {
            public string nome;
            public Estructuras.peche[] peches;
            public double FM;
            public double Factor_sombra;
            public double g;
            public double Absortividad;
            public bool creado;
        }

        public struct temperatura_presion_localidad
        {
            public double T_localidad;
            public double T_Sat_localidad;
            public double P_localidad;
            public double P_Sat_localidad;
            public double Hr_localidad;
            public double T_capital;
            public double T_Sat_capital;
            public double P_capital;
            public double P_Sat_capital;
            public double Hr_capital;
            public int Altura_capital;
            public int Altura_localidade;

        }

        public struct radiador
        {
            public string marca;
            public string serie;
            public string modelo;
            public double cotas_en_mm_A;
            public double cotas_en_mm_B;
            public double cotas_en_mm_C;
            public double cotas_en_mm_D;
            public double capacidad_agua_l;
            public double peso_aprox_kg;
            public double kcal_por_elemento_50;
            public double kcal_por_elemento_60;
            public double exponente_n;
            public string imagen;
            public bool vacio;
        }

        public struct Tipo_local
        {
            public int ID_local;
            public string Nome_local;        
            public Enumerados.Usos_dos_locales eUso_local;
            public string sUso_local;
            public string sTamano_local;
            /// <summary>
            /// This is an int, not an enum like eUso_local, so any integer is accepted here.
            /// </summary>
            public int eTamano_local;
            public Enumerados.Clasificacion_local eClasificacion_local;
            public string sClasificacion_local;
            public bool Cumpre_condicions_local;
            public int posicion_local;
            public Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector eResistencia_local;
            public string sResistencia_local;
            public int Tempo_local;
            public bool bChequeado;
        }

        public struct Tipo_locais
        {
            /// <summary>
            /// Elements can be changed in place with Locais[i].campo = valor, because array
            /// elements are variables. Copying Locais[i] into a local, changing the local and not
            /// writing it back leaves the array as it was. The same holds for every array of
            /// records in this file.
            /// </summary>
            public Estructuras.Tipo_local[] Locais;
            /// <summary>
            /// This defaults to 0, which names an element only once Locais is non-null and
            /// non-empty. Check both before indexing with it. The other selected-position fields in
            /// this file follow the same rule.
            /// </summary>
            public int Posicion_local;
        }

        public struct Tipo_Item_local
        {
            public int iId;     // id do elemento
            public int iId_nivel; //id do nivel que pertence
            public string sNombre_local;
            public double dSuperficie_local;
            public double dSuperficie_comp_local;
            /// <summary>
            /// Esta variable indica qué tipo de calculo dos 2 tipos de dotacions para se fai a superficie do local.
            /// </summary>
            public int iPosicion;
            public bool bCheckeado;
        }

        /// <summary>
        /// vLocais holds Item_local, not Tipo_Item_local. The two types have different fields and
        /// cannot be assigned to each other.
        /// </summary>
        public struct Item_locais
        {
            public Estructuras.Item_local[] vLocais;
            public double dSupUtil;
            public int iPosicion_item_seleccionado;
        }

        /// <summary>
        /// Item_planta and Item_vivenda contain each other only through arrays:
        /// Item_vivendas.vVivendas and Item_plantas.vPlantas. That is what lets the structs nest.
        /// Copying a planta copies its surfaces and counters but shares those arrays.
        /// </summary>
        public struct Item_planta
        {
            public int iId_planta;
            public string sNome_planta;
            public double dSupUtil;
            public double dSupComputable;
            public double dSupConstruida;
            public int iPosicion;
            public Estructuras.Item_locais vLocais;
            public Estructuras.Item_vivendas vVivendas;
        }
        public struct Item_plantas
        {
            public Estructuras.Item_planta[] vPlantas;
            public int iPosicion_item_seleccionado;
        }

        public struct Item_local
        {
            public int iId_local;
            public string sNome_local;
            public double dSuperficie;
            public double dVolumen;
            public int iPosicion;
        }

        /// <summary>
        /// A copy of a vivenda shares its vLocais and vPlantas arrays with the original, as
        /// Item_planta does.
        /// </summary>
        public struct Item_vivenda
        {
            public int iId_vivenda;
            public string sNome_vivenda;
            public double dSupUtil;
            public double dSupComputable;
            public double dSupConstruida;
            public int iPosicion;
            public Estructuras.Item_locais vLocais;
            public Estructuras.Item_plantas vPlantas;
        }

        public struct Item_vivendas
        {
            public Estructuras.Item_vivenda[] vVivendas;
            public int iPosicion_item_seleccionado;
        }

        public struct Item_muro
        {
            public string Nome_muro;
            public bool bE_de_fabrica;
            public bool bE_in_situ;
            /// <summary>
            /// Each e-field here is followed by an s-field holding its text. They are separate
            /// fields, so whoever sets one has to set the other, or the stored choice and its text
            /// disagree. The same pairing runs through Item_solo, Item_fachada, Sector and the
            /// other records.
            /// </summary>
            public Enumerados.Tipo_de_dato_Tipo_muro eTipo_de_muro;
            public string sTipo_de_muro;            
            public Enumerados.Tipo_de_dato_Impermeabilizacion eTipo_impermeabilizacion_muro;
            public string sTipo_impermeabilizacion_muro;
            public Enumerados.Tipo_de_dato_Presencia_auga ePresencia_de_auga;
            public string sPresencia_de_auga;
            public Enumerados.Tipo_de_dato_Coeficiente_de_permeabilidade eCoeficiente_permeabilidade;
            public string sCoeficiente_permeabilidade;
            public string sGrado_impermeabilidade_CTE;            
            public Enumerados.Tipo_de_dato_Grado_impermeabilidade eGrado_impermeabilidade_muro;
            public string sGrado_impermeabilidade_muro;
            public bool bConstitucion_do_muro_C1;
            public string sConstitucion_do_muro_C1;
            public bool bConstitucion_do_muro_C2;
            public string sConstitucion_do_muro_C2;
            public bool bConstitucion_do_muro_C3;
            public string sConstitucion_do_muro_C3;
            public bool bImpermeabilizacion_do_muro_I1;
            public string sImpermeabilizacion_do_muro_I1;
            public bool bImpermeabilizacion_do_muro_I2;
            public string sImpermeabilizacion_do_muro_I2;
            public bool bImpermeabilizacion_do_muro_I3;
            public string sImpermeabilizacion_do_muro_I3;
            public bool bDrenaxe_evacuacion_do_muro_D1;
            public string sDrenaxe_evacuacion_do_muro_D1;
            public bool bDrenaxe_evacuacion_do_muro_D2;
            public string sDrenaxe_evacuacion_do_muro_D2;
            public bool bDrenaxe_evacuacion_do_muro_D3;
            public string sDrenaxe_evacuacion_do_muro_D3;
            public bool bDrenaxe_evacuacion_do_muro_D4;
            public string sDrenaxe_evacuacion_do_muro_D4;
            public bool bDrenaxe_evacuacion_do_muro_D5;
            public string sDrenaxe_evacuacion_do_muro_D5;
            public bool bVentilacion_camara_do_muro_V1;
            public string sVentilacion_camara_do_muro_V1;
            public string sCondicions_do_muro;
            public int iNumero_de_sotos;
            public int posicion;
        }

        

        public struct Item_muros
        {
            public Estructuras.Item_muro[] Muros;
            /// <summary>
            /// This follows the same rule as the other selected positions: it is 0 by default and
            /// valid only while Muros is non-empty.
            /// </summary>
            public int Posicion_muro_seleccionado;
        }

        /// <summary>
        /// Item_solo reuses the muro field names and the Tipo_muro enum but lacks I3, D5 and
        /// bE_de_fabrica, and adds P, S and a V group. Code shared with Item_muro cannot assume the
        /// same set of fields.
        /// </summary>
        public struct Item_solo
        {
            public string Nome_solo;
            public bool bE_in_situ;
            public Enumerados.Tipo_de_dato_Tipo_muro eTipo_de_muro;
            public string sTipo_de_muro;
            public Enumerados.Tipo_de_dato_Tipo_de_solo eTipo_de_solo;
            public string sTipo_de_solo;
            public Enumerados.Tipo_de_dato_Intervencion_no_terreo eTipo_intervencion_no_terreo;
            public string sTipo_intervencion_no_terreo;
            public Enumerados.Tipo_de_dato_Presencia_auga ePresencia_de_auga;
            public string sPresencia_de_auga;
            public Enumerados.Tipo_de_dato_Coeficiente_de_permeabilidade eCoeficiente_permeabilidade;
            public string sCoeficiente_permeabilidade;
            public string sGrado_impermeabilidade_CTE;
            public Enumerados.Tipo_de_dato_Grado_impermeabilidade eGrado_impermeabilidade_muro;
            public string sGrado_impermeabilidade_muro;
            public bool bConstitucion_do_muro_C1;
            public string sConstitucion_do_muro_C1;
            public bool bConstitucion_do_muro_C2;
            public string sConstitucion_do_muro_C2;
            public bool bConstitucion_do_muro_C3;
            public string sConstitucion_do_muro_C3;
            public bool bImpermeabilizacion_do_muro_I1;
            public string sImpermeabilizacion_do_muro_I1;
            public bool bImpermeabilizacion_do_muro_I2;
            public string sImpermeabilizacion_do_muro_I2;
            public bool bDrenaxe_evacuacion_do_muro_D1;
            public string sDrenaxe_evacuacion_do_muro_D1;
            public bool bDrenaxe_evacuacion_do_muro_D2;
            public string sDrenaxe_evacuacion_do_muro_D2;
            public bool bDrenaxe_evacuacion_do_muro_D3;
            public string sDrenaxe_evacuacion_do_muro_D3;
            public bool bDrenaxe_evacuacion_do_muro_D4;
            public string sDrenaxe_evacuacion_do_muro_D4;
            public bool bTratamento_pemimetrico_P1;
            public string sTratamento_pemimetrico_P1;
            public bool bTratamento_pemimetrico_P2;
            public string sTratamento_pemimetrico_P2;
            public bool bSelado_de_xuntas_S1;
            public string sSelado_de_xuntas_S1;
            public bool bSelado_de_xuntas_S2;
            public string sSelado_de_xuntas_S2;
            public bool bSelado_de_xuntas_S3;
            public string sSelado_de_xuntas_S3;
            public bool bVentilacion_camara_do_muro_V1;
            public string sVentilacion_camara_do_muro_V1;
            public string sCondicions_do_solo;
            public int posicion;
        }

        public struct Item_solos
        {
            public Estructuras.Item_solo[] Solos;
            public int Posicion_solo_seleccionado;
        }

        public struct Item_fachada
        {
            public string Nome_fachada;
            public Enumerados.Tipo_de_dato_Zona_pluviometrica eZona_pluviometrica;
            public string sZona_pluviometrica;
            public Enumerados.Tipo_de_dato_Clase_de_terreo eClase_de_terreo;
            public string sClase_de_terreo;
            /// <summary>
            /// This is kept only as text. Unlike the fields around it, it has no enum partner.
            /// </summary>
            public string sClase_de_entorno;
            public Enumerados.Tipo_de_dato_Zona_eolica_CTE eZona_eolica;
            public string sZona_eolica;
            public Enumerados.Tipo_de_dato_Altura_do_edificio eAltura_do_edificio;
            public string sAltura_do_edificio;
            /// <summary>
            /// This exposure grade and sGrao_impermeabilidade_CTE below are text-only fields with
            /// no enum partner.
            /// </summary>
            public string sGrao_de_exposicion_ao_vento;
            public string sGrao_impermeabilidade_CTE;
            public Enumerados.Tipo_de_dato_Grado_impermeabilidade eGrao_de_impermeabilidade;
            public string sGrao_de_impermeabilidade;
            public Enumerados.Tipo_de_dato_SI_NON eE_dunha_folla;
            public string sE_dunha_folla;
            public Enumerados.Tipo_de_dato_SI_NON eExiste_revestimento_exterior;
            public string sExiste_revestimento_exterior;
            public string sCondicions_da_solucion_da_fachada;
            public bool bResistencia_filtracion_barrera_B1;
            public string sResistencia_filtracion_barrera_B1;
            public bool bResistencia_filtracion_barrera_B2;
            public string sResistencia_filtracion_barrera_B2;
            public bool bResistencia_filtracion_barrera_B3;
            public string sResistencia_filtracion_barrera_B3;
            public bool bComposicion_da_folla_C1;
            public string sComposicion_da_folla_C1;
            public bool bComposicion_da_folla_C2;
            public string sComposicion_da_folla_C2;
            public bool bHigroscopicidade_do_material_H1;
            public string sHigroscopicidade_do_material_H1;            
            public bool bResistencia_filtracion_exterior_R1;
            public string sResistencia_filtracion_exterior_R1;
            public bool bResistencia_filtracion_exterior_R2;
            public string sResistencia_filtracion_exterior_R2;
            public bool bResistencia_filtracion_exterior_R3;
            public string sResistencia_filtracion_exterior_R3;
            public bool bResistencia_filtracion_juntas_J1;
            public string sResistencia_filtracion_juntas_J1;
            public bool bResistencia_filtracion_juntas_J2;
            public string sResistencia_filtracion_juntas_J2;
            public bool bResistencia_filtracion_revestimento_N1;
            public string sResistencia_filtracion_revestimento_N1;
            public bool bResistencia_filtracion_revestimento_N2;
            public string sResistencia_filtracion_revestimento_N2;
            public int posicion;
        }

        public struct Item_fachadas
        {
            public Estructuras.Item_fachada[] Fachadas;
            public int Posicion_fachada_seleccionada;
        }

        public struct DB_HE4_criterio_demanda
        {
            public string sCriterio_demanda;
            public string sUnidad_medida;
            public double dnumero_unidades;
            public double dLitros;
            public double dDemanda;
            public int posicion;
            public double dTemp_Agua_Fria;
            public double dTemp_Referencia;
            
        }

        public struct DB_HE_locais_iluminacion
        {
            public string sNome;
            public bool boolTipoZona;
            public string sActividade;
            public double dLonxitude;
            public double dAnchura;
            public double dSuperficie;
            public double dDistanciaLuminarias;
            public double dIndice_local;
            public int iNumeroPuntos;
            public int iNumeroPuntosProxecto;
            public double Fm;
            public double Em;
            public double UGR;
            public double Ra;
            public double P;
            public double VEEI;
            public double VEEI_limit;
            public bool bool_SistemaControl1;
            public bool bool_SistemaControl2;
            public bool bool_SistemaControl3;
            public bool bool_SistemaControl4;
        }

        /// <summary>
        /// Sector is the largest record here, and passing it by value copies every field. Code that
        /// edits a sector has to write through sectores[i] or assign the edited copy back to the
        /// array.
        /// </summary>
        public struct Sector
        {
            /// <summary>
            /// Nome do sector
            /// </summary>
            public string Nome;
            /// <summary>
            /// Superficie do sector
            /// </summary>
            public double Superficie;
            /// <summary>
            /// Situations 01 to 05 are five parallel groups: a flag, a resistance enum, its text
            /// and the situation text. They are not an array, so adding a situation means adding a
            /// full group of fields.
            /// </summary>
            public bool bSit_01_Sotano_h_maior_ca_28;
            public Enumerados.resistencia_o_fogo_de_paredes_e_teitos eResistencia_01;
            public string sResistencia_01;
            public string sSit_01_Sotano_h_maior_ca_28;
            public bool bSit_02_Sotano_h_menor_que_28;
            public Enumerados.resistencia_o_fogo_de_paredes_e_teitos eResistencia_02;
            public string sResistencia_02;
            public string sSit_02_Sotano_h_menor_que_28;
            public bool bSit_03_Sobre_rasante_h_menor_ou_igual_15;
            public Enumerados.resistencia_o_fogo_de_paredes_e_teitos eResistencia_03;
            public string sResistencia_03;
            public string sSit_03_Sobre_rasante_h_menor_ou_igual_15;
            public bool bSit_04_Sobre_rasante_h_entre_15_e_28;
            public Enumerados.resistencia_o_fogo_de_paredes_e_teitos eResistencia_04;
            public string sResistencia_04;
            public string sSit_04_Sobre_rasante_h_entre_15_e_28;
            public bool bSit_05_Sobre_rasante_h_maior_ca_28;
            public Enumerados.resistencia_o_fogo_de_paredes_e_teitos eResistencia_05;
            public string sResistencia_05;
            public string sSit_05_Sobre_rasante_h_maior_ca_28;
            /// <summary>
            /// Uso previsto do sector
            /// </summary>
            public Enumerados.sector_usos_previstos eUso_previsto;
            public bool bCumpre_as_condicions;
            public string sUso_previsto;
            /// <summary>
            /// Every copy of the Sector shares this array, including the copies embedded in its own
            /// Densidade_de_ocupacion entries. Changing an element here is seen through all of
            /// them. Assigning a new array to the field changes only the copy being written.
            /// </summary>
            public Estructuras.Densidade_de_ocupacion[] Densidades_de_ocupacion;
            public int Total_numero_de_persoas;
            public double Superficie_minima;           
            /// <summary>
            /// These resistances follow the same 01 to 05 numbering as the situations above. Slot n
            /// here belongs with situation n there only by that numbering.
            /// </summary>
            public Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector eResistencia_ao_lume_dos_elementos_estructurais_01;
            public Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector eResistencia_ao_lume_dos_elementos_estructurais_02;
            public Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector eResistencia_ao_lume_dos_elementos_estructurais_03;
            public Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector eResistencia_ao_lume_dos_elementos_estructurais_04;
            public Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector eResistencia_ao_lume_dos_elementos_estructurais_05;
            public string sResistencia_ao_lume_dos_elementos_estructurais_01;
            public string sResistencia_ao_lume_dos_elementos_estructurais_02;
            public string sResistencia_ao_lume_dos_elementos_estructurais_03;
            public string sResistencia_ao_lume_dos_elementos_estructurais_04;
            public string sResistencia_ao_lume_dos_elementos_estructurais_05;
            public double Coeficiente_de_conversion_Kb;
            public double Superficie_das_aberturas_en_fachada_Av;
            public double Superficie_das_aberturas_en_teito_Ah;
            public double Superficie_construida_do_solo_do_sector_Af;
            public double Altura_H_do_sector_H;
            public double Superficie_total_da_envolvinte_At;
            public double Altura_promedio_dos_ocos_verticais_h;
            public Enumerados.Material_da_seccion_transversal_do_sector eMaterial_da_seccion_transversal;
            public string sMaterial_da_seccion_transversal;
            public double Valor_material_da_seccion_transversal_Kc;
            public double Coeficientes_de_aberturas_m1_2;
            public Enumerados.Material_incendiado_do_sector eMaterial_incendiado;
            public string sMaterial_incendiado;
            public double Valor_densidade_de_carga_do_lume_Qfk;
            public bool Medidas_activas_voluntarias_Deteccion_automatica;
            public bool Medidas_activas_voluntarias_Alarma_automatica;
            public bool Medidas_activas_voluntarias_Extincion_automatica;
            public double Valor_Medidas_activas_voluntarias_Deteccion_automatica_Qn1;
            public double Valor_Medidas_activas_voluntarias_Alarma_automatica_Qn2;
            public double Valor_Medidas_activas_voluntarias_Extincion_automatica_Qn3;
            public double Valor_material_incendiado_m;
            public double Valor_superficie_Q1q;
            public double Valor_actividade_Q2q;
            public double Valor_medidas_activas_voluntarias_Qn;
            public double Valor_Altura_de_evacuacion_Qc;
            public Enumerados.Tipos_de_alturas_de_evacuacion eAltura_de_evacuacion_Qc;
            public string sAltura_de_evacuacion_Qc;
            public Enumerados.Actividade_do_sector Actividade_Q2q;            
            public double Tempo_equivalente_de_exposicion_ao_lume;
            public int iPosicion_sector;
            public bool bVivenda_unifamiliar;
            public Enumerados.Tipo_aparcamento eTipo_aparcamento;
            public string sTipo_aparcamento;
        }

        public struct Sectores
        {
            public Estructuras.Sector[] sectores;
            /// <summary>
            /// This defaults to 0, so sectores must hold at least one entry before it is used as an
            /// index.
            /// </summary>
            public int sector_seleccionado;
            public int Total_persoas_vivenda;
        }

        /// <summary>
        /// Estructura dos escaleiras.
        /// </summary>
        public struct Escaleira
        {
            /// <summary>
            /// Nome da escaleira.
            /// </summary>
            public string Nome_escaleira;
            /// <summary>
            /// Uso que desfruta a escaleira.
            /// </summary>
            public Enumerados.Escaleiras_Usos_previstos eUso_previsto;
            /// <summary>
            /// Altura de evacuación de la escalera.
            /// </summary>
            public int eAltura_de_evacuacion;
            /// <summary>
            /// Protección mínima DBSI
            /// </summary>
            public Enumerados.Escaleiras_Tipo_de_escaleira eProteccion_minima_proxecto;
            /// <summary>
            /// Tipo de evacuación da escalera.
            /// </summary>
            public Enumerados.Escaleiras_Tipo_de_evacuacion eTipo_de_evacuacion;
            /// <summary>
            /// Uso previsto foi elixido.
            /// </summary>
            public string sUso_previsto;
            /// <summary>
            /// Altura de evacuación foi elixido.
            /// </summary>
            public string sAltura_de_evacuacion;
            /// <summary>
            /// Only text is kept for the DBSI protection. Unlike the project value, there is no
            /// enum field for it.
            /// </summary>
            public string sProteccion_minima_DBSI;
            /// <summary>
            /// Protección en proxecto foi elixido.
            /// </summary>
            public string sProteccion_minima_proxecto;
            /// <summary>
            /// Tipo de evacuación foi elixido.
            /// </summary>
            public string sTipo_de_evacuacion;
            /// <summary>
            /// Poción da escalera do array de escaleiras
            /// </summary>
            public int Posicion;
        }

        /// <summary>
        /// Estructura para gardar os datos das escaleiras.
        /// </summary>
        public struct Escaleiras
        {
            /// <summary>
            /// Array na estructura de escaleiras.
            /// </summary>
            public Estructuras.Escaleira[] escaleiras;
            /// <summary>
            /// Escalera seleccionada.
            /// </summary>
            public int Posicion_escaleira_seleccionada;
        }

        /// <summary>
        /// Esta estructura gardará a información dos recintos
        /// </summary>
        public struct Recinto_novo
        {
            /// <summary>
            /// ID do recinto
            /// </summary>
            public int ID_recinto;
            /// <summary>
            /// Nome do recinto
            /// </summary>
            public string Nome_recinto;
            /// <summary>
            /// Servirá para identificar o tipo de uso do recinto
            /// </summary>
            public Enumerados.recinto_tipo_de_uso eRecinto_uso;
            /// <summary>
            /// Recolle o valor en cadea do uso previsto
            /// </summary>
            public string sRecinto_uso;
            /// <summary>
            /// Esta variable indica qué zona da dotación do uso previsto que perteñece.
            /// Teniamos que calcular tamén a superficie e o número de persoas en relación á zona.            
            /// </summary>
            public int eRecinto_zona_de_actividade;
            /// <summary>
            /// Recolle o valor en cadea da zona de actividade
            /// </summary>
            public string sRecinto_zona_de_actividade;
            /// <summary>
            /// Superficie útil do recinto
            /// </summary>
            public double dRecinto_superficie;
            /// <summary>
            /// metros_cuadrados_por_persona_recinto
            /// </summary>
            public double dRecinto_m2_persoas;
            /// <summary>
            /// Número de personas do recinto
            /// </summary>
            public double iRecinto_num_persoas;
            /// <summary>
            /// Indica que os recintos teñen unha altura maior a 2 m ou non.
            /// </summary>
            public bool bSalvar_altura_de_2_m;
            /// <summary>
            /// Indica se temos a altura de evacuacion ou non
            /// </summary>
            public bool bAltura_de_evacuacion;
            /// <summary>
            /// Número de saidas do recinto SI ou NON
            /// </summary>
            public int iNumero_de_salidas;
            /// <summary>
            /// Logo máxima DBSI
            /// </summary>
            public double dRecinto_lonxitude_max_DBSI;
            /// <summary>
            /// Logo máxima proxecto
            /// </summary>
            public double dRecinto_lonxitude_max_proxecto;
            /// <summary>
            /// logo máxima dos recorridos DBSI
            /// </summary>
            public double dRecinto_lonxitude_max_dos_recorridos_DBSI;
            /// <summary>
            /// Logo máxima dos recorridos do proxecto
            /// </summary>
            public double dRecinto_lonxitude_max_dos_recorridos_proxecto;
            /// <summary>
            /// variable de uso_mini
            /// </summary>
            public int iRecinto_mini_uso;
            /// <summary>
            /// Varaible de String do usos mini
            /// </summary>
            public string sRecinto_mini_uso;
            /// <summary>
            /// Estructura das saídas
            /// </summary>
            public Estructuras.Recinto_saidas Saidas;
            /// <summary>
            /// Estructura dos elementos de evacuación
            /// </summary>
            public Estructuras.Elementos_de_evacuacion Elementos_de_evacuacion;
            /// <summary>
            /// Indica se teñen habilitadas as libretas no programa.
            /// hai algún caso que as teñamos desactivadas para un cálculo estático
            /// </summary>
            public bool bChequeado;
            /// <summary>
            /// Indica que os elementos da libreta de Evacuación, están en relación co asento ou co recinto
            /// </summary>
            public bool bCalculo_por_asiento;
        }

        public struct Recintos_novos
        {
            /// <summary>
            /// Array tempo recintos. este array están os recintos iniciais que son almacenados no proxecto e copiados co array localCartasConstructo[].
            /// </summary>
            public Estructuras.Recinto_novo[] Recintos;
            /// <summary>
            /// Indice do recinto seleccionado.
            /// </summary>
            public int pos_recinto_seleccionado;
            /// <summary>
            /// This is a double, like Recinto_novo.iRecinto_num_persoas, so a total built from
            /// those counts keeps any fractional part.
            /// </summary>
            public double Total_numero_de_persoas;
        }

        /// <summary>
        /// Id_recinto is a separate copy of the owning recinto's ID_recinto. Changing ID_recinto on
        /// the recinto does not update it.
        /// </summary>
        public struct Recinto_saida
        {
            /// <summary>
            /// ID da saída
            /// </summary>
            public int Id_saida;

            /// <summary>
            /// ID do recinto
            /// </summary>
            public int Id_recinto;

            /// <summary>
            /// nome da saida
            /// </summary>
            public string sSaida_nome;

            /// <summary>
            /// Tipo de saída que se require
            /// </summary>
            public int eSaida_tipo;

            /// <summary>
            /// cadea do tipo de saída que se require
            /// </summary>
            public string sSaida_tipo;

            /// <summary>
            /// Ocupación prevista do recinto
            /// </summary>
            public int iSaida_ocupacion_prevista;

            /// <summary>
            /// ocupantes que se evacúan por esa saida
            /// </summary>
            public int iSaida_ocupantes;

            public bool bE_porta;
        }

        public struct Recinto_saidas
        {
            public Estructuras.Recinto_saida[] saidas;
            public int pos_saida_seleccionada;
        }

        public struct Porta_de_evacuacion
        {
            //conterá o nome da porta de evacuación.            
            public string Nome_porta_de_evacuacion;

            //número de persoas na porta de evacuación.
            public Enumerados.Portas_de_evacuacion_num_persoas eNum_persoas_porta_de_evacuacion; 

            //Identifica entre varios das portas de evacuacion.
            public Enumerados.Portas_de_evacuacion_tipo_de_porta eTipo_porta_de_evacuacion;
            //identifica o tipo de dato con maioa ou menor número de portas
            public Enumerados.Portas_de_evacuacion_tipo_de_manobra eTipo_de_manobra_porta_de_evacuacion;            

            public bool bCumpre_requisitos; //Indica se cumpre os requisitos do DBHE ou non cumpre, están seleccionados todos os campos
            public bool bAbre_no_sentido_da_evacuacion;
            public string sNum_persoas_porta_de_evacuacion; //numero de personas presentes na porta de evacuación.
            public string sTipo_porta_de_evacuacion; //Tipo de porta de evacuación
            public string sTipo_de_manobra_porta_de_evacuacion; //Tipo de manobra na porta de evacuación
            /// <summary>
            /// The door's only link to its saida is this pair of ints. Nothing here checks that a
            /// Recinto_saida with these IDs exists. Both default to 0.
            /// </summary>
            public int iID_recinto; //conterá o ID do recinto a que pertence das saídas.
            public int iID_saida; //conterá o ID de referencia cada elemento da estructura Recinto_Saídas
            public int iOcupacion;
            public int Posicion;
        }

        public struct Portas_de_evacuacion
        {
            /// <summary>
            /// Array que almacena o nome das portas de evacuacion.            
            /// </summary>
            public Estructuras.Porta_de_evacuacion[] portas_de_evacuacion;
            /// <summary>
            /// Porta de evacuación seleccionada.
            /// </summary>
            public int Posicion_porta_seleccionada;
        }

        /// <summary>
        /// Esta estructura gardará toda a información relativa ao elemento de evacuación.
        /// </summary>
        public struct Elemento_de_evacuacion
        {

            /// <summary>
            /// ID referente ao elemento, elementos que identifique a escaleira.
            /// </summary>
            public int iID_escaleira;
            /// <summary>
            /// ID referente á porta de evacuación en que pertenza.
            /// </summary>            
            public int iID_porta;
            /// <summary>
            /// O nome do elemento de evacucion.
            /// </summary>
            public string sNome_elemento_de_evacucion;
            /// <summary>
            /// A tipoloxía do elemento, por exemplo escaleira, porta, etc.
            /// </summary>
            public Enumerados.Tipos_elementos_de_evacuacion eTipo_elemento_de_evacuacion;
            /// <summary>
            /// cadea do tipo de elemento de evacuación.
            /// </summary>
            public string sTipo_elemento_de_evacuacion;
            /// <summary>
            /// Definicións de como está composta a escaleira.
            /// </summary>
            public string sFormula;
            /// <summary>
            /// Outros criterios para escaleira (escaleiras especiais)
            /// </summary>
            public string sOutros_criterios;
            /// <summary>
            /// Definicións para portas e pasos
            /// </summary>
            public string sDefinicions;
            /// <summary>
            /// Pasamos o parámetro de altura de evacuación para o elemento de evacuación e días estar enlazado, cando cambie a altura no recinto, esta cambiará tamén.
            /// </summary>
            public double dH_elemento_de_evacuacion;
            /// <summary>
            /// Por enumerar os datos, temos o páramentro de ocupación d aporta
            /// </summary>
            public int iP_elemento_de_evacuacion;
            /// <summary>
            /// Ocupantes da porta que provén do recinto ao que pertence.
            /// </summary>
            public int iE_elemento_de_evacuacion;
            /// <summary>
            /// Superficie que da lugar na escaleira, saídas e transición de planta
            /// </summary>
            public double dS_elemento_de_evacuacion;
            /// <summary>
            /// Calculase a anchura do elemento de evacuacion en mm, ben son escaleiras, portas de evacuacion ou saidas de planta.
            /// </summary>
            public double dAnchura; //porta de evacuacion a mm, ou para saidas de planta.
            /// <summary>
            /// This is a stored flag. Nothing in the struct recomputes it when dAnchura or
            /// dAnchura_proxecto change.
            /// </summary>
            public bool bCumpre_criterios_de_dimensionado;
            public double dAnchura_proxecto;
            /// <summary>
            /// Esta variable indica en que posición está no array desta estructura.
            /// </summary>
            public int iPosicion;
        }

        /// <summary>
        /// Esta estructura gardará a informacion dos elementos de evacuación, para os recintos seleccionados.
        /// </summary>
        public struct Elementos_de_evacuacion
        {
            /// <summary>
            /// Esta variable é as saídas que están definidas neste recinto.
            /// </summary>
            public Estructuras.Elemento_de_evacuacion[] elementos_de_evacuacion;
            /// <summary>
            /// O indice do elemento seleccionado.
            /// </summary>
            public int Indice_elemento_seleccionado;
        }
        #region Impresos literais para mostrar ventanas de información

        /// <summary>
        /// Each entry holds a whole Sector by value, and Sector in turn holds an array of these
        /// entries. This nesting compiles only because the array is a reference. The embedded
        /// Sector is a snapshot taken at assignment: later edits to the same sector in
        /// Sectores.sectores do not reach it, except through the Densidades_de_ocupacion array that
        /// both copies share.
        /// </summary>
        public struct Densidade_de_ocupacion
        {
            public Enumerados.tipos_de_usos tipo_uso;
            public string uso;
            /// <summary>
            /// Descripción se continen zonas
            /// </summary>
            public string zona;
            public double superfice;
            /// <summary>
            /// Metros cadrados por persoa
            /// </summary>
            public double m2_persona;
            /// <summary>
            /// Número de persoas
            /// </summary>
            public int numero_personas;
            /// <summary>
            /// Sector ao que pertence
            /// </summary>
            public Estructuras.Sector sector_o_que_pertence;
            /// <summary>
            /// Se se escolle incorporar un recinto, a variable boolena esténdese que non está vacío, a partires do recinto de carto isto vaise comprobar os elementos da estructura para creala.
            /// </summary>
            public bool vacio;
        }

        public struct Densidades_de_ocupacion
        {
            public Estructuras.Densidade_de_ocupacion[] densidades_de_ocupacion;
            public int Posicion_densidade_seleccionada;
        }

        public struct Estructura_plano
        {
            public string codigo_plano;
            public string descripcion_plano;
            public string enlace_plano;
            public int posicion_plano;
        }

        public struct Estructura_planos
        {
            public Estructuras.Estructura_plano[] planos;
            public int posicion_plano_seleccionado;
        }


        #endregion

        #region DBSU_DotacionElementos
        /// <summary>
        /// In a Dotacion made with new or default, every state field starts at the enum value 0,
        /// whether or not 0 is a named member. The three IDs also start at 0, so an unset ID cannot
        /// be told apart from a real ID of 0.
        /// </summary>
        public struct Dotacion
        {
            /// <summary>
            /// Id Recinto
            /// </summary>
            public int ID_recinto;

            /// <summary>
            /// ID Local
            /// </summary>
            public int ID_local;

            /// <summary>
            /// ID Dotación
            /// </summary>
            public int ID_dotacion;

            /// <summary>
            /// Nome da Dotación
            /// </summary>
            public string sNome_dotacion;

            /// <summary>
            /// Usos previstos da Dotación
            /// </summary>
            public Enumerados.Usos_previstos_dotacion eUso_previsto;

            /// <summary>
            /// Usos previstos da Dotación en formato cadea
            /// </summary>
            public string sUso_previsto;

            /// <summary>
            /// Indica o tipo de Dotación miña ou as comúns que entran en relación, porcentaxes ou similares
            /// </summary>
            public Enumerados.Tipo_dotacion eTipo_dotacion;

            /// <summary>
            /// Indica o tipo de Dotación miña ou as comúns que entran en relación, porcentaxes ou similares
            /// </summary>
            public string sTipo_dotacion;
                        
            /// <summary>
            /// Almacena o dato da altura de evacuacion da altura de evacuación de ascenso definida para as escaleiras e as rampas.
            /// </summary>
            public double dAltura_de_evacuacion_ascendente;

            /// <summary>
            /// Almacena o dato da altura de evacuacion da altura de evacuación de descenso definida para as escaleiras e as rampas.
            /// </summary>
            public double dAltura_de_evacuacion_descendente;
           
            /// <summary>
            /// Superficie da dotacion
            /// </summary>
            public double dSuperficie;

            /// <summary>
            /// Tipo de estado de un extintor portatil
            /// </summary>
            public Enumerados.Tipo_estado_dotacion eExtintor_portatil;

            /// <summary>
            /// Tipo de estado de un ascensor de emerxencia
            /// </summary>
            public Enumerados.Tipo_estado_dotacion eAscensor_de_emergencia;

            /// <summary>
            /// Tipo de estado de un hidrante exterior
            /// </summary>
            public Enumerados.Tipo_estado_dotacion eHidrantes_exteriores;

            /// <summary>
            /// Tipo de estado de de instalación automatica extincion
            /// </summary>
            public Enumerados.Tipo_estado_dotacion eInstalacion_automatica_extincion;

            /// <summary>
            /// Tipo de estado de unha boca de incendio
            /// </summary>
            public Enumerados.Tipo_estado_dotacion eBocas_de_incendio;
            
            /// <summary>
            /// Tipo de estado de unha columna seca
            /// </summary>
            public Enumerados.Tipo_estado_dotacion eColumna_seca;

            /// <summary>
            /// Tipo de estado de detección de unha planta
            /// </summary>
            public Enumerados.Tipo_estado_dotacion eSistema_deteccion;

            /// <summary>
            /// Tipo de estado de do sistema de detección e alarma dunha planta
            /// </summary>
            public Enumerados.Tipo_estado_dotacion eSistema_deteccion_y_alarma;

            /// <summary>
            /// Tipo de estado de do sistema de alarma dunha planta
            /// </summary>
            public Enumerados.Tipo_estado_dotacion eSistema_alarma;
        }
        #endregion

        #region CTRs e Estructuras quando se troce obxectos tipo control por gardar valores para exportar

        /// <summary>
        /// Estructura que garda controis e valores sabendo o tipo
        /// </summary>
        public struct ctr_Valor_Vaillant
        {
            /// <summary>
            /// Control a xestionar o seu valor
            /// </summary>
            public Control ctr;
            /// <summary>
            /// Tipo de control
            /// </summary>
            public string tipo;
        }

        #endregion

        #region estruturas de carta de construto

        public struct Item_almacen
        {
            public string sNome_almacen;
            public string sSituacion;

            public Enumerados.Tipo_de_dato_SI_NON ePreg_01;
            public string sPreg_01;
            public Enumerados.Tipo_de_dato_SI_NON ePreg_01_01;
            public string sPreg_01_01;
            public Enumerados.Tipo_de_dato_SI_NON ePreg_02;
            public string sPreg_02;
            public Enumerados.Tipo_de_dato_SI_NON ePreg_03;
            public string sPreg_03;
            public Enumerados.Tipo_de_dato_SI_NON ePreg_03_01;
            public string sPreg_03_01;
            public Enumerados.Tipo_de_dato_SI_NON ePreg_04;
            public string sPreg_04;
            public Enumerados.Tipo_de_dato_SI_NON ePreg_05;
            public string sPreg_05;

            /// <summary>
            /// vFraccions is held by value, but its Fraccions array is a reference. Two copies of
            /// an almacen share the same fraction entries.
            /// </summary>
            public Estructuras.Item_fraccions vFraccions;

            public double dSUt_HS;
            public double dSUt_P;

            public int iPosicion;
        }

        public struct Item_Espacio_de_almacenamiento_inmediato
        {
            public string sNome_espacio;
            public double dPv;

            /// <summary>
            /// This space uses the e_a_i fraction type, whose fields differ from Item_fraccion. Its
            /// fractions are not interchangeable with those of almacens or reserva spaces.
            /// </summary>
            public Estructuras.Item_fraccions_e_a_i vFraccions;
            public int iPosicion;
        }

        public struct Item_Espacio_de_reserva
        {
            public string sNome_espacio;
            public double dSrHS;
            public double dSrP;

            public Estructuras.Item_fraccions vFraccions;
            public int iPosicion;
        }

        /// <summary>
        /// Estructura que almacena os espacios de almacenamiento inmediato de contedo
        /// </summary>
        public struct Item_Espacios_de_almacenamiento_inmediato
        {
            public Estructuras.Item_Espacio_de_almacenamiento_inmediato[] Espacios_de_almacenamiento_inmediato;
            public int Posicion_espacio_seleccionado;
        }

        /// <summary>
        /// Estructura que almacena os espacios de reserva de servicios
        /// </summary>
        public struct Item_Espacios_de_reserva
        {
            public Estructuras.Item_Espacio_de_reserva[] Espacios_de_reserva;
            public int Posicion_espacio_seleccionado;
        }

        public struct Item_almacens
        {
            public Estructuras.Item_almacen[] Almacens;
            public int Posicion_almacen_seleccionado;
        }

        public struct Item_fraccion
        {
            public string sNome_fraccion;
            public double dTf;
            public double dCf;
            public double dMf;
            public double dGf;
            public double dSU;
            public double dFf;
            public bool bCheckeado;
            public int iPosicion;

            /// <summary>
            /// These are plain ints. Nothing here updates them when the almacen or reserva arrays
            /// change order or lose entries.
            /// </summary>
            public int iPosicion_almacen;
            public int iPosicion_espacio_reserva;
        }

        public struct Item_fraccion_e_a_i
        {
            public string sNome_fraccion;

            public double dCA;
            public double dPv;
            public double dC_HS;
            public double dC_P;

            public int eSuperficie;
            public string sSuperficie;
            public int eSituacion;
            public string sSituacion;

            public bool bCheckeado;
            public int iPosicion;

            public int iPosicion_e_a_i;
        }

        public struct Item_fraccions
        {
            public Estructuras.Item_fraccion[] Fraccions;
            public int Posicion_fraccion_seleccionada;
        }

        public struct Item_fraccions_e_a_i
        {
            public Estructuras.Item_fraccion_e_a_i[] Fraccions;
            public int Posicion_fraccion_seleccionada;
        }

        public struct LE_Axente
        {
            public int _id;
            public Enumerados.Enumerado_tipo_axente_LOE _tipo_agente;
            public string _dni_nif;
            public string _nombre;
            public string _apellidos;
            public string _direccion;
            public string _cp;
            public string _provincia;
            public string _municipio;
            public string _observaciones;
            public string _representante;
            public string _tipo_promotor;
            public string _sexo;
            public string _ccc;
            public string _colegio;
            public string _cod_colegiado;
            public string _delegacion;
            public string _tlf;
            public string _fax;
            public string _movil;
            public string _otros_tlfs;
            public string _correo_e;
            /// <summary>
            /// When unset, this holds default(DateTime), which equals DateTime.MinValue. Test for
            /// that before showing or comparing it.
            /// </summary>
            public System.DateTime _fecha;
        }

        #region MUF raios

        public struct Tipo_cond_extraccion_mec_HS3
        {
            public string sNome;
            public int eSituacion;
            public string sSituacion;

            public double dSeccion_de_nominal_minima_DBHS3;
            public double dSeccion_de_nominal_minima_proyecto;
            public double dQvt;
            public int iposicion;
        }

        public struct Tipo_conds_extraccion_mec_HS3
        {
            public Estructuras.Tipo_cond_extraccion_mec_HS3[] vConds_extraccion_mec;
            public int iPosicion;
        }

        public struct Tipo_cond_extraccion_hib_HS3
        {
            public string sNome;
            public string sZona_Termica;
            public string sNumPlantas;
            public int eNumPlantas;
            public string sClasesDeTiro;
            /// <summary>
            /// The minimum sections are held twice, as text here and as doubles below. They are
            /// separate fields, so setting one does not update the other.
            /// </summary>
            public string sSeccion_de_conds_extraccion_minima_DBHS3;
            public string sSeccion_de_conds_extraccion_minima_proyecto;
            public double dSeccion_de_conds_extraccion_minima_DBHS3;
            public double dSeccion_de_conds_extraccion_minima_proyecto;
            public double dQvt;
            public bool bRadio_01;
            public bool bRadio_01_01;

            public int iposicion;
        }

        public struct Tipo_conds_extraccion_hib_HS3
        {
            public Estructuras.Tipo_cond_extraccion_hib_HS3[] vConds_extraccion_hib;
            public int iPosicion;
        }

        /// <summary>
        /// Estructura dos locais con aberturas de ventilacion HS3
        /// </summary>
        public struct Tipo_local_aberturas_ventilacion_HS3
        {
            /// <summary>
            /// Id_do Local
            /// </summary>
            public int ID_local;

            /// <summary>
            /// ID do local do Xerador RCG
            /// </summary>
            public int ID_local_HS3;

            /// <summary>
            /// Nome do local
            /// </summary>
            public string sNome_local;

            /// <summary>
            /// Uso do local
            /// </summary>
            public Enumerados.Usos_dos_locales_ventilacion eUso_local;

            /// <summary>
            /// Uso do local en ristra
            /// </summary>
            public string sUso_local;

            /// <summary>
            /// Cadea tipo de abertura para a ventilaciona
            /// </summary>
            public string sTipo_abertura_01;

            /// <summary>
            /// Tipo de abertura para ventilación natural lateral
            /// </summary>
            public bool bTipo_abertura_01;

            /// <summary>
            /// Cadea tipo de abertura para a ventilaciona mecánica
            /// </summary>
            public string sTipo_abertura_02;

            /// <summary>
            /// Tipo de abertura para ventilación natural vertical
            /// </summary>
            public bool bTipo_abertura_02;

            /// <summary>
            /// Cadea tipo de abertura para ventilació híbrida
            /// </summary>
            public string sTipo_abertura_03;

            /// <summary>
            /// Tipo de abertura para ventilación mecánica
            /// </summary>
            public bool bTipo_abertura_03;

            /// <summary>
            /// Cadea tipo de abertura para extracción mecánica
            /// </summary>
            public string sTipo_abertura_04;

            /// <summary>
            /// Tipo de ventilación híbrida
            /// </summary>
            public bool bTipo_abertura_04;

            /// <summary>
            /// Caudal de extracción
            /// </summary>
            public double dQv_01;

            /// <summary>
            /// caudal de extracción adicional, para a ventilación enapetura superior
            /// </summary>
            public double dQva_01;

            /// <summary>
            /// A DBHS3
            /// </summary>
            public double dArea_DBHS3_01;

            /// <summary>
            /// A do proxecto
            /// </summary>
            public double dArea_proyecto_01;

            /// <summary>
            /// Caudal de extracción
            /// </summary>
            public double dQv_02;

            /// <summary>
            /// caudal de extracción adicional, para a ventilación enapetura superior
            /// </summary>
            public double dQve_02;

            /// <summary>
            /// A DBHS3
            /// </summary>
            public double dArea_DBHS3_02;

            /// <summary>
            /// A do proxecto
            /// </summary>
            public double dArea_proyecto_02;

            /// <summary>
            /// Caudal primario
            /// </summary>
            public double dQvp_03;

            /// <summary>
            /// A DBHS3
            /// </summary>
            public double dArea_DBHS3_03;

            /// <summary>
            /// A do proxecto
            /// </summary>
            public double dArea_proyecto_03;

            /// <summary>
            /// Guvia mínimo
            /// </summary>
            public double dQv_04;

            /// <summary>
            /// A DBHS3
            /// </summary>
            public double dArea_DBHS3_04;

            /// <summary>
            /// A do proxecto
            /// </summary>
            public double dArea_proyecto_04;


            public int iposicion;
            /// <summary>
            /// Activo
            /// </summary>
            public bool bCheckeado;
        }

        public struct Tipo_locais_aberturas_ventilacion_HS3
        {
            public Estructuras.Tipo_local_aberturas_ventilacion_HS3[] vLocais;
            public int iPosicion_local;
        }

        public struct Tipo_local_ventas_portas_HS3
        {
            /// <summary>
            /// Id_do Local
            /// </summary>
            public int ID_local;

            /// <summary>
            /// ID do local do Xerador RCG
            /// </summary>
            public int ID_local_HS3;

            /// <summary>
            /// Nome do local
            /// </summary>
            public string sNome;

            /// <summary>
            /// A do local
            /// </summary>
            public double dSupUtil;

            /// <summary>
            /// Superficie mínima aberturas de ventilación DBHS3
            /// </summary>
            public double dSupMinimaHS3;

            /// <summary>
            /// Superficie mínima aberturas de ventilación PROXECTO
            /// </summary>
            public double dSupMinimaProyecto;

            public int iposicion;
            /// <summary>
            /// Activo
            /// </summary>
            public bool bCheckeado;
        }

        public struct Tipo_locais_ventas_portas_HS3
        {
            public Estructuras.Tipo_local_ventas_portas_HS3[] vLocais;
            public int iPosicion_local;
        }
        #endregion
        #endregion

        #region MU - MANTEMENTO E USO

        public struct XR_elemento
        {
            /// <summary>
            /// This is null in a default XR_elemento, so allocate it before writing to an index.
            /// Copies of the element share the same bool array.
            /// </summary>
            public bool[] arrayChecks;
            public string nombre;
            public string codigo;
            public double Cantidad;
            public double Volumen;
            public bool boolExiste;

        }

        public struct Porta
        {
            public int ID_porta;
            public string Nome;
            public string Descripcion;
            public string zona_in;
            public string zona_out;
            public int posicion;
            public string sResistencias;
            public Enumerados.resistencia_o_fogo_de_portas eResistencias;
        }

        #endregion

        public struct crear_memoria_documento
        {
            public int Id;
            public string nome_documento;
            public string ruta_documento;
            public int estado_documento;
            public bool seleccionado;
            public bool foi_creado;
        }
        public struct crear_memoria_seccion
        {
            public string Tag;
            public string nome_seccion;
            /// <summary>
            /// lista_documentos and documentos are two separate arrays. Nothing here keeps their
            /// lengths or order matched, so code that pairs item i of one with item i of the other
            /// has to keep both in step itself.
            /// </summary>
            public System.Windows.Forms.ListViewItem[] lista_documentos;
            public Estructuras.crear_memoria_documento[] documentos;
            public bool seleccionado;
        }
        public struct crear_memoria_proxecto
        {
            public string nome_proxecto;
            public Estructuras.crear_memoria_seccion[] seccions;
            /// <summary>
            /// seccions and lista_seccions are separate arrays with no link between them. Their
            /// lengths and order match only if the code filling them keeps them matched.
            /// </summary>
            public System.Windows.Forms.ListViewItem[] lista_seccions;
            public bool seleccionado;
        }

        /// <summary>
        /// This carries much the same person data as LE_Axente, but under other names and types.
        /// Data is text where LE_Axente has a DateTime, and Sexo is a bool where LE_Axente has
        /// text. Moving a record between the two needs explicit conversion.
        /// </summary>
        public struct Tipo_Axente
        {
            public int Id;
            public int Id_tipo;
            public string Nome;
            public string apelidos;
            public string NIF;
            public string Cod_colexiado;
            public string Colexio;
            public string CCC;
            public string CP;
            public string Direccion;
            public string Concello;
            public string Provincia;
            public string Telefono;
            public string Fax;
            public string Movil;
            public string Otro_telefono;
            public string Correo_e;
            public string Observacions;
            public string Representante;
            public string Delegacion;
            public string Data;
            public bool Sexo;
        }

        public struct estructura_xml
        {
            /// <summary>
            /// These are references to live tree nodes, so every copy of the record points at the
            /// same nodes. A change made through objNodoArbol shows in the tree for all copies.
            /// </summary>
            public System.Windows.Forms.TreeNode objNodoArbol;
            public System.Windows.Forms.TreeNode objNodoArbolPadre;
            public string titulo_nodo;
            public string id_nodo;
            /// <summary>
            /// This is a reference into an XmlDocument. Copies of the record share the node, and
            /// any edit made through it changes that document.
            /// </summary>
            public XmlNode xml_nodo;
            /// <summary>
            /// iPosicionEnArray, iPosicionPadreEnArray and arrayFillos are plain ints, not
            /// references. Nothing in the struct updates them when entries move. In a default
            /// record, arrayFillos is null.
            /// </summary>
            public int iPosicionEnArray;
            public int iPosicionPadreEnArray;
            /// <summary>
            /// This holds a CheckState, so it takes three values: Unchecked, Checked and
            /// Indeterminate. A two-way test on it drops the Indeterminate case.
            /// </summary>
            public System.Windows.Forms.CheckState boolChecked;
            public string sRtfNodo;
            public string sRtfNodo_MU;
            public string sRtfNodo_MM;
            public int[] arrayFillos;
            public int idImagen;
            public bool boolEnNorma;
        }
    }
}
