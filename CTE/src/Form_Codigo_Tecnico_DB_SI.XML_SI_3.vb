' Builds part of the DB-SI section 3 output as one string: an occupancy table with one row per
' named room and a zone code for each, followed by one explanatory text for each zone in use. The
' value of _tipo_de_obra picks the path. PISCINA, ALTERACION and REHABILITACION_INTEGRAL end with
' fixed texts. Every other work type goes on to build an exit block for each room with exits, an
' evacuation lengths table and the output of four other XML_ builders of this class. All fixed
' texts come from the textos_xml resource in the language given by idiomaToInt. Text typed by the
' user goes through pasar_texto_a_texto_xml. The one StreamReader txt is shared by every step and
' is closed again just before the result is returned.
Imports Tipos_de_datos

Partial Public Class Form_Codigo_Tecnico_DB_SI
Inherits formulario_resx.form_resx

#Region "XML"

    ''' <summary>
    ''' Builds the XML fragment for section 3 of DB-SI in the user's language: occupancy per room,
    ''' then sections 3.3 to 3.7. The result is a run of sibling elements with no common root, so it
    ''' needs a wrapping element before it can be parsed as a single XML document.
    ''' </summary>
    Private Function XML_SI_3() As String
        ' cadena collects the result with &=. In the second branch db_si_3_3, recintos_saidas and
        ' lonxitudes_de_evacuacion are built separately and joined to cadena only after the room
        ' loop. Their place in the output depends on the appends at the end, not on when each was
        ' filled.
        Dim cadena As String = ""
        ' Starts empty. If the room array is Nothing it stays empty and adds nothing to the
        ' output, not even an empty element.
        Dim db_si_3_3 As String = ""
        ' Holds the per-room exit data. Every element name carries the room index. It is appended
        ' to db_si_3_3 only once the room loop has finished.
        Dim recintos_saidas As String = ""
        ' Only the second branch fills this: the lengths heading, then one <lonxitudes> row for
        ' each room that has a named exit.
        Dim lonxitudes_de_evacuacion As String = ""
        ' The same reader variable is used for up to three embedded resources. Each time it is
        ' reassigned, the previous reader was closed first. The Close at the end of the method
        ' handles whichever reader the path that ran left open.
        Dim txt As IO.StreamReader

        ' The occupancy template is an embedded resource whose name is the base name plus the
        ' language extension. It is read with ReadToEnd at most once per call, in whichever branch
        ' finds named rooms.
        txt = New IO.StreamReader( _
             Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_calculo_da_ocupacion" + Idiomas.IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))))

        ' hay_saidas only concerns the room being handled and is cleared after each room with
        ' exits. borrar_db_si_3_3 covers the whole call: once set, it is never cleared. Both start
        ' False.
        Dim hay_saidas As Boolean
        Dim borrar_db_si_3_3 As Boolean
        borrar_db_si_3_3 = False
        hay_saidas = False

        ' PISCINA, ALTERACION and REHABILITACION_INTEGRAL get the occupancy table followed by
        ' fixed texts for sections 3.3 to 3.7. Every other work type gets the exit tables, the
        ' evacuation lengths and the generated stairs, elements, doors and signage sections.
        Select Case Me._tipo_de_obra
            ' This group reads txt at most once and never points it at another resource. It builds
            ' no exit data and no lengths table, and it calls none of the other XML_ builders, so
            ' db_si_3_3, recintos_saidas and lonxitudes_de_evacuacion keep their empty starting
            ' values.
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.PISCINA, _
          Tipos_de_datos.Enumerados.Tipo_de_obras.ALTERACION, _
          Tipos_de_datos.Enumerados.Tipo_de_obras.REHABILITACION_INTEGRAL

                ' With no room array, the occupancy element holds a single space. Neither
                ' <recintos> rows nor <db_si_info_recintos> are written.
                If Ctrl_recintos.Recintos.Recintos Is Nothing Then
                    ' Holds one space, the same placeholder used by the other no-data cases in
                    ' this method. The fixed texts for sections 3.3 to 3.7 are still appended
                    ' after the If block.
                    cadena &= "<calculo_da_ocupacion> </calculo_da_ocupacion>"
                Else

                    ' hay_datos2 ends True when no room has a non-empty name, including when the
                    ' array has length 0. In that case the section is written as if there were no
                    ' rooms.
                    Dim hay_datos2 As Boolean
                    hay_datos2 = True
                    ' Rooms whose Nome_recinto is empty are treated as unused rows here and in
                    ' every loop below.
                    For i As Integer = 0 To Ctrl_recintos.Recintos.Recintos.Length - 1
                        ' VB's string = treats Nothing the same as "". A room whose name was never
                        ' set therefore counts as unnamed here and in the later loops.
                        If Ctrl_recintos.Recintos.Recintos(i).Nome_recinto <> "" Then
                            hay_datos2 = False
                            Exit For
                        End If
                    Next

                    ' Only the presence of a name is tested. A named room whose area, ratio and
                    ' person count are all zero still produces the full template and a row.
                    If hay_datos2 = True Then
                        cadena &= "<calculo_da_ocupacion> </calculo_da_ocupacion>"
                    Else
                        ' The template is inserted without escaping, so its markup becomes part of
                        ' the output. ReadToEnd consumes the stream. This is the only read on this
                        ' path, and the reader is left open until the Close at the end.
                        cadena &= "<calculo_da_ocupacion>" & txt.ReadToEnd & "</calculo_da_ocupacion>"

                        ' Declared inside the Else, so it exists only when at least one room is
                        ' named. Its value is replaced for each room before it is used.
                        Dim texto_m2_pers_recinto As String = ""

                        ' There are 39 flags, one per zone row from A.1 to J.1 in table order.
                        ' Flag n later selects the text db_si_info_recintos_ with n + 1 written as
                        ' two digits; for example, flag 19 (H.1) selects "db_si_info_recintos_20".
                        Dim recintos_utilizados(38) As Boolean
                        ' Cleared for each named room. If the use and activity zone match none of
                        ' the cases below, it stays "". The room is then written with an empty
                        ' <zona_recinto> and sets no flag. For example, COMERCIAL with zone 18
                        ' gives an empty zone and no info text.
                        Dim eRecinto_zone_str As String = ""

                        ' Sets all 39 flags, indexes 0 to 38, to False before the room loop. After
                        ' this the flags are only ever set to True, so a flag records whether any
                        ' room used that zone.
                        For i As Integer = 0 To recintos_utilizados.Length - 1
                            recintos_utilizados(i) = False
                        Next

                        ' Rooms are visited in array order. Each named room appends exactly one
                        ' <recintos> element, so the rows follow the array order with unnamed
                        ' entries skipped. For names "Aula", "" and "Hall", the output holds two
                        ' rows: Aula, then Hall.
                        For i As Integer = 0 To Ctrl_recintos.Recintos.Recintos.Length - 1
                            If Ctrl_recintos.Recintos.Recintos(i).Nome_recinto <> "" Then
                                eRecinto_zone_str = ""
                                With Ctrl_recintos.Recintos
                                    ' Both texts are read on every pass. With many rooms this
                                    ' means one resource lookup per named room for this text
                                    ' alone.
                                    If .Recintos(i).bCalculo_por_asiento Then
                                        ' The explanatory text is chosen per room: "421_02" when
                                        ' bCalculo_por_asiento is set, "421_01" otherwise. It is
                                        ' reassigned for every named room, so no text carries over
                                        ' from the previous room.
                                        texto_m2_pers_recinto = Idiomas.IdiomasUtilidades.leer_arquivo_resx("421_02", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                                    Else
                                        texto_m2_pers_recinto = Idiomas.IdiomasUtilidades.leer_arquivo_resx("421_01", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                                    End If
                                End With


                                ' Free-text fields go through pasar_texto_a_texto_xml. The zone
                                ' string below is always one of the fixed literals and the person
                                ' count is a number, so both are concatenated directly.
                                cadena &= "<recintos>" & _
                                    "<nome_recinto>" & funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_recintos.Recintos.Recintos(i).Nome_recinto) & "</nome_recinto>" & _
                                    "<tipo_uso_recinto>" & funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_recintos.Recintos.Recintos(i).sRecinto_uso) & "</tipo_uso_recinto>"

                                ' Four uses map straight to one row and ignore the activity zone:
                                ' ADMINISTRATIVO, DOCENTE, ARCHIVOS_E_ALMACéNS and INDUSTRIAL. The
                                ' other uses read eRecinto_zona_de_actividade, counted from 0.
                                ' Commercial use is the one exception to the plain order.
                                With Ctrl_recintos.Recintos
                                    Select Case .Recintos(i).eRecinto_uso
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.ADMINISTRATIVO
                                            recintos_utilizados(0) = True
                                            eRecinto_zone_str = "A.1"
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.DOCENTE
                                            recintos_utilizados(1) = True
                                            eRecinto_zone_str = "B.1"
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.DOCENTE_RESIDENCIAS_HABITACIóN
                                            ' Zones 0 to 2 give C.1 to C.3 and flags 2 to 4. Any
                                            ' other zone value matches no case and leaves both the
                                            ' zone string and the flags unchanged.
                                            Select Case .Recintos(i).eRecinto_zona_de_actividade
                                                Case 0
                                                    recintos_utilizados(2) = True
                                                    eRecinto_zone_str = "C.1"
                                                Case 1
                                                    recintos_utilizados(3) = True
                                                    eRecinto_zone_str = "C.2"
                                                Case 2
                                                    recintos_utilizados(4) = True
                                                    eRecinto_zone_str = "C.3"
                                            End Select
                                        ' Zone 1 gives D.2 and flag 6, which selects the key
                                        ' db_si_info_recintos_07.
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.PUBLICA_CONCURRENCIA
                                            Select Case .Recintos(i).eRecinto_zona_de_actividade
                                                Case 0
                                                    recintos_utilizados(5) = True
                                                    eRecinto_zone_str = "D.1"
                                                Case 1
                                                    recintos_utilizados(6) = True
                                                    eRecinto_zone_str = "D.2"
                                            End Select
                                        ' Zone 1 gives E.2 and flag 8, so the key
                                        ' db_si_info_recintos_09 is added later.
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.APARCADOR
                                            Select Case .Recintos(i).eRecinto_zona_de_actividade
                                                Case 0
                                                    recintos_utilizados(7) = True
                                                    eRecinto_zone_str = "E.1"
                                                Case 1
                                                    recintos_utilizados(8) = True
                                                    eRecinto_zone_str = "E.2"
                                            End Select
                                        ' Zone 3 gives F.4 and flag 12, which selects
                                        ' db_si_info_recintos_13. Zones above 3 leave the room
                                        ' with no zone.
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.SANATORIAL_SOCCORIDO
                                            Select Case .Recintos(i).eRecinto_zona_de_actividade
                                                Case 0
                                                    recintos_utilizados(9) = True
                                                    eRecinto_zone_str = "F.1"
                                                Case 1
                                                    recintos_utilizados(10) = True
                                                    eRecinto_zone_str = "F.2"
                                                Case 2
                                                    recintos_utilizados(11) = True
                                                    eRecinto_zone_str = "F.3"
                                                Case 3
                                                    recintos_utilizados(12) = True
                                                    eRecinto_zone_str = "F.4"
                                            End Select
                                        ' Six zones map to G.1 to G.6 and flags 13 to 18. For
                                        ' example, zone 4 gives G.5, flag 17 and the key
                                        ' db_si_info_recintos_18.
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.ASISTENCIAL
                                            Select Case .Recintos(i).eRecinto_zona_de_actividade
                                                Case 0
                                                    recintos_utilizados(13) = True
                                                    eRecinto_zone_str = "G.1"
                                                Case 1
                                                    recintos_utilizados(14) = True
                                                    eRecinto_zone_str = "G.2"
                                                Case 2
                                                    recintos_utilizados(15) = True
                                                    eRecinto_zone_str = "G.3"
                                                Case 3
                                                    recintos_utilizados(16) = True
                                                    eRecinto_zone_str = "G.4"
                                                Case 4
                                                    recintos_utilizados(17) = True
                                                    eRecinto_zone_str = "G.5"
                                                Case 5
                                                    recintos_utilizados(18) = True
                                                    eRecinto_zone_str = "G.6"
                                            End Select
                                        ' Case 17 is written first, but Select Case matches on the
                                        ' value, so moving it would not change the result.
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.COMERCIAL
                                            Select Case .Recintos(i).eRecinto_zona_de_actividade
                                                ' In commercial use, activity zone 17 maps to the
                                                ' first row, H.1, and flag 19. Zones 0 to 16 map to
                                                ' H.2 to H.18 and flags 20 to 36; for example, zone
                                                ' 5 gives H.7 and flag 25.
                                                Case 17
                                                    recintos_utilizados(19) = True
                                                    eRecinto_zone_str = "H.1"
                                                Case 0
                                                    recintos_utilizados(20) = True
                                                    eRecinto_zone_str = "H.2"
                                                Case 1
                                                    recintos_utilizados(21) = True
                                                    eRecinto_zone_str = "H.3"
                                                Case 2
                                                    recintos_utilizados(22) = True
                                                    eRecinto_zone_str = "H.4"
                                                Case 3
                                                    recintos_utilizados(23) = True
                                                    eRecinto_zone_str = "H.5"
                                                Case 4
                                                    recintos_utilizados(24) = True
                                                    eRecinto_zone_str = "H.6"
                                                Case 5
                                                    recintos_utilizados(25) = True
                                                    eRecinto_zone_str = "H.7"
                                                Case 6
                                                    recintos_utilizados(26) = True
                                                    eRecinto_zone_str = "H.8"
                                                Case 7
                                                    recintos_utilizados(27) = True
                                                    eRecinto_zone_str = "H.9"
                                                Case 8
                                                    recintos_utilizados(28) = True
                                                    eRecinto_zone_str = "H.10"
                                                Case 9
                                                    recintos_utilizados(29) = True
                                                    eRecinto_zone_str = "H.11"
                                                Case 10
                                                    recintos_utilizados(30) = True
                                                    eRecinto_zone_str = "H.12"
                                                Case 11
                                                    recintos_utilizados(31) = True
                                                    eRecinto_zone_str = "H.13"
                                                Case 12
                                                    recintos_utilizados(32) = True
                                                    eRecinto_zone_str = "H.14"
                                                Case 13
                                                    recintos_utilizados(33) = True
                                                    eRecinto_zone_str = "H.15"
                                                Case 14
                                                    recintos_utilizados(34) = True
                                                    eRecinto_zone_str = "H.16"
                                                Case 15
                                                    recintos_utilizados(35) = True
                                                    eRecinto_zone_str = "H.17"
                                                Case 16
                                                    recintos_utilizados(36) = True
                                                    eRecinto_zone_str = "H.18"
                                            End Select
                                        ' Storage and industrial use take the last two flags, 37
                                        ' and 38. These select keys 38 and 39 whatever the
                                        ' activity zone is.
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.ARCHIVOS_E_ALMACéNS
                                            recintos_utilizados(37) = True
                                            eRecinto_zone_str = "I.1"
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.INDUSTRIAL
                                            recintos_utilizados(38) = True
                                            eRecinto_zone_str = "J.1"
                                    End Select
                                End With

                                ' "#0.##" prints up to two decimals and drops trailing zeros: 12
                                ' gives "12", 12.5 gives "12.5", and 12.346 gives "12.35". The
                                ' other branch uses "#0.0##", so the same room prints differently
                                ' depending on the work type.
                                cadena &= "<zona_recinto>" & eRecinto_zone_str & "</zona_recinto>" & _
                                   "<superficie_recinto>" & Format$(Ctrl_recintos.Recintos.Recintos(i).dRecinto_superficie, "#0.##") & "</superficie_recinto>" & _
                                    "<m2_persona_recinto>" & Format$(Ctrl_recintos.Recintos.Recintos(i).dRecinto_m2_persoas, "#0.##") & " \par " & texto_m2_pers_recinto & "</m2_persona_recinto>" & _
                                    "<num_personas_recinto>" & Ctrl_recintos.Recintos.Recintos(i).iRecinto_num_persoas & "</num_personas_recinto>"


                                ' Every row has the same six children in the same order, from the
                                ' name to the person count, even when the zone is empty. The
                                ' m2_persona_recinto element holds three things together: the
                                ' formatted ratio, a literal " \par " and the chosen explanatory
                                ' text.
                                cadena &= "</recintos>"
                            End If
                        Next

                        ' Each zone's explanatory text is written once, however many rooms share
                        ' that zone. The texts always follow the fixed A.1 to J.1 order, not the
                        ' room order.
                        cadena &= "<db_si_info_recintos>"
                        ' Each test reads one flag and appends one text. No separators are added,
                        ' so the texts sit side by side inside <db_si_info_recintos>. For example,
                        ' rooms in B.1 and H.1 add key 02 and then key 20, even if the H.1 room
                        ' came first in the array.
                        If recintos_utilizados(0) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_01", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(1) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_02", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(2) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_03", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(3) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_04", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(4) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_05", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(5) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_06", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(6) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_07", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(7) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_08", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(8) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_09", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(9) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_10", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(10) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_11", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(11) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_12", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(12) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_13", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(13) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_14", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(14) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_15", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(15) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_16", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(16) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_17", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(17) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_18", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(18) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_19", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        ' Flag 19 belongs to commercial zone 17 (H.1), which comes first among the
                        ' commercial rows.
                        If recintos_utilizados(19) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_20", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        ' Flags 20 to 36 follow commercial zones 0 to 16 in order. For example,
                        ' zone 0 gives flag 20 and key 21.
                        If recintos_utilizados(20) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_21", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(21) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_22", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(22) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_23", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(23) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_24", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(24) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_25", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(25) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_26", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(26) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_27", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(27) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_28", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(28) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_29", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(29) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_30", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(30) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_31", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(31) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_32", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(32) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_33", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(33) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_34", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(34) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_35", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(35) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_36", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(36) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_37", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        ' Storage (I.1) and industrial (J.1) are the last two texts, so they
                        ' always end the list.
                        If recintos_utilizados(37) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_38", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(38) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_39", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If
                        ' Written whenever a room is named, even if no flag was set. That happens
                        ' when every named room had a use or zone that no case above matches, and
                        ' the element is then empty.
                        cadena &= "</db_si_info_recintos>"

                    End If
                End If

                ' These fixed texts, keyed with the _unifamiliar suffix, are written for this
                ' group whether or not any room was entered.
                cadena &= "<db_si_3_3>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("3_3_unifamiliar", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & "</db_si_3_3>"
                ' The title text and the body text are joined with nothing between them, inside a
                ' single element. Section 3.7 below is built the same way.
                cadena &= "<db_si_3_4>" & _
                                Idiomas.IdiomasUtilidades.leer_arquivo_resx("titulo_seccion_3_4", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & _
                                Idiomas.IdiomasUtilidades.leer_arquivo_resx("3_4_unifamiliar", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & _
                          "</db_si_3_4>"
                ' Sections 3.5 and 3.6 get only their body text. No title key is read for them.
                cadena &= "<escaleiras_de_evacuacion>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("3_5_unifamiliar", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & "</escaleiras_de_evacuacion>"
                cadena &= "<portas_de_evacuacion>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("3_6_unifamiliar", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & "</portas_de_evacuacion>"
                ' The fixed-text section 3.7 closes this group's output. Nothing else is appended
                ' before the Select ends.
                cadena &= "<si_3_7>" & _
                                Idiomas.IdiomasUtilidades.leer_arquivo_resx("titulo_seccion_3_7", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & _
                                Idiomas.IdiomasUtilidades.leer_arquivo_resx("3_7_unifamiliar", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & _
                          "</si_3_7>"
            ' Takes every other value of _tipo_de_obra, including any not listed in the first
            ' case.
            Case Else


                ' With no room array, only the single-space occupancy element is written.
                ' db_si_3_3 and the lengths table stay empty strings.
                If Ctrl_recintos.Recintos.Recintos Is Nothing Then
                    ' On this path section 3.3 is left out entirely. The first group, by contrast,
                    ' always writes a <db_si_3_3> element.
                    cadena &= "<calculo_da_ocupacion> </calculo_da_ocupacion>"
                Else

                    ' The same no-named-room test as the other branch. Its outcome also decides
                    ' whether the exit and length tables are started.
                    Dim hay_datos2 As Boolean
                    hay_datos2 = True
                    For i As Integer = 0 To Ctrl_recintos.Recintos.Recintos.Length - 1
                        If Ctrl_recintos.Recintos.Recintos(i).Nome_recinto <> "" Then
                            hay_datos2 = False
                            Exit For
                        End If
                    Next

                    ' With no named rooms, txt is not closed here. The occupancy reader stays open
                    ' until the Close at the end of the method.
                    If hay_datos2 = True Then
                        cadena &= "<calculo_da_ocupacion> </calculo_da_ocupacion>"
                    Else
                        ' The occupancy template is read and its reader closed at once, because
                        ' txt is about to be pointed at two other resources.
                        cadena &= "<calculo_da_ocupacion>" & txt.ReadToEnd & "</calculo_da_ocupacion>"
                        txt.Close()



                        ' The 3.3 text and the opening <recintos_saidas> are built before the room
                        ' loop. They survive only if some room has a named exit (see the check
                        ' after the loop).
                        db_si_3_3 = db_si_3_3 & "<db_si_3_3>"

                        ' The 3.3 body text goes in as read from textos_xml, unescaped. It is kept
                        ' only if some room has a named exit.
                        db_si_3_3 = db_si_3_3 & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_3_3", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)

                        db_si_3_3 = db_si_3_3 & "</db_si_3_3>"
                        ' Opened here and closed after the room loop. Between the two, one copy of
                        ' the exit template is appended for each room with exits.
                        db_si_3_3 = db_si_3_3 & "<recintos_saidas>"

                        ' txt is pointed at two more resources in turn. Each is read to the end
                        ' once, before the room loop; the exit template is then copied for every
                        ' room that has exits.
                        txt = New IO.StreamReader( _
Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_taboa_saidas_recintos" + Idiomas.IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))))
                        ' saidas_recinto keeps the raw template with bare placeholders such as
                        ' "@nome_recinto_saidas!". Each appended copy can then be renamed for its
                        ' own room.
                        Dim saidas_recinto As String = txt.ReadToEnd
                        ' The exit template is now held as a string, so its reader can be closed
                        ' before txt is reassigned.
                        txt.Close()


                        ' This reader is not closed inside the branch. It stays open until the
                        ' final Close before the method returns.
                        txt = New IO.StreamReader( _
Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_taboa_lonxitudes_de_evacuacion" + Idiomas.IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))))
                        ' The lengths table heading is written once, before any room is looked at.
                        ' It is present whenever at least one room is named, even if no room ends
                        ' up with exits. The per-room <lonxitudes> elements are appended after its
                        ' closing tag, as siblings, not inside it.
                        lonxitudes_de_evacuacion = lonxitudes_de_evacuacion & "<lonxitudes_de_evacuacion>" & txt.ReadToEnd & "</lonxitudes_de_evacuacion>"

                        ' Replaced for each named room before use, as in the first branch.
                        Dim texto_m2_pers_recinto As String = ""

                        ' This uses the same 39-flag layout as the other branch, so a zone selects
                        ' the same info text for every work type.
                        Dim recintos_utilizados(38) As Boolean
                        Dim eRecinto_zone_str As String = ""

                        ' Clears all 39 flags so that only rooms from this call can set them.
                        For i As Integer = 0 To recintos_utilizados.Length - 1
                            recintos_utilizados(i) = False
                        Next

                        ' One pass builds four outputs together: the occupancy row in cadena, a
                        ' template copy in db_si_3_3, a length row in lonxitudes_de_evacuacion and
                        ' exit data in recintos_saidas. All four use the same index i, and that
                        ' shared index is what ties each template copy to its data.
                        For i As Integer = 0 To Ctrl_recintos.Recintos.Recintos.Length - 1
                            If Ctrl_recintos.Recintos.Recintos(i).Nome_recinto <> "" Then
                                ' Cleared for each room. An unmapped use or zone leaves the row
                                ' with an empty zone and sets no flag, as in the first branch.
                                eRecinto_zone_str = ""


                                ' The text is reassigned for every named room, as in the other
                                ' branch, so a room never shows the previous room's text.
                                If Ctrl_recintos.Recintos.Recintos(i).bCalculo_por_asiento Then
                                    texto_m2_pers_recinto = Idiomas.IdiomasUtilidades.leer_arquivo_resx("421_02", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                                Else
                                    texto_m2_pers_recinto = Idiomas.IdiomasUtilidades.leer_arquivo_resx("421_01", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                                End If


                                ' The row is opened here and closed before the exit scan. Only the
                                ' name and the use text are escaped.
                                cadena &= "<recintos>" & _
                                    "<nome_recinto>" & funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_recintos.Recintos.Recintos(i).Nome_recinto) & "</nome_recinto>" & _
                                    "<tipo_uso_recinto>" & funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_recintos.Recintos.Recintos(i).sRecinto_uso) & "</tipo_uso_recinto>"

                                With Ctrl_recintos.Recintos
                                    Select Case .Recintos(i).eRecinto_uso
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.ADMINISTRATIVO
                                            recintos_utilizados(0) = True
                                            eRecinto_zone_str = "A.1"
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.DOCENTE
                                            recintos_utilizados(1) = True
                                            eRecinto_zone_str = "B.1"
                                        ' For example, zone 1 gives C.2 and flag 3, which selects
                                        ' db_si_info_recintos_04.
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.DOCENTE_RESIDENCIAS_HABITACIóN
                                            Select Case .Recintos(i).eRecinto_zona_de_actividade
                                                Case 0
                                                    recintos_utilizados(2) = True
                                                    eRecinto_zone_str = "C.1"
                                                Case 1
                                                    recintos_utilizados(3) = True
                                                    eRecinto_zone_str = "C.2"
                                                Case 2
                                                    recintos_utilizados(4) = True
                                                    eRecinto_zone_str = "C.3"
                                            End Select
                                        ' Only zones 0 and 1 exist for this use. Any other value
                                        ' leaves the row with no zone.
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.PUBLICA_CONCURRENCIA
                                            Select Case .Recintos(i).eRecinto_zona_de_actividade
                                                Case 0
                                                    recintos_utilizados(5) = True
                                                    eRecinto_zone_str = "D.1"
                                                Case 1
                                                    recintos_utilizados(6) = True
                                                    eRecinto_zone_str = "D.2"
                                            End Select
                                        ' For example, zone 0 gives E.1 and flag 7, so key 08 is
                                        ' added after the loop.
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.APARCADOR
                                            Select Case .Recintos(i).eRecinto_zona_de_actividade
                                                Case 0
                                                    recintos_utilizados(7) = True
                                                    eRecinto_zone_str = "E.1"
                                                Case 1
                                                    recintos_utilizados(8) = True
                                                    eRecinto_zone_str = "E.2"
                                            End Select
                                        ' For example, zone 1 gives F.2 and flag 10, which selects
                                        ' db_si_info_recintos_11.
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.SANATORIAL_SOCCORIDO
                                            Select Case .Recintos(i).eRecinto_zona_de_actividade
                                                Case 0
                                                    recintos_utilizados(9) = True
                                                    eRecinto_zone_str = "F.1"
                                                Case 1
                                                    recintos_utilizados(10) = True
                                                    eRecinto_zone_str = "F.2"
                                                Case 2
                                                    recintos_utilizados(11) = True
                                                    eRecinto_zone_str = "F.3"
                                                Case 3
                                                    recintos_utilizados(12) = True
                                                    eRecinto_zone_str = "F.4"
                                            End Select
                                        ' For example, zone 0 gives G.1 and flag 13, so key 14 is
                                        ' added later.
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.ASISTENCIAL
                                            Select Case .Recintos(i).eRecinto_zona_de_actividade
                                                Case 0
                                                    recintos_utilizados(13) = True
                                                    eRecinto_zone_str = "G.1"
                                                Case 1
                                                    recintos_utilizados(14) = True
                                                    eRecinto_zone_str = "G.2"
                                                Case 2
                                                    recintos_utilizados(15) = True
                                                    eRecinto_zone_str = "G.3"
                                                Case 3
                                                    recintos_utilizados(16) = True
                                                    eRecinto_zone_str = "G.4"
                                                Case 4
                                                    recintos_utilizados(17) = True
                                                    eRecinto_zone_str = "G.5"
                                                Case 5
                                                    recintos_utilizados(18) = True
                                                    eRecinto_zone_str = "G.6"
                                            End Select
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.COMERCIAL
                                            Select Case .Recintos(i).eRecinto_zona_de_actividade
                                                ' Same commercial mapping as the other branch: zone
                                                ' 17 comes first as H.1 and flag 19, then zones 0 to
                                                ' 16 as H.2 to H.18.
                                                Case 17
                                                    ' Flag 19 and key 20 belong to zone 17, as in the
                                                    ' first branch.
                                                    recintos_utilizados(19) = True
                                                    eRecinto_zone_str = "H.1"
                                                Case 0
                                                    recintos_utilizados(20) = True
                                                    eRecinto_zone_str = "H.2"
                                                Case 1
                                                    recintos_utilizados(21) = True
                                                    eRecinto_zone_str = "H.3"
                                                Case 2
                                                    recintos_utilizados(22) = True
                                                    eRecinto_zone_str = "H.4"
                                                Case 3
                                                    recintos_utilizados(23) = True
                                                    eRecinto_zone_str = "H.5"
                                                Case 4
                                                    recintos_utilizados(24) = True
                                                    eRecinto_zone_str = "H.6"
                                                Case 5
                                                    recintos_utilizados(25) = True
                                                    eRecinto_zone_str = "H.7"
                                                Case 6
                                                    recintos_utilizados(26) = True
                                                    eRecinto_zone_str = "H.8"
                                                Case 7
                                                    recintos_utilizados(27) = True
                                                    eRecinto_zone_str = "H.9"
                                                Case 8
                                                    recintos_utilizados(28) = True
                                                    eRecinto_zone_str = "H.10"
                                                Case 9
                                                    recintos_utilizados(29) = True
                                                    eRecinto_zone_str = "H.11"
                                                Case 10
                                                    recintos_utilizados(30) = True
                                                    eRecinto_zone_str = "H.12"
                                                Case 11
                                                    recintos_utilizados(31) = True
                                                    eRecinto_zone_str = "H.13"
                                                Case 12
                                                    recintos_utilizados(32) = True
                                                    eRecinto_zone_str = "H.14"
                                                Case 13
                                                    recintos_utilizados(33) = True
                                                    eRecinto_zone_str = "H.15"
                                                Case 14
                                                    recintos_utilizados(34) = True
                                                    eRecinto_zone_str = "H.16"
                                                Case 15
                                                    recintos_utilizados(35) = True
                                                    eRecinto_zone_str = "H.17"
                                                Case 16
                                                    recintos_utilizados(36) = True
                                                    eRecinto_zone_str = "H.18"
                                            End Select
                                        ' These two uses ignore the activity zone and always set
                                        ' flag 37 or flag 38.
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.ARCHIVOS_E_ALMACéNS
                                            recintos_utilizados(37) = True
                                            eRecinto_zone_str = "I.1"
                                        Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.INDUSTRIAL
                                            recintos_utilizados(38) = True
                                            eRecinto_zone_str = "J.1"
                                    End Select
                                End With


                                ' "#0.0##" keeps at least one and at most three decimals: 12 gives
                                ' "12.0", and 12.3456 gives "12.346".
                                cadena &= "<zona_recinto>" & eRecinto_zone_str & "</zona_recinto>" & _
                                    "<superficie_recinto>" & Format$(Ctrl_recintos.Recintos.Recintos(i).dRecinto_superficie, "#0.0##") & "</superficie_recinto>" & _
                                    "<m2_persona_recinto>" & Format$(Ctrl_recintos.Recintos.Recintos(i).dRecinto_m2_persoas, "#0.0##") & " \par " & texto_m2_pers_recinto & "</m2_persona_recinto>" & _
                                    "<num_personas_recinto>" & Ctrl_recintos.Recintos.Recintos(i).iRecinto_num_persoas & "</num_personas_recinto>"

                                ' The room row is closed before the exit scan, so the occupancy
                                ' row is complete whether or not the room has exits.
                                cadena &= "</recintos>"

                                ' One named exit is enough to mark the room. When saidas is
                                ' Nothing, both flags stay False, so the later loop over saidas is
                                ' never reached with a null array.
                                If Ctrl_recintos.Recintos.Recintos(i).Saidas.saidas IsNot Nothing Then
                                    ' The scan stops at the first named exit. Later exits are not
                                    ' checked here, but the output loop further down visits every
                                    ' exit again.
                                    For j As Integer = 0 To Ctrl_recintos.Recintos.Recintos(i).Saidas.saidas.Length - 1
                                        If Ctrl_recintos.Recintos.Recintos(i).Saidas.saidas(j).sSaida_nome <> "" Then
                                            ' borrar_db_si_3_3 is never reset inside the room
                                            ' loop. Once any room has a named exit, the whole 3.3
                                            ' block is kept.
                                            borrar_db_si_3_3 = True
                                            ' Setting both flags at the same exit ties them
                                            ' together: a room that sets hay_saidas also keeps the
                                            ' 3.3 block from being replaced.
                                            hay_saidas = True
                                            Exit For
                                        End If
                                    Next

                                End If

                            End If




                            ' hay_saidas is reset to False at the end of this block, so here it
                            ' only reflects the current room. A room with an empty name never sets
                            ' it, so such a room adds no exit table, no length row and no exit
                            ' data.
                            If hay_saidas = True Then
                                'Recintos+saidas

                                db_si_3_3 = db_si_3_3 & saidas_recinto

                                ' Replace runs over the whole accumulated db_si_3_3, but only the
                                ' template copy appended just above still holds bare placeholders.
                                ' Earlier copies were already renamed, and
                                ' "@nome_recinto_saidas0!" no longer contains
                                ' "@nome_recinto_saidas!". For room i = 2 this turns
                                ' "@nome_recinto_saidas!" into "@nome_recinto_saidas2!". These
                                ' renames must stay between the append and the next room; if they
                                ' ran after the loop, every copy would get the same suffix.
                                db_si_3_3 = db_si_3_3.Replace("@nome_recinto_saidas!", "@nome_recinto_saidas" & i & "!")
                                ' The placeholders renamed here must match, name for name, the
                                ' elements written into recintos_saidas for the same room. There
                                ' are eight of them: nome_recinto_saidas,
                                ' num_saidas_recinto_saidas, salva_2_recinto_saidas,
                                ' evacuacion_28_recinto_saidas, saidas, nome_saida, tipo_saida and
                                ' ocupantes_saida. String.Replace matches ordinally and is
                                ' case-sensitive, so the spelling must be exact.
                                db_si_3_3 = db_si_3_3.Replace("@num_saidas_recinto_saidas!", "@num_saidas_recinto_saidas" & i & "!")
                                db_si_3_3 = db_si_3_3.Replace("@salva_2_recinto_saidas!", "@salva_2_recinto_saidas" & i & "!")
                                db_si_3_3 = db_si_3_3.Replace("@evacuacion_28_recinto_saidas!", "@evacuacion_28_recinto_saidas" & i & "!")
                                ' "#saidas!" is renamed the same way, so "#saidas2!" in the
                                ' template pairs with the "<saidas2>" blocks written further down
                                ' for the same room.
                                db_si_3_3 = db_si_3_3.Replace("#saidas!", "#saidas" & i & "!")
                                ' The three per-exit placeholders take the room index, not the
                                ' exit index. All exits of room i share the suffix i and are told
                                ' apart only by their order among the repeated <saidasi> blocks.
                                db_si_3_3 = db_si_3_3.Replace("@nome_saida!", "@nome_saida" & i & "!")
                                db_si_3_3 = db_si_3_3.Replace("@tipo_saida!", "@tipo_saida" & i & "!")
                                db_si_3_3 = db_si_3_3.Replace("@ocupantes_saida!", "@ocupantes_saida" & i & "!")

                                ' A length row is added only for rooms with a named exit. A named
                                ' room without exits appears in the occupancy table but not in the
                                ' lengths table. Format$ uses the current culture, so where the
                                ' decimal separator is a comma, 12.5 prints as "12,5".
                                lonxitudes_de_evacuacion &= "<lonxitudes>" & _
                                "<nome_lonxitude>" & funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_recintos.Recintos.Recintos(i).Nome_recinto) & "</nome_lonxitude>" & _
                                "<uso_lonxitude>" & funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_recintos.Recintos.Recintos(i).sRecinto_uso) & "</uso_lonxitude>" & _
                                "<max_DBSI_lonxitude>" & Format$(Ctrl_recintos.Recintos.Recintos(i).dRecinto_lonxitude_max_DBSI, "#0.0##") & "</max_DBSI_lonxitude>" & _
                                "<max_proxecto_lonxitude>" & Format$(Ctrl_recintos.Recintos.Recintos(i).dRecinto_lonxitude_max_proxecto, "#0.0##") & "</max_proxecto_lonxitude>"


                                ' With more than one exit, the two-route maximum lengths are
                                ' written. Otherwise both elements hold a single space, so every
                                ' row has the same set of fields.
                                If Ctrl_recintos.Recintos.Recintos(i).iNumero_de_salidas > 1 Then
                                    ' The count used is the stored iNumero_de_salidas, not the
                                    ' number of named exits found above. A room with two named
                                    ' exits but iNumero_de_salidas of 1 gets blank two-route
                                    ' cells.
                                    lonxitudes_de_evacuacion &= "<max_rec_DBSI_lonxitude>" & Format$(Ctrl_recintos.Recintos.Recintos(i).dRecinto_lonxitude_max_dos_recorridos_DBSI, "#0.0##") & "</max_rec_DBSI_lonxitude>" & _
                                        "<max_rec_proxecto_lonxitude>" & Format$(Ctrl_recintos.Recintos.Recintos(i).dRecinto_lonxitude_max_dos_recorridos_proxecto, "#0.0##") & "</max_rec_proxecto_lonxitude>"

                                Else
                                    ' Both cells hold one space, the same placeholder form used
                                    ' elsewhere in this method.
                                    lonxitudes_de_evacuacion &= "<max_rec_DBSI_lonxitude> </max_rec_DBSI_lonxitude>" & _
                                        "<max_rec_proxecto_lonxitude> </max_rec_proxecto_lonxitude>"
                                End If
                                ' Every length row has the same six children, so each row has the
                                ' same fields whether its two-route cells are filled or blank.
                                lonxitudes_de_evacuacion &= "</lonxitudes>"

                                ' The suffix is the room's position in the array, not a count of
                                ' rooms with exits, so suffixes can skip. If only rooms 0 and 3
                                ' have exits, the elements are "nome_recinto_saidas0" and
                                ' "nome_recinto_saidas3". Every element name built here must use
                                ' the same i as the placeholders renamed above, or a template
                                ' field will not find its data.
                                recintos_saidas = recintos_saidas & "<nome_recinto_saidas" & i & ">" & funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_recintos.Recintos.Recintos(i).Nome_recinto) & "</nome_recinto_saidas" & i & ">" & _
                                "<num_saidas_recinto_saidas" & i & ">" & Ctrl_recintos.Recintos.Recintos(i).iNumero_de_salidas & "</num_saidas_recinto_saidas" & i & ">"


                                ' Each flag chooses between two fixed texts from textos_xml. The
                                ' element is written in both cases, so the matching template field
                                ' always has data.
                                If Ctrl_recintos.Recintos.Recintos(i).bSalvar_altura_de_2_m Then
                                    ' Unlike the room and exit names, these resource texts are
                                    ' placed between the tags without going through
                                    ' pasar_texto_a_texto_xml.
                                    recintos_saidas = recintos_saidas & "<salva_2_recinto_saidas" & i & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("salva_2_recinto_saidas_01", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & "</salva_2_recinto_saidas" & i & ">"
                                Else
                                    recintos_saidas = recintos_saidas & "<salva_2_recinto_saidas" & i & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("salva_2_recinto_saidas_02", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & "</salva_2_recinto_saidas" & i & ">"
                                End If

                                ' True selects the key ending _01 and False the key ending _02, so
                                ' exactly one of the two texts is written.
                                If Ctrl_recintos.Recintos.Recintos(i).bAltura_de_evacuacion Then
                                    recintos_saidas = recintos_saidas & "<evacuacion_28_recinto_saidas" & i & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("evacuacion_28_recinto_saidas_01", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & "</evacuacion_28_recinto_saidas" & i & ">"
                                Else
                                    recintos_saidas = recintos_saidas & "<evacuacion_28_recinto_saidas" & i & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("evacuacion_28_recinto_saidas_02", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & "</evacuacion_28_recinto_saidas" & i & ">"
                                End If

                                ' This loop is only reached when hay_saidas is True, which
                                ' requires saidas to be non-null. Exits with an empty sSaida_nome
                                ' are skipped, and each named exit gets its own <saidasN> block
                                ' with name, type and occupants. For example, room 2 with exits
                                ' "P1" and "" yields one <saidas2> block.
                                For j As Integer = 0 To Ctrl_recintos.Recintos.Recintos(i).Saidas.saidas.Length - 1
                                    ' The element names use i, so the exits of different rooms
                                    ' never share a name. For example, an exit in room 0 and one
                                    ' in room 3 give <saidas0> and <saidas3>.
                                    If Ctrl_recintos.Recintos.Recintos(i).Saidas.saidas(j).sSaida_nome <> "" Then
                                        'saidas
                                        recintos_saidas = recintos_saidas & "<saidas" & i & ">"
                                        ' Inside each block the order is fixed: name, then type,
                                        ' then occupants, one of each.
                                        recintos_saidas = recintos_saidas & "<nome_saida" & i & ">" & funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_recintos.Recintos.Recintos(i).Saidas.saidas(j).sSaida_nome) & "</nome_saida" & i & ">"
                                        recintos_saidas = recintos_saidas & "<tipo_saida" & i & ">" & funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_recintos.Recintos.Recintos(i).Saidas.saidas(j).sSaida_tipo) & "</tipo_saida" & i & ">"
                                        ' The occupant count is converted to text and passed
                                        ' through the same escaping as the names.
                                        recintos_saidas = recintos_saidas & "<ocupantes_saida" & i & ">" & funciones.clase_xml.pasar_texto_a_texto_xml(CStr(Ctrl_recintos.Recintos.Recintos(i).Saidas.saidas(j).iSaida_ocupantes)) & "</ocupantes_saida" & i & ">"
                                        ' One block is closed per named exit. An exit with an
                                        ' empty name adds nothing.
                                        recintos_saidas = recintos_saidas & "</saidas" & i & ">"
                                    End If

                                Next

                                ' Reset so the next room starts unmarked and its exits are only
                                ' added if it has named ones of its own.
                                hay_saidas = False
                            End If

                        Next

                        ' This uses the same once-per-zone, fixed-order output as the other
                        ' branch. The flag-to-key mapping (flag n selects key n + 1) must stay
                        ' identical in both places.
                        cadena &= "<db_si_info_recintos>"
                        ' Same fixed order as in the first branch. For example, rooms in D.2 and
                        ' J.1 add keys 07 and 39, in that order.
                        If recintos_utilizados(0) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_01", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(1) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_02", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(2) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_03", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(3) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_04", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(4) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_05", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(5) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_06", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(6) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_07", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(7) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_08", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(8) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_09", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        ' Flags 9 to 12 are the four sanatorial zones, F.1 to F.4.
                        If recintos_utilizados(9) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_10", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(10) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_11", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(11) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_12", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(12) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_13", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(13) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_14", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(14) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_15", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(15) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_16", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(16) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_17", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(17) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_18", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(18) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_19", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        ' The commercial texts start here with H.1, which is zone 17, and continue
                        ' with keys 21 to 37.
                        If recintos_utilizados(19) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_20", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(20) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_21", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(21) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_22", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(22) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_23", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(23) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_24", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(24) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_25", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(25) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_26", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(26) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_27", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(27) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_28", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(28) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_29", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(29) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_30", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(30) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_31", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(31) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_32", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(32) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_33", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(33) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_34", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(34) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_35", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(35) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_36", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(36) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_37", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        ' The last two texts, for I.1 and J.1, come at the end whatever the order
                        ' of the rooms.
                        If recintos_utilizados(37) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_38", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If

                        If recintos_utilizados(38) Then
                            cadena &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_info_recintos_39", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                        End If
                        ' Written whenever a room is named, even if db_si_3_3 is later replaced by
                        ' the blank element.
                        cadena &= "</db_si_info_recintos>"


                        ' This closing tag is added even when no template copy was appended. In
                        ' that case borrar_db_si_3_3 is still False, so the whole block is
                        ' discarded just below.
                        db_si_3_3 = db_si_3_3 & "</recintos_saidas>"
                        ' The exit data is placed after the closing </recintos_saidas> tag, as
                        ' siblings of it. The <recintos> rows follow </calculo_da_ocupacion> in
                        ' the same way.
                        db_si_3_3 = db_si_3_3 & recintos_saidas


                    End If
                    ' When borrar_db_si_3_3 stayed False, no room had a named exit or no room had
                    ' a name. In that case everything built into db_si_3_3 is replaced by an
                    ' element holding a single space, including the 3.3 text and the exit tables.
                    If borrar_db_si_3_3 = False Then
                        ' recintos_saidas was already appended to db_si_3_3, so it is dropped as
                        ' well. lonxitudes_de_evacuacion is not touched, and its heading is still
                        ' written when rooms are named. Example: rooms "Aula" and "Hall" with no
                        ' named exits give the blank 3.3 element followed by the lengths heading
                        ' alone.
                        db_si_3_3 = "<db_si_3_3> </db_si_3_3>"
                    End If

                End If
                ' If Recintos is Nothing, db_si_3_3 and lonxitudes_de_evacuacion are still empty
                ' strings here. Then neither the <db_si_3_3> element nor the lengths table is
                ' written at all.
                cadena &= db_si_3_3
                ' The output order in this branch is fixed: occupancy rows, zone texts, section
                ' 3.3 with the exit data, then the lengths table, then the builders below.
                cadena &= lonxitudes_de_evacuacion

                ' Only this branch calls the other builders in this class. Their output follows
                ' the exit and length data in this order. The first group writes fixed texts for
                ' these sections instead.
                cadena &= XML_escaleiras_de_evacuacion()
                ' These are called in this order every time this branch runs, even when the room
                ' array is Nothing or empty, because nothing above guards them.
                cadena &= XML_elementos_de_evacuacion()
                cadena &= XML_portas_de_evacuacion()
                cadena &= XML_Sinalizacions()

        End Select
        ' Closes the reader that is still open. That is the occupancy reader in the first group or
        ' when no room is named, or the lengths reader when the second branch found named rooms.
        txt.Close()
        ' Example: in the first group with a Nothing room array, the result is the blank occupancy
        ' element followed by the five fixed-text elements for sections 3.3 to 3.7.
        Return cadena
    End Function

#End Region

End Class
