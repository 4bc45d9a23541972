' Loads saved enclosure data into Form_DB_HE from the database on oconn_P, each loader running one
' query for carga=1 rows and a second for carga=2 rows. Carga=1 rows fill the form's _alta arrays
' and carga=2 rows fill the matching _baja arrays, each row written at the array slot named by its
' indice column. Compositions are looked up by name through cargar_cerramiento_CTE on oconn_P, and
' insulation materials through cargar_material_CTE on oconn_G. Query failures are reported through
' the shared error_txt field rather than thrown, and every array filled here must already be sized
' to hold each stored indice.
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras
Imports formularios.comunes
Imports funciones.funciones
Imports System.Math
Imports System.Double
Imports _3D_MDI.PCView3D

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' E-orientation wall data for carga=1, filled by cargar_peches_muros_no_hab from
    ''' DB_HE_Datos_Peches_Muros_nohab_E. It is declared without bounds, so it must be dimensioned
    ''' before that load runs and must be large enough for every indice stored in the table.
    ''' </summary>
    Private arrayMurosE_baja() As paramentos_peches


    ''' <summary>
    ''' Carga=2 counterpart of arrayMurosE_alta, filled from the same table, with the same sizing
    ''' rule.
    ''' </summary>
    Private arrayMurosE_alta() As paramentos_peches


    ''' <summary>
    ''' Fills peche_contacto_terreo of arrayMurosC_Ter_alta from carga=1 rows and of
    ''' arrayMurosC_Ter_baja from carga=2 rows of DB_HE_Datos_Peches_Contacto_Terreo. Each row holds
    ''' up to two named compositions plus opcion, two depths and creado.
    ''' </summary>
    Private Sub cargar_peches_cto_terreo()
        Me.acceso_bd.conexion = oconn_P
        Dim db_carga_peches As System.Data.DataSet
        ' Concatenating the integer gives the query text " select * from
        ' DB_HE_Datos_Peches_Contacto_Terreo where carga=1", and the leading space has no effect
        ' on the query.
        Dim tabla = " select * from DB_HE_Datos_Peches_Contacto_Terreo where carga=" & 1
        db_carga_peches = acceso_bd.ejecuta_consulta(tabla, error_txt)
        Dim indice_bd, indice_parametro, i As Integer
        ' error_txt is a shared field that each query overwrites. If the carga=1 query fails, its
        ' rows are skipped and the carga=2 query still runs; after return error_txt keeps the
        ' carga=1 error when the second query reports none.
        If error_txt = "" Then
            ' An empty result runs the loop zero times and leaves every slot as it was.
            For i = 0 To db_carga_peches.Tables(0).Rows.Count - 1
                ' indice is used unchanged as the array position. A stored indice outside the
                ' bounds of arrayMurosC_Ter_alta throws IndexOutOfRangeException, and when two
                ' rows share an indice the row read last overwrites the earlier one.
                indice_bd = db_carga_peches.Tables(0).Rows(i).Item("indice")
                indice_parametro = indice_bd

                ' A fresh two-slot array (bounds 0 to 1) replaces any earlier peches. A slot whose
                ' name column is empty therefore stays at its default instead of keeping data from
                ' a previous load.
                Me.arrayMurosC_Ter_alta(indice_parametro).peche_contacto_terreo.peches = New peche(1) {}
                ' The name passes through FixNull before it is compared with the empty string, and
                ' only a non-empty result triggers the composition lookup for slot 0.
                If FixNull(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche1")) <> "" Then
                    With Me.arrayMurosC_Ter_alta(indice_parametro).peche_contacto_terreo.peches(0)
                        ' The composition is looked up by name on oconn_P, the same connection
                        ' that acceso_bd is pointed at for the queries.
                        .parametros = funciones.funciones.cargar_cerramiento_CTE(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche1"), Me.oconn_P)
                    End With
                End If

                If FixNull(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche2")) <> "" Then
                    With Me.arrayMurosC_Ter_alta(indice_parametro).peche_contacto_terreo.peches(1)
                        .parametros = funciones.funciones.cargar_cerramiento_CTE(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche2"), Me.oconn_P)

                    End With
                End If
                ' These four fields are written for every row, even when both name columns are
                ' empty, so a row with no compositions still records its option, depths and
                ' created flag.
                Me.arrayMurosC_Ter_alta(indice_parametro).peche_contacto_terreo.opcion = db_carga_peches.Tables(0).Rows(i).Item("opcion")
                Me.arrayMurosC_Ter_alta(indice_parametro).peche_contacto_terreo.profundidade_peche1 = db_carga_peches.Tables(0).Rows(i).Item("profundidad1")
                Me.arrayMurosC_Ter_alta(indice_parametro).peche_contacto_terreo.profundidade_peche2 = db_carga_peches.Tables(0).Rows(i).Item("profundidad2")
                Me.arrayMurosC_Ter_alta(indice_parametro).peche_contacto_terreo.creado = db_carga_peches.Tables(0).Rows(i).Item("creado")
            Next
        End If

        Dim error_carga1 As String = error_txt
        tabla = " select * from DB_HE_Datos_Peches_Contacto_Terreo where carga=" & 2
        db_carga_peches = acceso_bd.ejecuta_consulta(tabla, error_txt)

        If error_txt = "" Then
            For i = 0 To db_carga_peches.Tables(0).Rows.Count - 1
                indice_bd = db_carga_peches.Tables(0).Rows(i).Item("indice")
                indice_parametro = indice_bd

                ' The steps match the carga=1 loop, but the target is arrayMurosC_Ter_baja, so
                ' that array's bounds must cover the carga=2 indices.
                Me.arrayMurosC_Ter_baja(indice_parametro).peche_contacto_terreo.peches = New peche(1) {}
                If FixNull(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche1")) <> "" Then
                    With Me.arrayMurosC_Ter_baja(indice_parametro).peche_contacto_terreo.peches(0)
                        .parametros = funciones.funciones.cargar_cerramiento_CTE(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche1"), Me.oconn_P)

                    End With
                End If

                If FixNull(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche2")) <> "" Then
                    With Me.arrayMurosC_Ter_baja(indice_parametro).peche_contacto_terreo.peches(1)
                        .parametros = funciones.funciones.cargar_cerramiento_CTE(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche2"), Me.oconn_P)

                    End With
                End If
                Me.arrayMurosC_Ter_baja(indice_parametro).peche_contacto_terreo.opcion = db_carga_peches.Tables(0).Rows(i).Item("opcion")
                Me.arrayMurosC_Ter_baja(indice_parametro).peche_contacto_terreo.profundidade_peche1 = db_carga_peches.Tables(0).Rows(i).Item("profundidad1")
                Me.arrayMurosC_Ter_baja(indice_parametro).peche_contacto_terreo.profundidade_peche2 = db_carga_peches.Tables(0).Rows(i).Item("profundidad2")
                Me.arrayMurosC_Ter_baja(indice_parametro).peche_contacto_terreo.creado = db_carga_peches.Tables(0).Rows(i).Item("creado")
            Next
        End If
        If error_txt = "" Then error_txt = error_carga1
    End Sub
    ''' <summary>
    ''' Fills peche_solos of arraySuelos_alta from carga=1 rows and of arraySuelos_baja from carga=2
    ''' rows of DB_HE_Datos_Peches_Suelos. Besides the composition, each row carries an insulation
    ''' material and its thickness, geometry, the espazos_non_hab option, the estanqueidad index and
    ''' two camara_sanitaria conditions.
    ''' </summary>
    Private Sub cargar_peches_solo()
        Dim db_carga_peches As System.Data.DataSet
        Dim indice_bd, indice_parametro, i As Integer
        Dim tabla As String
        Me.acceso_bd.conexion = oconn_P
        tabla = " select * from DB_HE_Datos_Peches_Suelos where carga=" & 1
        ' Unlike cargar_peches_cto_terreo, this method keeps no copy of the carga=1 error before
        ' the carga=2 query. Whatever error_txt holds after return therefore comes from the second
        ' query.
        db_carga_peches = acceso_bd.ejecuta_consulta(tabla, error_txt)

        If error_txt = "" Then
            For i = 0 To db_carga_peches.Tables(0).Rows.Count - 1
                ' indice selects the slot in arraySuelos_alta directly, so it must lie within that
                ' array's bounds, and a repeated indice overwrites the earlier row.
                indice_bd = db_carga_peches.Tables(0).Rows(i).Item("indice")
                indice_parametro = indice_bd
                If FixNull(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche")) <> "" Then
                    Me.arraySuelos_alta(indice_parametro).peche_solos.peche = funciones.funciones.cargar_cerramiento_CTE(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche"), Me.oconn_P)
                End If
                If FixNull(db_carga_peches.Tables(0).Rows(i).Item("nome_material")) <> "" Then
                    ' The material is looked up on oconn_G, not oconn_P, so both connections must
                    ' be usable for this load to fill materials.
                    Me.arraySuelos_alta(indice_parametro).peche_solos.material_illamento = funciones.funciones.cargar_material_CTE(db_carga_peches.Tables(0).Rows(i).Item("nome_material"), Me.oconn_G)
                End If
                ' opcion is taken from the tipo_suelo column.
                Me.arraySuelos_alta(indice_parametro).peche_solos.opcion = db_carga_peches.Tables(0).Rows(i).Item("tipo_suelo")
                Me.arraySuelos_alta(indice_parametro).peche_solos.posicion_illamento = db_carga_peches.Tables(0).Rows(i).Item("posicion_aislamiento")
                ' The thickness is written after the material lookup, so the stored
                ' grosor_material replaces whatever thickness cargar_material_CTE returned. When
                ' nome_material is empty, the thickness still goes into the material_illamento
                ' that the slot already held.
                Me.arraySuelos_alta(indice_parametro).peche_solos.material_illamento.grosor = db_carga_peches.Tables(0).Rows(i).Item("grosor_material")
                Me.arraySuelos_alta(indice_parametro).peche_solos.ancho = db_carga_peches.Tables(0).Rows(i).Item("ancho")
                Me.arraySuelos_alta(indice_parametro).peche_solos.lonxitude = db_carga_peches.Tables(0).Rows(i).Item("longitud")
                Me.arraySuelos_alta(indice_parametro).peche_solos.area = db_carga_peches.Tables(0).Rows(i).Item("area")
                Me.arraySuelos_alta(indice_parametro).peche_solos.profundidade = db_carga_peches.Tables(0).Rows(i).Item("profundidad")
                Me.arraySuelos_alta(indice_parametro).peche_solos.creado = db_carga_peches.Tables(0).Rows(i).Item("creado")
                ' area_interior and area_exterior below are read into fields separate from area,
                ' so all three are kept as stored rather than derived from one another.
                Me.arraySuelos_alta(indice_parametro).peche_solos.opcion_espazos_no_hab = db_carga_peches.Tables(0).Rows(i).Item("espazos_non_hab")
                Me.arraySuelos_alta(indice_parametro).peche_solos.area_interior = db_carga_peches.Tables(0).Rows(i).Item("area_interior")
                Me.arraySuelos_alta(indice_parametro).peche_solos.area_exterior = db_carga_peches.Tables(0).Rows(i).Item("area_exterior")
                Me.arraySuelos_alta(indice_parametro).peche_solos.index_nivel_estanqueidad = db_carga_peches.Tables(0).Rows(i).Item("index_nivel_estanqueidad")
                Me.arraySuelos_alta(indice_parametro).peche_solos.camara_sanitaria_condicion1 = db_carga_peches.Tables(0).Rows(i).Item("cond_camara_sanitaria1")
                Me.arraySuelos_alta(indice_parametro).peche_solos.camara_sanitaria_condicion2 = db_carga_peches.Tables(0).Rows(i).Item("cond_camara_sanitaria2")


            Next
        End If


        ' This second pass reads carga=2 rows into arraySuelos_baja with the same field order,
        ' including grosor written after the material lookup.
        tabla = " select * from DB_HE_Datos_Peches_Suelos where carga=" & 2
        db_carga_peches = acceso_bd.ejecuta_consulta(tabla, error_txt)

        If error_txt = "" Then
            ' A repeated indice among carga=2 rows overwrites the earlier row in arraySuelos_baja,
            ' just as in the first pass.
            For i = 0 To db_carga_peches.Tables(0).Rows.Count - 1
                indice_bd = db_carga_peches.Tables(0).Rows(i).Item("indice")
                indice_parametro = indice_bd
                If FixNull(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche")) <> "" Then
                    Me.arraySuelos_baja(indice_parametro).peche_solos.peche = funciones.funciones.cargar_cerramiento_CTE(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche"), Me.oconn_P)
                End If
                If FixNull(db_carga_peches.Tables(0).Rows(i).Item("nome_material")) <> "" Then
                    Me.arraySuelos_baja(indice_parametro).peche_solos.material_illamento = funciones.funciones.cargar_material_CTE(db_carga_peches.Tables(0).Rows(i).Item("nome_material"), Me.oconn_G)
                End If
                Me.arraySuelos_baja(indice_parametro).peche_solos.opcion = db_carga_peches.Tables(0).Rows(i).Item("tipo_suelo")
                Me.arraySuelos_baja(indice_parametro).peche_solos.posicion_illamento = db_carga_peches.Tables(0).Rows(i).Item("posicion_aislamiento")
                Me.arraySuelos_baja(indice_parametro).peche_solos.material_illamento.grosor = db_carga_peches.Tables(0).Rows(i).Item("grosor_material")
                Me.arraySuelos_baja(indice_parametro).peche_solos.ancho = db_carga_peches.Tables(0).Rows(i).Item("ancho")
                Me.arraySuelos_baja(indice_parametro).peche_solos.lonxitude = db_carga_peches.Tables(0).Rows(i).Item("longitud")
                Me.arraySuelos_baja(indice_parametro).peche_solos.area = db_carga_peches.Tables(0).Rows(i).Item("area")
                Me.arraySuelos_baja(indice_parametro).peche_solos.profundidade = db_carga_peches.Tables(0).Rows(i).Item("profundidad")
                Me.arraySuelos_baja(indice_parametro).peche_solos.creado = db_carga_peches.Tables(0).Rows(i).Item("creado")
                Me.arraySuelos_baja(indice_parametro).peche_solos.opcion_espazos_no_hab = db_carga_peches.Tables(0).Rows(i).Item("espazos_non_hab")
                Me.arraySuelos_baja(indice_parametro).peche_solos.area_interior = db_carga_peches.Tables(0).Rows(i).Item("area_interior")
                Me.arraySuelos_baja(indice_parametro).peche_solos.area_exterior = db_carga_peches.Tables(0).Rows(i).Item("area_exterior")
                Me.arraySuelos_baja(indice_parametro).peche_solos.index_nivel_estanqueidad = db_carga_peches.Tables(0).Rows(i).Item("index_nivel_estanqueidad")
                Me.arraySuelos_baja(indice_parametro).peche_solos.camara_sanitaria_condicion1 = db_carga_peches.Tables(0).Rows(i).Item("cond_camara_sanitaria1")
                Me.arraySuelos_baja(indice_parametro).peche_solos.camara_sanitaria_condicion2 = db_carga_peches.Tables(0).Rows(i).Item("cond_camara_sanitaria2")


            Next
        End If
    End Sub
    ''' <summary>
    ''' Loads the nohab wall tables for N, S, E, O, SE and SO plus the roof table through one shared
    ''' loader, passing each table name with its carga=1 and carga=2 arrays. The calls write to
    ''' distinct arrays, but each call overwrites error_txt, so after return it reflects only the
    ''' queries on DB_HE_Datos_Peches_Cubertas.
    ''' </summary>
    Private Sub cargar_peches_muros_no_hab()
        cargar_peches_muros_no_hab_orientacion(("DB_HE_Datos_Peches_Muros_nohab_N"), Me.arrayMurosN_alta, Me.arrayMurosN_baja)
        cargar_peches_muros_no_hab_orientacion(("DB_HE_Datos_Peches_Muros_nohab_S"), Me.arrayMurosS_alta, Me.arrayMurosS_baja)
        cargar_peches_muros_no_hab_orientacion(("DB_HE_Datos_Peches_Muros_nohab_E"), Me.arrayMurosE_alta, Me.arrayMurosE_baja)
        cargar_peches_muros_no_hab_orientacion(("DB_HE_Datos_Peches_Muros_nohab_O"), Me.arrayMurosO_alta, Me.arrayMurosO_baja)
        cargar_peches_muros_no_hab_orientacion("DB_HE_Datos_Peches_Muros_nohab_SE", Me.arrayMurosSE_alta, Me.arrayMurosSE_baja)
        cargar_peches_muros_no_hab_orientacion("DB_HE_Datos_Peches_Muros_nohab_SO", Me.arrayMurosSO_alta, Me.arrayMurosSO_baja)
        ' Roofs reuse the wall loader, so DB_HE_Datos_Peches_Cubertas must carry the same columns,
        ' tipo_suelo included, and roof data lands in peche_solos of the two roof arrays.
        cargar_peches_muros_no_hab_orientacion(("DB_HE_Datos_Peches_Cubertas"), Me.arrayCubiertasLucernarios_alta, Me.arrayCubiertasLucernarios_baja)
    End Sub
    ''' <summary>
    ''' A generic two-pass loader that puts carga=1 rows of tabla into array_alta and carga=2 rows
    ''' into array_baja. Passing the arrays ByVal copies only the reference, so element writes land
    ''' in the form's own arrays, and a Nothing array fails on the first row.
    ''' </summary>
    Private Sub cargar_peches_muros_no_hab_orientacion(ByVal tabla As String, ByVal array_alta() As paramentos_peches, ByVal array_baja() As paramentos_peches)
        Dim db_carga_peches As System.Data.DataSet
        Dim indice_bd, indice_parametro, i As Integer
        ' The queries use oconn_P, while the material lookups below receive oconn_G explicitly.
        Me.acceso_bd.conexion = oconn_P

        ' tabla is inserted as-is into the query text, so it must be a bare table name. For tabla
        ' = DB_HE_Datos_Peches_Cubertas the text becomes " select * from
        ' DB_HE_Datos_Peches_Cubertas where carga=1".
        Dim tabla_sql = " select * from " & tabla & " where carga=" & 1
        db_carga_peches = acceso_bd.ejecuta_consulta(tabla_sql, error_txt)

        If error_txt = "" Then
            For i = 0 To db_carga_peches.Tables(0).Rows.Count - 1
                ' indice is the position in array_alta, so every stored indice must fit that
                ' array's bounds. A repeated indice lets the last row read win.
                indice_bd = db_carga_peches.Tables(0).Rows(i).Item("indice")
                indice_parametro = indice_bd
                ' An empty or FixNull-cleared name skips the lookup and leaves the slot's existing
                ' peche in place.
                If FixNull(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche")) <> "" Then
                    array_alta(indice_parametro).peche_solos.peche = funciones.funciones.cargar_cerramiento_CTE(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche"), Me.oconn_P)
                End If
                If FixNull(db_carga_peches.Tables(0).Rows(i).Item("nome_material")) <> "" Then
                    array_alta(indice_parametro).peche_solos.material_illamento = funciones.funciones.cargar_material_CTE(db_carga_peches.Tables(0).Rows(i).Item("nome_material"), Me.oconn_G)
                End If
                array_alta(indice_parametro).peche_solos.opcion = db_carga_peches.Tables(0).Rows(i).Item("tipo_suelo")
                array_alta(indice_parametro).peche_solos.posicion_illamento = db_carga_peches.Tables(0).Rows(i).Item("posicion_aislamiento")
                ' As in cargar_peches_solo, grosor is written after the optional material lookup,
                ' so the stored thickness overrides the looked-up one.
                array_alta(indice_parametro).peche_solos.material_illamento.grosor = db_carga_peches.Tables(0).Rows(i).Item("grosor_material")
                array_alta(indice_parametro).peche_solos.ancho = db_carga_peches.Tables(0).Rows(i).Item("ancho")
                array_alta(indice_parametro).peche_solos.lonxitude = db_carga_peches.Tables(0).Rows(i).Item("longitud")
                array_alta(indice_parametro).peche_solos.area = db_carga_peches.Tables(0).Rows(i).Item("area")
                array_alta(indice_parametro).peche_solos.profundidade = db_carga_peches.Tables(0).Rows(i).Item("profundidad")
                array_alta(indice_parametro).peche_solos.creado = db_carga_peches.Tables(0).Rows(i).Item("creado")

                ' These columns are read for every table passed in, so each wall and roof table
                ' must define them even where they carry no meaning for that surface.
                array_alta(indice_parametro).peche_solos.opcion_espazos_no_hab = db_carga_peches.Tables(0).Rows(i).Item("espazos_non_hab")
                array_alta(indice_parametro).peche_solos.area_interior = db_carga_peches.Tables(0).Rows(i).Item("area_interior")
                array_alta(indice_parametro).peche_solos.area_exterior = db_carga_peches.Tables(0).Rows(i).Item("area_exterior")
                array_alta(indice_parametro).peche_solos.index_nivel_estanqueidad = db_carga_peches.Tables(0).Rows(i).Item("index_nivel_estanqueidad")
                array_alta(indice_parametro).peche_solos.camara_sanitaria_condicion1 = db_carga_peches.Tables(0).Rows(i).Item("cond_camara_sanitaria1")
                array_alta(indice_parametro).peche_solos.camara_sanitaria_condicion2 = db_carga_peches.Tables(0).Rows(i).Item("cond_camara_sanitaria2")

            Next
        End If


        ' Reusing tabla_sql and db_carga_peches for the second pass discards the carga=1 result,
        ' which has already been copied into array_alta.
        tabla_sql = " select * from " & tabla & " where carga=" & 2
        db_carga_peches = acceso_bd.ejecuta_consulta(tabla_sql, error_txt)

        If error_txt = "" Then
            For i = 0 To db_carga_peches.Tables(0).Rows.Count - 1
                ' indice now addresses array_baja, whose bounds must cover the carga=2 indices.
                indice_bd = db_carga_peches.Tables(0).Rows(i).Item("indice")
                indice_parametro = indice_bd
                If FixNull(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche")) <> "" Then
                    array_baja(indice_parametro).peche_solos.peche = funciones.funciones.cargar_cerramiento_CTE(db_carga_peches.Tables(0).Rows(i).Item("Nome_peche"), Me.oconn_P)
                End If
                If FixNull(db_carga_peches.Tables(0).Rows(i).Item("nome_material")) <> "" Then
                    array_baja(indice_parametro).peche_solos.material_illamento = funciones.funciones.cargar_material_CTE(db_carga_peches.Tables(0).Rows(i).Item("nome_material"), Me.oconn_G)
                End If
                array_baja(indice_parametro).peche_solos.opcion = db_carga_peches.Tables(0).Rows(i).Item("tipo_suelo")
                array_baja(indice_parametro).peche_solos.posicion_illamento = db_carga_peches.Tables(0).Rows(i).Item("posicion_aislamiento")
                array_baja(indice_parametro).peche_solos.material_illamento.grosor = db_carga_peches.Tables(0).Rows(i).Item("grosor_material")
                array_baja(indice_parametro).peche_solos.ancho = db_carga_peches.Tables(0).Rows(i).Item("ancho")
                array_baja(indice_parametro).peche_solos.lonxitude = db_carga_peches.Tables(0).Rows(i).Item("longitud")
                array_baja(indice_parametro).peche_solos.area = db_carga_peches.Tables(0).Rows(i).Item("area")
                array_baja(indice_parametro).peche_solos.profundidade = db_carga_peches.Tables(0).Rows(i).Item("profundidad")
                array_baja(indice_parametro).peche_solos.creado = db_carga_peches.Tables(0).Rows(i).Item("creado")

                array_baja(indice_parametro).peche_solos.opcion_espazos_no_hab = db_carga_peches.Tables(0).Rows(i).Item("espazos_non_hab")
                array_baja(indice_parametro).peche_solos.area_interior = db_carga_peches.Tables(0).Rows(i).Item("area_interior")
                array_baja(indice_parametro).peche_solos.area_exterior = db_carga_peches.Tables(0).Rows(i).Item("area_exterior")
                array_baja(indice_parametro).peche_solos.index_nivel_estanqueidad = db_carga_peches.Tables(0).Rows(i).Item("index_nivel_estanqueidad")
                array_baja(indice_parametro).peche_solos.camara_sanitaria_condicion1 = db_carga_peches.Tables(0).Rows(i).Item("cond_camara_sanitaria1")
                array_baja(indice_parametro).peche_solos.camara_sanitaria_condicion2 = db_carga_peches.Tables(0).Rows(i).Item("cond_camara_sanitaria2")


            Next
        End If
    End Sub

    ''' <summary>
    ''' Loads the huecos tables for N, S, E, O, SO and SE plus the lucernarios table through
    ''' cargar_peches_huecos_N, passing each one with its carga=1 and carga=2 arrays. The north
    ''' table is the only one without an orientation suffix in its name.
    ''' </summary>
    Private Sub Cargar_peches_huecos()
        cargar_peches_huecos_N(("DB_HE_Datos_Peches_Huecos"), Me.arrayHuecosN_alta, Me.arrayHuecosN_baja)
        cargar_peches_huecos_N(("DB_HE_Datos_Peches_Huecos_S"), Me.arrayHuecosS_alta, Me.arrayHuecosS_baja)
        cargar_peches_huecos_N(("DB_HE_Datos_Peches_Huecos_E"), Me.arrayHuecosE_alta, Me.arrayHuecosE_baja)
        cargar_peches_huecos_N(("DB_HE_Datos_Peches_Huecos_O"), Me.arrayHuecosO_alta, Me.arrayHuecosO_baja)
        cargar_peches_huecos_N(("DB_HE_Datos_Peches_Huecos_SO"), Me.arrayHuecosSO_alta, Me.arrayHuecosSO_baja)
        cargar_peches_huecos_N(("DB_HE_Datos_Peches_Huecos_SE"), Me.arrayHuecosSE_alta, Me.arrayHuecosSE_baja)
        cargar_peches_huecos_N(("DB_HE_Datos_Peches_Lucernarios"), Me.arrayLucernarios_alta, Me.arrayLucernarios_baja)
    End Sub
End Class
