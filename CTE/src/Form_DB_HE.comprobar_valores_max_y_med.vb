' Holds the limit transmittance values and the warning, radio and panel controls for the building
' sheets, and routes a change in one enclosure group of the alta sheet through three checks.
' comprobar_valores_max_y_med_peches_alta maps the enclosure type to its alta array. It then runs
' calcula_valores_alta, ComprobaAdvertencias_alta and comprueba_valor_max_alta, in that order. The
' two apartado 5 radio handlers share the adv_apartado5 warning and set its visibility from the si
' option alone.
Imports Tipos_de_datos
Imports Tipos_de_datos.Enumerados

Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx


#Region " Código generado por el Diseñador de Windows Forms "

#End Region

#Region "Estructuras"
    ''' <summary>
    ''' Limit U values: one each for walls, ground, roof and skylight, plus Valor_Umedia_inferior,
    ''' then two values for each of six opening orientations, once for baixa and once for alta.
    ''' </summary>
    Private Structure Ulimite
        Dim Ulimite_muros As Double
        Dim Ulimite_chan As Double
        Dim Ulimite_cuberta As Double
        Dim Ulimite_lucernario As Double
        Dim Valor_Umedia_inferior As Double

        ''' <summary>
        ''' Opening limits for baixa, a pair (1 and 2) for each of N, E, O, S, SE and SO; the alta
        ''' block below has the same layout.
        ''' </summary>
        Dim Ulimite_huecosN_baixa1 As Double
        Dim Ulimite_huecosN_baixa2 As Double
        Dim Ulimite_huecosE_baixa1 As Double
        Dim Ulimite_huecosE_baixa2 As Double
        Dim Ulimite_huecosO_baixa1 As Double
        Dim Ulimite_huecosO_baixa2 As Double
        Dim Ulimite_huecosS_baixa1 As Double
        Dim Ulimite_huecosS_baixa2 As Double
        Dim Ulimite_huecosSE_baixa1 As Double
        Dim Ulimite_huecosSE_baixa2 As Double
        Dim Ulimite_huecosSO_baixa1 As Double
        Dim Ulimite_huecosSO_baixa2 As Double

        Dim Ulimite_huecosN_alta1 As Double
        Dim Ulimite_huecosN_alta2 As Double
        Dim Ulimite_huecosE_alta1 As Double
        Dim Ulimite_huecosE_alta2 As Double
        Dim Ulimite_huecosO_alta1 As Double
        Dim Ulimite_huecosO_alta2 As Double
        Dim Ulimite_huecosS_alta1 As Double
        Dim Ulimite_huecosS_alta2 As Double
        Dim Ulimite_huecosSE_alta1 As Double
        Dim Ulimite_huecosSE_alta2 As Double
        Dim Ulimite_huecosSO_alta1 As Double
        Dim Ulimite_huecosSO_alta2 As Double
    End Structure

    ''' <summary>
    ''' Groups a flat radio control with a panel and a name string so they can be handled as one
    ''' item.
    ''' </summary>
    Private Structure ControlRadioFlat
        Dim radio As controles.control_radio_flat
        Dim panel As Windows.Forms.Control
        Dim name As String
    End Structure

    ''' <summary>
    ''' valor is an Object, so any value type can be stored; limite is a Control and advertencias is
    ''' the warning control tied to that value.
    ''' </summary>
    Private Structure Advertencia
        Dim valor As Object
        Dim limite As System.Windows.Forms.Control
        Dim advertencias As controles.control_advertencia
    End Structure
