' Builds the main form's starting state: the constructor assigns defaults to inherited fields,
' creates the menu forms and helper objects, then builds the designer controls and loads the
' language text. Dispose releases the designer's component container before handing cleanup to the
' base form.
Imports Menus
Partial Public Class frmPrincipal
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new object moves any Handles-clause
    ''' handlers to it.
    ''' </summary>
    Public WithEvents ofrm_menu_agentes As Menus.Form_menu_agentes
    Public WithEvents m_frm_actual As formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    Public Sub New()
        MyBase.New()
        Version = "2.0.41"
        ' The compatible list holds only the current version string, and both must be set before
        ' they are passed to inicio below.
        versiones_compatibles = New String() {"2.0.41"}
        url_Actualizacion = "http://www.colegio.example/actualizacionescat"
        arquivo_UpdateVersion = "UpdateVersion.xml"
        arquivo_actualizacion_off_line = "UpdateVersionOFF.xml"
        arquivo_DatosVersiones = "DatosVersiones.xml"
        mensaxe_actualizando = New Actualizaciones.Form_Mensaxe_Actualizando
        _ruta_proxectos = ""
        _plantilla = "plantilla"
        acceso_datos = New Acceso_datos.Acceso_datos
        ' The connection is read from var_global at construction time, so FormTipoObra gets
        ' whatever value it holds at that moment.
        ofrmtipo_obra = New FormTipoObra(var_global.oConexion_CAT)
        ofrminicio = New inicio(Version, versiones_compatibles)
        ofrmayuda_ppal = New frmayuda_ppal
        tipo_frmayuda = ""
        coleccion_form = New Collection
        ofrm_menu_inicio = New Menus.Form_menu_inicio
        ofrm_menu_Proy_Bas = New Menus.Form_menu_proyecto_basico
        ofrm_menu_proyecto_ejec = New Menus.Form_menu_proyecto_ejec
        ofrm_menu_estudio_previo = New Menus.Form_menu_estudio_previo
        ofrm_menu_anteproyecto = New Menus.Form_menu_anteproyecto
        ofrm_menu_agentes = New Menus.Form_menu_agentes
        ofrm_menu_documentacion = New Menus.Form_menu_documentacion
        ofrm_menu_vacio = New Menus.Form_menu_vacio
        ofrm_menu_libro_edificio = New Menus.Form_menu_libro_edificio
        ofrm_menu_obra = New Menus.Form_menu_obra
        ofrm_menu_crear_memoria = New Menus.Form_menu_crear_mem
        demo_aviso = New Actualizaciones.Form_aviso_inicial
        ofunciones = New funciones.funciones
        contador_splash = 0
        ' Label(9) allocates ten slots, indices 0 to 9, all initially Nothing.
        array_botones_toolbar = New System.Windows.Forms.Label(9) {}
        _TipoLetra = System.Windows.Forms.Control.DefaultFont
        abortar_actualizacion = False
        _Permisos_COAS = "0FFFFFFF"
        _colexio_proxecto = CType(1, Tipos_de_datos.Enumerados.Colegios_arquitectos)
        ErroNaActualizacion = False
        _num_sotos = -1

        InitializeComponent()

        ' These run last, after InitializeComponent and after every menu form above exists, so any
        ' of those objects they reach are already built.
        cargar_idioma_desde_bd()
        cargar_idioma(False)
        actualizar_idioma_frm_menus()
    End Sub

    ''' <summary>
    ''' The component container is released only on an explicit dispose and only if it was created;
    ''' the base call runs in both cases.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
