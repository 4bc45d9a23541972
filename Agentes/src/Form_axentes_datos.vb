' A dialog for creating or editing one agent record. It fills its text boxes and two combos from
' an Estructura_axente, checks two required fields, and on accept copies the control values back
' into that structure and returns DialogResult OK; it does not write the record to the database
' itself. On Load it fills the province combo from the Conexion_CAT connection, and each province
' selection reloads the municipality combo, so Conexion_CAT must be assigned before the form is
' shown. The _modificado flag is set by change events and cleared at the end of each data load.
Imports funciones.funciones

Public Class Form_axentes_datos
    Inherits formulario_resx.form_resx

#Region "Declaraciones"

    ''' <summary>
    ''' A single data-access helper is shared by both list loaders; each load points it at
    ''' _conexion_CAT and closes it after its query.
    ''' </summary>
    Private _acceso_bd As New Acceso_datos.Acceso_datos
    Private _conexion_CAT As OleDb.OleDbConnection
    ''' <summary>
    ''' Passed to each query to receive its error text.
    ''' </summary>
    Private _error_txt As String
    Private _conexion As OleDb.OleDbConnection
    Private _axente As Clase_estructuras_axente.Estructura_axente
    ''' <summary>
    ''' Set to True by any text or combo change and reset to False after Cargar_datos_axente.
    ''' </summary>
    Private _modificado As Boolean = False


#End Region


#Region "Constructores"


    'Constructor Nueva Ficha

    Public Sub New(ByVal con As OleDb.OleDbConnection)

        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        ' conexion
        _conexion = con

        ' A new record starts with an empty Agente, so loading and accepting can read and set its
        ' fields.
        _axente.axente = New Agente
    End Sub

    'Constructor con paso de valores

    Public Sub New(ByVal ax As Clase_estructuras_axente.Estructura_axente, ByVal con As OleDb.OleDbConnection)

        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        _conexion = con

        _axente = ax

    End Sub

#End Region

#Region "Propiedades"

    Public Property Axente() As Clase_estructuras_axente.Estructura_axente
        Get
            Return _axente
        End Get
        Set(ByVal Value As Clase_estructuras_axente.Estructura_axente)
            _axente = Value
            ' If this runs before Load, the combos are still empty, so province and municipality
            ' resolve to index -1; Load later calls Cargar_datos_axente again once provinces
            ' exist.
            Cargar_datos_axente()
        End Set
    End Property

    Public Property Conexion() As OleDb.OleDbConnection
        Get
            Return _conexion
        End Get
        Set(ByVal Value As OleDb.OleDbConnection)
            _conexion = Value
        End Set
    End Property

    Public Property Conexion_CAT() As OleDb.OleDbConnection
        Get
            Return _conexion_CAT
        End Get
        Set(ByVal Value As OleDb.OleDbConnection)
            _conexion_CAT = Value
        End Set
    End Property

    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal Value As Boolean)
            _modificado = Value
        End Set
    End Property


#End Region

#Region "Eventos Formulario"


    Private Sub Form_axentes_datos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Carga las provincias
        load_provincia()

        ' Actualizamos los datos del formulario axente

        Cargar_datos_axente()


    End Sub


    Private Sub Btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_aceptar.Click

        ' If validation fails, DialogResult is not set and the dialog stays open.
        If Comprueba_campos() = True Then

            _axente.axente.apellidos = Me.TextApellido.Text
            _axente.axente.ccc = Me.TextCCC.Text
            _axente.axente.cod_colegiado = Me.TextColegiado_Cod.Text
            _axente.axente.colegio = Me.TextColegio.Text
            _axente.axente.correo_e = Me.TextCorreoE.Text
            _axente.axente.cp = Me.TextCP.Text
            _axente.axente.direccion = Me.TextDireccion.Text
            _axente.axente.dni_nif = Me.TextNIF.Text
            _axente.axente.fax = Me.TextFax.Text
            ' The date is not taken from a control; it is stamped with the current time on each
            ' accept.
            _axente.axente.fecha = System.DateTime.Now()
            _axente.axente.movil = Me.TextMovil.Text
            ' SelectedItem is Nothing when no municipality is chosen, and that value is stored as
            ' is.
            _axente.axente.municipio = Me.cbMunicipios.SelectedItem
            _axente.axente.nombre = Me.TextNombre.Text
            _axente.axente.observaciones = Me.TextObservaciones.Text
            _axente.axente.otros_tlfs = Me.TextOtroTelefono.Text
            _axente.axente.provincia = Me.cbProvincias.SelectedItem
            _axente.axente.titulacion = Me.Txt_titulacion.Text
            _axente.axente.tlf = Me.TextTelefono.Text

            Me.DialogResult = DialogResult.OK

        End If

    End Sub

