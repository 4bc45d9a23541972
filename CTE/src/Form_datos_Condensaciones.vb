' A dialog that shows and edits the inputs for a condensation calculation: outdoor temperature and
' relative humidity, indoor temperature and hygrometry class. The caller fills the properties
' before showing the form. Load copies those values into labels and matching edit controls. The
' change handlers write edits back into the same fields, so the caller reads the results through
' the properties once the dialog returns OK. Setting graficas_valores decides which of the two
' control sets the user sees.
Imports Tipos_de_datos.Estructuras, Tipos_de_datos.Enumerados, funciones.funciones

Public Class Form_datos_Condensaciones

    ' DEFINICIÓN DE VARIABLES
    ' ************************************************************************************************
    Private _Temp_e_Pres_e_Altura As temperatura_presion_localidad

    Private _clase_higrometria As String
    Private _t_interior As Double
    Private _graficas_valores As Grafica_condensacion

    ' DEFINICIÓN DE PROPIEDADES
    ' ************************************************************************************************
    Public Property Temperatura_e_Presion() As temperatura_presion_localidad
        Get
            Return _Temp_e_Pres_e_Altura
        End Get
        Set(ByVal value As temperatura_presion_localidad)
            _Temp_e_Pres_e_Altura = value
        End Set
    End Property

    Public Property pTemperatura_interior() As Double
        Get
            Return _t_interior
        End Get
        Set(ByVal value As Double)
            _t_interior = value
        End Set
    End Property


    Public Property pClase_higrometria() As String
        Get
            Return _clase_higrometria
        End Get
        Set(ByVal value As String)
            _clase_higrometria = value
        End Set
    End Property


    Public Property graficas_valores() As Grafica_condensacion
        Get
            Return _graficas_valores
        End Get
        Set(ByVal value As Grafica_condensacion)
            _graficas_valores = value

            ' Visibility is applied as soon as the mode is assigned, not at Load, so assigning it
            ' again can hide more controls but never shows hidden ones again.
            mostrar_datos_tipo_grafica()

        End Set
    End Property
    ' EVENTOS DEL FORMULARIO
    ' **************************************************************************************************

    Private Sub Form_datos_Condensaciones_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Temperatura_e_Presion must be assigned before the form is shown, because Load reads it
        ' here.
        lb_t_localidad.Text = Temperatura_e_Presion.T_localidad.ToString
        lb_t_interior.Text = pTemperatura_interior
        lb_hr_localidad.Text = Temperatura_e_Presion.Hr_localidad.ToString
        lb_clase_higrometria.Text = pClase_higrometria

        ' Filling the edit boxes can raise their change handlers, which parse the text back and
        ' overwrite the capital values with the locality ones.
        tb_t_localidad.Text = lb_t_localidad.Text
        tb_t_interior.Text = lb_t_interior.Text
        tb_hr_localidad.Text = lb_hr_localidad.Text
        ccf_higrotermia.Text = lb_clase_higrometria.Text

    End Sub

    Private Sub Boton_color1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Boton_color1.Click
        ' Setting DialogResult closes a form shown with ShowDialog and returns OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub tb_t_localidad_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_t_localidad.TextChanged
        ' Each outdoor edit is copied into both the locality and capital fields, so the two always
        ' end up equal.
        _Temp_e_Pres_e_Altura.T_localidad = obten_doble(sender.text)
        _Temp_e_Pres_e_Altura.T_capital = obten_doble(sender.text)
    End Sub

    Private Sub tb_hr_localidad_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_hr_localidad.TextChanged
        _Temp_e_Pres_e_Altura.Hr_localidad = obten_doble(sender.text)
        _Temp_e_Pres_e_Altura.Hr_capital = obten_doble(sender.text)
    End Sub

    Private Sub tb_t_interior_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_t_interior.TextChanged
        pTemperatura_interior = obten_doble(sender.text)
    End Sub

    Private Sub ccf_higrotermia_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_higrotermia.SelectedIndexChanged
        pClase_higrometria = sender.text
    End Sub

    Private Sub mostrar_datos_tipo_grafica()

        ' The grafica mode leaves only the edit controls visible. The tabla_clima mode shows
        ' temperatures and humidity as read-only labels but keeps the class selector. The puntual
        ' mode shows everything read-only. Any other value hides nothing.
        Select Case graficas_valores
            Case Grafica_condensacion.grafica
                lb_clase_higrometria.Visible = False
                lb_hr_localidad.Visible = False
                lb_t_interior.Visible = False
                lb_t_localidad.Visible = False
            Case Grafica_condensacion.tabla_clima
                tb_hr_localidad.Visible = False
                tb_t_interior.Visible = False
                tb_t_localidad.Visible = False
                lb_clase_higrometria.Visible = False
            Case Grafica_condensacion.puntual
                tb_hr_localidad.Visible = False
                tb_t_interior.Visible = False
                tb_t_localidad.Visible = False
                ccf_higrotermia.Visible = False
        End Select

    End Sub
End Class
