' A dialog for describing an interior partition that borders an unconditioned space, and for
' deriving its transmittance value from a resistance and a reduction coefficient b. Choosing a
' location radio shows the matching panel, and the type radios swap the illustration. Any change
' to resistance, interior area, exterior area or the airtightness combo recomputes b from the area
' ratio, type and airtightness case, using a catalog table reached through conexionCat. The
' formatted result lands in the transmittance box, whose TextChanged handler copies it into the
' peche structure that the caller reads through oPeche after the dialog closes with OK.
Imports funciones.funciones
Public Class form_tipo_cerr_particion_interior
    Inherits formulario_resx.form_resx

#Region "Declaracion de variables"

    Private _nombre As String
    Private _K As String
    Private _resistencia As Double
    ''' <summary>
    ''' Result handed back through oPeche: Kc is written by the transmittance box handler and nome
    ''' by the calculator link, so both reach the caller only through those two handlers.
    ''' </summary>
    Private _peche As New Tipos_de_datos.Estructuras.peche

    Private funciones As New funciones.funciones
    Dim tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion
    Dim forma_acceso As Tipos_de_datos.Enumerados.tipo_acceso
    Dim conexionG, conexionP, conexionCat As OleDb.OleDbConnection
    ''' <summary>
    ''' Filled by the query helper in obter_valor_B; a non-empty value there makes the lookup return
    ''' 0.
    ''' </summary>
    Private error_txt As String = ""
    Dim funciones_recursos As New Funciones_Instalaciones

    ''' <summary>
    ''' Cached once in Load so the radio handlers can swap pictures without reloading the embedded
    ''' resources.
    ''' </summary>
    Private imagen_tipo1 As Image
    Private imagen_tipo2 As Image
    Private imagen_tipo3 As Image
    Private imagen_camara_sanitaria As Image


#End Region

    ''' <summary>
    ''' Connections and access mode are stored before InitializeComponent so the calculator link can
    ''' pass them on later.
    ''' </summary>
    Public Sub New(ByVal conexionCat As OleDb.OleDbConnection, ByVal conexionG As OleDb.OleDbConnection, ByVal conexionP As OleDb.OleDbConnection, _
                   ByVal tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion, ByVal forma_acceso As Tipos_de_datos.Enumerados.tipo_acceso)
        Me.conexionG = conexionG
        Me.conexionP = conexionP
        Me.conexionCat = conexionCat
        Me.tipo_conexion = tipo_conexion
        Me.forma_acceso = forma_acceso
        InitializeComponent()
        ' Starts collapsed; each location radio handler enlarges the form to 640 once a panel must
        ' be visible.
        Me.Height = 188
        ' The link handler has no Handles clause, so it is wired here, after InitializeComponent
        ' has created the control.
        AddHandler link_resistencia_particion_interior.LinkClicked, AddressOf link_resistencia_particion_interior_LinkClicked
    End Sub

#Region "DECLARACIÓN DE PROPIEDADES DE IU"

    <System.ComponentModel.Category("Appearance"), _
    System.ComponentModel.Description("Opcion de seleccion de creación do peche"), _
    System.ComponentModel.DefaultValue(GetType(Integer), "")> _
    Public Property sNombre() As String
        Get
            Return _nombre
        End Get

        Set(ByVal newValue As String)
            _nombre = newValue
        End Set
    End Property

    <System.ComponentModel.Category("Appearance"), _
    System.ComponentModel.Description("Opcion de seleccion de creación do peche"), _
    System.ComponentModel.DefaultValue(GetType(Integer), "0")> _
    Public Property sK() As String
        Get
            Return _K
        End Get

        Set(ByVal newValue As String)
            _K = newValue
        End Set
    End Property

    Public Property oPeche() As Tipos_de_datos.Estructuras.peche
        Get
            Return _peche
        End Get

        Set(ByVal newValue As Tipos_de_datos.Estructuras.peche)
            _peche = newValue
        End Set
    End Property
#End Region

#Region "FUNCIONES DE COMPORTAMIENTO DE LA INTERFAZ"

    Private Sub form_tipo_cerr_particion_interior_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        imagen_tipo1 = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("particiones_interiores_caso1.png")
        imagen_tipo2 = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("particiones_interiores_caso2.png")
        imagen_tipo3 = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("particiones_interiores_caso3.png")
        imagen_camara_sanitaria = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("particiones_interiores_camara_sanitaria.png")

        ' All three option panels start hidden until a location radio is checked.
        Me.TransPanel_paticion_interior.ocultar_des()
        Me.TransPanel_camara_sanitaria.ocultar_des()
        Me.TransPanel_otros_espacios_no_hab.ocultar_des()

    End Sub

