Imports System.Data
Imports funciones.funciones
Imports OleDb
Imports System.Windows.Forms

Imports funciones
Imports controles

Partial Public Class Form_instal_calefaccion_CT79
    Inherits formulario_resx.form_resx


#Region "---------------------- load de form --------------------------------"

    ''' <summary>
    ''' Se desarrolla el applet con sus cálculos
    ''' </summary>
    Private Sub Form_instal_calefaccion_CT79_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'poner el foco sobre el primer control de cada panel
        activar_foco_con_click(Panel3)
        activar_foco_con_click(Ins_Cal_Con_Ext)
        activar_foco_con_click(Ins_Cal_Con_Int)

        'asigna conexión
        acceso_bd_P.conexion = oConn_P
        acceso_bd_G.conexion = oConn_G
        acceso_bd_Cat.conexion = oConn_Cat

        'CAMPOS NUEVOS DOS SIGUIENTES!!!!!!
        FTabla_inserta_campo_tabla("Ins_cal_Cer_Tab", "iExterior", " integer ", oConn_P)

        ' lerror is cleared between calls so an error text from the first change does not carry
        ' into the second.
        Dim lerror As String = ""
        modifica_campo_tabla("Ins_Cal_Cer_Tab", " Cerramiento ", " Text(255) ", oConn_P, lerror)
        lerror = ""
        modifica_campo_tabla("Ins_Cal_Cer_Tab", " Descripcion ", " Text(255) ", oConn_P, lerror)

        iPosicion_cerr = -1
        iPosicion_local = 0

        'Cargar panel 1 que es el primero
        paneles(0) = Panel0
        'Ocultar el resto de paneles y mostrar el primero
        For lint_con1 As Integer = 0 To paneles.Length - 1
            paneles(lint_con1).Visible = False
        Next
        paneles(0).Visible = True
        paneles(0).BringToFront()
        ' panel_actual is zero-based, while the progress bar position is one-based (panel_actual +
        ' 1).
        panel_actual = 0

        'cargar textbox, combobox y label para persistencia de datos
        Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")

        'carga los controles (combos y otros paneles) de los diferentes paneles
        cargar_controles_paneles()
        'carga los controles de los páneles estáticos
        cargar_controles_en_paneles_estaticos()
        'carga los controles estáticos
        cargar_controles_estaticos()

        ' The connections are opened before clase_paneles_dinamicos loads the panels from the
        ' database.
        acceso_bd_P.abrir_conexion()
        acceso_bd_G.abrir_conexion()
        acceso_bd_Cat.abrir_conexion()
        'carga los distintas páneles
        panel_din = New clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, idioma, Nothing)
        For i As Integer = 0 To paneles_control.Length - 1
            ' Entries without a panel are skipped.
            If Not paneles_control(i).panel Is Nothing Then
                panel_din.carga_panel_form(paneles_control(i).panel, paneles_control(i).tabla)
            End If
        Next

        For x As Integer = 0 To paneles_estaticos.Length - 1
            panel_din.cargar_idioma_en_paneles(paneles_estaticos(x).panel, paneles_estaticos(x).tabla, True)
        Next

        'eventos cada panel
        eventos_paneles(Panel0)
        eventos_paneles(Panel1)
        eventos_paneles(Panel2)
        eventos_paneles(Panel3)
        eventos_paneles(Panel4)
        eventos_paneles(Panel5)
        eventos_paneles(Panel6)
        eventos_paneles(Panel7)
        eventos_paneles(Panel8)
        eventos_paneles(Panel9)
        eventos_paneles(Panel10)
        eventos_paneles(Panel11)
        eventos_paneles(Panel12)
        eventos_paneles(Panel13)

        'carga temperaturas y locales
        cargar_temperaturas()
        cargar_locales()
        carga_superficie()

        'Cargar las temperaturas de las tablas de temperaturas
        Me.cargar_temperaturas_de_la_bd()
        '----------------------------------------------------------------------
        'si es obra todo o parte se interviene, la sección 06 en la que se piden las prestaciones no aparece
        '----------------------------------------------------------------------
        Select Case Tipo_de_obra
            ' For these works the section 06 label is hidden. Any other type forces the text
            ' option and hides the choice between text and assistance.
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.OBRA_NUEVA, Tipos_de_datos.Enumerados.Tipo_de_obras.PARCIALMENTE_INTERVENIDO, Tipos_de_datos.Enumerados.Tipo_de_obras.INTEGRALMENTE_INTERVENIDO
                Lbl_P06_01.Visible = False
            Case Else
                Lbl_P06_01.Visible = True
                Me.progressCaracteristicas.Visible = False
                'como no es obra a la que renunciaban es obligatorio usar la calificación
                Me.Radio_01_texto.Checked = True
                Me.Gbx_tipo_justificacion.Visible = False
        End Select
        'Check the visibility next and previus button
        comprobar_lb_siguiente_y_anterior()

        'Cargar texto introductorio
        Dim textControls(0) As TextControl_01
        textControls(0) = Me.TextControl_011
        Cargar_TextControis(textControls, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        'no está modificado el formulario
        modificado = False
    End Sub


    '''<summary>
    '''Función que asigna los paneles a los controles del formulario
    '''</summary>
    Private Sub cargar_controles_en_paneles_estaticos()
        paneles_estaticos(0).panel = Ins_Cal_Con_Ext
        paneles_estaticos(0).subpanel = Nothing
        paneles_estaticos(0).tabla = "Ins_Cal_Con_Ext_"

        paneles_estaticos(1).panel = Ins_Cal_Con_Int
        paneles_estaticos(1).subpanel = Nothing
        paneles_estaticos(1).tabla = "Ins_Cal_Con_Int_"

    End Sub


