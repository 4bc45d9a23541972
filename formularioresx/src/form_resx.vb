Imports clases_resx
Imports Tipos_de_datos
''' <summary>
''' Base window for translatable screens. It keeps the language, the language folder and the path of
''' the window's own resx file, and derives the paths in the same way each time.
''' </summary>
Public Class form_resx
    Inherits System.Windows.Forms.Form

#Region "Variables"

    Private ruta_idiomas As String
    Public dir_idiomas As String
    Private tipo_idioma As String
    Private rut_fichero_resx As String
    Private _Id_Form As Integer


    '================================================================================================================
    ' Nombre:   ruta_fichero_resx
    ' Objetivo: Propiedad que contene la ruta del fichero resx
    ' Recibe:   Nada
    ' Devolve:  La ruta del fichero resx
    ' Fecha:    25-08-2008
    '================================================================================================================
    Public Property ruta_fichero_resx() As String
        Get
            Return Me.rut_fichero_resx
        End Get
        Set(ByVal Value As String)
            ' Setting this does not change which file crear_resx or cargar_idioma use. They
            ' rebuild the path from ruta_idiomas and Name.
            Me.rut_fichero_resx = Value
        End Set
    End Property

    '================================================================================================================
    ' Nombre:   Id_Form
    ' Objetivo: Propiedad que contene o identificador do formulario
    ' Recibe:   Nada
    ' Devolve:  O identificador do formulario
    '================================================================================================================
    Public Property Id_Form() As Integer
        Get
            Return Me._Id_Form
        End Get
        Set(ByVal Value As Integer)
            Me._Id_Form = Value
        End Set
    End Property
#End Region

#Region "Constructores"

    ''' <summary>
    ''' Empty strings keep the path concatenations from failing before any language is set. Until
    ''' then idiomaToInt returns -1.
    ''' </summary>
    Public Sub New()
        Me.tipo_idioma = ""
        Me.dir_idiomas = ""
        Me.ruta_idiomas = ""
        Me.rut_fichero_resx = ""
    End Sub
#End Region


#Region "Propiedades"

    '================================================================================================================
    ' Nombre:   get_ruta_idiomas
    ' Objetivo: Función que devolve a ruta dos ficheros de idiomas
    ' Recibe:   Nada
    ' Devolve:  String: A ruta dos idiomas
    ' Fecha:    11-02-2008
    '================================================================================================================
    Public Function get_ruta_idiomas() As String
        Get_ruta_idiomas = Me.ruta_idiomas
    End Function
    '================================================================================================================
    ' Nombre:   add_idioma
    ' Objetivo: Procidemento para añadir o idioma
    ' Recibe:   Idioma
    ' Devolve:  Nada
    ' Fecha:    11-02-2008
    '================================================================================================================
    Public Sub add_idioma(ByVal idioma As String)
        Me.tipo_idioma = idioma

        ' This inserts no separator between the folder and the language, so dir_idiomas must end
        ' with one. For example, "C:\idiomas\" with "galego" gives
        ' "C:\idiomas\galego\<CompanyName>\".
        Me.ruta_idiomas = Me.dir_idiomas & Me.tipo_idioma & IO.Path.DirectorySeparatorChar & Me.CompanyName & IO.Path.DirectorySeparatorChar
        ' Only this method refreshes rut_fichero_resx. Call add_dir_idiomas first, or the stored
        ' file path keeps the old folder.
        Me.rut_fichero_resx = Me.ruta_idiomas & Me.Name & ".resx"
    End Sub

    '================================================================================================================
    ' Nombre:   get_idioma
    ' Objetivo: Función que devolve o idioma
    ' Recibe:   Nada
    ' Devolve:  String: o idioma
    ' Fecha:    11-02-2008
    '================================================================================================================
    Public Function get_idioma() As String
        get_idioma = Me.tipo_idioma
    End Function

    '================================================================================================================
    ' Nombre:   idioma
    ' Objetivo: Función que devolve o idioma do formulario ("espanol" ou "galego")
    ' Recibe:   Nada
    ' Devolve:  String: o idioma
    '================================================================================================================
    Public Function idioma() As String
        Return Me.tipo_idioma
    End Function


    '================================================================================================================
    ' Nombre:   add_dir_idiomas
    ' Objetivo: Procidemento para añadir o directorio principal dos idiomas
    ' Recibe:   Dir -> directorio a usar
    ' Devolve:  Nada
    ' Fecha:    11-02-2008
    '================================================================================================================
    Public Sub add_dir_idiomas(ByVal dir As String)

        Me.dir_idiomas = dir
        ' Until add_idioma runs, tipo_idioma is empty. With "C:\idiomas\" the path is then
        ' "C:\idiomas\\<CompanyName>\", with the language level left out.
        Me.ruta_idiomas = Me.dir_idiomas & Me.tipo_idioma & IO.Path.DirectorySeparatorChar & Me.CompanyName & IO.Path.DirectorySeparatorChar
    End Sub
    '================================================================================================================
    ' Nombre:   get_dir_idiomas
    ' Objetivo: Función que devolve o directorio principal dos idiomas
    ' Recibe:   Nada
    ' Devolve:  String: ruta dos ficheiros de idiomas principal
    ' Fecha:    11-02-2008
    '================================================================================================================
    Public Function get_dir_idiomas() As String
        get_dir_idiomas = Me.dir_idiomas
    End Function
