' Keeps the program's catalogue of materials and its walls (peches), each wall an ordered list of
' material layers, in an OleDb database, and adds small helpers for folders, file names, RTF text
' and enabling or showing form controls. A wall is saved as a row in the wall table plus one row
' per layer holding its position, colour and thickness, and can also upsert each layer's material
' into the catalogue. Loading reverses this: the wall row, then its layers in order of posicion,
' then each layer's material looked up by name. The cte flag chooses, through the taboa_*
' functions, which of two sets of tables every query uses. The bulk savers empty their tables
' first and then save item by item, so what they are given replaces what was stored.
Option Strict Off
Option Explicit On
Imports Tipos_de_datos

Partial Public Class funciones
    ''' <summary>
    ''' Gives the bound pair for climate zone zona; "b" becomes "B" and yields Inferior 401 and
    ''' Superior 800, and an unknown zone yields Inferior -1 and Superior 0. Superior receives the
    ''' number as text, such as "800", through the implicit conversion Option Strict Off allows.
    ''' </summary>
    Public Shared Sub limites_grados_dia(ByRef Inferior As Integer, ByRef Superior As String, ByVal zona As String)

        ' Upper-casing lets lower-case zones match; zona is ByVal, so the caller's string is
        ' unchanged, and a Nothing zona throws here.
        zona = zona.ToUpper()
        Select Case zona
            Case "A"
                Superior = 400
                Inferior = -1000
            Case "B"
                Superior = 800
                Inferior = 401
            Case "C"
                Superior = 1300
                Inferior = 801
            Case "D"
                Superior = 1800
                Inferior = 1301
            Case "E"
                Superior = 20000
                Inferior = 1801
            Case Else
                Superior = 0
                Inferior = -1
        End Select

    End Sub

    ''' <summary>
    ''' Creates each directory level in turn. For example, "C:\a\b" checks and creates "C:", then
    ''' "C:\a", then "C:\a\b"; the empty first piece of "/a/b" is skipped. Only DirectorySeparatorChar splits the path, so "/" stays inside a
    ''' piece.
    ''' </summary>
    Public Shared Sub crea_ruta(ByVal ruta As String)
        Dim v() As String
        Dim Caminho As String
        Dim i As Integer

        v = ruta.Split(System.IO.Path.DirectorySeparatorChar)
        Caminho = ""
        For i = 0 To v.Length - 1
            Caminho += v(i)
            If Caminho <> "" AndAlso Not System.IO.Directory.Exists(Caminho) Then
                System.IO.Directory.CreateDirectory(Caminho)
            End If
            Caminho += System.IO.Path.DirectorySeparatorChar
        Next
    End Sub

    ''' <summary>
    ''' Strips the nine characters Windows forbids in file names and keeps everything else in place,
    ''' so "A/B: c?" becomes "AB c".
    ''' </summary>
    Public Shared Function nome_ficheiro(ByVal sNome As String) As String

        nome_ficheiro = Replace(sNome, "\", "")
        nome_ficheiro = Replace(nome_ficheiro, "/", "")
        nome_ficheiro = Replace(nome_ficheiro, ":", "")
        nome_ficheiro = Replace(nome_ficheiro, "*", "")
        nome_ficheiro = Replace(nome_ficheiro, "?", "")
        nome_ficheiro = Replace(nome_ficheiro, """", "")
        nome_ficheiro = Replace(nome_ficheiro, ">", "")
        nome_ficheiro = Replace(nome_ficheiro, "<", "")
        nome_ficheiro = Replace(nome_ficheiro, "|", "")

    End Function

    ''' <summary>
    ''' The replacement runs over the RTF markup, not over the visible text, so simbolo must match
    ''' the markup exactly as the control writes it back. The file is rewritten in place, a missing
    ''' file is left alone, and the RichTextBox is disposed even when loading fails.
    ''' </summary>
    Public Sub reemplaza_simbolo_en_rtf(ByVal archivo As String, ByVal simbolo As String, ByVal reemplazo As String)
        Dim rrtb As New RichTextBox

        Try
            If System.IO.File.Exists(archivo) Then
                rrtb.LoadFile(archivo, RichTextBoxStreamType.RichText)
                rrtb.Rtf = rrtb.Rtf.Replace(simbolo, reemplazo)
                rrtb.SaveFile(archivo, RichTextBoxStreamType.RichText)
            End If
        Finally
            rrtb.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the file as plain text in the system default encoding, so RTF control words are
    ''' handled as ordinary characters. Pairs are applied in array order, each to the result of the
    ''' previous one, so an earlier replacement can create text that a later simbolo then matches.
    ''' reemplazo must have at least as many entries as simbolo.
    ''' </summary>
    Public Shared Sub reemplaza_simbolo_rtf(ByVal archivo As String, ByVal simbolo() As String, ByVal reemplazo() As String)
        Dim rrtb As New RichTextBox
        Dim i As Integer
        Try
            If System.IO.File.Exists(archivo) Then
                rrtb.Text = IO.File.ReadAllText(archivo, System.Text.Encoding.Default)
                For i = 0 To simbolo.Length - 1
                    rrtb.Text = rrtb.Text.Replace(simbolo(i), reemplazo(i))
                Next
                IO.File.WriteAllText(archivo, rrtb.Text, System.Text.Encoding.Default)
            End If
        Finally
            rrtb.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Recursive: sets Enabled on the control and then, depth first, on every descendant, so a
    ''' whole panel and its contents switch together.
    ''' </summary>
    Public Shared Sub Activar_Controls(ByRef control As Control, ByVal valor As Boolean)
        Dim j As Integer
        Dim i As Control

        control.Enabled = valor

        For j = 0 To control.Controls.Count - 1
            i = control.Controls(j)
            Activar_Controls(i, valor)
        Next
    End Sub

    ''' <summary>
    ''' Sets Visible only on the control itself; its children are passed to Activar_Controls, so
    ''' they get Enabled set to valor, and on screen they follow the parent's visibility.
    ''' </summary>
    Public Shared Sub Visualizar_Controls(ByRef control As Control, ByVal valor As Boolean)
        Dim j As Integer
        Dim i As Control

        control.Visible = valor

        For j = 0 To control.Controls.Count - 1
            i = control.Controls(j)
            Activar_Controls(i, valor)
        Next

    End Sub


    ''' <summary>
    ''' Only leaf controls, those with no children, are changed; containers keep their own Enabled
    ''' state and only pass valor down to their children.
    ''' </summary>
    Public Shared Sub Activar_Controls_Hijos(ByRef control As Control, ByVal valor As Boolean)
        Dim i As Integer
        Dim j As Control
        Dim bot As controles.boton_color

        If control.Controls.Count > 0 Then
            For i = 0 To control.Controls.Count - 1
                j = control.Controls.Item(i)
                Activar_Controls_Hijos(j, valor)
            Next
        Else

            ' The type is matched by its full name in lower case, so only an exact
            ' controles.boton_color gets just Enabled and keeps its own colours; any other leaf
            ' also gets its ForeColor switched between the enabled colour and LightGray.
            If control.GetType().ToString.ToLower() = "controles.boton_color" Then
                bot = control
                bot.Enabled = valor
            Else
                control.Enabled = valor
                If valor Then
                    control.ForeColor = Color.FromArgb(92, 120, 143)
                Else
                    control.ForeColor = Color.LightGray
                End If
            End If

        End If
    End Sub


    ''' <summary>
    ''' Each call adds one more handler, so calling it twice on one control runs dar_foco_al_control
    ''' twice per click.
    ''' </summary>
    Public Shared Sub activar_foco_con_click(ByRef control As Control)
        AddHandler control.Click, AddressOf dar_foco_al_control
    End Sub

    Public Shared Sub dar_foco_al_control(ByVal sender As Object, ByVal e As System.EventArgs)
        ' sender is an Object, so Focus is bound late, which Option Strict Off allows; a sender
        ' without a Focus method fails at run time.
        sender.Focus()
    End Sub


    ''' <summary>
    ''' Upserts one material keyed by its name: if a row with that name exists it is updated,
    ''' otherwise a row is inserted. Text values are written as SQL literals with embedded single
    ''' quotes doubled, so "O'Brien" is stored through 'O''Brien'. The colour is stored as its ARGB
    ''' integer. Returns True when ejecuta_actualizacion gives back "", and asks the data object to
    ''' close the connection before returning.
    ''' </summary>
    Public Shared Function guardar_material(ByVal material As Estructuras.material, ByVal conexion As OleDb.OleDbConnection, Optional ByVal cte As Boolean = False) As Boolean
        Dim acceso As New Acceso_datos.Acceso_datos
        Dim des As DataSet
        Dim consulta As String
        Dim error_descripcion As String

        acceso.conexion = conexion
        ' Here the name is wrapped in double quotes with embedded double quotes doubled, unlike
        ' the single-quoted literals of the UPDATE and INSERT below.
        des = acceso.ejecuta_consulta("SELECT * FROM " & taboa_materiais(cte) & " WHERE nombre = """ & Replace(material.nome, """", """""") & """ ", error_descripcion)
        If des.Tables(0).Rows.Count > 0 Then
            consulta = "UPDATE " & taboa_materiais(cte) & " SET en_norma = " & material.en_norma.ToString _
                    & " ,conductividad= '" & material.conductividade & "'" _
                    & ",resistividad= '" & Replace(material.resistividade, "'", "''") & "', color= " & material.cor.ToArgb _
                    & ",tipo_material= '" & Replace(material.tipo_material, "'", "''") & "'" _
                    & " WHERE nombre= '" & Replace(material.nome, "'", "''") & "'"
        Else
            consulta = "INSERT INTO " & taboa_materiais(cte) & " (nombre,en_norma,conductividad,resistividad,color,tipo_material) "
            consulta &= " VALUES ('" & Replace(material.nome, "'", "''") & "'," & material.en_norma & ",'" & material.conductividade _
                      & "','" & Replace(material.resistividade, "'", "''") & "'," & material.cor.ToArgb() & ",'" & Replace(material.tipo_material, "'", "''") & "')"
        End If
        error_descripcion = acceso.ejecuta_actualizacion(consulta)
        acceso.cerrar_conexion()

        If error_descripcion = "" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Replaces the whole material table: everything is deleted and then each entry is saved
    ''' through guardar_material. Because the table is empty, each save takes the INSERT path; if
    ''' two entries share a name, the later one takes the UPDATE path and overwrites the first. When
    ''' the delete reports an error nothing is saved and the old rows stay, and the result of each
    ''' single save is ignored.
    ''' </summary>
    Public Shared Sub guardar_materiales(ByVal materiales() As Estructuras.material, ByVal conexion As OleDb.OleDbConnection, Optional ByVal cte As Boolean = False)
        Dim acceso_bd As Acceso_datos.Acceso_datos
        Dim consulta, error_descripcion As String
        Dim des As DataSet
        Dim i As Integer

        'Borra os datos
        consulta = "DELETE * FROM " & taboa_materiais(cte)
        error_descripcion = "A conexion é errónea"
        acceso_bd = New Acceso_datos.Acceso_datos
        If Not conexion Is Nothing Then
            acceso_bd.conexion = conexion
            error_descripcion = acceso_bd.ejecuta_actualizacion(consulta)

            If error_descripcion = "" Then
                If Not materiales Is Nothing Then
                    If materiales.Length > 0 Then
                        For i = 0 To materiales.Length - 1
                            guardar_material(materiales(i), conexion, cte)
                        Next
                    End If
                End If
            End If
        End If
        acceso_bd.cerrar_conexion()
    End Sub

    ''' <summary>
    ''' Reads the first row with that name and fills the structure field by field. Each field has
    ''' its own Try, so a missing column or an unconvertible value falls back to a default
    ''' (conductividade 0, resistividade "", cor Silver, textura "", tipo_material "", en_norma
    ''' False) without losing the other fields. Only a failure reading the name, or finding no row,
    ''' leaves vacio True.
    ''' </summary>
    Public Shared Function cargar_material(ByVal nome_material As String, ByVal conexion As OleDb.OleDbConnection, Optional ByVal cte As Boolean = False) As Estructuras.material
        Dim acceso_bd As Acceso_datos.Acceso_datos
        Dim error_descripcion As String
        Dim des As DataSet
        Dim material As New Estructuras.material
        acceso_bd = New Acceso_datos.Acceso_datos
        acceso_bd.conexion = conexion
        des = acceso_bd.ejecuta_consulta("SELECT * FROM " & taboa_materiais(cte) & " WHERE nombre = '" & Replace(nome_material, "'", "''") & "' ORDER BY nombre", error_descripcion)
        If des.Tables(0).Rows.Count > 0 Then
            material.vacio = False
            Try
                material.nome = FixNull(des.Tables(0).Rows(0).Item("nombre"))
            Catch ex As Exception
                material.nome = ""
                material.vacio = True
            End Try

            Try
                material.conductividade = obten_doble(des.Tables(0).Rows(0).Item("conductividad"))
            Catch ex As Exception
                material.conductividade = 0
            End Try

            Try
                material.resistividade = FixNull(des.Tables(0).Rows(0).Item("resistividad"))
            Catch ex As Exception
                material.resistividade = ""
            End Try

            Try
                material.cor = Color.FromArgb(obten_entero(des.Tables(0).Rows(0).Item("color")))
            Catch ex As Exception
                material.cor = Color.Silver
            End Try

            Try
                material.textura = FixNull(des.Tables(0).Rows(0).Item("textura"))
            Catch ex As Exception
                material.textura = ""
            End Try

            Try
                material.tipo_material = FixNull(des.Tables(0).Rows(0).Item("tipo_material"))
            Catch ex As Exception
                material.tipo_material = ""
            End Try


            Try
                material.en_norma = des.Tables(0).Rows(0).Item("en_norma")
            Catch ex As Exception
                material.en_norma = False
            End Try

            ' A freshly loaded material starts as unmodified.
            material.modificado = False
        Else
            material.vacio = True
        End If

        acceso_bd.cerrar_conexion()

        Return material

    End Function

    ''' <summary>
    ''' Runs one query for the rows in name order, then one cargar_material call per row, so N
    ''' materials cost N + 1 queries. The array is only dimensioned when rows come back, so no
    ''' connection, a query error or an empty table all return Nothing.
    ''' </summary>
    Public Shared Function cargar_materiales(ByVal conexion As OleDb.OleDbConnection, Optional ByVal cte As Boolean = False) As Estructuras.material()
        Dim acceso As New Acceso_datos.Acceso_datos
        Dim des As DataSet
        Dim num_datos As Integer
        Dim consulta As String
        Dim error_descripcion As String

        Dim materiales() As Estructuras.material
        Dim i As Integer

        consulta = "SELECT * FROM " & taboa_materiais(cte) & " ORDER BY nombre"
        If Not conexion Is Nothing Then

            acceso.conexion = conexion
            des = acceso.ejecuta_consulta(consulta, error_descripcion)
            If error_descripcion = "" Then
                num_datos = des.Tables(0).Rows.Count
                If num_datos > 0 Then
                    ReDim materiales(num_datos - 1)
                    For i = 0 To num_datos - 1
                        materiales(i) = cargar_material(des.Tables(0).Rows(i).Item("nombre"), conexion, cte)
                    Next
                End If
            End If
        End If
        acceso.cerrar_conexion()

        Return materiales
    End Function

    ''' <summary>
    ''' Checks the table material only, whatever the cte flag of the other functions. It is True
    ''' when at least one row has that name, and False with no connection.
    ''' </summary>
    Public Shared Function existe_material(ByVal nome_material As String, ByVal conexion As OleDb.OleDbConnection) As Boolean
        Dim consulta As String
        Dim acceso_bd As Acceso_datos.Acceso_datos
        Dim error_descripcion As String
        Dim des As DataSet

        consulta = "SELECT * FROM material WHERE nombre = '" & Replace(nome_material, "'", "''") & "'"
        acceso_bd = New Acceso_datos.Acceso_datos
        existe_material = False
        If Not conexion Is Nothing Then
            acceso_bd.conexion = conexion
            des = acceso_bd.ejecuta_consulta(consulta, error_descripcion)
            If des.Tables(0).Rows.Count > 0 Then
                existe_material = True
            End If
            acceso_bd.cerrar_conexion()
        End If
    End Function

    Public Shared Function coincide_el_nombre_del_material_pero_no_el_de_sus_caracteristicas(ByVal material As Estructuras.material, ByVal conexion As OleDb.OleDbConnection) As Boolean

        Dim consulta As String
        Dim acceso_bd As Acceso_datos.Acceso_datos
        Dim error_descripcion As String
        Dim des As DataSet

        consulta = "SELECT * FROM material WHERE nombre = '" & Replace(material.nome, "'", "''") & "' AND en_norma = " & material.en_norma _
            & " AND resistividad = " & material.resistividade.ToString.Replace(",", ".") & " AND conductividad = " & material.conductividade.ToString.Replace(",", ".")
        acceso_bd = New Acceso_datos.Acceso_datos
        coincide_el_nombre_del_material_pero_no_el_de_sus_caracteristicas = False
        ' Only the name filters the rows; the characteristics are compared in code below against
        ' the first matching row.
        consulta = "SELECT * FROM material WHERE nombre = '" & Replace(material.nome, "'", "''") & "'"
        If Not conexion Is Nothing Then
            acceso_bd.conexion = conexion
            des = acceso_bd.ejecuta_consulta(consulta, error_descripcion)
            If error_descripcion = "" Then
                ' True when a row with that name exists and at least one of conductividad,
                ' resistividad or en_norma differs from the material given. Each comparison is
                ' late-bound under Option Strict Off. No row, a query error or no connection all
                ' give False.
                If des.Tables(0).Rows.Count > 0 Then
                    ' Existe un material con ese nombre
                    If des.Tables(0).Rows(0).Item("conductividad") <> material.conductividade Then
                        coincide_el_nombre_del_material_pero_no_el_de_sus_caracteristicas = True
                    End If
                    If des.Tables(0).Rows(0).Item("resistividad") <> material.resistividade Then
                        coincide_el_nombre_del_material_pero_no_el_de_sus_caracteristicas = True
                    End If
                    If des.Tables(0).Rows(0).Item("en_norma") <> material.en_norma Then
                        coincide_el_nombre_del_material_pero_no_el_de_sus_caracteristicas = True
                    End If
                End If
            End If
            acceso_bd.cerrar_conexion()
        End If
    End Function

    ''' <summary>
    ''' Turns every dot into a comma in the caller's own string, since valor is ByRef, and it does
    ''' so even when the parse then fails. Double.Parse uses the current culture, so "1.5" becomes
    ''' "1,5" and passes where the comma is the decimal separator. A Nothing valor throws inside the
    ''' Try and gives False.
    ''' </summary>
    Public Shared Function isDouble(ByRef valor As String) As Boolean
        Try
            valor = valor.Replace(".", ",")
            Double.Parse(valor)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Saves one wall and its layers and returns "" or an error text. It needs a connection and a
    ''' non-empty name; otherwise nothing runs and the unassigned error_descripcion is returned. The
    ''' wall row is upserted by name with creacionK included, so FTabla_inserta_campo_tabla is asked
    ''' for that integer column first. Numeric fields are written as quoted literals.
    ''' </summary>
    Public Shared Function guardar_cerramiento(ByVal cerramiento As Estructuras.peche, ByVal conexion As OleDb.OleDbConnection, ByVal guardar_materiales As Boolean, Optional ByVal cte As Boolean = False) As String
        Dim i As Integer

        Dim acceso_bd As New Acceso_datos.Acceso_datos
        Dim error_descripcion As String
        Dim consulta As String
        Dim des As DataSet
        Dim insertado_cerramiento As Boolean = False
        Dim j As Integer

        If Not conexion Is Nothing And cerramiento.nome <> "" Then
            acceso_bd.conexion = conexion

            FTabla_inserta_campo_tabla(taboa_peches(cte), "creacionK", " integer ", conexion)

            consulta = "SELECT * FROM " & taboa_peches(cte) & " WHERE nombre = '" & Replace(cerramiento.nome, "'", "''") & "'"
            des = acceso_bd.ejecuta_consulta(consulta, error_descripcion)
            If error_descripcion = "" Then
                If des.Tables(0).Rows.Count > 0 Then
                    consulta = "UPDATE " & taboa_peches(cte) & " SET num_materiales = '" & cerramiento.num_materiais & "',"
                    consulta &= "Kc = '" & cerramiento.Kc & "',"
                    consulta &= "he = '" & cerramiento.He & "',"
                    consulta &= "hi = '" & cerramiento.Hi & "',"
                    consulta &= "sRutaImaxe = '" & Replace(fixNothing(cerramiento.ruta_imaxe), "'", "''") & "',"
                    consulta &= "creacionK = " & cerramiento.creado
                    consulta &= " WHERE nombre = '" & Replace(cerramiento.nome, "'", "''") & "'"
                    error_descripcion = acceso_bd.ejecuta_actualizacion(consulta)
                    insertado_cerramiento = True

                    ' An error on the wall row ends the save at once, before any layer is touched.
                    If error_descripcion <> "" Then
                        Return error_descripcion
                    End If
                Else
                    consulta = "INSERT INTO " & taboa_peches(cte) & " (nombre,num_materiales,Kc,he,hi,sRutaImaxe,creacionK) "
                    consulta &= " VALUES ('" & Replace(cerramiento.nome, "'", "''") & "','" & cerramiento.num_materiais & "','" & cerramiento.Kc & "','" & cerramiento.He & "','" & cerramiento.Hi & "','" & Replace(fixNothing(cerramiento.ruta_imaxe), "'", "''") _
                             & "'," & cerramiento.creado & ")"

                    error_descripcion = acceso_bd.ejecuta_actualizacion(consulta)

                    If error_descripcion <> "" Then
                        Return error_descripcion
                    End If

                End If

                ' insertado_cerramiento is set only on the update path, so only an existing wall
                ' has its old layer rows removed before the new ones are written, and its layers
                ' are replaced rather than added to.
                If insertado_cerramiento Then
                    consulta = "DELETE * FROM " & taboa_capas(cte) & " WHERE nombre_cerramiento = '" & Replace(cerramiento.nome, "'", "''") & "'"
                    acceso_bd.ejecuta_actualizacion(consulta)
                End If

                ' posicion takes the index 0 to num_materiais - 1, which is the order
                ' cargar_cerramiento reads back. materiais must hold at least num_materiais
                ' entries. A failing layer insert does not stop the loop, and only the last
                ' layer's result reaches the returned text.
                For i = 0 To cerramiento.num_materiais - 1
                    consulta = "INSERT INTO " & taboa_capas(cte) & " (nombre_cerramiento,nombre_material,posicion,color,espesor) "
                    consulta &= " VALUES ('" & Replace(cerramiento.nome, "'", "''") & "','" & Replace(cerramiento.materiais(i).nome, "'", "''") & "','" & i _
                        & "'," & cerramiento.materiais(i).cor.ToArgb & ",'" & fixNothing(cerramiento.materiais(i).grosor) & "')"
                    error_descripcion = acceso_bd.ejecuta_actualizacion(consulta)
                Next

                ' With guardar_materiales, each layer's material is also upserted into the
                ' catalogue through guardar_material.
                If guardar_materiales Then
                    ' Gardamos os materiais se fose necesario
                    For j = 0 To cerramiento.num_materiais - 1
                        guardar_material(cerramiento.materiais(j), conexion, cte)
                    Next
                End If
            End If

            acceso_bd.cerrar_conexion()
        End If
        Return error_descripcion
    End Function

    ''' <summary>
    ''' Empties the wall table and then the layer table, and saves each wall only if both deletes
    ''' report no error; the material catalogue is not emptied. Every wall then takes the insert
    ''' path of guardar_cerramiento, and the result of each save is ignored.
    ''' </summary>
    Public Shared Sub guardar_cerramientos(ByVal peches() As Estructuras.peche, ByVal conexion As OleDb.OleDbConnection, ByVal guardar_materiales As Boolean, Optional ByVal cte As Boolean = False)
        Dim acceso_bd As Acceso_datos.Acceso_datos
        Dim consulta, error_descripcion As String
        Dim des As DataSet
        Dim i As Integer

        'Borra os datos
        consulta = "DELETE * FROM " & taboa_peches(cte)
        error_descripcion = "A conexion é errónea"
        acceso_bd = New Acceso_datos.Acceso_datos
        If Not conexion Is Nothing Then
            acceso_bd.conexion = conexion
            error_descripcion = acceso_bd.ejecuta_actualizacion(consulta)

            If error_descripcion = "" Then
                consulta = "DELETE * FROM " & taboa_capas(cte)
                error_descripcion = acceso_bd.ejecuta_actualizacion(consulta)

                If error_descripcion = "" Then
                    If Not peches Is Nothing Then
                        If peches.Length > 0 Then
                            For i = 0 To peches.Length - 1
                                guardar_cerramiento(peches(i), conexion, guardar_materiales, cte)
                            Next
                        End If
                    End If
                End If
            End If
        End If
        acceso_bd.cerrar_conexion()
    End Sub

#Region "Peches"

    ''' <summary>
    ''' Folder of the wall images, from the program's working folder (the study) and from a project's
    ''' folder. A wall's ruta_imaxe is kept under the second one, relative to the project.
    ''' </summary>
    Public Const ruta_dinamica_das_imaxes_do_estudo As String = "\peches"
    Public Const ruta_dinamica_das_imaxes_do_proxecto As String = "\05 Documentos asociados\imagenes\peches"

    ''' <summary>
    ''' The walls and materials of the CTE (DB-HE) are kept in tables of their own: cerramiento_CTE,
    ''' Cerramientos_Materiales_CTE and the materials catalogue materiales_nuevos.
    ''' </summary>
    Private Shared Function taboa_materiais(ByVal cte As Boolean) As String
        If cte Then Return "materiales_nuevos"
        Return "material"
    End Function

    Private Shared Function taboa_peches(ByVal cte As Boolean) As String
        If cte Then Return "cerramiento_CTE"
        Return "cerramiento"
    End Function

    Private Shared Function taboa_capas(ByVal cte As Boolean) As String
        If cte Then Return "Cerramientos_Materiales_CTE"
        Return "Cerramientos_Materiales"
    End Function

    ''' <summary>
    ''' The rows the query gives with its ? parameters in order; Nothing when it fails. The connection
    ''' is left as it was found, open or closed.
    ''' </summary>
    Private Shared Function consulta_con_parametros(ByVal conexion As OleDb.OleDbConnection, ByVal consulta As String, ByVal ParamArray valores() As Object) As DataTable
        Dim estaba_aberta As Boolean = (conexion.State = ConnectionState.Open)
        Try
            If Not estaba_aberta Then conexion.Open()
            Dim comando As New OleDb.OleDbCommand(consulta, conexion)
            For Each valor As Object In valores
                ' OleDb binds parameters by position, so the name "?" is irrelevant and valores
                ' must come in the same order as the ? marks in consulta.
                comando.Parameters.AddWithValue("?", valor)
            Next
            Dim ds As New DataSet
            Dim adaptador As New OleDb.OleDbDataAdapter(comando)
            adaptador.Fill(ds)
            Return ds.Tables(0)
        Catch ex As Exception
            Return Nothing
        Finally
            ' The connection is closed only if this function opened it, so a caller's open
            ' connection stays open.
            If Not estaba_aberta Then conexion.Close()
        End Try
    End Function

    ''' <summary>
    ''' Reads a wall saved by guardar_cerramiento: its row and its layers in order of posicion, each
    ''' with the material's data, its colour and its thickness. With no row, vacio is True.
    ''' </summary>
    Public Shared Function cargar_cerramiento(ByVal nome_cerramiento As String, ByVal conexion As OleDb.OleDbConnection, Optional ByVal cte As Boolean = False) As Estructuras.peche
        Dim cerramiento As New Estructuras.peche
        cerramiento.vacio = True
        If conexion Is Nothing Then Return cerramiento
        Dim filas As DataTable = consulta_con_parametros(conexion, "SELECT * FROM " & taboa_peches(cte) & " WHERE nombre = ?", nome_cerramiento)
        If filas Is Nothing OrElse filas.Rows.Count = 0 Then Return cerramiento
        Dim fila As DataRow = filas.Rows(0)
        cerramiento.nome = FixNull(fila.Item("nombre"))
        cerramiento.Kc = obten_doble(fila.Item("Kc"))
        cerramiento.He = obten_doble(fila.Item("he"))
        cerramiento.Hi = obten_doble(fila.Item("hi"))
        cerramiento.ruta_imaxe = Trim(FixNull(fila.Item("sRutaImaxe")))
        ' A wall table that has not yet been given the creacionK column still loads, and creado
        ' keeps its default.
        If filas.Columns.Contains("creacionK") Then cerramiento.creado = obten_entero(fila.Item("creacionK"))

        Dim capas As DataTable = consulta_con_parametros(conexion, "SELECT * FROM " & taboa_capas(cte) & " WHERE nombre_cerramiento = ? ORDER BY posicion", nome_cerramiento)
        If capas Is Nothing Then capas = New DataTable
        cerramiento.num_materiais = capas.Rows.Count
        ' With no layers this ReDim gives an empty array, not Nothing, so num_materiais 0 and
        ' materiais.Length 0 agree.
        ReDim cerramiento.materiais(capas.Rows.Count - 1)
        For i As Integer = 0 To capas.Rows.Count - 1
            Dim nome_material As String = FixNull(capas.Rows(i).Item("nombre_material"))
            cerramiento.materiais(i) = cargar_material(nome_material, conexion, cte)
            ' The layer row's name, colour and thickness override what the catalogue gives, so a
            ' layer whose material is missing from the catalogue (vacio True) still keeps its name
            ' and its own colour.
            cerramiento.materiais(i).nome = nome_material
            cerramiento.materiais(i).cor = Color.FromArgb(obten_entero(capas.Rows(i).Item("color")))
            cerramiento.materiais(i).grosor = obten_doble(capas.Rows(i).Item("espesor"))
        Next
        cerramiento.vacio = False
        cerramiento.modificado = False
        Return cerramiento
    End Function

    ''' <summary>
    ''' Every wall of the database in order of name; Nothing when there is none.
    ''' </summary>
    Public Shared Function cargar_cerramientos(ByVal conexion As OleDb.OleDbConnection, Optional ByVal cte As Boolean = False) As Estructuras.peche()
        If conexion Is Nothing Then Return Nothing
        Dim filas As DataTable = consulta_con_parametros(conexion, "SELECT nombre FROM " & taboa_peches(cte) & " ORDER BY nombre")
        If filas Is Nothing OrElse filas.Rows.Count = 0 Then Return Nothing
        Dim peches(filas.Rows.Count - 1) As Estructuras.peche
        For i As Integer = 0 To filas.Rows.Count - 1
            ' Each wall is loaded with its own queries, so W walls cost one query for the names
            ' plus two per wall, plus one per layer for the materials.
            peches(i) = cargar_cerramiento(FixNull(filas.Rows(i).Item("nombre")), conexion, cte)
        Next
        Return peches
    End Function

    ''' <summary>
    ''' Each _CTE function only passes cte = True to the general one, so the CTE tables take the
    ''' same path as the others.
    ''' </summary>
    Public Shared Function cargar_cerramiento_CTE(ByVal nome_cerramiento As String, ByVal conexion As OleDb.OleDbConnection) As Estructuras.peche
        Return cargar_cerramiento(nome_cerramiento, conexion, True)
    End Function

    Public Shared Function cargar_cerramientos_CTE(ByVal conexion As OleDb.OleDbConnection) As Estructuras.peche()
        Return cargar_cerramientos(conexion, True)
    End Function

    Public Shared Sub guardar_cerramientos_CTE(ByVal peches() As Estructuras.peche, ByVal conexion As OleDb.OleDbConnection, ByVal guardar_materiales As Boolean)
        guardar_cerramientos(peches, conexion, guardar_materiales, True)
    End Sub

    Public Shared Function cargar_material_CTE(ByVal nome_material As String, ByVal conexion As OleDb.OleDbConnection) As Estructuras.material
        Return cargar_material(nome_material, conexion, True)
    End Function

    Public Shared Function cargar_materiales_CTE(ByVal conexion As OleDb.OleDbConnection) As Estructuras.material()
        Return cargar_materiales(conexion, True)
    End Function

    Public Shared Sub guardar_materiales_CTE(ByVal materiales() As Estructuras.material, ByVal conexion As OleDb.OleDbConnection)
        guardar_materiales(materiales, conexion, True)
    End Sub

    ''' <summary>
    ''' Deletes a CTE wall and its layers. With eliminar_materiais, the materials that no other wall
    ''' of the database uses go too, as guardar_cerramiento saved them with the wall. Returns "" or
    ''' the error text.
    ''' </summary>
    Public Shared Function eliminar_cerramiento_CTE(ByVal nome_cerramiento As String, ByVal conexion As OleDb.OleDbConnection, ByVal eliminar_materiais As Boolean) As String
        ' The statements run one by one outside any transaction: if one fails, the ones already
        ' run stay done and the failing statement's message is returned.
        Dim estaba_aberta As Boolean = (conexion.State = ConnectionState.Open)
        Dim sentencias As New List(Of String)
        If eliminar_materiais Then
            ' The material delete runs first, while this wall's layer rows still exist for the
            ' subqueries. A material stays if any layer of another wall still names it.
            sentencias.Add("DELETE FROM materiales_nuevos WHERE nombre IN (SELECT nombre_material FROM Cerramientos_Materiales_CTE WHERE nombre_cerramiento = ?) AND nombre NOT IN (SELECT nombre_material FROM Cerramientos_Materiales_CTE WHERE nombre_cerramiento <> ?)")
        End If
        sentencias.Add("DELETE FROM Cerramientos_Materiales_CTE WHERE nombre_cerramiento = ?")
        sentencias.Add("DELETE FROM cerramiento_CTE WHERE nombre = ?")
        Try
            If Not estaba_aberta Then conexion.Open()
            For Each sentencia As String In sentencias
                Dim comando As New OleDb.OleDbCommand(sentencia, conexion)
                comando.Parameters.AddWithValue("?", nome_cerramiento)
                ' Only the material statement has two ? marks, both taking the wall name; the
                ' other two statements have one.
                If sentencia.StartsWith("DELETE FROM materiales_nuevos") Then comando.Parameters.AddWithValue("?", nome_cerramiento)
                comando.ExecuteNonQuery()
            Next
            Return ""
        Catch ex As Exception
            Return ex.Message
        Finally
            If Not estaba_aberta Then conexion.Close()
        End Try
    End Function

    ''' <summary>
    ''' The folder of the wall images of the project open on conexionP.
    ''' </summary>
    Public Shared Function cargar_dir_imaxes_peches_obra(ByVal conexionP As OleDb.OleDbConnection) As String
        ' No separator is added between the two parts; the constant begins with its own backslash.
        Return dato_campo_proyecto(conexionP, "ruta_proyecto") & ruta_dinamica_das_imaxes_do_proxecto
    End Function

    ''' <summary>
    ''' Copies a wall's image (the file at ruta_imaxe) into the folder directorio as
    ''' &lt;wall name&gt;.Gif, making the folder when needed. False when it can't be copied.
    ''' </summary>
    Public Shared Function gardar_imaxe_do_peche(ByVal peche As Estructuras.peche, ByVal ruta_imaxe As String, ByVal directorio As String) As Boolean
        Try
            crea_ruta(directorio)
            ' ImageFormat.Gif.ToString gives "Gif", so a wall "Muro1" is copied to "Muro1.Gif".
            ' The file is copied byte for byte, not converted, and an existing one is overwritten.
            ' peche.nome is used as it is, so a name holding a character that nome_ficheiro would
            ' strip makes the copy throw and the function return False.
            System.IO.File.Copy(ruta_imaxe, directorio & System.IO.Path.DirectorySeparatorChar & peche.nome & "." & System.Drawing.Imaging.ImageFormat.Gif.ToString, True)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region

End Class