#Region "PÁGINA 1"
    'página inicial: controles para indicar el lugar no acondicionado por el que pasa la partición 
    Private Sub radio_particiones_interiores_no_habi_adyacente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_particiones_interiores_no_habi_adyacente.CheckedChanged
        ' Sender is late-bound; this branch runs for the radio being checked, the Else for the one
        ' being unchecked.
        If sender.checked Then
            'al mostrar los controles de la partición interior tb se hace click sobre el tipo1 
            'puesto que es el primer apartado dentro del panel de la partición interior
            Me.TransPanel_paticion_interior.mostrar_des()
            ' Checking type 1 raises its own handler only if it was not already checked, so the
            ' image is also set directly below.
            Me.radio_tipo_1.Checked = True
            Me.Pict_Imaxe_tipo_particion_interior.Image = imagen_tipo1

        Else
            Me.TransPanel_paticion_interior.ocultar_des()
        End If
        Me.Height = 640
    End Sub

    Private Sub radio_particiones_interiores_no_habi_bajo_cubierta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_particiones_interiores_no_habi_bajo_cubierta.CheckedChanged
        If sender.checked Then
            'al mostrar los controles de la partición interior tb se hace click sobre el tipo1 
            'puesto que es el primer apartado dentro del panel de la partición interior
            Me.TransPanel_paticion_interior.mostrar_des()
            Me.radio_tipo_1.Checked = True
            Me.Pict_Imaxe_tipo_particion_interior.Image = imagen_tipo1

        Else
            Me.TransPanel_paticion_interior.ocultar_des()
        End If
        Me.Height = 640
    End Sub
#End Region

