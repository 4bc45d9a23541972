' A user control that works out a minimum solar contribution from a building demand, a climate
' zone and an energy source ("general" or "joule"), and compares it with the project's own
' contribution to set a warning flag. Text boxes and radio buttons feed the public properties, and
' their change handlers call calculaContribucionSolarMinima. That method rounds the demand down to
' a table band through valor_demanda_BD, queries the catalogue connection and sets
' ContribucionMinima, whose text box then triggers comproba_contribucion. The climate zone can
' also be loaded from the project connection by obtener_zona_Climatica. Most property setters
' raise a matching change event on every assignment.
Imports System.drawing
Imports Acceso_datos.Acceso_datos
Imports System.Windows

Public Class Control_DB_HE4_Contribucion_solar

    ''' <summary>
    ''' Project database connection, read only by obtener_zona_Climatica.
    ''' </summary>
    Private _oconn_P As OleDb.OleDbConnection
    ''' <summary>
    ''' Catalogue database connection, read only by calculaContribucionSolarMinima. While it is
    ''' Nothing, no minimum is ever looked up.
    ''' </summary>
    Private _oconn_cat As OleDb.OleDbConnection
    Public Property conexionP() As OleDb.OleDbConnection
        Get
            Return _oconn_P
        End Get
        Set(ByVal value As OleDb.OleDbConnection)
            _oconn_P = value
        End Set
    End Property
    Public Property conexionCAT() As OleDb.OleDbConnection
        Get
            Return _oconn_cat
        End Get
        Set(ByVal value As OleDb.OleDbConnection)
            _oconn_cat = value
        End Set
    End Property
    ''' <summary>
    ''' Filled by ejecuta_consulta for both queries. Callers treat an empty value as a successful
    ''' query.
    ''' </summary>
    Private error_Txt As String = ""
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private ds_zona_climatica As DataSet


    Public Sub New()
        InitializeComponent()
        ' Loads an embedded RTF resource into the information control under the given title.
        Por_informacions(Control_informacion1, "DB_HE_terminoloxia_23_contribuciones_solares.rtf", "Contribución solar mínima según la sección HE4")

    End Sub
    Private _fuente_energetica As String
    Public Event cambia_fuente_energetica(ByVal sender As Control_DB_HE4_Contribucion_solar)
    Public Overloads Property fuente_energetica() As String
        Get
            Return _fuente_energetica
        End Get
        Set(ByVal Value As String)
            _fuente_energetica = Value
            ' The Nothing check comes first because FixNull calls ToString on anything that is not
            ' DBNull. Values other than "general" and "joule" leave both radio buttons as they
            ' are.
            If Not (Value Is Nothing) Then
                Select Case FixNull(Value)
                    Case "general"
                        radio_DB_HE4_fuente_general.Checked = True
                    Case "joule"
                        radio_DB_HE4_fuente_Joule.Checked = True
                End Select
            End If
            RaiseEvent cambia_fuente_energetica(Me)
        End Set
    End Property

    Private _demanda As Double
    Public Event cambia_demanda(ByVal sender As Control_DB_HE4_Contribucion_solar)
    Public Overloads Property demanda() As Double
        Get
            Return _demanda
        End Get
        Set(ByVal Value As Double)
            _demanda = Value
            ' The text is written only when it does not already hold this value, so a partly
            ' typed number keeps its separator. Writing it raises TextChanged, which sets demanda
            ' again from the same text and stops there.
            If obten_doble(tb_demanda_edificio.Text) <> Value Then
                tb_demanda_edificio.Text = obten_doble(Value)
            End If

            ' Raised on every assignment, even when the value is unchanged.
            RaiseEvent cambia_demanda(Me)
        End Set
    End Property

    Private _zona_climatica As String
    Public Event cambia_zona_climatica(ByVal sender As Control_DB_HE4_Contribucion_solar)
    Public Overloads Property ZonaClimatica() As String
        Get
            Return _zona_climatica
        End Get
        Set(ByVal Value As String)
            _zona_climatica = Value

            ' Writing the box raises its TextChanged handler when the text differs and is not
            ' empty. That handler sets ZonaClimatica again with the same text and recalculates the
            ' minimum.
            tb_zona_climatica.Text = Value
            RaiseEvent cambia_zona_climatica(Me)
        End Set
    End Property

    Private _contribucion_solar_minima As Double
    Public Event cambia_contribucion_minima(ByVal sender As Control_DB_HE4_Contribucion_solar)
    Public Overloads Property ContribucionMinima() As Double
        Get
            Return _contribucion_solar_minima
        End Get
        Set(ByVal Value As Double)
            _contribucion_solar_minima = Value
            ' The Double is written through VB's implicit conversion to text. The box's
            ' TextChanged handler reads it back and runs comproba_contribucion; a value of 0 gives
            ' "0", which comproba_contribucion then ignores.
            tb_contribucion_minima.Text = _contribucion_solar_minima
            RaiseEvent cambia_contribucion_minima(Me)
        End Set
    End Property

    Private _contribucion_solar_proyecto As Double
    Public Event cambia_contribucion_proyecto(ByVal sender As Control_DB_HE4_Contribucion_solar)
    ''' <summary>
    ''' Unlike the other properties, this setter raises no event.
    ''' </summary>
    Public Overloads Property Contribucion_proyecto() As Double
        Get
            Return _contribucion_solar_proyecto
        End Get
        Set(ByVal Value As Double)
            ' The Double goes through obten_doble, so it is turned into text and parsed back.
            _contribucion_solar_proyecto = obten_doble(Value)
            tb_contribucion_proyecto.Text = _contribucion_solar_proyecto
        End Set
    End Property
    ''' <summary>
    ''' Turns any value into text, swaps dots for commas and parses it with the current culture.
    ''' Under a comma-decimal culture, "12.5" becomes "12,5" and gives 12.5. Nothing, or text that
    ''' does not parse, ends in the catch and returns 0.
    ''' </summary>
    Public Shared Function obten_doble(ByVal text As Object) As Double
        Dim demanda As String
        Try
            demanda = text.ToString()
            demanda = demanda.Replace(".", ",")
            Return Double.Parse(demanda)
        Catch ex As Exception
            Return 0
        End Try
    End Function


    ''' <summary>
    ''' Maps DBNull to an empty string and anything else to its ToString text.
    ''' </summary>
    Public Shared Function FixNull(ByVal dbvalue As Object) As String
        If dbvalue Is System.DBNull.Value Then
            Return ""
        Else
            Return dbvalue.ToString()
        End If
    End Function
    Private Sub Por_informacions(ByVal control As Object, ByVal rtf As String, Optional ByVal titulo As String = "", Optional ByVal titulo_form As String = "", Optional ByVal pe_de_paxina As String = "")
        Dim source As IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(rtf)
        ' The call is late-bound, so the control passed in must expose Cargar_RTF at run time.
        control.Cargar_RTF(source, RichTextBoxStreamType.RichText, titulo, pe_de_paxina, titulo_form, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    Private Sub tb_demanda_edificio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_demanda_edificio.TextChanged
        ' An empty box is skipped, so clearing it leaves demanda and the minimum at their last
        ' values.
        If Not tb_demanda_edificio.Text = "" Then
            demanda = obten_doble(tb_demanda_edificio.Text)
            calculaContribucionSolarMinima()
        End If
    End Sub
    Public Sub obtener_zona_Climatica()
        ' Does nothing until conexionP is set.
        If Not _oconn_P Is Nothing Then
            Dim consulta As String = ""
            Dim zona As String = ""
            acceso_bd.conexion = _oconn_P
            consulta = "select * from Datos_Localizacion"
            ds_zona_climatica = acceso_bd.ejecuta_consulta(consulta, error_Txt)
            If error_Txt = "" Then
                If ds_zona_climatica.Tables(0).Rows.Count > 0 Then
                    ' The zone code in the first row is parsed as a number and mapped to a Roman
                    ' numeral, for example 3 gives "III". Any value outside 1 to 5, including text
                    ' that does not parse, leaves zona empty.
                    Select Case obten_doble(ds_zona_climatica.Tables(0).Rows(0)("valor_zona_climatica_CTE"))
                        Case 1
                            zona = "I"
                        Case 2
                            zona = "II"
                        Case 3
                            zona = "III"
                        Case 4
                            zona = "IV"
                        Case 5
                            zona = "V"
                    End Select
                    ' An empty zona writes an empty box, whose handler then skips recalculation,
                    ' so the previous minimum stays.
                    ZonaClimatica = zona
                End If
            End If
        End If
    End Sub
    Private Sub tb_zona_climatica_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_zona_climatica.TextChanged
        ' Empty text is ignored. Any other text becomes the zone and starts a recalculation.
        If Not sender.Text = "" Then
            ZonaClimatica = sender.Text
            calculaContribucionSolarMinima()
        End If
    End Sub
    Private Sub tb_contribucion_proyecto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_contribucion_proyecto.TextChanged
        ' Setting Contribucion_proyecto rewrites the box with the parsed value before the
        ' comparison runs.
        If Not sender.Text = "" Then
            Contribucion_proyecto = obten_doble(sender.Text)
            comproba_contribucion()
        End If
    End Sub

    Private Sub radio_DB_HE4_fuente_general_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_DB_HE4_fuente_general.CheckedChanged
        ' Checking a button sets the source and recalculates. Unchecking only clears the source,
        ' with no recalculation.
        If sender.checked Then
            fuente_energetica = "general"
            calculaContribucionSolarMinima()
        Else
            fuente_energetica = ""
        End If
    End Sub
    Private Sub radio_DB_HE4_fuente_Joule_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_DB_HE4_fuente_Joule.CheckedChanged
        If sender.checked Then
            fuente_energetica = "joule"
            calculaContribucionSolarMinima()
        Else
            fuente_energetica = ""
        End If
    End Sub
    Private Sub calculaContribucionSolarMinima()
        ' Demand above 0, a non-empty zone and a non-empty source are all needed. Otherwise the
        ' minimum and the warning are cleared.
        If demanda > 0 And Not ZonaClimatica = "" And Not fuente_energetica = "" Then
            Dim ds_contribucion_solar As DataSet
            Dim consulta As String
            ' The band from valor_demanda_BD is a Double, but every band is a whole number, so
            ' storing it in an Integer loses nothing.
            Dim demanda_stagin As Integer = 0
            Select Case fuente_energetica
                Case "general"
                    demanda_stagin = valor_demanda_BD(0)
                Case "joule"
                    demanda_stagin = valor_demanda_BD(1)
            End Select
            ' Without a catalogue connection nothing changes, and the current minimum is kept.
            If Not _oconn_cat Is Nothing And (fuente_energetica = "general" Or fuente_energetica = "joule") Then
                consulta = ""
                acceso_bd.conexion = _oconn_cat
                ' The table name ends with the source, and quotes in the zone are doubled. For
                ' example, general with demand 5500 and zone III queries
                ' DB_HE4_contribucion_solar_general where demanda=5000 and zona_climatica='III'.
                consulta = "select * from DB_HE4_contribucion_solar_" & fuente_energetica & " where demanda=" & demanda_stagin _
                & " and zona_climatica='" & Replace(ZonaClimatica, "'", "''") & "'"
                ds_contribucion_solar = acceso_bd.ejecuta_consulta(consulta, error_Txt)
                If error_Txt = "" Then
                    ' A band of 0 means a demand of 50 or less, which has no table row, so it
                    ' clears just like an empty result. When the query reports an error, nothing
                    ' is changed.
                    If demanda_stagin > 0 And ds_contribucion_solar.Tables(0).Rows.Count > 0 Then
                        ' Only the first matching row is used. If no row matches, the minimum
                        ' and the warning are cleared. Setting this also updates
                        ' tb_contribucion_minima, whose TextChanged handler runs
                        ' comproba_contribucion.
                        ContribucionMinima = FixNull(ds_contribucion_solar.Tables(0).Rows(0)("valor"))
                    Else
                        limpia_contribucion_minima()
                    End If
                End If
            End If
        Else
            limpia_contribucion_minima()
        End If

    End Sub
    Private Sub limpia_contribucion_minima()
        ' Resets only when something is set, so no needless change events are raised.
        If ContribucionMinima <> 0 Or advertencia_contribucion Then
            ContribucionMinima = 0
            advertencia_contribucion = False
        End If
    End Sub
    ''' <summary>
    ''' Returns the lower bound of the table band that holds the current demand. Type 0 has bands
    ''' 50, then 5000 to 10000 in steps of 1000, then 12500, 15000, 17500 and 20000. Type 1 has 50,
    ''' then 1000 to 6000 in steps of 1000. For example, general 13000 gives 12500, general 25000
    ''' gives 20000, joule 2500 gives 2000, and any demand of 50 or less, or an unknown type, gives
    ''' 0.
    ''' </summary>
    Private Function valor_demanda_BD(ByVal tipo_fuente As Integer) As Double
        Dim demanda_saxin As Double = 0
        Select Case tipo_fuente
            Case 0
                If demanda > 50 Then
                    If demanda < 5000 Then
                        demanda_saxin = 50
                    ElseIf demanda < 6000 Then
                        demanda_saxin = 5000
                    ElseIf demanda < 7000 Then
                        demanda_saxin = 6000
                    ElseIf demanda < 8000 Then
                        demanda_saxin = 7000
                    ElseIf demanda < 9000 Then
                        demanda_saxin = 8000
                    ElseIf demanda < 10000 Then
                        demanda_saxin = 9000
                    ElseIf demanda < 12500 Then
                        demanda_saxin = 10000
                    ElseIf demanda < 15000 Then
                        demanda_saxin = 12500
                    ElseIf demanda < 17500 Then
                        demanda_saxin = 15000
                    ElseIf demanda < 20000 Then
                        demanda_saxin = 17500
                    Else
                        demanda_saxin = 20000
                    End If
                End If
            Case 1
                If demanda > 50 Then
                    If demanda < 1000 Then
                        demanda_saxin = 50
                    ElseIf demanda < 2000 Then
                        demanda_saxin = 1000
                    ElseIf demanda < 3000 Then
                        demanda_saxin = 2000
                    ElseIf demanda < 4000 Then
                        demanda_saxin = 3000
                    ElseIf demanda < 5000 Then
                        demanda_saxin = 4000
                    ElseIf demanda < 6000 Then
                        demanda_saxin = 5000
                    Else
                        demanda_saxin = 6000
                    End If
                End If
        End Select
        Return demanda_saxin
    End Function
    Public Event cambia_cumple_contribucion_solar(ByVal sender As Control_DB_HE4_Contribucion_solar)
    Private Sub comproba_contribucion()
        ' Both values must be above 0; otherwise the warning keeps its last value. For example, a
        ' minimum of 60 and a project value of 50 set the warning to True, while 60 and 60 clear
        ' it.
        If Contribucion_proyecto > 0 And ContribucionMinima > 0 Then
            If ContribucionMinima <= Contribucion_proyecto Then
                advertencia_contribucion = False
            Else
                advertencia_contribucion = True
            End If
        End If
    End Sub
    Private _advertencia_contribucion As Boolean = False
    ''' <summary>
    ''' Raises cambia_cumple_contribucion_solar on every assignment, even when the value is
    ''' unchanged.
    ''' </summary>
    Public Overloads Property advertencia_contribucion() As Boolean
        Get
            Return _advertencia_contribucion
        End Get
        Set(ByVal Value As Boolean)
            _advertencia_contribucion = Value
            RaiseEvent cambia_cumple_contribucion_solar(Me)
        End Set
    End Property
    Private Sub tb_contribucion_minima_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_contribucion_minima.TextChanged
        If Not sender.Text = "" Then
            ' Converted with VB's implicit String-to-Double conversion rather than obten_doble, so
            ' no dot-to-comma swap is done here.
            ContribucionMinima = sender.Text
            comproba_contribucion()
        End If
    End Sub

    Private _color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _color_readonly_claro As Color = Color.FromArgb(226, 236, 242)
    Private _color_de_fondo As Color = Color.White

End Class
