Imports System
Imports System.IO 
Imports System.Resources
Imports System.Windows.Forms
Imports System.Collections
Imports System.Drawing

Public Class funciones_resx

#Region "Constructores"
    ''' <summary>
    ''' Count of entries loaded from the last resx read on this instance. cambiar_idioma_a_control
    ''' subtracts one per matched control and stops walking the tree at 0. It is reset at the start
    ''' of each load.
    ''' </summary>
    Private tam_vector As Integer

#End Region

#Region "Funciones públicas"

    ''' <summary>
    ''' Función que obtiene todos los controles y su texto a partir de un control dado.
    ''' </summary>
    ''' <param name="elem_control">Es el control desde el cual heredan sus hijos</param>
    ''' <param name="ruta">Ruta desde el primer control</param>
    ''' <returns>Retorna un string con todos los controles y su texto separados por el carácter "§"</returns>
    ''' <remarks>La materia prima se obtendrá para la creación de un fichero resx</remarks>
    Public Function crear_string_resx(ByVal elem_control As Control, ByVal ruta As String) As String
        Dim data As Control
        'obtenemos todos los hijos del control 
        Dim elem_control_hermanos As Control.ControlCollection = elem_control.Controls
        Dim cadena_string_resx As String = ""
        Try
            ' The path joins the Name of every ancestor with ".". A form "frm" with panel "pnl"
            ' holding "lbl" gives "frm.pnl.lbl". An unnamed control adds nothing, so unnamed
            ' siblings share a key.
            ruta = ruta & elem_control.Name
            If elem_control_hermanos.Count = 0 Then 'No tiene hijos
                With elem_control
                    If Not IsNothing(.Text) Then
                        ' Each entry is "path texto = text" followed by "§" as separator. A "§"
                        ' inside a control's text splits that entry.
                        cadena_string_resx &= ruta & " texto = " & .Text.Trim & Chr(167)
                    End If
                End With
            Else 'Tiene hijos
                With elem_control
                    If Not IsNothing(.Text) Then
                        ' Parent controls also write their own text, so a form caption or a group
                        ' box title is included.
                        cadena_string_resx &= ruta & " texto = " & .Text.Trim & Chr(167)
                    End If
                End With
                For Each data In elem_control_hermanos
                    cadena_string_resx &= crear_string_resx(data, ruta & ".")
                Next
            End If
        Catch ex As Exception
            ' On error the message is shown and only the text gathered so far for this branch is
            ' returned.
            MsgBox(ex.Message)
        End Try
        Return cadena_string_resx
    End Function

    ''' <summary>
    ''' Función que genera un fichero resx a partir de un string dado
    ''' </summary>
    ''' <param name="nom_fichero">Nombre del fichero que vamos a crear</param>
    ''' <param name="string_resx">String que contiene todos los controles y su texto para generar el fichero</param>
    ''' <remarks>No retorna ningún objeto. Cuando finaliza el proceso, se crea el fichero resx</remarks>
    Public Sub crear_plantilla_resx(ByVal nom_fichero As String, ByVal string_resx As String)

        ' An existing file is never overwritten; the call does nothing in that case.
        If Not File.Exists(nom_fichero) Then
            Dim reader_resx As ResXResourceWriter
            Try
                reader_resx = New ResXResourceWriter(nom_fichero)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            Dim i As Integer
            Dim cadena As String
            Dim vaux As String() = string_resx.Split(Chr(167))
            Try
            For i = 0 To vaux.Length - 1
                cadena = vaux(i)
                ' Skips the empty element left after the trailing "§".
                If Not cadena = "" Then
                    ' Key is the text before the first " texto = " and value the text after the first
                    ' "texto =", keeping the leading space. For example, "frm.pnl.lbl texto =
                    ' Hola" gives key "frm.pnl.lbl" and value " Hola". Readers trim the value.
                    reader_resx.AddResource(cadena.Substring(0, cadena.IndexOf(" texto = ")), cadena.Substring(cadena.IndexOf("texto =") + 7))
                End If
            Next i
            Finally
            ' The resources are written to the file on Close.
            reader_resx.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Función que obtiene un array con los nombres de cada control y otro array con el valor de cada uno de ellos.
    ''' </summary>
    ''' <param name="nom_controles">Array que guarda los nombres de los controles del formulario</param>
    ''' <param name="text_controles">Array que guarda los textos de los controles del formulario</param>
    ''' <param name="nom_fichero">Nombre del fichero del cual se obtendrán los controles y su valor</param>
    ''' <remarks>Será necesario pasar por parámetro los dos vectores, el resto lo resuelve la función</remarks>
    Public Sub cargar_control_y_texto(ByRef nom_controles As String, ByRef text_controles As String, ByVal nom_fichero As String)
        ' The ByRef strings are appended to, not replaced. Entries with an empty value are left
        ' out, and keys are lowercased to match the lowercased control paths.
        Dim resultado_final As String = ""
        Dim valor As String = ""
        If File.Exists(nom_fichero) Then
            Dim reader_resx As ResXResourceReader
            Dim key_controles As String
            Dim value_controles As String
            Dim i As Integer = 0

            value_controles = ""
            key_controles = ""
            tam_vector = 0
            'Inicializamos el reader 
            reader_resx = New ResXResourceReader(nom_fichero)
            'Obtenemos el gestor de enumeraciones 
            Dim enum_resx As IDictionaryEnumerator = reader_resx.GetEnumerator()
            While enum_resx.MoveNext
                value_controles = enum_resx.Value.ToString
                key_controles = enum_resx.Key.ToString.ToLower
                If Not value_controles = "" Then
                    tam_vector = tam_vector + 1
                    nom_controles += key_controles & Chr(167)
                    text_controles += value_controles.Trim & Chr(167)
                End If
            End While

            reader_resx.Close()
        Else
            resultado_final = "El fichero no existe"
        End If
    End Sub

    ''' <summary>
    ''' Función que cambia el idioma a un form a partir de sus controles y el texto de los mismos en el
    ''' idioma que deseemos.
    ''' </summary>
    ''' <param name="control_form">El control a partir del cual se empieza a cambiar de idioma (puede ser un form)</param>
    ''' <param name="nom_fichero">Nombre del fichero (debe ser un fichero resx)</param>
    ''' <param name="modificar_tamaño">True si deseamos modificar el tamaño del texto; False en caso contrario</param>
    ''' <remarks>No retorna ningún objeto (es de tipo sub). Se mantiene el estado de las variables entre diferentes
    ''' llamadas realizadas a la función.</remarks>
    Public Sub cambiar_idioma(ByRef control_form As Control, ByVal nom_fichero As String, Optional ByVal modificar_tamaño As Boolean = True)
        Dim valorretorno As String = ""
        Dim valor As String = ""

        Dim elem_label As New Label
        If File.Exists(nom_fichero) Then
            Dim reader_resx As ResXResourceReader
            Dim key_controles As String
            Dim value_controles As String
            Dim key_controles_total As String = ""
            Dim value_controles_total As String = ""
            Dim i As Integer = 0

            value_controles = ""
            key_controles = ""
            tam_vector = 0
            'Inicializamos el reader 
            reader_resx = New ResXResourceReader(nom_fichero)
            'Obtenemos el gestor de enumeraciones 
            Dim enum_resx As IDictionaryEnumerator = reader_resx.GetEnumerator()
            While enum_resx.MoveNext
                value_controles = enum_resx.Value.ToString
                key_controles = enum_resx.Key.ToString.ToLower
                ' Unlike cargar_control_y_texto, empty values are counted here too.
                tam_vector = tam_vector + 1
                key_controles_total += key_controles & Chr(167)
                value_controles_total += value_controles.Trim & Chr(167)
            End While
            ' Every entry appends a "§", so this is empty only when the file has no entries.
            If Not value_controles_total = "" Then
                ' Both strings end in "§", so each Split gives one trailing empty element and the
                ' arrays stay index-aligned. A value containing "§" splits into extra elements and
                ' shifts every later text off its key.
                cambiar_idioma_a_control(control_form, key_controles_total.Split(Chr(167)), value_controles_total.Split(Chr(167)), "", modificar_tamaño)
            Else
                valorretorno = "El fichero no contiene un idioma"
            End If
            reader_resx.Close()

        Else
            valorretorno = "El fichero no existe"
        End If
    End Sub

    ''' <summary>
    ''' Función que genera un fichero resx a partir de otros dos ficheros resx
    ''' </summary>
    ''' <param name="nom_fich1">Nombre del fichero que contiene los controles con el mismo idioma que controles del form_2</param>
    ''' <param name="nom_fich2">Nombre del fichero</param>
    ''' <remarks>No retorna ningún objeto. Cuando finaliza el proceso, se crea el fichero resx</remarks>
    Public Sub generar_unico_resx(ByVal nom_fich1 As String, ByVal nom_fich2 As String)
        Dim texto_crear As String = ""
        If File.Exists(nom_fich1) And File.Exists(nom_fich2) Then
            Dim reader_resx_1 As New ResXResourceSet(nom_fich1)
            Dim reader_resx_2 As New ResXResourceSet(nom_fich2)
            Dim enum_resx_1 As IDictionaryEnumerator = reader_resx_1.GetEnumerator()
            Dim enum_resx_2 As IDictionaryEnumerator = reader_resx_2.GetEnumerator()
            Dim existe_control_form2 As Boolean = False
            reader_resx_1.Close()
            While enum_resx_1.MoveNext
                ' GetString gives Nothing for a key absent from the second file, and Nothing = ""
                ' is True in VB. Both missing and empty keys take this branch.
                If reader_resx_2.GetString(enum_resx_1.Key) = "" Then
                    texto_crear &= enum_resx_1.Key & " texto = " & enum_resx_1.Value & Chr(167)
                    existe_control_form2 = True
                End If
            End While
            While enum_resx_2.MoveNext
                texto_crear &= enum_resx_2.Key & " texto = " & enum_resx_2.Value & Chr(167)
            End While
            reader_resx_2.Close()
            If existe_control_form2 Then 'Existen controles en el formulario 2 que no se encuentra en el 1
                File.Delete(nom_fich2)
                crear_plantilla_resx(nom_fich2, texto_crear)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The key must equal the code's digits exactly, so code 7 matches key "7" but not "07". When
    ''' shown, Nothing is returned. A code that is not found gives "", and a missing file returns
    ''' the text below without showing anything.
    ''' </summary>
    Overloads Shared Function mostrar_mensaje(ByVal cod_msg As Integer, ByVal nom_fichero As String, ByVal mostrar As Boolean, Optional ByVal tipo_msj As MsgBoxStyle = MsgBoxStyle.Exclamation) As String
        'si pasamos String en vez de Integer, se sobrecarga la función para buscar el texto contenido en el cod de msg dado.
        Dim resultado_final As String = ""
        If File.Exists(nom_fichero) Then
            Dim reader_resx As ResXResourceReader
            Dim enum_resx As IDictionaryEnumerator
            Dim titulo As String = ""
            Dim texto As String = ""
            Dim titulo_hallado As Boolean = False
            Dim texto_hallado As Boolean = False
            reader_resx = New ResXResourceReader(nom_fichero)
            enum_resx = reader_resx.GetEnumerator()

            ' Marking the title as found lets the loop stop as soon as the code is found.
            If mostrar = False Then 'No me hace falta buscar el título. Le pongo el checked a true del título
                titulo_hallado = True
            End If
            While enum_resx.MoveNext
                If enum_resx.Key.ToString.Trim = cod_msg.ToString.Trim Then
                    texto = enum_resx.Value.ToString
                    texto_hallado = True
                ElseIf enum_resx.Key.ToString.Trim.ToLower = "titulo" Then
                    titulo = enum_resx.Value.ToString
                    titulo_hallado = True
                End If
                ' If either key is absent, the whole file is read.
                If texto_hallado And titulo_hallado Then
                    Exit While
                End If
            End While
            reader_resx.Close() 'llamamos al close para salir del pool.
            If mostrar Then
                MsgBox(texto, tipo_msj, titulo)
            Else
                Return texto
            End If
        Else
            resultado_final = "El fichero no existe"
            Return resultado_final
        End If
    End Function

    ''' <summary>
    ''' Función que muestra por pantalla un mensaje
    ''' </summary>
    ''' <param name="texto">Texto que se mostrará</param>
    ''' <param name="tipo_msj">Icono que se mostrará (por ejemplo Información o warning)</param>
    ''' <param name="titulo">Título del mensaje</param>
    ''' <remarks>Mostramos un mensaje centralizando en una clase todos los mensajes a mostrar. De
    ''' esta forma podemos controlar las secuencias de los mismos sin que pasen por nuestro programa.</remarks>
    Overloads Shared Function mostrar_mensaje(ByVal texto As String, Optional ByVal tipo_msj As MsgBoxStyle = MsgBoxStyle.Exclamation, Optional ByVal titulo As String = "Mensaje") As MsgBoxResult
        Return MsgBox(texto, tipo_msj, titulo)
    End Function
    ''' <summary>
    ''' Same lookup, but the code is compared trimmed and ignoring case.
    ''' </summary>
    Overloads Shared Function mostrar_mensaje(ByVal cod_msg As String, ByVal nom_fichero As String, ByVal mostrar As Boolean, Optional ByVal tipo_msj As MsgBoxStyle = MsgBoxStyle.Exclamation) As String
        'si pasamos String en vez de Integer, se sobrecarga la función para buscar el texto contenido en el cod de msg dado.
        Dim resultado_final As String = ""

        If File.Exists(nom_fichero) Then
            Dim reader_resx As ResXResourceReader
            Dim enum_resx As IDictionaryEnumerator
            Dim titulo As String = ""
            Dim texto As String = ""
            Dim titulo_hallado As Boolean = False
            Dim texto_hallado As Boolean = False
            reader_resx = New ResXResourceReader(nom_fichero)
            enum_resx = reader_resx.GetEnumerator()

            If mostrar = False Then 'No me hace falta buscar el título. Le pongo el checked a true del título
                titulo_hallado = True
            End If
            While enum_resx.MoveNext
                If enum_resx.Key.ToString.Trim.ToLower = cod_msg.ToString.Trim.ToLower Then
                    texto = enum_resx.Value.ToString
                    texto_hallado = True
                ElseIf enum_resx.Key.ToString.Trim.ToLower = "titulo" Then
                    titulo = enum_resx.Value.ToString
                    titulo_hallado = True
                End If
                If texto_hallado And titulo_hallado Then
                    Exit While
                End If
            End While
            reader_resx.Close() 'llamamos al close para salir del pool.
            If mostrar Then
                MsgBox(texto, tipo_msj, titulo)
            Else
                Return texto
            End If
        Else
            resultado_final = "El fichero no existe"
            Return resultado_final
        End If
    End Function

    ''' <summary>
    ''' Asigna el texto a un control ajustando su alto según el número de líneas (solo Label y CheckBox)
    ''' </summary>
    ''' <param name="ctrl">Control al que se asigna el texto</param>
    ''' <param name="texto">Texto que se asignará</param>
    Public Sub add_texto_to_control(ByRef ctrl As Control, ByVal texto As String)
        Dim lineas As Integer
        ' The exact type name is compared, so subclasses of Label or CheckBox only get their text
        ' set.
        If ctrl.GetType.ToString = "System.Windows.Forms.Label" Then
            lineas = num_lineas(ctrl, texto)
            ' For example, font height 13 with 2 lines gives 14*2+4 = 32. One line gives 18, which
            ' is raised to the 24 minimum.
            ctrl.Height = (ctrl.Font.Height + 1) * lineas + 4
            If ctrl.Height < 24 Then
                ctrl.Height = 24
            End If
            ctrl.Text = texto
        ElseIf ctrl.GetType.ToString = "System.Windows.Forms.CheckBox" Then
            lineas = num_lineas(ctrl, texto)
            ' Check boxes get 6 extra pixels and no minimum. With font height 13 and 1 line that
            ' is 20.
            ctrl.Height = (ctrl.Font.Height + 1) * lineas + 6
            ctrl.Text = texto
        Else
            ctrl.Text = texto
        End If
    End Sub

    ''' <summary>
    ''' Calcula el número de líneas que ocupa un texto en el ancho de un control
    ''' </summary>
    ''' <param name="ctrl">Control en el que se mostrará el texto</param>
    ''' <param name="texto">Texto a medir</param>
    ''' <returns>Número de líneas necesarias</returns>
    Public Shared Function num_lineas(ByVal ctrl As Control, ByVal texto As String) As Integer
        Dim ancho As Integer
        Dim margen As Integer
        Dim graf As Graphics = ctrl.CreateGraphics()
        Dim lineas As Integer
        Dim linea As String = Nothing
        Dim palabras As String()
        Dim j As Integer
        Dim tam_linea As SizeF
        ' Only single spaces separate words. Line breaks inside the text are not counted as extra
        ' lines.
        palabras = texto.Trim.Split(" "c)
        lineas = 1
        If ctrl.GetType.ToString = "System.Windows.Forms.Label" Then
            margen = 0
        ElseIf ctrl.GetType.ToString = "System.Windows.Forms.CheckBox" Then
            ' Check boxes measure against 25 pixels less width. Other types keep margin 0.
            margen = 25
        End If
        ancho = ctrl.Width - margen
        For j = 0 To palabras.Length - 1
            linea &= palabras(j)
            tam_linea = graf.MeasureString(linea, ctrl.Font)
            ' For example, with width 100 and words of 40 px: "aaa bbb" measures 84 and fits, "aaa
            ' bbb ccc" measures 128, so a second line starts with "ccc ". A single word wider than
            ' the control also adds a line.
            If ancho < tam_linea.Width Then
                lineas = lineas + 1
                linea = "" & palabras(j) & " "
            Else
                linea &= " "
            End If
        Next
        graf.Dispose()
        Return lineas
    End Function
#End Region

#Region "Funciones privadas"
    ''' <summary>
    ''' Función que cambia el idioma a un form a partir de sus controles y el texto de los mismos en el
    ''' idioma que deseemos.
    ''' </summary>
    ''' <param name="elem_ctrl">El control a partir del cual se empieza a cambiar de idioma (puede ser un form)</param>
    ''' <param name="vector_nom_ctrl">Array que contiene el nombre de cada control</param>
    ''' <param name="vector_txt_ctrl">Array que contiene el valor que se obtendrá en cada control (sus textos traducidos)</param>
    ''' <param name="ruta">Ruta de cada control. Bajo cada ruta se indexa cada control traducido</param>
    ''' <param name="modificar_tamaño">True si deseamos modificar el tamaño del texto; False en caso contrario</param>
    ''' <remarks>Mantiene el estado de las variables entre diferentes
    ''' llamadas realizadas a la función.
    ''' Esta función es recursiva por eso no retorna ningún objeto. Los objetos que se cargan son un vector
    ''' de controles y un vector del texto traducido.</remarks>
    Private Sub cambiar_idioma_a_control(ByRef elem_ctrl As Control, ByVal vector_nom_ctrl() As String, ByVal vector_txt_ctrl() As String, ByVal ruta As String, Optional ByVal modificar_tamaño As Boolean = True)
        Dim elem_ctrl_hijos As Control.ControlCollection = elem_ctrl.Controls
        Dim elem_ctrl_hijo As Control
        Dim graf As Drawing.Graphics
        Dim tam_max_linea As Integer
        Dim nomAux = elem_ctrl.Name.Trim
        Dim i As Integer
        Dim tam_max_linea_aux As Drawing.SizeF
        Dim tam_total_vector = vector_nom_ctrl.Length
        ' Names are lowercased along the whole path, and keys are lowercased when read, so
        ' matching ignores case.
        ruta = ruta & elem_ctrl.Name.ToLower
        Dim texto_acumulado As String
        ' tam_vector counts every entry, including ones no control matches, so it reaches 0 early
        ' only when all entries have been applied. Otherwise the whole tree is walked.
        If tam_vector = 0 Then
            'Si el tam ya vale 0, puedo volver ya de la llamada recursiva. Se establece como criterio de salida de la recursividad.
        Else
            If elem_ctrl_hijos.Count = 0 Then 'No tiene hijos
                'Comparo si la ruta del elem_ctrol se encuentra dentro del vector_nom_ctrl. 
                i = Array.IndexOf(vector_nom_ctrl, ruta.Trim)
                If i >= 0 Then 'Si el nombre del ctrl  existe en el vector
                    tam_vector = tam_vector - 1
                    If modificar_tamaño Then
                        add_texto_to_control(elem_ctrl, vector_txt_ctrl.GetValue(i).ToString.Trim)
                    Else
                        elem_ctrl.Text = vector_txt_ctrl.GetValue(i).ToString.Trim
                    End If
                End If
            Else 'Tiene hijos
                i = Array.IndexOf(vector_nom_ctrl, ruta.Trim)
                If i >= 0 Then 'Si el nombre del ctrl  existe en el vector
                    ' A path shared by several controls decrements once per control, so later
                    ' controls can be skipped once the count reaches 0.
                    tam_vector = tam_vector - 1
                    If modificar_tamaño Then
                        add_texto_to_control(elem_ctrl, vector_txt_ctrl.GetValue(i).ToString.Trim)
                    Else
                        elem_ctrl.Text = vector_txt_ctrl.GetValue(i).ToString.Trim
                    End If
                End If
                For Each elem_ctrl_hijo In elem_ctrl_hijos
                    cambiar_idioma_a_control(elem_ctrl_hijo, vector_nom_ctrl, vector_txt_ctrl, ruta & ".", modificar_tamaño)
                Next
            End If
        End If
    End Sub
#End Region

End Class