#End Region

#Region "Funcións"

    '================================================================================================================
    ' Nombre:   crear_resx
    ' Objetivo: crea un fichero recurso para traducir com base no diseño do formulario
    ' Recibe:   Nada
    ' Devolve:  Nada
    ' Fecha:    19-02-2008
    '================================================================================================================
    Public Sub crear_resx()
        Dim clase_resx As New funciones_resx
        ' Se non existe o directorio entoncres creao
        If Not System.IO.Directory.Exists(Me.ruta_idiomas) Then
            System.IO.Directory.CreateDirectory(Me.ruta_idiomas)
        End If

        ' acemolo as chamadas para que o sub local sexa utilizado en vez desta
        clase_resx.crear_plantilla_resx(Me.ruta_idiomas & Me.Name & ".resx", clase_resx.crear_string_resx(Me, ""))
    End Sub
    '================================================================================================================
    ' Nombre:   crear_resx
    ' Objetivo: crea un fichero recurso para traducir com base no diseño do formulario
    ' Recibe:   nom_fichero -> fichero a crear, que sustituira o anterior 
    ' Devolve:  Nada
    ' Fecha:    19-02-2008
    '================================================================================================================
    Public Sub crear_resx(ByVal nom_fichero As String)
        Dim clase_resx As New funciones_resx
        ' Se non existe o directorio entoncres creao
        If Not System.IO.Directory.Exists(Me.ruta_idiomas) Then
            System.IO.Directory.CreateDirectory(Me.ruta_idiomas)
        End If

        ' acemolo as chamadas para que o sub local sexa utilizado en vez desta
        clase_resx.crear_plantilla_resx(Me.ruta_idiomas & nom_fichero & ".resx", clase_resx.crear_string_resx(Me, ""))
    End Sub
    '================================================================================================================
    ' Nombre:   crear_resx
    ' Objetivo: crea un fichero recurso para traducir com base no diseño do formulario
    ' Recibe:   ruta -> ruta onde gardalo, nom_fichero -> fichero a crear, que sustituira o anterior 
    ' Devolve:  Nada
    ' Fecha:    19-02-2008
    '================================================================================================================
    Public Sub crear_resx(ByVal ruta As String, ByVal nom_fichero As String)
        Dim clase_resx As New funciones_resx
        ' Se non existe o directorio entoncres creao
        If Not System.IO.Directory.Exists(ruta) Then
            System.IO.Directory.CreateDirectory(ruta)
        End If

        ' acemolo as chamadas para que o sub local sexa utilizado en vez desta
        clase_resx.crear_plantilla_resx(ruta & nom_fichero & ".resx", clase_resx.crear_string_resx(Me, ""))
    End Sub
    '================================================================================================================
    ' Nombre:   cargar_idioma
    ' Objetivo: Función que permite cargar o idioma por defecto a un formulario
    ' Recibe:   boleano que dice se hai que modificer o tamaño
    ' Devolve:  Nada
    ' Fecha:    11-02-2008
    '================================================================================================================
    Public Overloads Sub cargar_idioma(Optional ByVal modificar_tamaño As Boolean = True)
        Dim clase As New funciones_resx

        ' This reads the same path that crear_resx() writes, so a template made there is loaded
        ' back here.
        clase.cambiar_idioma(Me, Me.ruta_idiomas & Me.Name & ".resx", modificar_tamaño)

    End Sub
    '================================================================================================================
    ' Nombre:   cargar_idioma
    ' Objetivo: Función que permite cargar o idioma por defecto a un formulario
    ' Recibe:   boleano que dice se hai que modificer o tamaño
    ' Devolve:  Nada
    ' Fecha:    11-02-2008
    '================================================================================================================
    Public Overloads Sub cargar_idioma(ByRef form As form_resx, Optional ByVal modificar_tamaño As Boolean = True)
        Dim clase As New funciones_resx

        ' This uses the path and Name of the passed window, not this one.
        clase.cambiar_idioma(form, form.ruta_idiomas & form.Name & ".resx", modificar_tamaño)

    End Sub

    '================================================================================================================
    ' Nombre:   cargar_idioma
    ' Objetivo: Función que permite cargar o idioma por defecto a un formulario
    ' Recibe:   boleano que dice se hai que modificer o tamaño
    ' Devolve:  Nada
    ' Fecha:    1-08-2010
    '================================================================================================================
    Public Overloads Sub cargar_idioma(ByVal idioma As String, Optional ByVal modificar_tamaño As Boolean = True)
        ' Reloads only when the language changes. A repeat call with the same language does
        ' nothing, even with a different modificar_tamaño.
        If Not Me.tipo_idioma = idioma Then
            Me.add_idioma(idioma)
            Dim clase As New funciones_resx

            clase.cambiar_idioma(Me, Me.ruta_idiomas & Me.Name & ".resx", modificar_tamaño)
        End If


    End Sub
    Public Overloads Sub cargar_idioma(ByVal idioma As String, ByVal fichero As String, Optional ByVal modificar_tamaño As Boolean = True)
        ' Unlike the overload above, this always reloads. fichero must include its extension,
        ' because none is appended.
        Me.add_idioma(idioma)
        Dim clase As New funciones_resx

        clase.cambiar_idioma(Me, Me.ruta_idiomas & fichero, modificar_tamaño)
    End Sub

    '================================================================================================================
    ' Nombre:   idiomaToInt
    ' Objetivo: Función que devolve no idioma en formato número
    ' Recibe:   Nada
    ' Devolve:  Int = Numero do idioma
    ' Fecha:    11-02-2008
    '================================================================================================================
    Public Function idiomaToInt() As Int32
        Dim dev As Int32

        ' The match ignores case, so "Galego" gives 1. Unknown or empty languages give -1.
        Select Case LCase(Me.tipo_idioma)
            Case "espanol"
                dev = 0
            Case "galego"
                dev = 1
            Case Else
                dev = -1
        End Select

        Return dev
    End Function
    '================================================================================================================
    ' Nombre:   recargar_formulario
    ' Objetivo: Función que permite executar o cambiar idioma co tamaño das nuas ventana no centeno
    ' Recibe:   Nada
    ' Devolve:  Nada
    ' Fecha:    11-02-2008
    '================================================================================================================
    Public Overridable Sub recargar_formulario()

    End Sub
    '================================================================================================================
    ' Nombre:   poner_idioma
    ' Objetivo: Cambia o idioma do formulario: carga os textos do seu resx e recarga o que cada formulario xera
    ' Recibe:   idioma -> "espanol" ou "galego"
    ' Devolve:  Nada
    '================================================================================================================
    Public Sub poner_idioma(ByVal idioma As String)
        Me.cargar_idioma(idioma)
        Me.recargar_formulario()
    End Sub
    '================================================================================================================
    ' Nombre:   mostrar_mensaje
    ' Objetivo: Función que permite mostrar unha mensaxe de aviso nas diferentes linguas soportadas
    ' Recibe:   cod_mensaxe -> codigo da mesanxe, mostar -> boleano que indica se hay que amostrar a mensaxe, tipo_msj -> 
    '           tipo da mensaxe, add_texto -> texto adicional
    ' Devolve:  Devolve unha cadea de texto co mensaxe
    ' Fecha:    19-02-2008
    '================================================================================================================
    Public Overloads Function mostrar_mensaje(ByVal cod_mensaje As Integer, ByVal mostrar As Boolean, Optional ByVal tipo_msj As MsgBoxStyle = MsgBoxStyle.Information, Optional ByVal add_texto As String = "") As String
        If mostrar Then
            ' The numeric code is sent as text, so both overloads look up the same messages. The
            ' language index may be -1 if the language is not recognized.
            Return Idiomas.IdiomasUtilidades.mostrar_mensaxe(cod_mensaje.ToString(), Me.idiomaToInt(), tipo_msj, add_texto, False)
        Else
            ' With mostrar False nothing is shown, and only the text is returned.
            Return Idiomas.IdiomasUtilidades.cargar_mensaxe(cod_mensaje.ToString(), Me.idiomaToInt())
        End If
    End Function

    ' With only the code, the text of the message is returned and nothing is shown, as the labels
    ' that take their caption from it expect.
    Public Overloads Function mostrar_mensaje(ByVal cod_mensaje As Integer) As String
        Return Me.mostrar_mensaje(cod_mensaje, False)
    End Function

    Public Overloads Function mostrar_mensaje(ByVal cod_mensaje As String, ByVal mostrar As Boolean, Optional ByVal tipo_msj As MsgBoxStyle = MsgBoxStyle.Information, Optional ByVal add_texto As String = "") As String
        If mostrar Then
            Return Idiomas.IdiomasUtilidades.mostrar_mensaxe(cod_mensaje, Me.idiomaToInt(), tipo_msj, add_texto, False)
        Else
            Return Idiomas.IdiomasUtilidades.cargar_mensaxe(cod_mensaje, Me.idiomaToInt())
        End If
    End Function
    '================================================================================================================
    ' Nombre:   mostrar_mensaje
    ' Objetivo: Función que permite mostrar unha mensaxe de aviso
    ' Recibe:   mensaje -> texto da mensaxe, tipo_msj -> tipo da mensaxe
    ' Devolve:  Devolve unha cadea de texto co mensaxe
    ' Fecha:    19-02-2008
    '================================================================================================================
    Public Overloads Function mostrar_mensaje(ByVal mensaje As String, Optional ByVal tipo_msj As MsgBoxStyle = MsgBoxStyle.Information) As String
        ' The buttons and title are fixed Galician texts whatever tipo_idioma holds.
        Dim msj As New Idiomas.Form_mensaxe(mensaje, _
                                            "&Aceptar", _
                                            "&Cancelar", _
                                            "Mensaxe", tipo_msj)
        msj.ShowDialog()
        msj.Dispose()
        ' Returns the text it was given, after the modal dialog closes.
        Return mensaje
    End Function
    '================================================================================================================
    ' Nombre:   cargar_texto
    ' Objetivo: Funcion que carga a mensaxe que queremos dados o fichero e o codigo da mensaxe
    ' Recibe:   cod_messa -> codigo da mensaxe, ficheiro -> ficheiro que ten a mensaxe
    ' Devolve:  String -> mensaxe cargado
    ' Fecha:    19-02-2008
    '================================================================================================================
    Public Overloads Function cargar_texto(ByVal cod_mensage As String, ByVal fichero As String) As String
        ' Called on funciones_resx itself, with no instance made.
        Return funciones_resx.mostrar_mensaje(cod_mensage, fichero, False, MsgBoxStyle.Exclamation)
    End Function
    Public Overloads Function cargar_texto(ByVal cod_mensage As String) As String
        ' The default file is the same one cargar_idioma() reads, so messages come from the
        ' window's own translation file.
        Return funciones_resx.mostrar_mensaje(cod_mensage, Me.ruta_idiomas & Me.Name & ".resx", False, MsgBoxStyle.Exclamation)
    End Function
    Public Function Get_idioma_en_tres_caracteres() As String
        ' The match is case-sensitive here, unlike idiomaToInt. "Galego" gives "" here but 1
        ' there.
        Select Case Me.tipo_idioma
            Case "espanol"
                Return "esp"
            Case "galego"
                Return "gal"
            Case Else
                Return ""
        End Select
    End Function
#End Region

End Class
