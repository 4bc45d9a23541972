' Saves and restores the values of a form's tagged controls through a database table with the
' columns NOME_CONTROL, TAG and VALOR, keyed on the first two. To save,
' Gardar_valores_na_taboa_dun_formulario first builds INSERT statements by walking the control
' tree recursively. It then makes sure the table exists, empties it and runs each statement. To
' load, Cargar_valores_da_taboa_dun_formulario reads the whole table into a DataSet and gives it a
' composite primary key. Cargar_valores_nos_controis then walks the same tree, finds each
' control's row and writes the value back. Saving and loading must build the same dotted path for
' each control, or no row is found on load.
Option Strict Off
Option Explicit On 
Imports Acceso_datos.Acceso_datos
Imports OleDb


''' <summary>
''' Every member is Shared, so the class keeps no state between calls and each method gets its
''' connection, table name or file path as arguments.
''' </summary>
Public Class Clase_paneis_estaticos
    ''' <summary>
    ''' Groups a panel, a subpanel and a table name; the methods below take such values as separate
    ''' arguments rather than through this structure.
    ''' </summary>
    Structure Paneis_estaticos
        Dim panel As System.Windows.Forms.Control
        Dim subpanel As System.Windows.Forms.Control
        Dim tabla As String
    End Structure

    ''' **************************************************************************************************************************
    ''' <summary>
    ''' Crea a táboa de valores por defecto cargados nun formulario
    ''' </summary>
    ''' <param name="c">Formulario</param>
    ''' <param name="conexion_BD">Conexión á BD onde se crea a táboa</param>
    ''' <param name="nome_taboa">Nome da táboa que se crea</param>
    ''' <remarks>A función comproba se existe o control que é o formulario que contén os controis</remarks>
    ''' **************************************************************************************************************************
    Public Shared Sub Crear_taboa_valores_dun_formulario(ByVal c As System.Windows.Forms.Control, _
                                                         ByVal conexion_BD As OleDb.OleDbConnection, _
                                                         ByVal nome_taboa As String)
        ' When the form is Nothing, no table is created; the overload without a control has no
        ' such check.
        If Not IsNothing(c) Then
            Dim a As New Acceso_datos.Acceso_datos
            ' Column names and Jet SQL types line up by position with tipo_campos, so VALOR gets
            ' the LONGTEXT type that can hold long text such as RichTextBox contents.
            Dim campos() As String = {"NOME_CONTROL", "TAG", "VALOR"}
            Dim tipo_campos() As String = {"TEXT", "TEXT (255)", "LONGTEXT NULL"}
            ' The composite key is NOME_CONTROL plus TAG, so two controls with the same path and
            ' tag can't both be stored; Cargar_valores_da_taboa_dun_formulario sets the same key
            ' on the loaded DataSet.
            Dim indices() As String = {"NOME_CONTROL", "TAG"}
            ' The connection overload of Crear_taboa creates the table only if a SELECT on it
            ' fails, so calling this on every save is harmless when the table already exists.
            Crear_taboa(nome_taboa, conexion_BD, campos, tipo_campos, indices)
        End If
    End Sub

    ''' **************************************************************************************************************************
    ''' <summary>
    ''' Crea a táboa de valores por defecto cargados nun formulario
    ''' </summary>    
    ''' <param name="conexion_BD">Conexión á BD onde se crea a táboa</param>
    ''' <param name="nome_taboa">Nome da táboa que se crea</param>
    ''' **************************************************************************************************************************
    Public Shared Sub Crear_taboa_valores_dun_formulario(ByVal conexion_BD As OleDb.OleDbConnection, _
                                                         ByVal nome_taboa As String)
        ' Same schema as the overload above but with no form argument, for callers that only need
        ' the table to exist.
        Dim a As New Acceso_datos.Acceso_datos
        Dim campos() As String = {"NOME_CONTROL", "TAG", "VALOR"}
        Dim tipo_campos() As String = {"TEXT", "TEXT (255)", "LONGTEXT NULL"}
        Dim indices() As String = {"NOME_CONTROL", "TAG"}
        Crear_taboa(nome_taboa, conexion_BD, campos, tipo_campos, indices)
    End Sub

    ''' **************************************************************************************************************************
    ''' <summary>
    ''' Garda os valores por defecto cargados nun formulario en 
    ''' </summary>
    ''' <param name="c">Formulario</param>
    ''' <param name="conexion_BD">Conexión á BD</param>
    ''' <param name="nome_taboa">Nome da táboa onde se gardan os valores por defecto dos controis</param>
    ''' <remarks>A función comproba se existe o control que é o formulario que contén os controis</remarks>
    ''' **************************************************************************************************************************
    Public Shared Sub Gardar_valores_na_taboa_dun_formulario(ByVal c As System.Windows.Forms.Control, _
                                                                   ByVal conexion_BD As OleDb.OleDbConnection, _
                                                                   ByVal nome_taboa As String)
        ' Nothing is saved or deleted when the form is Nothing.
        If Not IsNothing(c) Then
            Dim sql(0), sentencias() As String
            Dim mensaxe_erro As String
            ' Statements are built from the current control values before any database work,
            ' starting with an empty parent path so the form's own name becomes the first path
            ' segment.
            sentencias = Xerar_sentencias_de_actualizacion_dun_formulario(c, nome_taboa, "")
            Dim a As New Acceso_datos.Acceso_datos
            ' The table must exist before the DELETE and the INSERTs; this call creates it only
            ' when a query on it fails.
            Crear_taboa_valores_dun_formulario(c, conexion_BD, nome_taboa)
            ' The whole table is cleared and rewritten, so a save replaces every stored value
            ' rather than merging with old rows.
            sql(0) = "DELETE * FROM " + nome_taboa
            a.conexion = conexion_BD
            ' The error text returned here is overwritten by the next call without being checked,
            ' so a failed DELETE does not stop the inserts.
            mensaxe_erro = a.ejecuta_actualizacion(sql(0))
            Dim i As Integer
            ' sentencias is Nothing when no control in the tree produced a statement; the table is
            ' then left empty after the DELETE.
            If Not IsNothing(sentencias) Then
                ReDim Preserve sql(sentencias.Length)
                ' Each statement runs on its own and any exception is swallowed, so one failed
                ' insert, such as a duplicate key, doesn't stop the rest.
                For i = 0 To sentencias.Length - 1
                    Try
                        mensaxe_erro = a.ejecuta_actualizacion(sentencias(i))
                    Catch ex As Exception

                    End Try

                Next
            End If

        End If
    End Sub

    ''' **************************************************************************************************************************
    ''' <summary>
    ''' Crea as sentencias de actualización dos valores por defecto dos controis cargados nun formulario
    ''' </summary>
    ''' <param name="c">Formulario</param>
    ''' <param name="nome_taboa">Nome da táboa onde se gardan os valores por defecto dos controis</param>
    ''' <param name="nome_control_pai">Nome do control pai</param>
    ''' <remarks>A función comproba se existe o control que é o formulario que contén os controis. En caso afirmativo, xera as sentencias de actualización</remarks>
    ''' **************************************************************************************************************************
    Public Shared Function Xerar_sentencias_de_actualizacion_dun_formulario(ByVal c As System.Windows.Forms.Control, _
                                                                            ByVal nome_taboa As String, _
                                                                            ByVal nome_control_pai As String) As String()
        ' Stays Nothing unless this control or a descendant produces a statement, which lets
        ' callers tell an empty subtree apart from one that has statements.
        Dim sentencias() As String = Nothing
        Dim sentencias_temp() As String = Nothing
        ' Adds the separator so that children of form F inside panel P get paths like F.P.T;
        ' Cargar_valores_nos_controis builds paths the same way for lookup.
        If nome_control_pai <> "" Then nome_control_pai &= "."
        If Not IsNothing(c) Then
            ' Dispatch uses the lowercased full type name, so a control type from another
            ' namespace, or a subclass of a listed type, falls into Case Else.
            Dim tipo As String = c.GetType.ToString.ToLower
            ' Only controls whose Tag is set can save their own value; a control with no Tag still
            ' passes its children through the Else branch further down.
            If Not IsNothing(c.Tag) Then
                'Compróbase que exista a variable tag no control
                Dim tag As String = c.Tag
                ' Each value case builds at most one INSERT for this control, and only the Case
                ' Else branch recurses into children, so a tagged textbox's children are never
                ' visited.
                Select Case tipo

                    ' Single quotes in the text are doubled so the value stays inside its SQL
                    ' string literal; the name and tag are concatenated without that escaping.
                    Case "system.windows.forms.textbox", "controles.textbox_int", "controles.textbox_num"
                        ReDim sentencias(0)
                        If tag <> "" Then sentencias(0) = "INSERT INTO " + nome_taboa + " (NOME_CONTROL, TAG, VALOR) VALUES ('" + nome_control_pai + c.Name + "', '" & c.Tag & "', '" & Replace(c.Text, "'", "''") & "')"
                    ' Stores the Boolean as its ToString form, "True" or "False", which
                    ' Boolean.Parse reads back on load.
                    Case "system.windows.forms.checkbox"
                        Dim ch As System.Windows.Forms.CheckBox
                        ch = c
                        If tag <> "" Then
                            ReDim sentencias(0)
                            sentencias(0) = "INSERT INTO " + nome_taboa + " (NOME_CONTROL, TAG, VALOR) VALUES ('" + nome_control_pai + ch.Name + "', '" & c.Tag & "', '" & ch.Checked.ToString & "')"
                        End If
                    ' Only a checked radio button is stored, so on load a row's presence alone is
                    ' enough to check it.
                    Case "system.windows.forms.radiobutton"
                        Dim rd As System.Windows.Forms.RadioButton
                        rd = c
                        If rd.Checked And tag <> "" Then
                            ReDim sentencias(0)
                            sentencias(0) = "INSERT INTO " + nome_taboa + " (NOME_CONTROL, TAG, VALOR) VALUES ('" + nome_control_pai + rd.Name + "', '" & c.Tag & "', '" & rd.Checked.ToString & "')"
                        End If
                    ' Saves the selected index rather than the text, and nothing when there is no
                    ' selection (-1).
                    Case "controles.control_combo_flat"
                        Dim cm As controles.control_combo_flat
                        cm = c
                        ' The stored index is only valid against the same list order on load;
                        ' Cargar_valores_nos_controis ignores an index that fails to parse or to
                        ' apply.
                        If cm.SelectedIndex > -1 And tag <> "" Then
                            ReDim sentencias(0)
                            sentencias(0) = "INSERT INTO " + nome_taboa + " (NOME_CONTROL, TAG, VALOR) VALUES ('" + nome_control_pai + cm.Name + "', '" & c.Tag & "', '" & cm.SelectedIndex.ToString & "')"
                        End If
                    ' Like the standard radio button, only the checked state is saved.
                    Case "controles.control_radio_flat"
                        Dim rd As controles.control_radio_flat
                        rd = c
                        If rd.Checked And tag <> "" Then
                            ReDim sentencias(0)
                            sentencias(0) = "INSERT INTO " + nome_taboa + " (NOME_CONTROL, TAG, VALOR) VALUES ('" + nome_control_pai + rd.Name + "', '" & c.Tag & "', '" & rd.Checked.ToString & "')"
                        End If
                    ' Saves the plain Text, not the Rtf markup, so formatting is not kept between
                    ' save and load.
                    Case "system.windows.forms.richtextbox"
                        Dim rtf As System.Windows.Forms.RichTextBox
                        rtf = c
                        If tag <> "" Then
                            ReDim sentencias(0)
                            sentencias(0) = "INSERT INTO " + nome_taboa + " (NOME_CONTROL, TAG, VALOR) VALUES ('" + nome_control_pai + rtf.Name + "', '" & c.Tag & "', '" & Replace(rtf.Text, "'", "''") & "')"
                        End If
                    ' A tagged control that isn't a value type is treated as a container, provided
                    ' it has a Controls collection.
                    Case Else
                        If Not IsNothing(c.Controls) Then
                            ' Recurses into any type outside the controles namespace and into the
                            ' listed custom containers; any other control from that namespace is
                            ' skipped with all its children. VB's Not binds tighter than Or, so
                            ' only the StartsWith test is negated.
                            If Not tipo.StartsWith("controles") Or tipo = "controles.groupb" Or _
                                                                   tipo = "controles.transpanel" Or _
                                                                   tipo = "controles.control_risco_propagacion_por_cuberta" Or _
                                                                   tipo = "controles.control_riscos_propagacion_horizontal" Or _
                                                                   tipo = "controles.control_riscos_propagacion_vertical" Or _
                                                                   tipo = "system.windows.forms.panel" Or _
                                                                   tipo = LCase("system.windows.forms.groupbox") Or _
                                                                   tipo = LCase("controles.Ctrl_Elem_lista_pliego_cte") Or _
                                                                   tipo = LCase("controles.Ctrl_Xestion_Residuos_Elemento_MAM") Or _
                                                                   tipo = LCase("controles.Ctrl_XestionResiduos_ElementoSeleccionado") Then
                                Dim ctrl_fillo As System.Windows.Forms.Control

                                Dim nTotalElementosArray As Integer
                                Dim nBaseControlArray As Integer
                                Dim nContadorSubArray As Integer = 0

                                ' Children are visited in Controls collection order, which sets
                                ' the order of the combined statements.
                                For Each ctrl_fillo In c.Controls
                                    ' The child's parent path is this control's full path,
                                    ' nome_control_pai (already ending in a dot) plus its own
                                    ' name.
                                    sentencias_temp = Xerar_sentencias_de_actualizacion_dun_formulario(ctrl_fillo, nome_taboa, nome_control_pai + c.Name)
                                    If Not IsNothing(sentencias_temp) Then
                                        If IsNothing(sentencias) Then
                                            sentencias = sentencias_temp
                                        Else
                                            ' Appends the child's statements after the existing
                                            ' ones: with 2 existing and 3 new, the total upper
                                            ' bound is 4 and the base index is 2, so elements 0..2
                                            ' of the new array are copied into positions 2..4.
                                            nTotalElementosArray = sentencias.Length + sentencias_temp.Length - 1
                                            nBaseControlArray = sentencias.Length
                                            nContadorSubArray = 0
                                            ReDim Preserve sentencias(nTotalElementosArray)
                                            For i As Integer = nBaseControlArray To nTotalElementosArray
                                                sentencias(i) = sentencias_temp(nContadorSubArray)
                                                nContadorSubArray += 1
                                            Next
                                        End If
                                    End If
                                Next

                            End If
                        End If

                End Select
                'Se o tag nothing interrogarase aos controis fillos.
            Else
                ' Same walk as the tagged Case Else but with a shorter list of custom containers;
                ' the three controles types found only in the tagged list are entered only when
                ' they have a Tag.
                If Not IsNothing(c.Controls) Then
                    ' The tag has no value to save here, so the control only serves as a path
                    ' segment for its descendants.
                    If Not tipo.StartsWith("controles") Or tipo = "controles.groupb" Or _
                                                           tipo = "controles.transpanel" Or _
                                                           tipo = "controles.control_risco_propagacion_por_cuberta" Or _
                                                           tipo = "controles.control_riscos_propagacion_horizontal" Or _
                                                           tipo = "controles.control_riscos_propagacion_vertical" Or _
                                                           tipo = "system.windows.forms.panel" Or _
                                                           tipo = LCase("system.windows.forms.groupbox") Then
                        Dim ctrl_fillo As System.Windows.Forms.Control

                        Dim nTotalElementosArray As Integer
                        Dim nBaseControlArray As Integer
                        Dim nContadorSubArray As Integer = 0

                        For Each ctrl_fillo In c.Controls
                            sentencias_temp = Xerar_sentencias_de_actualizacion_dun_formulario(ctrl_fillo, nome_taboa, nome_control_pai + c.Name)
                            If Not IsNothing(sentencias_temp) Then
                                If IsNothing(sentencias) Then
                                    sentencias = sentencias_temp
                                Else
                                    ' Same append as in the tagged branch: the new upper bound is
                                    ' old length plus new length minus one.
                                    nTotalElementosArray = sentencias.Length + sentencias_temp.Length - 1
                                    nBaseControlArray = sentencias.Length
                                    nContadorSubArray = 0
                                    ReDim Preserve sentencias(nTotalElementosArray)
                                    For i As Integer = nBaseControlArray To nTotalElementosArray
                                        sentencias(i) = sentencias_temp(nContadorSubArray)
                                        nContadorSubArray += 1
                                    Next
                                End If
                            End If
                        Next

                    End If
                End If
            End If
        End If

        ' Returns Nothing when the control is Nothing or nothing in its subtree yielded a
        ' statement.
        Return sentencias
    End Function

    ''' **************************************************************************************************************************
    ''' <summary>
    ''' Crea a táboa dos valores cargados nun dado control
    ''' </summary>
    ''' <param name="c"></param>
    ''' <param name="bd"></param>
    ''' <param name="campos"></param>
    ''' <param name="tipo_campos"></param>
    ''' <param name="indices"></param>
    ''' **************************************************************************************************************************
    Public Shared Sub Crear_taboa_de_valores_dun_control(ByVal c As System.Windows.Forms.Control, _
                                                         ByVal bd As String, _
                                                         ByVal campos() As String, _
                                                         ByVal tipo_campos() As String, _
                                                         ByVal indices() As String)

        ' Requires the database file to exist on disk; otherwise neither this control nor any
        ' descendant is processed.
        If System.IO.File.Exists(bd) And Not IsNothing(c) Then
            Dim tipo As String = c.GetType.ToString.ToLower
            'Crear taboa
            If tipo = "system.windows.forms.panel" Or tipo = "controles.transpanel" Then
                ' Each standard panel or controles.transpanel gets its own table named after the
                ' control plus "_Val", using the file-path overload of Crear_taboa.
                Crear_taboa(c.Name & "_Val", bd, campos, tipo_campos, indices)
            End If
            ' Recurses into every child whatever its type, so nested panels at any depth also get
            ' tables.
            If Not IsNothing(c.Controls) Then
                Dim ctrl_fillo As System.Windows.Forms.Control
                For Each ctrl_fillo In c.Controls
                    Crear_taboa_de_valores_dun_control(ctrl_fillo, bd, campos, tipo_campos, indices)
                Next
            End If
        End If
    End Sub

    ''' **************************************************************************************************************************
    ''' <summary>
    ''' Crea a táboa de valores por defecto dun formulario
    ''' </summary>
    ''' <param name="nome_taboa">Nome da táboa que se vai a crear</param>
    ''' <param name="bd">Base de datos</param>
    ''' <param name="campos">Array de campos</param>
    ''' <param name="tipo_campos">Array que contén os tipos de datos dos campos que se van a crear</param>
    ''' <param name="indices">Array que contén os índices da táboas t=que se vai a crear</param>
    ''' **************************************************************************************************************************
    Public Shared Sub Crear_taboa(ByVal nome_taboa As String, _
                                    ByVal bd As String, _
                                    ByVal campos() As String, _
                                    ByVal tipo_campos() As String, _
                                    ByVal indices() As String)

        ' Creates nothing when the file is missing.
        If System.IO.File.Exists(bd) Then
            ' Opens a Jet 4.0 OLE DB connection directly on the file path, so this overload suits
            ' Access .mdb files.
            Dim cn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & bd)
            Dim func As New Acceso_datos.Acceso_datos
            Dim sql, ext As String
            Dim campo As String = ""
            Dim pk As String = "PRIMARY KEY ("
            ' All three arrays must be present and campos and tipo_campos must have the same
            ' length; otherwise the method returns without doing anything.
            If Not IsNothing(campos) And Not IsNothing(tipo_campos) And Not IsNothing(indices) Then
                If campos.Length = tipo_campos.Length Then
                    Dim i As Integer
                    ' For the form schema this gives "NOME_CONTROL TEXT, TAG TEXT (255), VALOR
                    ' LONGTEXT NULL".
                    For i = 0 To campos.Length - 1
                        campo += campos(i) & " " & tipo_campos(i)
                        If i < campos.Length - 1 Then campo &= ", "
                    Next
                    ' An index name that isn't among campos is skipped; the closing parenthesis is
                    ' added only while handling the last entry of indices, giving "PRIMARY KEY
                    ' (NOME_CONTROL, TAG)" for the form schema.
                    For i = 0 To indices.Length - 1
                        If Array.IndexOf(campos, indices(i)) > -1 Then
                            pk &= indices(i)
                            If i < indices.Length - 1 Then
                                pk &= ", "
                            Else
                                pk &= ")"
                            End If
                        End If
                    Next

                    ' The result is CREATE TABLE name(columns, PRIMARY KEY (...)); this overload
                    ' doesn't check whether the table exists first.
                    sql = "CREATE TABLE " + nome_taboa + "(" + campo + ", " + pk + ")"
                    ' Any failure, such as an existing table, is swallowed and the error text in
                    ' ext is not read.
                    Try
                        func.conexion = cn
                        ext = func.ejecuta_actualizacion(sql)
                    Catch ex As Exception

                    End Try


                End If
            End If

        End If

    End Sub

    ''' **************************************************************************************************************************
    ''' <summary>
    ''' Crea a táboa de valores por defecto dun formulario
    ''' </summary>
    ''' <param name="nome_taboa">Nome da táboa que se vai a crear</param>
    ''' <param name="campos">Array de campos</param>
    ''' <param name="tipo_campos">Array que contén os tipos de datos dos campos que se van a crear</param>
    ''' <param name="indices">Array que contén os índices da táboas t=que se vai a crear</param>
    ''' **************************************************************************************************************************
    Public Shared Sub Crear_taboa(ByVal nome_taboa As String, _
                                  ByVal conexion_BD As OleDb.OleDbConnection, _
                                  ByVal campos() As String, _
                                  ByVal tipo_campos() As String, _
                                  ByVal indices() As String)
        ' Uses the caller's connection instead of opening one from a file path.
        Dim cn As OleDb.OleDbConnection

        cn = conexion_BD
        Dim func As New Acceso_datos.Acceso_datos
        Dim sql, ext As String
        Dim campo As String = ""
        Dim pk As String = "PRIMARY KEY ("
        ' With a Nothing connection, no query or table creation happens and cerrar_conexion isn't
        ' called.
        If Not IsNothing(conexion_BD) Then
            ' The SELECT probes whether the table exists; its result set is not used.
            sql = "SELECT * FROM " + nome_taboa
            Dim ds As System.Data.DataSet
            func.conexion = conexion_BD
            ' ext is expected to come back holding any error text from the query.
            ds = func.ejecuta_consulta(sql, ext)
            ' Creation is tried only when the probe reported an error, which the code takes to
            ' mean the table is absent.
            If ext <> "" Then
                If Not IsNothing(campos) And Not IsNothing(tipo_campos) And Not IsNothing(indices) Then
                    If campos.Length = tipo_campos.Length Then
                        Dim i As Integer
                        For i = 0 To campos.Length - 1
                            campo &= campos(i) & " " & tipo_campos(i)
                            If i < campos.Length - 1 Then campo &= ", "
                        Next
                        For i = 0 To indices.Length - 1
                            If Array.IndexOf(campos, indices(i)) > -1 Then
                                pk &= indices(i)
                                If i < indices.Length - 1 Then
                                    pk &= ", "
                                Else
                                    pk &= ")"
                                End If
                            End If
                        Next

                        ' Same column and key text as the file-path overload, for example CREATE
                        ' TABLE t(NOME_CONTROL TEXT, TAG TEXT (255), VALOR LONGTEXT NULL, PRIMARY
                        ' KEY (NOME_CONTROL, TAG)).
                        sql = "CREATE TABLE " + nome_taboa + "(" + campo + ", " + pk + ")"
                        Try
                            func.conexion = cn
                            ext = func.ejecuta_actualizacion(sql)
                        Catch ex As Exception

                        End Try

                    End If

                End If
            End If
            ' Called after both the probe and any creation, whether or not the table was created.
            func.cerrar_conexion()
        End If
    End Sub

    ''' **************************************************************************************************************************
    ''' <summary>
    ''' Carga os valores por defecto dun formulario cos que estaban gardados na base de datos
    ''' </summary>
    ''' <param name="c">Formulario</param>
    ''' <param name="conexion_BD">Conexión á BD</param>
    ''' <param name="nome_taboa">Nome da táboa onde están gardados os valores por defecto dos controis</param>
    ''' **************************************************************************************************************************
    Public Shared Sub Cargar_valores_da_taboa_dun_formulario(ByVal c As System.Windows.Forms.Control, _
                                                             ByVal conexion_BD As OleDb.OleDbConnection, _
                                                             ByVal nome_taboa As String)
        ' Nothing is loaded when the form is Nothing.
        If Not IsNothing(c) Then
            Dim a As New Acceso_datos.Acceso_datos
            Dim ds As System.Data.DataSet
            Dim mensaxe_erro As String
            ' Loads every row at once; each control is then matched in memory rather than by a
            ' query per control.
            Dim sql As String = "SELECT * FROM " + nome_taboa
            If Not IsNothing(conexion_BD) Then

                ' Two columns in the order NOME_CONTROL, TAG, matching the order of rowkey in
                ' Cargar_valores_nos_controis.
                Dim key(1) As System.Data.DataColumn
                a.conexion = conexion_BD
                ds = a.ejecuta_consulta(sql, mensaxe_erro)

                ' ds can be Nothing when the query fails, for example when the table doesn't exist
                ' yet; then no control is changed.
                If Not IsNothing(ds) Then
                    ' Rows.Find needs this primary key; setting it on data with duplicate key
                    ' pairs throws a ConstraintException, which this method doesn't catch.
                    key(0) = ds.Tables(0).Columns("NOME_CONTROL") 'Deben coincidir os nomes polos nomes de usuario
                    key(1) = ds.Tables(0).Columns("TAG")
                    ds.Tables(0).PrimaryKey = key

                    ' Controls are filled only when the query reported no error text.
                    If mensaxe_erro = "" Then
                        Cargar_valores_nos_controis(c, ds, "")
                    End If

                End If

            End If
        End If
    End Sub

    ''' **************************************************************************************************************************
    ''' <summary>
    ''' Carga os valores dos controis dos dataset en esos controis. Leva unha chamada recursiva.
    ''' </summary>
    ''' <param name="c">control que invoca á función. Inicialmente o formulario</param>
    ''' <param name="ds">Dataset cos valores por defecto dos controis do formulario</param>
    ''' <param name="nome_control_pai">Reservado para o uso interno. Neste parámetro en contrasentido de nome, padraise vacío, pois mediante recursividade va pasándose o nome do control pai</param>
    ''' **************************************************************************************************************************
    Public Shared Sub Cargar_valores_nos_controis(ByVal c As System.Windows.Forms.Control, _
                                                  ByVal ds As System.Data.DataSet, _
                                                  ByVal nome_control_pai As String)
        ' Called first with the form and an empty parent path, then recursively with each child
        ' and the path built so far.
        If Not IsNothing(c) Then
            Dim row As System.Data.DataRow
            Dim rowkey(1) As String

            'Si se introduce un nome de control pai, este aseméllarase a un path, polo que haberá que gardar os datos da mesma maneira.

            If nome_control_pai <> "" Then nome_control_pai &= "."
            ' Builds the same dotted path as Xerar_sentencias_de_actualizacion_dun_formulario:
            ' form F, panel P and textbox T give F.P.T.
            rowkey(0) = nome_control_pai + c.Name
            ' With Option Strict Off, a non-string Tag is converted to String here; a Nothing Tag
            ' leaves rowkey(1) as Nothing, but such controls skip the lookup below.
            rowkey(1) = c.Tag

            ' Only controls with a non-empty Tag are looked up; all others still have their
            ' children walked below.
            If Not IsNothing(c.Tag) Then
                If c.Tag.ToString <> "" Then
                    Try
                        ' Find searches by (NOME_CONTROL, TAG) and returns Nothing when no row
                        ' matches, leaving the control unchanged.
                        row = ds.Tables(0).Rows.Find(rowkey)
                        If Not IsNothing(row) Then
                            ' A DBNull VALOR fails this conversion; the outer Catch then skips
                            ' this control but still walks its children.
                            Dim valor As String = row("VALOR")

                            Dim tipo As String = c.GetType.ToString.ToLower
                            Select Case tipo

                                Case "system.windows.forms.textbox", "controles.textbox_int", "controles.textbox_num"
                                    c.Text = valor
                                Case "system.windows.forms.checkbox"
                                    Dim ch As System.Windows.Forms.CheckBox
                                    ch = c
                                    ' Reads back the "True"/"False" text written by
                                    ' Boolean.ToString on save; any other text throws and the
                                    ' control is left unchanged.
                                    ch.Checked = Boolean.Parse(valor)
                                    c = ch
                                Case "system.windows.forms.radiobutton"
                                    Dim rd As System.Windows.Forms.RadioButton
                                    rd = c
                                    ' Only checked radio buttons were saved, so a found row means
                                    ' checked, whatever VALOR holds.
                                    rd.Checked = True
                                    c = rd
                                Case "controles.control_combo_flat"
                                    Dim cm As controles.control_combo_flat
                                    cm = c
                                    Try
                                        ' A non-numeric or out-of-range index throws here and is
                                        ' ignored, leaving the previous selection.
                                        cm.SelectedIndex = Integer.Parse(valor)
                                        c = cm
                                    Catch ex As Exception

                                    End Try
                                Case "controles.control_radio_flat"
                                    Dim rd As controles.control_radio_flat
                                    rd = c
                                    ' Parses VALOR like the CheckBox case; the saving side only
                                    ' ever writes "True" for this type.
                                    rd.Checked = Boolean.Parse(valor)
                                    c = rd
                                Case "system.windows.forms.richtextbox"
                                    Dim rtf As System.Windows.Forms.RichTextBox
                                    rtf = c
                                    rtf.Text = valor
                                    c = rtf
                            End Select

                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If

            ' The child walk runs even when this control's own lookup failed; unlike saving, it
            ' enters every child type without filtering.
            Try
                'Chamada recursiva para cada un dos controis fillos
                If Not IsNothing(c.Controls) Then
                    Dim ctrl_fillo As System.Windows.Forms.Control
                    ' Each child gets this control's full path as its parent path, so its rowkey
                    ' gains one more dotted segment.
                    For Each ctrl_fillo In c.Controls
                        Cargar_valores_nos_controis(ctrl_fillo, ds, nome_control_pai & c.Name)
                    Next
                End If
            Catch ex As Exception
                ' An exception while walking the children is shown in a message box, and the
                ' remaining children at this level are skipped.
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
