Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    Public Event evento_estado As evento_estadoEventHandler

    ' Kinds of works (Datos_Proyecto.tipo_edificio) for which the lighting rooms of HE3 are not asked.
    Private Enum esta_obra
        nueva_const_o_reforma_sin_cambio_de_uso = 1
        ampliacion = 2
        reforma_cambio_uso = 3
    End Enum

    Private Sub Por_informacions(ByVal control As controles.Control_informacion, ByVal rtf As String, Optional ByVal titulo As String = "", Optional ByVal titulo_form As String = "", Optional ByVal pe_de_paxina As String = "")
        Dim st As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(rtf)
        control.Cargar_RTF(st, RichTextBoxStreamType.RichText, titulo, pe_de_paxina, titulo_form, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    ''' <summary>The low-load array of the group selected in the sheet (ParamentoActual).</summary>
    Private Function ObtenDatosParamentos() As paramentos_peches()
        Select Case ParamentoActual.sNombreGrupoParamentos
            Case Tipo_Paramento_Peche.MurosE : Return arrayMurosE_baja
            Case Tipo_Paramento_Peche.MurosO : Return arrayMurosO_baja
            Case Tipo_Paramento_Peche.MurosS : Return arrayMurosS_baja
            Case Tipo_Paramento_Peche.MurosN : Return arrayMurosN_baja
            Case Tipo_Paramento_Peche.MurosSO : Return arrayMurosSO_baja
            Case Tipo_Paramento_Peche.MurosSE : Return arrayMurosSE_baja
            Case Tipo_Paramento_Peche.MurosC_Ter : Return arrayMurosC_Ter_baja
            Case Tipo_Paramento_Peche.Suelos : Return arraySuelos_baja
            Case Tipo_Paramento_Peche.CubiertasLucernarios : Return arrayCubiertasLucernarios_baja
            Case Tipo_Paramento_Peche.Lucernarios : Return arrayLucernarios_baja
            Case Tipo_Paramento_Peche.HuecosE : Return arrayHuecosE_baja
            Case Tipo_Paramento_Peche.HuecosO : Return arrayHuecosO_baja
            Case Tipo_Paramento_Peche.HuecosS : Return arrayHuecosS_baja
            Case Tipo_Paramento_Peche.HuecosN : Return arrayHuecosN_baja
            Case Tipo_Paramento_Peche.HuecosSO : Return arrayHuecosSO_baja
            Case Tipo_Paramento_Peche.HuecosSE : Return arrayHuecosSE_baja
        End Select
        Return Nothing
    End Function

    ''' <summary>The high-load array of the group selected in the sheet (ParamentoActual).</summary>
    Private Function ObtenDatosParamentos_AltaCarga() As paramentos_peches()
        Select Case ParamentoActual.sNombreGrupoParamentos
            Case Tipo_Paramento_Peche.MurosE : Return arrayMurosE_alta
            Case Tipo_Paramento_Peche.MurosO : Return arrayMurosO_alta
            Case Tipo_Paramento_Peche.MurosS : Return arrayMurosS_alta
            Case Tipo_Paramento_Peche.MurosN : Return arrayMurosN_alta
            Case Tipo_Paramento_Peche.MurosSO : Return arrayMurosSO_alta
            Case Tipo_Paramento_Peche.MurosSE : Return arrayMurosSE_alta
            Case Tipo_Paramento_Peche.MurosC_Ter : Return arrayMurosC_Ter_alta
            Case Tipo_Paramento_Peche.Suelos : Return arraySuelos_alta
            Case Tipo_Paramento_Peche.CubiertasLucernarios : Return arrayCubiertasLucernarios_alta
            Case Tipo_Paramento_Peche.Lucernarios : Return arrayLucernarios_alta
            Case Tipo_Paramento_Peche.HuecosE : Return arrayHuecosE_alta
            Case Tipo_Paramento_Peche.HuecosO : Return arrayHuecosO_alta
            Case Tipo_Paramento_Peche.HuecosS : Return arrayHuecosS_alta
            Case Tipo_Paramento_Peche.HuecosN : Return arrayHuecosN_alta
            Case Tipo_Paramento_Peche.HuecosSO : Return arrayHuecosSO_alta
            Case Tipo_Paramento_Peche.HuecosSE : Return arrayHuecosSE_alta
        End Select
        Return Nothing
    End Function

    ''' <summary>The card that shows group tipo in the low-load sheets.</summary>
    Private Function obten_control_baja(ByVal tipo As Tipo_Paramento_Peche) As Object
        Select Case tipo
            Case Tipo_Paramento_Peche.Fachada : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1
            Case Tipo_Paramento_Peche.Peche_hoiza : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2
            Case Tipo_Paramento_Peche.Forxado_cuberta : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3
            Case Tipo_Paramento_Peche.Forxado_peche_hoiza : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4
            Case Tipo_Paramento_Peche.Cuberta_inclinada : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5
            Case Tipo_Paramento_Peche.Cuberta_plana : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6
            Case Tipo_Paramento_Peche.Peche_cuberta : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7
            Case Tipo_Paramento_Peche.Solo_en_contacto_terreo : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8
            Case Tipo_Paramento_Peche.Solo_en_contacto_solo : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9
            Case Tipo_Paramento_Peche.Solo_en_contacto_garaxe : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10
            Case Tipo_Paramento_Peche.Particion_interior_forxado : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11
            Case Tipo_Paramento_Peche.Particion_interior_vertical : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1
            Case Tipo_Paramento_Peche.Particion_interior_horizontal_pav : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2
            Case Tipo_Paramento_Peche.Medianeria : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3
            Case Tipo_Paramento_Peche.Particion_interior_vertical0 : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4
            Case Tipo_Paramento_Peche.Particion_interior_horizontal_cub : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5
        End Select
        Return Nothing
    End Function

    ''' <summary>The card that shows group tipo in the high-load sheets.</summary>
    Private Function obten_control_alta(ByVal tipo As Tipo_Paramento_Peche) As Object
        Select Case tipo
            Case Tipo_Paramento_Peche.Fachada : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1
            Case Tipo_Paramento_Peche.Peche_hoiza : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2
            Case Tipo_Paramento_Peche.Forxado_cuberta : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3
            Case Tipo_Paramento_Peche.Forxado_peche_hoiza : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4
            Case Tipo_Paramento_Peche.Cuberta_inclinada : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5
            Case Tipo_Paramento_Peche.Cuberta_plana : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6
            Case Tipo_Paramento_Peche.Peche_cuberta : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7
            Case Tipo_Paramento_Peche.Solo_en_contacto_terreo : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8
            Case Tipo_Paramento_Peche.Solo_en_contacto_solo : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9
            Case Tipo_Paramento_Peche.Solo_en_contacto_garaxe : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10
            Case Tipo_Paramento_Peche.Particion_interior_forxado : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11
            Case Tipo_Paramento_Peche.Particion_interior_vertical : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1
            Case Tipo_Paramento_Peche.Particion_interior_horizontal_pav : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2
            Case Tipo_Paramento_Peche.Medianeria : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3
            Case Tipo_Paramento_Peche.Particion_interior_vertical0 : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4
            Case Tipo_Paramento_Peche.Particion_interior_horizontal_cub : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5
        End Select
        Return Nothing
    End Function

    ''' <summary>Joins two name lists, the first one's names first.</summary>
    Private Function xunta_arrays(ByVal array1() As String, ByVal array2() As String) As String()
        Dim resultado(array1.Length + array2.Length - 1) As String
        array1.CopyTo(resultado, 0)
        array2.CopyTo(resultado, array1.Length)
        Return resultado
    End Function

End Class