#End Region


#Region "------------ funciones comunes de los paneles de una interfaz ------"


    ''' <summary>
    ''' Mostrar el panel anterior en el caso de que no sea el primer panel
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Anterior.LinkClicked
        ' At the first panel nothing moves, but the progress position and the links are still
        ' refreshed.
        If panel_actual > 0 Then
            panel_actual -= 1

            'Ocultar el resto de panels y mostrar el actual y llevar el actual al frente
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()

        End If
        'cargar el valor en la barra de progreso
        Me.progressCaracteristicas.PosicionActual = panel_actual + 1
        'Check the visibility next and previus button
        comprobar_lb_siguiente_y_anterior()
    End Sub


    ''' <summary>
    ''' Mostrar el panel posterior en el caso de que no sea el último panel
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Seguinte.LinkClicked
        ' The upper bound comes from PasosTotales, which Poner_Panel and Quitar_Panel keep equal
        ' to the panel count.
        If panel_actual < progressCaracteristicas.PasosTotales - 1 Then
            panel_actual += 1

            'Ocultar el resto de panels y mostrar el actual y llevar el actual al frente
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()

        End If
        'cargar el valor en la barra de progreso
        Me.progressCaracteristicas.PosicionActual = panel_actual + 1
        'Check the visibility next and previus button
        comprobar_lb_siguiente_y_anterior()
    End Sub


    ''' <summary>
    ''' Se cambia de panel segun posición del click en la barra de progreso
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown

        ' Maps the click position to a zero-based step index, the same base as panel_actual.
        ' Example: width 600 and 6 steps give a 100-pixel step, and a click at e.X 250 gives
        ' 250 \ 100 = 2, the third panel.
        Dim progresX As Integer = sender.location.x()
        Dim progresWidth As Integer = sender.size.width()
        Dim totalSteps As Integer = progressCaracteristicas.PasosTotales
        Dim stepLocation As Double = Math.Round(progresWidth / totalSteps)
        ' \ is integer division, so any click within a step picks that step. If the step width
        ' rounds to 0 (more steps than pixels), this division throws.
        Dim newValueProgress As Double = e.X \ Math.Round(stepLocation)
        mostrar_panel(Math.Round(newValueProgress))
    End Sub


    ''' <summary>
    ''' Activar la visibilidad de los links "siguiente" y "anterior"
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        ' PosicionActual is one-based, so equality with PasosTotales means the last panel.
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_Seguinte.Visible = False
        Else
            Lkl_Seguinte.Visible = True
        End If
        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_Anterior.Visible = False
        Else
            Lkl_Anterior.Visible = True
        End If


        ' With a single step there is nothing to navigate, so the bar is hidden.
        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If

    End Sub