#Region "PÁNELES DE LA PÁGINA INICIAL"
    ' página 1
    Private Sub radio_tipo_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_tipo_1.CheckedChanged
        ' The image swaps only while one of the two locations that use this panel is selected.
        If sender.checked And _
            ((Me.radio_particiones_interiores_no_habi_adyacente.Checked) Or (Me.radio_particiones_interiores_no_habi_bajo_cubierta.Checked)) Then
            Me.Pict_Imaxe_tipo_particion_interior.Image = imagen_tipo1
        End If
    End Sub

    Private Sub radio_tipo_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_tipo_2.CheckedChanged
        If sender.checked And _
           ((Me.radio_particiones_interiores_no_habi_adyacente.Checked) Or (Me.radio_particiones_interiores_no_habi_bajo_cubierta.Checked)) Then
            Me.Pict_Imaxe_tipo_particion_interior.Image = imagen_tipo2
        End If
    End Sub

    Private Sub radio_tipo_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_tipo_3.CheckedChanged
        If sender.checked And _
           ((Me.radio_particiones_interiores_no_habi_adyacente.Checked) Or (Me.radio_particiones_interiores_no_habi_bajo_cubierta.Checked)) Then
            Me.Pict_Imaxe_tipo_particion_interior.Image = imagen_tipo3
        End If
    End Sub


    ''' <summary>
    ''' Airtightness choice changes the case passed to the b lookup, so the transmittance box is
    ''' recomputed here.
    ''' </summary>
    Private Sub Control_combo_flat2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_estanqueidad_particiones_interiores.SelectedIndexChanged
        'damos un tooltip al combo para que se vea la opción seleccionada entera
        ToolTip1.SetToolTip(Me.ccf_estanqueidad_particiones_interiores, Me.ccf_estanqueidad_particiones_interiores.Text)

        ' calculamos el Coeficiente b 
        Dim b As Double = calcula_b_particiones_interiores()

        ' obtenemos la resistencia térmica del tipo de Cerramento elegido por el usuario

        Dim resistencia As Double = obten_doble(Me.tb_resistencia_particion_interior.Text)
        ' The value stored is the resistance box value times b, e.g. 1.74 × 0.8 = 1.392, shown as
        ' "1.39".
        Dim transimitancia_perada As Double = resistencia * b
        Me.tb_transmitancia_paticiones_interiores.Text = Format(transimitancia_perada, "0.00")
    End Sub

    'página 1:
    Private Sub tb_resistencia_particion_interior_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_resistencia_particion_interior.TextChanged
        ' Same recomputation as the combo handler, kept in step whenever the resistance text
        ' changes, including when the calculator link fills it.
        Dim b As Double = calcula_b_particiones_interiores()
        Dim resistencia As Double = obten_doble(Me.tb_resistencia_particion_interior.Text)
        Dim transimitancia_perada As Double = resistencia * b
        Me.tb_transmitancia_paticiones_interiores.Text = Format(transimitancia_perada, "0.00")
    End Sub

    ''' <summary>
    ''' Despite its name, this handler listens to the interior area box, which feeds the area ratio.
    ''' </summary>
    Private Sub tb_profundidad_caso2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_area_interior_particion_interior.TextChanged
        Dim b As Double = calcula_b_particiones_interiores()
        Dim resistencia As Double = obten_doble(Me.tb_resistencia_particion_interior.Text)
        Dim transimitancia_perada As Double = resistencia * b
        Me.tb_transmitancia_paticiones_interiores.Text = Format(transimitancia_perada, "0.00")
    End Sub

    ''' <summary>
    ''' Listens to the exterior area box, the divisor of the area ratio.
    ''' </summary>
    Private Sub tb_perimetro_caso2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_area_exterior_particion_interior.TextChanged
        Dim b As Double = calcula_b_particiones_interiores()
        Dim resistencia As Double = obten_doble(Me.tb_resistencia_particion_interior.Text)
        Dim transimitancia_perada As Double = resistencia * b
        Me.tb_transmitancia_paticiones_interiores.Text = Format(transimitancia_perada, "0.00")

    End Sub

    ''' <summary>
    ''' b is looked up by type, case and the area ratio rounded up to the next tabulated step.
    ''' </summary>
    Private Function calcula_b_particiones_interiores() As Double
        ' determinamos el tipo de partición interior
        Dim tipo As Integer = obter_tipo()
        ' determinamos el caso en el que nos encontramos
        Dim caso As Integer = obter_caso()
        ' obtenemos los valores de las areas
        Dim areas As Double = obter_areas()
        Dim areas_ref As Double = 0

        ' Steps are 0.25, 0.5, 0.75, 1, 1.25, 2, 2.5, 3 and 4; e.g. 0.6 gives 0.75, 1.6 gives 2
        ' and 3.5 gives 4. A zero ratio from empty boxes falls into 0.25.
        If areas <= 0.25 Then
            areas_ref = 0.25
        ElseIf areas <= 0.5 Then
            areas_ref = 0.5
        ElseIf areas <= 0.75 Then
            areas_ref = 0.75
        ElseIf areas <= 1.0 Then
            areas_ref = 1
        ElseIf areas <= 1.25 Then
            areas_ref = 1.25
        ElseIf areas <= 2.0 Then
            areas_ref = 2
        ElseIf areas <= 2.5 Then
            areas_ref = 2.5
        ElseIf areas <= 3.0 Then
            areas_ref = 3
        ElseIf areas > 3.0 Then
            areas_ref = 4
        End If

        Return obter_valor_B(tipo, caso, areas_ref, "DB_HE_peches_Tabla_E7")

    End Function

    ''' <summary>
    ''' Returns 0 when no type radio is checked; if more than one were checked, the last test would
    ''' win.
    ''' </summary>
    Private Function obter_tipo() As Integer
        Dim tipo As Integer = 0
        If Me.radio_tipo_1.Checked Then
            tipo = 1
        End If
        If Me.radio_tipo_2.Checked Then
            tipo = 2
        End If
        If Me.radio_tipo_3.Checked Then
            tipo = 3
        End If
        Return tipo
    End Function

    Private Function obter_caso() As Integer
        Dim caso As Integer = 0
        ' Combo entries 1 to 3 map to case 1 and entries 4 and 5 to case 2; no selection (index
        ' -1) or any later entry leaves case 0, which the table lookup receives as is.
        Select Case Me.ccf_estanqueidad_particiones_interiores.SelectedIndex + 1
            Case 1, 2, 3
                caso = 1
            Case 4, 5
                caso = 2
        End Select
        Return caso
    End Function

    Private Function obter_areas() As Double
        Dim valor As Double = 0

        Dim area_interior As Double = obten_doble(Me.tb_area_interior_particion_interior.Text)
        Dim area_exerior As Double = obten_doble(Me.tb_area_exterior_particion_interior.Text)

        ' A zero or negative exterior area yields ratio 0 instead of dividing by it; e.g. 30 / 40
        ' gives 0.75.
        If area_exerior > 0 Then
            valor = area_interior / area_exerior
        End If

        Return valor

    End Function

    Private Function obter_valor_B(ByVal tipo As Integer, ByVal caso As Integer, ByVal areas As Double, ByVal tabla As String) As Double
        Dim acceso_A As New Acceso_datos.Acceso_datos
        acceso_A.conexion = Me.conexionCat
        Dim dataset As DataSet
        Dim consulta As String
        Dim valor As Double

        ' The Double is turned into text with the current culture, so a decimal comma is replaced
        ' by a point for the SQL literal, e.g. "0,75" becomes "0.75".
        consulta = "select * from " & tabla & " where tipo=" & tipo & " and caso=" & caso & " and areas=" & Replace(areas, ",", ".")
        dataset = acceso_A.ejecuta_consulta(consulta, Me.error_txt)
        ' On a query error or when no row matches, valor stays 0, which makes the transmittance 0.
        If Me.error_txt = "" Then
            If dataset.Tables(0).Rows.Count > 0 Then
                ' Only the first matching row is used.
                valor = dataset.Tables(0).Rows(0).Item("valor")
            End If
        End If
        Return valor
    End Function

#End Region

#Region "RESUMEN"

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

#End Region

#Region "Diferentes casos"

    ''' <summary>
    ''' Fires every time the recomputation handlers rewrite this box, making it the point where the
    ''' result enters _peche.
    ''' </summary>
    Private Sub tb_transmitancia_paticiones_interiores_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_transmitancia_paticiones_interiores.TextChanged
        ' Only a literal empty or "0" text is skipped; a formatted zero such as "0.00" differs
        ' from "0" and is stored.
        If sender.text <> "" And sender.text <> "0" Then
            ' The text is converted implicitly to the numeric Kc field using the current culture.
            Me._peche.Kc = sender.text
        End If
    End Sub

    Private Sub radio_particiones_interiores_camara_sanitaria_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_particiones_interiores_camara_sanitaria.CheckedChanged
        If sender.checked Then
            Me.TransPanel_camara_sanitaria.mostrar_des()
            ' The sanitary chamber panel has a single illustration, so it is assigned whenever the
            ' panel opens.
            Me.Pict_Imaxe_camaras_sanitarias.Image = imagen_camara_sanitaria
        Else
            Me.TransPanel_camara_sanitaria.ocultar_des()
        End If
        Me.Height = 640
    End Sub

    Private Sub radio_particiones_interiores_otros_espacios_no_hab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_particiones_interiores_otros_espacios_no_hab.CheckedChanged
        If sender.checked Then
            Me.TransPanel_otros_espacios_no_hab.mostrar_des()
        Else
            Me.TransPanel_otros_espacios_no_hab.ocultar_des()
        End If
        Me.Height = 640
    End Sub



    ''' <summary>
    ''' Paints over the first tab header in white so it blends with the background.
    ''' </summary>
    Private Sub Control_TabControlColor1_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles Control_TabControlColor1.DrawItem
        'poner invisible la primera pestaña puesto que no sen verá nunca, se accede a su funcionalidad a través de los radio
        Dim g As Graphics = e.Graphics
        Dim tabRect = Me.Control_TabControlColor1.GetTabRect(0)

        g.FillRectangle(Brushes.White, tabRect)

        g.DrawRectangle(Pens.White, tabRect)
    End Sub

