' Builds the XML fragment for the low-load part of form sheet 2 by concatenating element tags
' around values that the form already shows or already holds. Single values come from the Text of
' labels and numeric textboxes. The Fhm window values come from arrayFm_baja, and the numbered
' condensation groups come from array_oCondensaciones_baixa. Both arrays and all the controls must
' be filled before xml_estructura_ficha2_carga is called, because it only reads them. The result
' is a run of sibling elements with no root element of its own.
Option Strict Off
Option Explicit On

Imports Tipos_de_datos.Estructuras
Imports OleDb
Imports Tipos_de_datos
Imports funciones.funciones
Imports Tipos_de_datos.Constantes


Partial Public Class Form_DB_HE

    Inherits formulario_resx.form_resx
    'plantilla baja carga
    Dim arrayFm_baja() As String
    ''' <summary>
    ''' Upper bound 7 gives eight elements, indices 0 to 7. The export loop walks every element, so
    ''' changing this bound changes how many numbered condensation groups the XML carries.
    ''' </summary>
    Dim array_oCondensaciones_baixa(7) As paramentos_condensaciones

    ''' <summary>
    ''' Source controls for the Umax block read into umax_baja_1 to umax_baja_9. Each is read only
    ''' through its Text.
    ''' </summary>
    Friend WithEvents lb_ficha2_proy_baixa1 As System.Windows.Forms.Label
    Friend WithEvents tb_ficha2_baixa1 As controles.Textbox_num
    Friend WithEvents tb_ficha2_baixa2 As controles.Textbox_num
    Friend WithEvents lb_ficha2_proy_baixa4 As System.Windows.Forms.Label
    Friend WithEvents lb_ficha2_proy_baixa5 As System.Windows.Forms.Label
    Friend WithEvents tb_ficha2_baixa6 As controles.Textbox_num
    Friend WithEvents tb_ficha2_baixa3 As controles.Textbox_num
    Friend WithEvents tb_ficha2_baixa4 As controles.Textbox_num
    Friend WithEvents tb_ficha2_baixa5 As controles.Textbox_num
    ''' <summary>
    ''' Read into the SE and SO window-average tags alongside the other orientation labels.
    ''' </summary>
    Friend WithEvents lb_Umedia_OcosSE_baja_carga As System.Windows.Forms.Label
    Friend WithEvents lb_Umedia_OcosSO_baja_carga As System.Windows.Forms.Label

    ''' <summary>
    ''' Declared without an As clause, so under Option Strict Off it returns Object, which holds the
    ''' concatenated String. Values are copied verbatim between the tags, and the tag order below is
    ''' the order the output carries.
    ''' </summary>
    Private Function xml_estructura_ficha2_carga(ByVal carga As String)
        Dim str As String = ""
        Dim oclase_xml As New funciones.clase_xml(oconn_P, oconn_CAT, ruta_proyecto, idioma, Nothing)
        ' Control numbering does not follow tag numbering; for example tb_ficha2_baixa3 feeds
        ' umax_baja_7. When editing, match controls by the tag each one feeds.
        str += "<umax_baja_1>" & lb_ficha2_proy_baixa1.Text & "</umax_baja_1>" 'Referencia del paño
        str += "<umax_baja_2>" & tb_ficha2_baixa1.Text & "</umax_baja_2>" 'Referencia
        str += "<umax_baja_3>" & tb_ficha2_baixa2.Text & "</umax_baja_3>" 'Umax crítico obtenida mediante simulación higrotérmica
        str += "<umax_baja_4>" & lb_ficha2_proy_baixa4.Text & "</umax_baja_4>" 'Umax crítico para condensaciones superficiales
        str += "<umax_baja_5>" & lb_ficha2_proy_baixa5.Text & "</umax_baja_5>" 'Verifica
        str += "<umax_baja_6>" & tb_ficha2_baixa6.Text & "</umax_baja_6>" 'Observaciones
        str += "<umax_baja_7>" & tb_ficha2_baixa3.Text & "</umax_baja_7>" 'Umax según el dCTE HE1 09/2005
        str += "<umax_baja_8>" & tb_ficha2_baixa4.Text & "</umax_baja_8>" 'Umax calculado según condensaciones
        str += "<umax_baja_9>" & tb_ficha2_baixa5.Text & "</umax_baja_9>" 'Verifica
        ' Average wall values, one tag per orientation plus a CTER tag, each copied from its own
        ' label.
        str += "<Umn_fich2_baja_N>" & lb_Umedia_murosN_baja_carga.Text & "</Umn_fich2_baja_N>"
        str += "<Umn_fich2_baja_E>" & lb_Umedia_murosE_baja_carga.Text & "</Umn_fich2_baja_E>"
        str += "<Umn_fich2_baja_O>" & lb_Umedia_murosO_baja_carga.Text & "</Umn_fich2_baja_O>"
        str += "<Umn_fich2_baja_S>" & lb_Umedia_murosS_baja_carga.Text & "</Umn_fich2_baja_S>"
        str += "<Umn_fich2_baja_SE>" & lb_Umedia_murosSE_baja_carga.Text & "</Umn_fich2_baja_SE>"
        str += "<Umn_fich2_baja_SO>" & lb_Umedia_murosSO_baja_carga.Text & "</Umn_fich2_baja_SO>"
        str += "<Umn_fich2_baja_CTER>" & lb_Umedia_murosCTer_baja_carga.Text & "</Umn_fich2_baja_CTER>"
        ' One wall limit tag is written, and it is taken from the north limit label.
        str += "<Umlim>" & lb_Ulimite_murosN_baja_carga.Text & "</Umlim>"
        str += "<Usm_fich2_baja>" & lb_Umedia_Solo_baja_carga.Text & "</Usm_fich2_baja>"
        str += "<Uslim>" & lb_Ulimite_Solo_baja_carga.Text & "</Uslim>"
        str += "<Ucm_fich2_baja>" & lb_Umedia_Cuberta_baja_carga.Text & "</Ucm_fich2_baja>"
        str += "<Uclim>" & lb_Ulimite_Cuberta_baja_carga.Text & "</Uclim>"
        str += "<Flm_baja>" & lb_Umedia_Lucernario_baja_carga.Text & "</Flm_baja>"
        str += "<Fllim>" & lb_Ulimite_Lucernario_baja_carga.Text & "</Fllim>"
        ' Average window values per orientation, six tags, N through SO.
        str += "<Uhm_fich2_baja_N>" & lb_Umedia_OcosN_baja_carga.Text & "</Uhm_fich2_baja_N>"
        str += "<Uhm_fich2_baja_E>" & lb_Umedia_OcosE_baja_carga.Text & "</Uhm_fich2_baja_E>"
        str += "<Uhm_fich2_baja_O>" & lb_Umedia_OcosO_baja_carga.Text & "</Uhm_fich2_baja_O>"
        str += "<Uhm_fich2_baja_S>" & lb_Umedia_OcosS_baja_carga.Text & "</Uhm_fich2_baja_S>"
        str += "<Uhm_fich2_baja_SE>" & lb_Umedia_OcosSE_baja_carga.Text & "</Uhm_fich2_baja_SE>"
        str += "<Uhm_fich2_baja_SO>" & lb_Umedia_OcosSO_baja_carga.Text & "</Uhm_fich2_baja_SO>"
        ' Only four window limit tags are written. The combined EO tag reads the E label and the
        ' combined SESO tag reads the SE label.
        str += "<Uhlim_N>" & lb_Ulimite_OcosN_baja_carga.Text & "</Uhlim_N>"
        str += "<Uhlim_EO>" & lb_Ulimite_OcosE_baja_carga.Text & "</Uhlim_EO>"
        str += "<Uhlim_S>" & lb_Ulimite_OcosS_baja_carga.Text & "</Uhlim_S>"
        str += "<Uhlim_SESO>" & lb_Ulimite_OcosSE_baja_carga.Text & "</Uhlim_SESO>"
        ' arrayFm_baja must already hold at least five entries. Indices 0 to 4 map in order to E,
        ' O, s, SE and SO, and no N value is written.
        str += "<Fhm_fich2_baja_E>" & arrayFm_baja(0) & "</Fhm_fich2_baja_E>"
        str += "<Fhm_fich2_baja_O>" & arrayFm_baja(1) & "</Fhm_fich2_baja_O>"
        str += "<Fhm_fich2_baja_s>" & arrayFm_baja(2) & "</Fhm_fich2_baja_s>"
        str += "<Fhm_fich2_baja_SE>" & arrayFm_baja(3) & "</Fhm_fich2_baja_SE>"
        str += "<Fhm_fich2_baja_SO>" & arrayFm_baja(4) & "</Fhm_fich2_baja_SO>"
        ' Each pass writes 17 tags suffixed with i + 1: three summary tags, then seven pn and
        ' seven psat layer tags. With eight elements that is 136 tags; for example i = 2 writes
        ' frsi_condensaciones_baja3 through psat_capa7_baja3.
        For i As Integer = 0 To array_oCondensaciones_baixa.Length - 1
            str += "<frsi_condensaciones_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).dFrsi & "</frsi_condensaciones_baja" & i + 1 & ">"
            str += "<frsimin_condensaciones_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).dFrsmin & "</frsimin_condensaciones_baja" & i + 1 & ">"
            str += "<nome_condensaciones_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).sTipo & "</nome_condensaciones_baja" & i + 1 & ">"
            'capas
            str += "<pn_capa1_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Pn_1 & "</pn_capa1_baja" & i + 1 & ">"
            str += "<pn_capa2_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Pn_2 & "</pn_capa2_baja" & i + 1 & ">"
            str += "<pn_capa3_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Pn_3 & "</pn_capa3_baja" & i + 1 & ">"
            str += "<pn_capa4_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Pn_4 & "</pn_capa4_baja" & i + 1 & ">"
            str += "<pn_capa5_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Pn_5 & "</pn_capa5_baja" & i + 1 & ">"
            str += "<pn_capa6_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Pn_6 & "</pn_capa6_baja" & i + 1 & ">"
            str += "<pn_capa7_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Pn_7 & "</pn_capa7_baja" & i + 1 & ">"
            str += "<psat_capa1_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Psat_1 & "</psat_capa1_baja" & i + 1 & ">"
            str += "<psat_capa2_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Psat_2 & "</psat_capa2_baja" & i + 1 & ">"
            str += "<psat_capa3_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Psat_3 & "</psat_capa3_baja" & i + 1 & ">"
            str += "<psat_capa4_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Psat_4 & "</psat_capa4_baja" & i + 1 & ">"
            str += "<psat_capa5_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Psat_5 & "</psat_capa5_baja" & i + 1 & ">"
            str += "<psat_capa6_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Psat_6 & "</psat_capa6_baja" & i + 1 & ">"
            str += "<psat_capa7_baja" & i + 1 & ">" & array_oCondensaciones_baixa(i).Psat_7 & "</psat_capa7_baja" & i + 1 & ">"
        Next
        ' Every element is emitted even when its control or field is empty, so the set of tags
        ' does not depend on the data.
        Return str
    End Function

End Class