#End Region

#Region "Funciones formulario"

    Private Function Comprueba_campos() As Boolean

        Dim cadena As String

        ' The text fetched here is used as a prefix in front of the caption of the first empty
        ' required field.
        cadena = mostrar_mensaje(40, False, vbInformation, "")

        ' NIF is checked before the name, so only one missing field is reported per click. A value
        ' made only of spaces counts as filled.
        If Me.TextNIF.Text = "" Then
            mostrar_mensaje(cadena & " " & Me.Label1.Text, vbExclamation)
            Return False
        End If

        If Me.TextNombre.Text = "" Then
            mostrar_mensaje(cadena & " " & Me.LabelNombre.Text, vbExclamation)
            Return False
        End If

        Return True


    End Function
    Private Sub load_provincia()

        ' Clearing first keeps repeated loads from duplicating entries.
        Me.cbProvincias.Items.Clear()

        _acceso_bd.conexion = _conexion_CAT

        Dim ds_pro As DataSet
        ds_pro = _acceso_bd.ejecuta_consulta("Select Provincia from Provincias order by 1", _error_txt)

        Dim i As Integer
        If ds_pro.Tables(0).Rows.Count > 0 Then
            For i = 0 To ds_pro.Tables(0).Rows.Count - 1
                ' Provinces are added in query order (sorted by the first column), with FixNull
                ' applied to each value.
                Me.cbProvincias.Items.Add(FixNull(ds_pro.Tables(0).Rows(i).Item("Provincia")))
            Next

        End If

        _acceso_bd.cerrar_conexion()

    End Sub

    Private Sub load_municipios()

        Me.cbMunicipios.Items.Clear()
        Me.cbMunicipios.Text = ""

        Dim ds_mun As DataSet
        Dim combo_provincia As String
        ' Recuperamos el valor del combo seleccionado
        combo_provincia = Me.cbProvincias.SelectedItem

        Me.cbMunicipios.Items.Clear()

        ' With no province chosen, the municipality list is left empty and no query runs. In VB, a
        ' Nothing string also equals "", so the first test already covers it.
        If (combo_provincia = "") Or (combo_provincia Is Nothing) Then Exit Sub

        ' creamos la sentencia para los municipios que esta en la tabla municipios
        ' relacionamos la provincia con el codigo de provincia que esta en municipios

        _acceso_bd.conexion = _conexion_CAT

        ' The province name is placed inside a double-quoted literal, with each embedded quote
        ' doubled: A"B becomes "A""B". Only municipalities whose province code matches that name
        ' are returned.
        ds_mun = _acceso_bd.ejecuta_consulta("SELECT Municipios.Municipio " & _
                                            "FROM Municipios INNER JOIN " & _
                                            "Provincias ON Municipios.CodigoProvincia=Provincias.CodigoProvincia " & _
                                            "WHERE (Provincias.Provincia = """ & combo_provincia.Replace("""", """""") & """ ) order by 1 ", _error_txt)

        Dim i As Integer
        If ds_mun.Tables(0).Rows.Count > 0 Then
            For i = 0 To ds_mun.Tables(0).Rows.Count - 1
                Me.cbMunicipios.Items.Add(FixNull(ds_mun.Tables(0).Rows(i).Item("Municipio")))
            Next

        End If

        _acceso_bd.cerrar_conexion()

    End Sub


    Private Sub cbProvincias_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbProvincias.SelectedIndexChanged

        ' Actualizamos el combo de municpios
        load_municipios()

        ' This runs alongside the other handler bound to cbProvincias.SelectedIndexChanged; both
        ' set the flag.
        _modificado = True

    End Sub

#End Region

#Region "Variables del formulario"


#End Region

    Private Sub Btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_cancelar.Click
        ' Cancel leaves _axente untouched, because values are copied only in Btn_aceptar_Click.
        Me.DialogResult = DialogResult.Cancel

    End Sub
    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    '//////////////////////////////////////////////////////////
    '////////////actualizacion de datos en los Controles
    '//////////////////////////////////////////////////////////
    '///////////////////////////////////////////////////////////////////////////////////////////////////////////

    Private Sub Cargar_datos_axente()

        ' Datos
        Me.TextApellido.Text = _axente.axente.apellidos
        Me.TextCCC.Text = _axente.axente.ccc
        Me.TextColegiado_Cod.Text = _axente.axente.cod_colegiado
        Me.TextColegio.Text = _axente.axente.colegio
        Me.TextCorreoE.Text = _axente.axente.correo_e
        Me.TextCP.Text = _axente.axente.cp
        Me.TextDireccion.Text = _axente.axente.direccion
        Me.TextNIF.Text = _axente.axente.dni_nif
        Me.TextFax.Text = _axente.axente.fax
        Me.TextMovil.Text = _axente.axente.movil
        ' Setting the province index fires SelectedIndexChanged, which loads that province's
        ' municipalities. The next line depends on this order, because it can only find the
        ' municipality once the list is filled.
        Me.cbProvincias.SelectedIndex = Me.cbProvincias.Items.IndexOf(FixNull(_axente.axente.provincia))
        Me.cbMunicipios.SelectedIndex = Me.cbMunicipios.Items.IndexOf(FixNull(_axente.axente.municipio))
        Me.TextNombre.Text = _axente.axente.nombre
        Me.TextObservaciones.Text = _axente.axente.observaciones
        Me.TextOtroTelefono.Text = _axente.axente.otros_tlfs
        Me.Txt_titulacion.Text = _axente.axente.titulacion
        Me.TextTelefono.Text = _axente.axente.tlf

        ' Filling the controls fires the change handlers, which set the flag. Resetting it last
        ' means only later user edits count as modifications.
        _modificado = False

    End Sub


    ''' <summary>
    ''' A single handler is bound to every text box, so any edit, whether typed or set in code,
    ''' marks the record modified.
    ''' </summary>
    Private Sub Houbo_algun_cambio(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextCCC.TextChanged, TextApellido.TextChanged, TextColegio.TextChanged, TextColegiado_Cod.TextChanged, TextCorreoE.TextChanged, TextCP.TextChanged, TextDireccion.TextChanged, TextFax.TextChanged, TextMovil.TextChanged, TextNIF.TextChanged, TextNombre.TextChanged, TextObservaciones.TextChanged, TextOtroTelefono.TextChanged, TextTelefono.TextChanged, Txt_titulacion.TextChanged

        _modificado = True

    End Sub

    ''' <summary>
    ''' Bound to both combos, so a change in either one marks the record modified.
    ''' </summary>
    Private Sub cbMunicipios_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMunicipios.SelectedIndexChanged, cbProvincias.SelectedIndexChanged

        _modificado = True


    End Sub


End Class

#Region "Notas"

#Region "NOTAS generales"

#End Region

#Region "Notas"

#End Region

#End Region