#End Region

    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        'Añade un panel a la lista de panels (para poder activarlos y desactivarlos)
        'p->Panel a añadir.
        'p_anterior->Este panel solo se utiliza para indicar la posición en la que 
        '   se desea insertar el panel a añadir (p).

        Dim val As Integer
        Dim val_anterior As Integer

        'Obtener la situación de los paneles
        val = Array.IndexOf(paneles, p)
        val_anterior = Array.IndexOf(paneles, p_anterior)

        ' Inserts only when p is not yet listed and p_anterior is. A second call with the same
        ' panel, or an unknown p_anterior, changes nothing.
        If val = -1 And val_anterior > -1 Then
            'Se añade a la lista de paneles el panel p despues del panel p_anterior
            'pues el panel P no está ya en la lista de paneles y el p_panel si.

            Dim i As Integer
            Dim lint_num As Integer

            lint_num = paneles.Length
            'Redimensionar el array de paneles para hacer sitio para el nuevo panel (P)
            ReDim Preserve paneles(lint_num)
            'Mover todos los objetos de la izquierda de la posicion de inserción un sitio 
            'hacia la derecha.
            For i = lint_num To val_anterior + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next

            'Enviar el panel p hacia atras para evitar que entre el los demás panels
            'provoque una descolocación de los elementos del formulario.
            p.SendToBack()
            ' Volver visible el panel
            p.Visible = True

            'Añadir el elemento P (panel recien insertado) a la lista de panels de la clase.
            paneles(val_anterior + 1) = p

            ' PasosTotales must always equal paneles.Length. The next link and the progress bar
            ' both rely on that count.
            Me.progressCaracteristicas.PasosTotales = paneles.Length
            Me.comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    Private Sub Quitar_Panel(ByVal p As Panel)
        'p->Panel a quitar de la lista de panels.

        Dim val As Integer
        Dim lint_num As Integer

        val = Array.IndexOf(paneles, p)

        If val > -1 Then
            'Ocultar el panel
            paneles(val).Visible = False

            'Obtener el tamaño de la lista de paneles
            lint_num = paneles.Length
            'Mover los paneles superiores a la posición que se esta eliminando un
            'posición hacia abajo.
            For i As Integer = val To lint_num - 2
                paneles(i) = paneles(i + 1)
            Next

            'Redimencionar el tamaño del array de paneles para quitar el ultimo
            ' (quedará una posición de más).
            ReDim Preserve paneles(lint_num - 2)

            Me.progressCaracteristicas.PasosTotales = paneles.Length
            Me.comprobar_lb_siguiente_y_anterior()
        End If
    End Sub


