' Builds XML fragments for two report sheets of the form by string concatenation. For the first
' sheet, a load level of "alta" or "baja" picks a language-specific embedded text resource, which
' is escaped and wrapped in a ficha1_alta or ficha1_baja element. That header is followed by one
' block for each of sixteen Tipo_Paramento_Peche categories in a fixed order.
' xml_estructuras_ficha1_tipos picks each block's array from the fields, and
' xml_estructuras_ficha1_carga_tipo renders per-item area, U, solar factor and their products,
' plus totals and area-weighted means. The second-sheet builder adds load sections only for the
' simplified check and always ends with the climate zone.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports OleDb
Imports funciones.funciones
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras
Imports CTE.modulos_exportar
Imports Idiomas.IdiomasUtilidades
Imports formularios
Imports Idiomas
Imports constantes_y_funciones

Partial Public Class Form_DB_HE
	Inherits formulario_resx.form_resx	' <- se ha cambiado el form_resx
	
	''' <summary>
	''' Project path handed to every funciones.clase_xml instance created in this file.
	''' </summary>
	Public ruta_proyecto As String
	''' <summary>
	''' Connection handed to funciones.clase_xml together with oconn_P each time one is built here.
	''' </summary>
	Public oconn_CAT As OleDbConnection
	''' <summary>
	''' Per-category element lists for the "baja" load. xml_estructuras_ficha1_tipos maps each
	''' Tipo_Paramento_Peche value to one of these arrays or to its _alta twin. Each array must
	''' already be assigned, even if empty, before the ficha1 XML is built, because the renderer
	''' reads its Length.
	''' </summary>
	Private arrayMurosO_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayMurosS_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayMurosN_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayMurosSO_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayMurosSE_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayMurosC_Ter_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arraySuelos_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayCubiertasLucernarios_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayLucernarios_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayHuecosE_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayHuecosO_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayHuecosS_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayHuecosN_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayHuecosSO_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayHuecosSE_baja() As Tipos_de_datos.Estructuras.paramentos_peches
	
	'se replica la variable para datos en alta carga
	Private arrayMurosO_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayMurosS_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayMurosN_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayMurosSO_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayMurosSE_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayMurosC_Ter_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arraySuelos_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayCubiertasLucernarios_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayLucernarios_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayHuecosE_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayHuecosO_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayHuecosS_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayHuecosN_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayHuecosSO_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	Private arrayHuecosSE_alta() As Tipos_de_datos.Estructuras.paramentos_peches
	
	'Datos de tipo
	Private Function xml_estructura_ficha1_carga(ByVal carga As String) As Object
		Dim estructura_informe As String = ""
		Dim clase_xml As funciones.clase_xml = New funciones.clase_xml(oconn_P, oconn_CAT, ruta_proyecto, idioma, Nothing)
		
		' The resource name is the load-specific base plus the extension for the current language
		' index, so each language needs its own embedded resource. Its text is escaped before
		' being wrapped.
		If carga = "alta" Then
			Dim mystreamreader_baja As IO.StreamReader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_ficha1_alta" & get_extension_del_idioma(idiomaToInt)))
			estructura_informe = estructura_informe & "<ficha1_alta>"
			estructura_informe = estructura_informe & clase_xml.pasar_texto_a_texto_xml(mystreamreader_baja.ReadToEnd)
			mystreamreader_baja.Close()
			estructura_informe = estructura_informe & "</ficha1_alta>"
		ElseIf carga = "baja" Then
			Dim mystreamreader_alta As IO.StreamReader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_ficha1_baja" & get_extension_del_idioma(idiomaToInt)))
			estructura_informe = estructura_informe & "<ficha1_baja>"
			estructura_informe = estructura_informe & clase_xml.pasar_texto_a_texto_xml(mystreamreader_alta.ReadToEnd)
			mystreamreader_alta.Close()
			estructura_informe = estructura_informe & "</ficha1_baja>"
		End If
		
		' The order of these calls fixes the element order in the output. The type blocks sit
		' after the closing header element, not inside it.
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.MurosNorte)
		
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.MurosEste)
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.MurosOeste)
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.MurosSur)
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.MurosSureste)
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.MurosSuroeste)
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.MurosContraTerreno)
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.Suelos)
		
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.CubiertasLucernarios)
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.Lucernarios)
		
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.HuecosNorte)
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.HuecosEste)
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.HuecosOeste)
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.HuecosSur)
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.HuecosSureste)
		estructura_informe = estructura_informe & xml_estructuras_ficha1_tipos(carga, Tipo_Paramento_Peche.HuecosSuroeste)
		
		Return estructura_informe
	End Function
	
	''' <summary>
	''' Maps a load level and category to its field array and to the short prefix used in every tag
	''' name of that block. For example, HuecosSureste with "alta" gives arrayHuecosSE_alta and
	''' "hse". It returns Nothing for any load other than "alta" or "baja". tipo must be one of the
	''' sixteen values handled, since otherwise no array is chosen for the renderer.
	''' </summary>
	Private Function xml_estructuras_ficha1_tipos(ByVal carga As String, ByVal tipo As Tipo_Paramento_Peche) As String
		
		Dim array_elegido As Tipos_de_datos.Estructuras.paramentos_peches()
		Dim tag_tipo As String = ""
		
		If carga = "alta" Then
			Select Case tipo
				Case Tipo_Paramento_Peche.MurosNorte
					array_elegido = arrayMurosN_alta
					tag_tipo = "mn"
				Case Tipo_Paramento_Peche.MurosEste
					array_elegido = arrayMurosE_alta
					tag_tipo = "me"
				Case Tipo_Paramento_Peche.MurosOeste
					array_elegido = arrayMurosO_alta
					tag_tipo = "mo"
				Case Tipo_Paramento_Peche.MurosSur
					array_elegido = arrayMurosS_alta
					tag_tipo = "ms"
				Case Tipo_Paramento_Peche.MurosSureste
					array_elegido = arrayMurosSE_alta
					tag_tipo = "mse"
				Case Tipo_Paramento_Peche.MurosSuroeste
					array_elegido = arrayMurosSO_alta
					tag_tipo = "mso"
				Case Tipo_Paramento_Peche.MurosContraTerreno
					array_elegido = arrayMurosC_Ter_alta
					tag_tipo = "mter"
				Case Tipo_Paramento_Peche.Suelos
					array_elegido = arraySuelos_alta
					tag_tipo = "sue"
				Case Tipo_Paramento_Peche.CubiertasLucernarios
					array_elegido = arrayCubiertasLucernarios_alta
					tag_tipo = "cub"
				Case Tipo_Paramento_Peche.Lucernarios
					array_elegido = arrayLucernarios_alta
					tag_tipo = "luc"
				Case Tipo_Paramento_Peche.HuecosNorte
					array_elegido = arrayHuecosN_alta
					tag_tipo = "hn"
				Case Tipo_Paramento_Peche.HuecosEste
					array_elegido = arrayHuecosE_alta
					tag_tipo = "he"
				Case Tipo_Paramento_Peche.HuecosOeste
					array_elegido = arrayHuecosO_alta
					tag_tipo = "ho"
				Case Tipo_Paramento_Peche.HuecosSur
					array_elegido = arrayHuecosS_alta
					tag_tipo = "hs"
				Case Tipo_Paramento_Peche.HuecosSureste
					array_elegido = arrayHuecosSE_alta
					tag_tipo = "hse"
				Case Tipo_Paramento_Peche.HuecosSuroeste
					array_elegido = arrayHuecosSO_alta
					tag_tipo = "hso"
			End Select
		ElseIf carga = "baja" Then 
			' Same mapping and prefixes as the alta branch, so tag names differ between the two
			' loads only by their load suffix.
			Select Case tipo
				Case Tipo_Paramento_Peche.MurosNorte
					array_elegido = arrayMurosN_baja
					tag_tipo = "mn"
				Case Tipo_Paramento_Peche.MurosEste
					array_elegido = arrayMurosE_baja
					tag_tipo = "me"
				Case Tipo_Paramento_Peche.MurosOeste
					array_elegido = arrayMurosO_baja
					tag_tipo = "mo"
				Case Tipo_Paramento_Peche.MurosSur
					array_elegido = arrayMurosS_baja
					tag_tipo = "ms"
				Case Tipo_Paramento_Peche.MurosSureste
					array_elegido = arrayMurosSE_baja
					tag_tipo = "mse"
				Case Tipo_Paramento_Peche.MurosSuroeste
					array_elegido = arrayMurosSO_baja
					tag_tipo = "mso"
				Case Tipo_Paramento_Peche.MurosContraTerreno
					array_elegido = arrayMurosC_Ter_baja
					tag_tipo = "mter"
				Case Tipo_Paramento_Peche.Suelos
					array_elegido = arraySuelos_baja
					tag_tipo = "sue"
				Case Tipo_Paramento_Peche.CubiertasLucernarios
					array_elegido = arrayCubiertasLucernarios_baja
					tag_tipo = "cub"
				Case Tipo_Paramento_Peche.Lucernarios
					array_elegido = arrayLucernarios_baja
					tag_tipo = "luc"
				Case Tipo_Paramento_Peche.HuecosNorte
					array_elegido = arrayHuecosN_baja
					tag_tipo = "hn"
				Case Tipo_Paramento_Peche.HuecosEste
					array_elegido = arrayHuecosE_baja
					tag_tipo = "he"
				Case Tipo_Paramento_Peche.HuecosOeste
					array_elegido = arrayHuecosO_baja
					tag_tipo = "ho"
				Case Tipo_Paramento_Peche.HuecosSur
					array_elegido = arrayHuecosS_baja
					tag_tipo = "hs"
				Case Tipo_Paramento_Peche.HuecosSureste
					array_elegido = arrayHuecosSE_baja
					tag_tipo = "hse"
				Case Tipo_Paramento_Peche.HuecosSuroeste
					array_elegido = arrayHuecosSO_baja
					tag_tipo = "hso"
			End Select
		Else
			Return Nothing
		End If
		
		Return xml_estructuras_ficha1_carga_tipo(carga, array_elegido, tag_tipo)
	End Function
	
	''' <summary>
	''' Renders one category. For element i it writes tags named like area_mn_1_alta, using i + 1
	''' and the load as suffix, then writes category totals and, when total area is positive,
	''' area-weighted means. Example: items (A=10, U=0.5, F=0) and (A=5, U=2, F=0.4) give AU 5.00
	''' and 10.00, AF 0.00 and 2.00, SumA 15.00, SumAU 15.00, SumAF 2.00, SumMm 1.00 and SumFm 0.13.
	''' </summary>
	Private Function xml_estructuras_ficha1_carga_tipo(ByVal carga As String, ByVal array As Tipos_de_datos.Estructuras.paramentos_peches(), ByVal tag_tipo As String) As String
		Dim estructura_informe As String = ""
		' A new clase_xml built from the form's connections, path and language; this method uses
		' it only to escape text.
		Dim clase_xml As funciones.clase_xml = New funciones.clase_xml(oconn_P, oconn_CAT, ruta_proyecto, idioma, Nothing)
		' The sums start at zero on every call, so totals never carry over between categories or
		' loads. sumaUyF and f hold the current item's area times U and area times solar factor.
		Dim sumaUyF, sumaU, sumaF, sumaA, f As Double
		
		For i As Integer = 0 To array.Length - 1
			sumaUyF = array(i).dArea * array(i).dTransmitancia
			f = array(i).dArea * array(i).dFactorSolar
			
			' The type label is written for every item, even one with zero area.
			estructura_informe = estructura_informe & "<tipo_" & tag_tipo & "_" & i + 1 & "_" & carga & ">" & clase_xml.pasar_texto_a_texto_xml(array(i).sTipo) & "</tipo_" & tag_tipo & "_" & i + 1 & "_" & carga & ">"
			' Area, U and solar factor tags are emitted only when the value is positive, so a
			' reader of this XML must tolerate missing tags. Each running sum grows only under the
			' same test.
			If array(i).dArea > 0.0# Then
				estructura_informe = estructura_informe & "<area_" & tag_tipo & "_" & i + 1 & "_" & carga & ">" & clase_xml.pasar_texto_a_texto_xml(Format(array(i).dArea, "0.00")) & "</area_" & tag_tipo & "_" & i + 1 & "_" & carga & ">"
				sumaA = sumaA + array(i).dArea
			End If
			If array(i).dTransmitancia > 0.0# Then
				estructura_informe = estructura_informe & "<U_" & tag_tipo & "_" & i + 1 & "_" & carga & ">" & clase_xml.pasar_texto_a_texto_xml(Format(array(i).dTransmitancia, "0.00")) & "</U_" & tag_tipo & "_" & i + 1 & "_" & carga & ">"
				' Adds the item's area times U whenever U is positive, whether or not that item's
				' area was counted in sumaA.
				sumaU = sumaU + sumaUyF
			End If
			If array(i).dFactorSolar > 0.0# Then
				estructura_informe = estructura_informe & "<F_" & tag_tipo & "_" & i + 1 & "_" & carga & ">" & clase_xml.pasar_texto_a_texto_xml(Format(array(i).dFactorSolar, "0.00")) & "</F_" & tag_tipo & "_" & i + 1 & "_" & carga & ">"
				sumaF = sumaF + f
			End If
			' The per-item products are written unconditionally, so a zero or missing factor shows
			' as 0.00 here.
			estructura_informe = estructura_informe & "<AU_" & tag_tipo & "_" & i + 1 & "_" & carga & ">" & clase_xml.pasar_texto_a_texto_xml(Format(sumaUyF, "0.00")) & "</AU_" & tag_tipo & "_" & i + 1 & "_" & carga & ">"
			estructura_informe = estructura_informe & "<AF_" & tag_tipo & "_" & i + 1 & "_" & carga & ">" & clase_xml.pasar_texto_a_texto_xml(Format(f, "0.00")) & "</AF_" & tag_tipo & "_" & i + 1 & "_" & carga & ">"
		Next i
		
		' The three totals are always present and read 0.00 for an empty array.
		estructura_informe = estructura_informe & "<SumA_" & tag_tipo & "_" & carga & ">" & clase_xml.pasar_texto_a_texto_xml(Format(sumaA, "0.00")) & "</SumA_" & tag_tipo & "_" & carga & ">"
		estructura_informe = estructura_informe & "<SumAU_" & tag_tipo & "_" & carga & ">" & clase_xml.pasar_texto_a_texto_xml(Format(sumaU, "0.00")) & "</SumAU_" & tag_tipo & "_" & carga & ">"
		estructura_informe = estructura_informe & "<SumAF_" & tag_tipo & "_" & carga & ">" & clase_xml.pasar_texto_a_texto_xml(Format(sumaF, "0.00")) & "</SumAF_" & tag_tipo & "_" & carga & ">"
		' The means are skipped when no positive area was summed, which avoids dividing by zero.
		' Anything reading SumMm and SumFm must handle their absence.
		If sumaA > 0.0# Then
			estructura_informe = estructura_informe & "<SumMm_" & tag_tipo & "_" & carga & ">" & clase_xml.pasar_texto_a_texto_xml(Format(sumaU / sumaA, "0.00")) & "</SumMm_" & tag_tipo & "_" & carga & ">"
			estructura_informe = estructura_informe & "<SumFm_" & tag_tipo & "_" & carga & ">" & clase_xml.pasar_texto_a_texto_xml(Format(sumaF / sumaA, "0.00")) & "</SumFm_" & tag_tipo & "_" & carga & ">"
		End If
		
		Return estructura_informe
	End Function
	
    ''' <summary>
    ''' Builds the ficha2 XML. Load sections are added only when both simplified-check radio buttons
    ''' are checked and the matching habitable-space load checkbox is ticked. The climate zone
    ''' element is appended in every case.
    ''' </summary>
    Private Function xml_estructura_ficha2() As Object
        ' Starts as Nothing, and the first concatenation treats it as an empty string, so the
        ' returned value is always a String.
        Dim estructura_informe As String
        If radio_comprobacion_simplificada.Checked And radio_comprobacion_simplificada_si.Checked Then
            If ck_espacio_habitable_baja_carga.Checked Then
                estructura_informe = estructura_informe & xml_estructura_ficha2_carga("baja")
            End If
            If ck_espacio_habitable_alta_carga.Checked Then
                estructura_informe = estructura_informe & xml_estructura_ficha2_carga_alta("alta")
            End If
        End If
        ' Appended after any load sections, so zona is always the last element of the fragment.
        estructura_informe &= "<zona>" & sZona_climatica & "</zona>"
        Return estructura_informe
    End Function
End Class