#End Region

#End Region


    ''' <summary>
    ''' The partition is made in the CTE calculator; its layers' resistance 1/U - (Rsi + Rse) goes
    ''' to the resistance box, which recalculates the transmittance.
    ''' </summary>
    Private Sub link_resistencia_particion_interior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Opens the shared enclosure calculator as a new element, passing 0.13 and 0.13 along with
        ' this form's connections.
        Dim p As Tipos_de_datos.Estructuras.peche = form_tipo_cerr.abrir_calculo_peche(Me, conexionCat, conexionG, conexionP, tipo_conexion, "", Tipos_de_datos.Enumerados.tipo_acceso.nuevo, 0.13, 0.13, True, True)
        ' A result counts only if it is named, not empty and has a nonzero Kc, which also keeps 1
        ' / Kc defined.
        If p.nome <> "" AndAlso Not p.vacio AndAlso p.Kc <> 0 Then
            ' Only the name is copied; Kc reaches _peche later through the transmittance box.
            _peche.nome = p.nome
            ' E.g. Kc 0.5 with Hi + He = 0.26 gives 2 − 0.26 = 1.74, shown as "1.740"; setting
            ' this text triggers the resistance handler and the recomputation chain.
            tb_resistencia_particion_interior.Text = FormatNumber(1 / p.Kc - (p.Hi + p.He), 3)
        End If
    End Sub

End Class