#Region "---------------------funciones de recarga de controles ------------------------"

    ''' <summary>
    ''' Carga los posibles controles dinamicos de un formulario si hay cambios en la base de datos
    ''' Se llama desde el modulo general calculo cuando hay cambios
    ''' (por eso es un metodo overridable) heredado
    ''' </summary>
    Public Overrides Sub recargar_formulario()

        'vuelve a cargar los posibles controles (aunque en principio no tiene)
        panel_din = New clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, idioma, Nothing)
        ' Unlike the load, only the language texts are reapplied here; carga_panel_form is not
        ' called again.
        For objeto As Integer = 0 To paneles_control.Length - 1
            If Not paneles_control(objeto).panel Is Nothing Then
                panel_din.cargar_idioma_en_paneles(paneles_control(objeto).panel, paneles_control(objeto).tabla, True)
            End If
        Next

        For objeto As Integer = 0 To paneles_estaticos.Length - 1
            panel_din.cargar_idioma_en_paneles(paneles_estaticos(objeto).panel, paneles_estaticos(objeto).tabla, True)
        Next
        ' The hint shown when the programme of needs has no rooms.
        For Each lb As Control In panel_locales.Controls.Find("lb_defina_locais", False)
            lb.Text = mostrar_mensaje("defina_locais_programa_necesidades", False)
        Next
    End Sub

#End Region

    ''' <summary>
    ''' carga la superficie construida y la superficie útil a partir de la definida para el proyecto básico
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub carga_superficie()
        Dim resultado As DataSet = acceso_bd_P.ejecuta_consulta_con("Select * from Pro_Nec_Niv_Tab", error_txt)
        ' Only the first row is used. Empty values leave the labels as they are.
        Dim contador As Integer = resultado.Tables(0).Rows.Count
        If contador > 0 Then
            Dim r_util As String = FixNull(resultado.Tables(0).Rows(0)("util"))
            Dim r_total As String = FixNull(resultado.Tables(0).Rows(0)("total"))
            If r_util <> "" Then
                lb_sup_util.Text = r_util
            End If
            If r_total <> "" Then
                lb_sup_construida.Text = r_total
            End If
        End If
    End Sub


#Region "funciones propias"

    ''' <summary>
    ''' Asigna a cada PNL del frame del formulario actual 
    ''' la tabla en la que se almacenan sus datos de forma obligatoria
    ''' y para campos comunes (ID_proyecto, identificador_form, etc...)
    ''' </summary>
    Private Sub cargar_controles_paneles()
        paneles_control(0).panel = Me.Panel_destino_viv
        paneles_control(0).tabla = "Ins_Cal_Des_Viv_"
        paneles_control(1).panel = Me.Panel_tipo_edif
        paneles_control(1).tabla = "Ins_Cal_Tip_Edi_"
        paneles_control(2).panel = Me.Panel_normativa
        paneles_control(2).tabla = "Ins_Cal_Nor_"
        paneles_control(3).panel = Me.Panel_sist_calefaccion
        paneles_control(3).tabla = "Ins_Cal_Sis_Cal_"
        paneles_control(4).panel = Me.Panel_generacion_calor
        paneles_control(4).tabla = "Ins_Cal_Gen_Cal_"
        paneles_control(5).panel = Me.Panel_redes_tuberias
        paneles_control(5).tabla = "Ins_Cal_Red_Tub_"
        paneles_control(6).panel = Me.Panel_pot_calef
        paneles_control(6).tabla = "Ins_Cal_Pot_Cal_"
        paneles_control(7).panel = Me.Panel_combustible
        paneles_control(7).tabla = "Ins_Cal_Com_"
        paneles_control(8).panel = Me.Panel_bombas
        paneles_control(8).tabla = "Ins_Cal_Bom_"
        paneles_control(9).panel = Me.Panel_vaso_expansion
        paneles_control(9).tabla = "Ins_Cal_Vas_Exp_"
        paneles_control(10).panel = Me.Panel_chimeneas
        paneles_control(10).tabla = "Ins_Cal_Chi_"
        paneles_control(11).panel = Me.Panel_justificacion_eleccion
        paneles_control(11).tabla = "Ins_Cal_Jus_"

    End Sub

    ''' <summary>
    ''' Asigna a cada control estático la tabla en la que se almacenan los datos
    '''  por tipo y tabla
    ''' </summary>
    Private Sub cargar_controles_estaticos()

        ' Renaming overwrites the designer names. From here on these controls can only be found by
        ' their field names, such as temp_ext.
        lbl_exterior_temp_exterior.Name = "temp_ext"
        text_box_estaticos(0).textbox = txt_exterior_temp_exterior
        text_box_estaticos(0).nombre = "temp_ext"
        text_box_estaticos(0).textbox.Name = "temp_ext"

        lbl_exterior_temp_exterior.Name = "temp_ext"
        text_box_estaticos(0).textbox = txt_exterior_temp_exterior
        text_box_estaticos(0).nombre = "temp_ext"
        text_box_estaticos(0).textbox.Name = "temp_ext"
        text_box_estaticos(0).tabla = "Ins_Cal_Con_Ext_"

        lbl_exterior_temp_grados_dia.Name = "grados_dia_anual"
        text_box_estaticos(1).textbox = txt_exterior_temp_grados_dia
        text_box_estaticos(1).nombre = "grados_dia_anual"
        text_box_estaticos(1).textbox.Name = "grados_dia_anual"
        text_box_estaticos(1).tabla = "Ins_Cal_Con_Ext_"


        lbl_exterior_temp_terreno.Name = "temp_terreno"
        text_box_estaticos(2).textbox = txt_exterior_temp_terreno
        text_box_estaticos(2).nombre = "temp_terreno"
        text_box_estaticos(2).textbox.Name = "temp_terreno"
        text_box_estaticos(2).tabla = "Ins_Cal_Con_Ext_"


        lbl_exterior_temp_locales_no_calefactados.Name = "temp_local_no_calef"
        text_box_estaticos(3).textbox = txt_exterior_temp_locales_no_calefactados
        text_box_estaticos(3).nombre = "temp_local_no_calef"
        text_box_estaticos(3).textbox.Name = "temp_local_no_calef"
        text_box_estaticos(3).tabla = "Ins_Cal_Con_Ext_"

        lbl_interior_local_calefactado.Name = "temp_interior"
        text_box_estaticos(4).textbox = txt_interior_local_calefactado
        text_box_estaticos(4).nombre = "temp_interior"
        text_box_estaticos(4).textbox.Name = "temp_interior"
        text_box_estaticos(4).tabla = "Ins_Cal_Con_Int_"

    End Sub

