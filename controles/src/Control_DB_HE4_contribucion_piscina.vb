''' <summary>
''' Shows a pool's climate zone, the minimum solar contribution required for that zone and the
''' project's solar contribution in three text boxes, and raises a warning when the project falls
''' short of the minimum. Editing the zone box runs three steps in order: the zone setter, the
''' zone-to-minimum table, then the comparison. Editing the project box parses the number and reruns
''' the comparison. Each value property writes itself back into its text box, so the host can set
''' values in code and the display follows. A host learns the result through
''' cambia_cumple_contribucion_solar, and it supplies two OleDb connections through properties.
''' </summary>
Public Class Control_DB_HE4_contribucion_piscina

    Public Sub New()
        InitializeComponent()
    End Sub

    Private _oconn_P As OleDb.OleDbConnection
    Private _oconn_cat As OleDb.OleDbConnection
    Private error_Txt As String = ""
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Public Property conexionP() As OleDb.OleDbConnection
        Get
            Return _oconn_P
        End Get
        Set(ByVal Value As OleDb.OleDbConnection)
            _oconn_P = Value
        End Set
    End Property


    Public Property conexionCAT() As OleDb.OleDbConnection
        Get
            Return _oconn_cat
        End Get
        Set(ByVal Value As OleDb.OleDbConnection)
            _oconn_cat = Value
        End Set
    End Property
    Private _zona_climatica As String
    Private _contribucion_solar_minima As Double
    Private _contribucion_solar_proyecto As Double
    Private _advertencia_contribucion As Boolean = False
    Public Event cambia_cumple_contribucion_solar(ByVal sender As Control_DB_HE4_contribucion_piscina)
    ''' <summary>
    ''' Every assignment raises cambia_cumple_contribucion_solar, even when the value does not
    ''' change, so handlers run after each comparison that sets the flag.
    ''' </summary>
    Property advertencia_contribucion() As Boolean
        Get
            Return _advertencia_contribucion
        End Get
        Set(ByVal Value As Boolean)
            _advertencia_contribucion = Value

            RaiseEvent cambia_cumple_contribucion_solar(Me)
        End Set
    End Property
    Public Event cambia_contribucion_proyecto(ByVal sender As Control_DB_HE4_contribucion_piscina)
    Public Event cambia_contribucion_minima(ByVal sender As Control_DB_HE4_contribucion_piscina)
    Public Event cambia_zona_climatica(ByVal sender As Control_DB_HE4_contribucion_piscina)
    Property ZonaClimatica() As String
        Get
            Return _zona_climatica
        End Get
        Set(ByVal Value As String)

            _zona_climatica = Value
            ' TextChanged fires only if the text actually changes, so when the zone box handler
            ' sets the same text back here, the handler does not run again.
            tb_zona_climatica_piscina.Text = Value
        End Set
    End Property

    Property ContribucionMinima() As Double
        Get
            Return _contribucion_solar_minima
        End Get
        Set(ByVal Value As Double)

            _contribucion_solar_minima = Value
            ' Setting the text fires the minimum box handler, which writes the zone's table value
            ' back, so while a known zone is set any other minimum is replaced.
            tb_contribucion_minima_piscina.Text = _contribucion_solar_minima
        End Set
    End Property

    Property Contribucion_proyecto() As Double
        Get
            Return _contribucion_solar_proyecto
        End Get
        Set(ByVal Value As Double)

            ' The Double is turned into text and parsed again by obten_doble.
            _contribucion_solar_proyecto = control_DB_HE4_contribucion_piscina.obten_doble(Value)
            tb_contribucion_proyecto_piscina.Text = _contribucion_solar_proyecto
        End Set
    End Property

    ''' <summary>
    ''' Swaps "." for "," before parsing with the current culture, so "45.5" becomes "45,5" and
    ''' reads as 45.5 where a comma is the decimal separator. Any exception during conversion or
    ''' parsing gives 0.
    ''' </summary>
    Shared Function obten_doble(ByVal text As Object) As Double
        Dim valor As String
        Dim val_doub As Double
        Try
            valor = text.ToString
            valor = valor.Replace(".", ",")
            val_doub = Double.Parse(valor)

        Catch ex As Exception
            val_doub = 0
        End Try
        Return val_doub

    End Function

    ''' <summary>
    ''' Returns an empty string for database nulls and the value's text otherwise.
    ''' </summary>
    Shared Function FixNull(ByVal dbvalue As Object) As String
        If dbvalue Is System.DBNull.Value Then
            Return ""
        Else
            Return dbvalue.ToString
        End If
    End Function


    ''' <summary>
    ''' Maps the zone to its minimum percentage. For example, "III" gives 50. Any other non-empty
    ''' zone leaves cont at 0, so the current minimum is kept.
    ''' </summary>
    Private Sub calculaContribucionSolarMinima()
        If ZonaClimatica <> "" Then
            Dim cont As Double = 0

            Select Case ZonaClimatica
                Case "I"
                    cont = 30.0
                Case "II"
                    cont = 30.0
                Case "III"
                    cont = 50.0
                Case "IV"
                    cont = 60.0
                Case "V"
                    cont = 70.0
            End Select
            If cont > 0 Then ContribucionMinima = cont

        End If
    End Sub


    ''' <summary>
    ''' The comparison runs only when both values are above 0; otherwise the flag keeps its last
    ''' value. With a minimum of 50, a project value of 40 sets the warning and 60 clears it.
    ''' </summary>
    Private Sub comproba_contribucion()

        If (Contribucion_proyecto > 0) And (ContribucionMinima > 0) Then
            If ContribucionMinima <= Contribucion_proyecto Then
                advertencia_contribucion = False
            Else
                advertencia_contribucion = True
            End If
        End If
    End Sub


    Private _color_seleccionado As System.Drawing.Color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Private _color_readonly_claro As System.Drawing.Color = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Private _color_de_fondo As System.Drawing.Color = System.Drawing.Color.White
    ''' <summary>
    ''' The order matters because the comparison needs the minimum just derived from the new zone.
    ''' An empty zone box is ignored.
    ''' </summary>
    Private Sub tb_zona_climatica_piscina_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_zona_climatica_piscina.TextChanged
        If sender.Text <> "" Then
            ZonaClimatica = sender.Text
            calculaContribucionSolarMinima()
            comproba_contribucion()
        End If

    End Sub

    ''' <summary>
    ''' Runs the same zone table on every edit of the minimum box, so the displayed minimum returns
    ''' to the zone's value.
    ''' </summary>
    Private Sub tb_contribucion_minima_piscina_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_contribucion_minima_piscina.TextChanged

        If ZonaClimatica <> "" Then
            Dim cont As Double = 0

            Select Case ZonaClimatica
                Case "I"
                    cont = 30.0
                Case "II"
                    cont = 30.0
                Case "III"
                    cont = 50.0
                Case "IV"
                    cont = 60.0
                Case "V"
                    cont = 70.0
            End Select
            If cont > 0 Then ContribucionMinima = cont

        End If

    End Sub

    ''' <summary>
    ''' Empty text is ignored, so clearing the box keeps the previous project value and warning
    ''' state.
    ''' </summary>
    Private Sub tb_contribucion_proyecto_piscina_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_contribucion_proyecto_piscina.TextChanged
        If sender.Text <> "" Then
            Contribucion_proyecto = obten_doble(sender.Text)
            comproba_contribucion()
        End If
    End Sub

End Class