#End Region

    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)

    ''' <summary>
    ''' Both apartado 5 radio handlers set this warning's visibility.
    ''' </summary>
    Private adv_apartado5 As controles.control_advertencia

    ' Limit values of the climatic zone (CargaValoresLimiteZonas, PorTransmitanciaLimite*).
    Private ValoresUlimite As Ulimite
    ' Panels the progress bar steps through: eleven at the start, coloca_paneles ReDims it.
    Private paneles(10) As Panel
    ''' <summary>
    ''' Current position in paneles.
    ''' </summary>
    Private panel_actual As Integer
    Private panel_mensaxe As New controles.Form_informacion
    ' Mean-U warnings: 0 to 5 walls, 6 ground contact, 7 floors, 8 roofs, 9 skylights, 10 to 15 openings.
    Private Advertencias_Um_baja(15) As Advertencia
    ' Maximum-U warnings of sheet 2 and the nine college (Galicia) warnings beside them.
    Private Advertencias_Umax_baja(8), Advertencias_Umax_alta(8) As Advertencia
    ''' <summary>
    ''' Each array has nine slots (0 to 8), the same count as the nine individual controls declared
    ''' on each of the next two lines.
    ''' </summary>
    Private Advertencias_Umax_baja_colexio(8), Advertencias_Umax_alta_colexio(8) As controles.control_advertencia_azul
    Private ctr_advertencia_max_colexio_baja1, ctr_advertencia_max_colexio_baja2, ctr_advertencia_max_colexio_baja3, ctr_advertencia_max_colexio_baja4, ctr_advertencia_max_colexio_baja5, ctr_advertencia_max_colexio_baja6, ctr_advertencia_max_colexio_baja7, ctr_advertencia_max_colexio_baja8, ctr_advertencia_max_colexio_baja9 As controles.control_advertencia_azul
    Private ctr_advertencia_max_colexio_alta1, ctr_advertencia_max_colexio_alta2, ctr_advertencia_max_colexio_alta3, ctr_advertencia_max_colexio_alta4, ctr_advertencia_max_colexio_alta5, ctr_advertencia_max_colexio_alta6, ctr_advertencia_max_colexio_alta7, ctr_advertencia_max_colexio_alta8, ctr_advertencia_max_colexio_alta9 As controles.control_advertencia_azul
    ''' <summary>
    ''' Eight slots (0 to 7) per array, for baixa and alta.
    ''' </summary>
    Private array_advertencias_baja(7), array_advertencias_alta(7) As controles.control_advertencia
    Private array_advertencias_baja_colexio(7), array_advertencias_alta_colexio(7) As controles.control_advertencia_azul
    ''' <summary>
    ''' Condensation controls, eight per sheet (0 to 7), split into baixa and alta.
    ''' </summary>
    Private array_controles_condensaciones_baixa(7), array_controles_condensaciones_alta(7) As controles.control_DB_HE_ficha_condensaciones_paramentos
    ''' <summary>
    ''' Declared without bounds, so these arrays stay Nothing until they are assigned or ReDimmed.
    ''' </summary>
    Private arrayNomesParamentos_baixa(), arrayNomesPeches_baixa(), arrayNomesParamentos_alta(), arrayNomesPeches_alta() As String
    Private arrayFm_alta() As String
    Private adv_permeabilidad, adv_condensaciones_superficiales, adv_condensaciones_intersticiales As controles.control_advertencia
    Private iColexio As Integer
    Private _zona_climatica As String
    Private _dTemperatura_interior As Double
    Private dSuperficie_captadores As Double
    Private oLocais_iluminacion_calculo(), oLocais_iluminacion_SistemaControl() As controles.control_DB_HE_3_locales_descripcion

    ''' <summary>
    ''' Handles one enclosure group of the alta sheet: the group's array is chosen from ubicacion,
    ''' and both the array and ubicacion are passed on to the three checking steps.
    ''' </summary>
    Private Sub comprobar_valores_max_y_med_peches_alta(ByVal ubicacion As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche)
        ' Starts as Nothing, so an ubicacion with no matching Case passes Nothing to
        ' calcula_valores_alta.
        Dim array As Tipos_de_datos.Estructuras.paramentos_peches() = Nothing

        Select Case ubicacion
            Case Tipo_Paramento_Peche.Muro_Norte
                array = arrayMurosN_alta
            Case Tipo_Paramento_Peche.Muro_Este
                array = arrayMurosE_alta
            Case Tipo_Paramento_Peche.Muro_Oeste
                array = arrayMurosO_alta
            Case Tipo_Paramento_Peche.Muro_Sur
                array = arrayMurosS_alta
            Case Tipo_Paramento_Peche.Muro_Sureste
                array = arrayMurosSE_alta
            Case Tipo_Paramento_Peche.Muro_Suroeste
                array = arrayMurosSO_alta
            Case Tipo_Paramento_Peche.Muro_con_el_terreno
                array = arrayMurosC_Ter_alta
            Case Tipo_Paramento_Peche.Suelo
                array = arraySuelos_alta
            Case Tipo_Paramento_Peche.Cubierta
                ' Cubierta takes the combined roof and skylight array, while Lucernario below
                ' takes the skylight array alone.
                array = arrayCubiertasLucernarios_alta
            Case Tipo_Paramento_Peche.Lucernario
                array = arrayLucernarios_alta
            Case Tipo_Paramento_Peche.Huecos_Norte
                array = arrayHuecosN_alta
            Case Tipo_Paramento_Peche.Huecos_Este
                array = arrayHuecosE_alta
            Case Tipo_Paramento_Peche.Huecos_Oeste
                array = arrayHuecosO_alta
            Case Tipo_Paramento_Peche.Huecos_sur
                array = arrayHuecosS_alta
            Case Tipo_Paramento_Peche.huecos_sureste
                array = arrayHuecosSE_alta
            Case Tipo_Paramento_Peche.Huecos_suroeste
                array = arrayHuecosSO_alta
        End Select

        ' Mean values are recalculated first, then the warnings are checked, and then the maximum
        ' transmittance is checked for the same ubicacion.
        calcula_valores_alta(array, True, ubicacion)        'calcular valores medios

        Me.ComprobaAdvertencias_alta()                  'comprueba advertencias 

        comprueba_valor_max_alta(ubicacion)             'comprueba valores máxima transmitancia y controla si se sale del conjunto
    End Sub

    ''' <summary>
    ''' The warning is hidden only while si is checked and is shown otherwise.
    ''' </summary>
    Private Sub radio_apartado5_si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_apartado5_si.CheckedChanged
        If Me.radio_apartado5_si.Checked = True Then
            Me.adv_apartado5.Visible = False
        Else
            Me.adv_apartado5.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This tests radio_apartado5_si, not the no option, so both handlers give the same result. The
    ''' warning is shown whenever si is unchecked, including when neither option is chosen.
    ''' </summary>
    Private Sub radio_apartado5_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_apartado5_no.CheckedChanged
        If Me.radio_apartado5_si.Checked = True Then
            Me.adv_apartado5.Visible = False
        Else
            Me.adv_apartado5.Visible = True
        End If
    End Sub

End Class