#End Region

#Region "------------------------ hacer el xml --------------------------------------------"

    ''' <summary>
    ''' ejecuta sql
    ''' </summary>
    ''' <param name="cadena"></param>
    ''' <remarks></remarks>
    Private Sub ejecuta_sql(ByVal cadena As String)
        ' Any error is left in error_txt and is not shown.
        error_txt = acceso_bd_P.ejecuta_actualizacion_con(cadena)
    End Sub


    ''' <summary>
    ''' devuelve un el valor mayor de la id
    ''' </summary>
    ''' <param name="tabla"></param>
    Private Function obtener_id_local(ByVal tabla As String) As Integer
        Dim lint_id_local As Integer
        ' An aggregate returns one row even when nothing matches, with Id null. Converting that
        ' null throws, so the catch returns 0 for a project with no rows.
        Dim consulta As String = "Select max (Id) as Id from " & tabla & " where id_proyecto=" & id_proyecto.ToString

        Dim resultado As DataSet = acceso_bd_P.ejecuta_consulta_con(consulta, error_txt)
        If resultado.Tables(0).Rows.Count > 0 Then
            Try
                lint_id_local = resultado.Tables(0).Rows(0)("Id")
            Catch ex As Exception
                lint_id_local = 0
            End Try
        End If
        Return lint_id_local
    End Function

    ''' <summary>
    ''' borra los locales o las temperaturas fijas no eliminadas y los habilita para futuras modificaciones
    ''' </summary>
    ''' <param name="tabla"></param>
    ''' <remarks></remarks>
    Private Sub borrar_no_eliminados(ByVal tabla As String)
        ' The order matters. Rows still at modif=0 are deleted first, then every remaining row is
        ' reset to 0. Before the next call, a row must be marked again with modif other than 0, or
        ' it will be deleted.
        Dim consulta As String = "delete from " & tabla & " where id_proyecto=" & id_proyecto.ToString & " and modif=0"
        error_txt = acceso_bd_P.ejecuta_actualizacion_con(consulta)
        consulta = "update  " & tabla & " set modif=0 where id_proyecto=" & id_proyecto.ToString
        error_txt = acceso_bd_P.ejecuta_actualizacion_con(consulta)
    End Sub


    ''' <summary>
    ''' Devuelve si el local pertenece al proyecto
    ''' </summary>
    ''' <param name="tabla"></param>
    ''' <param name="id_local"></param>
    Private Function esta_local(ByVal tabla As String, ByVal id_local As Integer) As Boolean
        Dim resultado As Boolean = False
        ' True when any row of the table has this Id_Local.
        Dim consulta As String = "Select * from " & tabla & " where Id_Local=" & id_local.ToString
        Dim rs As DataSet = acceso_bd_P.ejecuta_consulta_con(consulta, error_txt)
        If rs.Tables(0).Rows.Count > 0 Then
            resultado = True
        End If
        Return resultado
    End Function


    ''' <summary>
    ''' almacena la lista en la bd
    ''' </summary>
    ''' <param name="consulta"></param>
    ''' <remarks></remarks>
    Private Sub almacena_lista_bd(ByVal consulta As String)
        Dim consulta_b As String = consulta
        'si la lista no está vacia almacena los datos
        error_txt = acceso_bd_P.ejecuta_actualizacion_con(consulta_b)
        ' An empty error_txt means the update succeeded.
        If error_txt <> "" Then
            mostrar_mensaje(error_txt, MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' borra la lista en la bd
    ''' </summary>
    ''' <param name="tabla"></param>
    ''' <remarks></remarks>
    Private Sub borra_lista_bd(ByVal tabla As String)
        ' Removes every row of the project from the table, not just the modified ones.
        Dim consulta_b As String = "delete from " & tabla & " where id_proyecto=" & id_proyecto.ToString
        'Para el programa borra toda la lista
        error_txt = acceso_bd_P.ejecuta_actualizacion_con(consulta_b)
    End Sub

    ''' <summary>
    ''' genera el código XML a partir de los datos de una tabla determinada de la base de datos
    ''' </summary>
    ''' <param name="tabla">tabla en la que están los datos</param>
    ''' <param name="nombre">identificador que se le da a los datos en el documento XML</param>
    ''' <remarks></remarks>
    Private Function xml_tabla(ByVal tabla As String, ByVal nombre As String) As String
        Dim consulta As String = " Select * from " & tabla
        Dim resultado As DataSet = acceso_bd_P.ejecuta_consulta_con(consulta, error_txt)
        Dim codigo_xml As String
        codigo_xml = resultado.GetXml
        ' Strips the DataSet root so fragments from several tables can be joined under the single
        ' <informe> root written below. This relies on the row elements being named tabla; they
        ' are renamed to nombre.
        codigo_xml = codigo_xml.Replace("<NewDataSet>", "")
        codigo_xml = codigo_xml.Replace("</NewDataSet>", "")
        codigo_xml = codigo_xml.Replace("<NewDataSet/>", "")

        codigo_xml = codigo_xml.Replace("<tabla>", "<" & nombre & ">")
        codigo_xml = codigo_xml.Replace("</tabla>", "</" & nombre & ">")
        codigo_xml = codigo_xml.Replace("<tabla/>", "<" & nombre & "/>")
        Return codigo_xml
    End Function


    ''' <summary>
    ''' generar el rtf correspondiente a los datos introducidos para este formulario
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub generar_rtf()
        ' The file name and directory are both looked up in the catalog by form id and language.
        Dim subruta As String = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        Dim directorio As String = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")

        Dim xml_act As New clase_xml(oConn_P, oConn_Cat, ruta_proyecto, idioma, Nothing)

        Dim subruta_bak As String
        Dim codigo_xml As String

        If Radio_01_texto.Checked = True Then 'si se quiere generar el texto en lugar de la asistencia 
            subruta_bak = subruta
            ' In text mode the template is generated under the Plantilla name. subruta_bak keeps
            ' the form's own name so the result can be renamed back to it afterwards.
            subruta = Plantilla
            ' codigo_xml starts as Nothing, and & treats it as an empty string. If neither option
            ' is checked, only the <informe> wrapper is written.
            codigo_xml = codigo_xml & "<titulo_rtf>" & mostrar_mensaje("titulo_calefaccion", False, MsgBoxStyle.Information, "") & "</titulo_rtf>"

        ElseIf Radio_01_asistencia.Checked = True Then 'si se quiere generar la asistencia, ponemos el código resultante xml en el rtf anterior
            For i As Integer = 0 To paneles_control.Length - 1
                codigo_xml = codigo_xml & xml_act.xml_panel(paneles_control(i).panel, paneles_control(i).tabla)
            Next
            For i As Integer = 0 To paneles_estaticos.Length - 1
                codigo_xml = codigo_xml & xml_act.xml_panel(paneles_estaticos(i).panel, paneles_estaticos(i).tabla)
            Next

            ' Ins_Cal_Loc_Tab is written three times under different element names. Dropping one
            ' removes that element from the report XML.
            codigo_xml = codigo_xml & xml_tabla("Ins_Cal_Loc_Tab", "Locales")
            codigo_xml = codigo_xml & xml_tabla("Ins_Cal_Loc_Tab", "Locales2")
            codigo_xml = codigo_xml & xml_tabla("Ins_Cal_Cer_Tab", "Cerramientos")
            codigo_xml = codigo_xml & xml_tabla("Ins_Cal_Loc_Tab", "Locales_emisor")

            codigo_xml = codigo_xml & "<ubicacion_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(ubicacion) & "</ubicacion_proyecto>" & "<promotor_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cargar_promotores()) & "</promotor_proyecto>"

            codigo_xml = codigo_xml & "<superficie_util>" & lb_sup_util.Text & "</superficie_util>" & "<superficie_construida>" & lb_sup_construida.Text & "</superficie_construida>"


            codigo_xml = codigo_xml & xml_desc_peches()


        End If


        Dim escritor As New System.IO.StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & subruta & ".xml", False, System.Text.Encoding.UTF8)
        escritor.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        ' The stylesheet name follows subruta, so in text mode the Plantilla stylesheet is
        ' referenced.
        escritor.WriteLine("      <?xml-stylesheet href=""" & subruta & ".xslt"" type=""text/xsl""?>")
        escritor.WriteLine(" <informe> ")
        escritor.WriteLine(codigo_xml)
        escritor.WriteLine(" </informe> ")
        ' The file must be closed before gen_rtf reads it.
        escritor.Close()

        xml_act.gen_rtf(subruta, directorio, True, False, False, False, False, False, "", True)

        'invertir los simbolos < y > para que sean interpretados correctamente por visor OOo
        Dim simbolos_reemplazo0() As String = {"&amp;amp;lt;", "&amp;lt;", "&lt;", "&amp;amp;gt;", "&amp;gt;", "&gt;"}
        Dim simbolos_reemplazo1() As String = {"<", "<", "<", ">", ">", ">"}

        ' Symbol replacement runs only if gen_rtf actually produced the _gen.rtf file.
        If System.IO.File.Exists(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & subruta & "_gen.rtf") Then
            reemplaza_simbolo_rtf(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & subruta & "_gen.rtf", simbolos_reemplazo0, simbolos_reemplazo1)
        End If

        'genera el RTF bueno y el código XML para los mensajes

        'si se quiere generar el texto lo genera como rtf
        If Radio_01_texto.Checked = True Then
            Dim nombre_rtf_gen As String = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & subruta_bak & "_gen.rtf"
            Dim nombre_rtf_gen2 As String = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & subruta & "_gen.rtf"

            'Insertar texto desde la memoria TXTextControis
            Dim ruta As String = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & subruta
            Dim textBox_control_nombre(0) As String
            Dim textBox_control(0) As TextControl_01
            textBox_control_nombre(0) = "mem_texto_rtf_mem"
            textBox_control(0) = Me.TextControl_011
            Insertar_textos_TXTextControl(textBox_control_nombre, textBox_control, ruta, Me.TextControl_08_invisible.TextControl, "_gen.rtf")
            '-------------------------------------------------------


            If System.IO.File.Exists(nombre_rtf_gen) Then
                Try
                    ' File.Move fails when the target exists, so the old file is deleted first.
                    ' A failed delete makes the move fail too, and that failure is shown
                    ' to the user; the previous file can then remain in place.
                    System.IO.File.Delete(nombre_rtf_gen)
                Catch ex As Exception
                End Try
            End If
            Try
                System.IO.File.Move(nombre_rtf_gen2, nombre_rtf_gen)
            Catch ex As Exception
                mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            subruta = subruta_bak
        End If
    End Sub


    ''' <summary>
    ''' Generar un string de texto con los promotores del proyecto
    ''' </summary>
    ''' <remarks></remarks>
    Private Function cargar_promotores() As String
        Dim acceso_promotores As New Acceso_datos.Acceso_datos
        Dim rs_promotores As DataSet
        Dim error_txt As String
        Dim consulta As String = "SELECT * FROM Datos_Agentes WHERE id_tipo = 4"
        Dim promotores As String = ""
        acceso_promotores.conexion = oConn_P
        rs_promotores = acceso_promotores.ejecuta_consulta(consulta, error_txt)
        ' On a query error the result is an empty string, not an exception.
        If error_txt = "" Then
            Dim cant_prom As Integer = rs_promotores.Tables(0).Rows.Count
            If cant_prom > 0 Then
                Dim separador As String = " "
                For indice As Integer = 0 To cant_prom - 1
                    ' Example with three promoters: the first is followed by ", ", the second by
                    ' message 171 padded with spaces, and the last by nothing. With one promoter
                    ' no separator is added.
                    If indice < cant_prom - 2 Then
                        separador = ", "
                    ElseIf indice < cant_prom - 1 Then
                        separador = " " & mostrar_mensaje(171, False, MsgBoxStyle.Information, "") & " "
                    Else
                        separador = ""
                    End If

                    promotores = promotores & rs_promotores.Tables(0).Rows(indice)("nombre") & " " & rs_promotores.Tables(0).Rows(indice)("apellido") & separador

                Next
            End If
        End If

        Return promotores
    End Function


#End Region


End Class
