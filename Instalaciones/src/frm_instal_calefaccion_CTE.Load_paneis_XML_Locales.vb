' Runs the CTE heating installation form as a stepped wizard. On load it attaches and opens the
' three database connections, fills the arrays that pair panels and text boxes with table
' prefixes, and builds panel_din from those arrays to load panels and their language texts; after
' that it loads temperatures, rooms and surfaces. The array paneles and the index panel_actual
' hold the wizard's steps, and the links and the progressCaracteristicas control move between
' them. Helper methods read and write the project database through acceso_bd_P and leave any error
' text in error_txt. Other functions turn tables or array_locales into XML fragments.
Imports Tipos_de_datos
Imports Tipos_de_datos.Enumerados

Partial Public Class frm_instal_calefaccion_CTE
    Inherits formulario_resx.form_resx

#Region "Cargas/descargas"

    ''' <summary>
    ''' Runs setup in a fixed order. Connections are attached before they are opened. The panel and
    ''' control arrays are filled before panel_din is built from paneles_control. The data loads
    ''' come only after the panels and their language texts are in place. It ends by clearing
    ''' modificado, so values written into controls while loading are not left counted as a change.
    ''' </summary>
    Private Sub frm_instal_calefaccion_CTE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        funciones.funciones.activar_foco_con_click(Panel3)
        funciones.funciones.activar_foco_con_click(Ins_Cal_Con_Ext)
        funciones.funciones.activar_foco_con_click(Ins_Cal_Con_Int)

        'la conexion a bbdd
        acceso_bd_P.conexion = oConn_P
        ' Each access object gets its connection here, but the open calls come later, after the
        ' array setup. The column check below uses oConn_P directly rather than acceso_bd_P.
        acceso_bd_G.conexion = oConn_G
        acceso_bd_Cat.conexion = oConn_Cat

        'Comprobar si existe la columna 'iExterior'. Si no existe, la crea.
        funciones.funciones.FTabla_inserta_campo_tabla("Ins_Cal_Cer_Tab_CTE", "iExterior", " integer ", oConn_P)

        'Para reemplazar cuadros de texto del comun, se usaba "array_reemplazar_textos" pero es la propia tabla 
        'de temperaturas()la que indicara el sustituie al campo a sustituir.

        'Carga los tags del programa
        iPosicion_cerr = -1

        iPosicion_local = 0

        ' Only slot 0 of paneles is assigned here. The loop below sets Visible on every slot, so
        ' each slot must already hold a panel, or the loop throws on a Nothing entry.
        paneles(0) = Panel0
        Dim i As Integer
        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next i

        ' Only the first step is shown, which matches panel_actual being 0 below.
        paneles(0).Visible = True
        paneles(0).BringToFront()

        ' panel_actual is the zero-based index into paneles used by the previous and next
        ' handlers. The progress control's position is always kept at panel_actual + 1.
        panel_actual = 0

        'Se cargan los valores de los cuadros de texto del formulario
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")

        ' These three calls fill paneles_control, paneles_estaticos and text_box_estaticos. They
        ' must run before panel_din is created, because the constructor receives paneles_control
        ' and the loops below read both panel arrays.
        cargar_controles_paneles()
        cargar_controles_en_paneles_estaticos()
        cargar_controles_estaticos()

        'Abrir conexion
        acceso_bd_P.abrir_conexion()
        acceso_bd_G.abrir_conexion()
        acceso_bd_Cat.abrir_conexion()

        'Se cargan los distintos paneles
        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, _
                                                     oConn_Cat, _
                                                     id_proyecto, _
                                                     paneles_control, _
                                                     idioma, _
                                                     Nothing)

        ' Dynamic panels go through carga_panel_form, and slots whose panel is Nothing are
        ' skipped. The static panels in the next loop get only their language texts, with no
        ' Nothing check, so both static slots must have been set by
        ' cargar_controles_en_paneles_estaticos.
        Dim j As Integer
        For j = 0 To paneles_control.Length - 1
            If paneles_control(j).panel IsNot Nothing Then
                panel_din.carga_panel_form(paneles_control(j).panel, _
                                           paneles_control(j).tabla)
            End If
        Next j

        For j = 0 To paneles_estaticos.Length - 1
            panel_din.cargar_idioma_en_paneles(paneles_estaticos(j).panel, _
                                               paneles_estaticos(j).tabla, _
                                               True)
        Next j

        ' eventos_paneles is called once for each of the fourteen panels, Panel0 to Panel13. A
        ' panel added to the wizard needs its own call here.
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

        cargar_temperaturas()

        'Carga el array de locales
        cargar_locales()

        'Se carga la calefacción con los datos guardados en BBDD

        'PROGRAMA DE NECESIDADES      

        'Superficies
        carga_superficie()

        'Cargar valores bd en estructura principal. Tablas de tiempos
        cargar_temperaturas_de_la_bd()

        'CARACTERISTICAS DE LA INSTALACION

        'Si es una obra de ampliacion006, el control lb_P06_01 = false

        Select Case Tipo_de_obra
            ' For these extension works only Lbl_P06_01 is hidden. All other works also hide the
            ' progress bar and the justification group and tick Radio_01_texto.
            Case Enumerados.Tipo_de_obras.AMP_006, Enumerados.Tipo_de_obras.AMP_008, Enumerados.Tipo_de_obras.AMP_011
                'Cargas el panel normal, ocultas los botones para desactivar el programa y activar las características de la instalación
                Lbl_P06_01.Visible = False
            Case Else
                Lbl_P06_01.Visible = True
                progressCaracteristicas.Visible = False
                Radio_01_texto.Checked = True
                Gbx_tipo_justificacion.Visible = False
        End Select

        ' This runs after the Select, and it sets progressCaracteristicas.Visible again from
        ' PasosTotales. So when there is more than one step, the control is shown again even
        ' though the Case Else branch hid it.
        comprobar_lb_siguiente_y_anterior()

        ' A one-element array is used because Cargar_TextControis takes an array. The folder path
        ' is ruta_proyecto, then "07 BD", then "Textos", then the form's Name, joined with the
        ' platform's separator. For this form that ends in 07 BD, Textos,
        ' frm_instal_calefaccion_CTE.
        Dim array_text_boxs(0) As controles.TextControl_01
        array_text_boxs(0) = TextControl_011
        funciones.funciones.Cargar_TextControis(array_text_boxs, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        modificado = False
    End Sub

    ''' <summary>
    ''' The order of these two slots only sets the order in which the load and reload loops process
    ''' the static panels. Each slot has no subpanel, and its table prefix is later passed to
    ''' cargar_idioma_en_paneles.
    ''' </summary>
    Private Sub cargar_controles_en_paneles_estaticos()
        paneles_estaticos(0).panel = Ins_Cal_Con_Ext
        paneles_estaticos(0).subpanel = Nothing
        paneles_estaticos(0).tabla = "CTE_Ins_Cal_Con_Ext_"

        paneles_estaticos(1).panel = Ins_Cal_Con_Int
        paneles_estaticos(1).subpanel = Nothing
        paneles_estaticos(1).tabla = "CTE_Ins_Cal_Con_Int_"
    End Sub

#End Region

#Region "Movimientos de cajas"

    ''' <summary>
    ''' Steps back only when not already on the first step. It hides every panel, then shows and
    ''' raises the one at the new index. The progress position and the link visibility are updated
    ''' even when the index did not change.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next i
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        ' PosicionActual is one-based, so step index 0 is position 1.
        Me.progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub

    ''' <summary>
    ''' The upper bound comes from the progress control's PasosTotales, not from paneles.Length.
    ''' PasosTotales must therefore not exceed the number of panels, or paneles(panel_actual) would
    ''' index past the end of the array.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Seguinte.LinkClicked
        If panel_actual < Me.progressCaracteristicas.PasosTotales - 1 Then
            panel_actual = panel_actual + 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next i
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        Me.progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Converts the x position of a click on the progress control into a step index and hands it to
    ''' mostrar_panel. The sender is typed as Object, so location and size are resolved by late
    ''' binding at run time.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim posicion_inicial As Integer
        Dim octavoAnchura As Double
        posicion_inicial = sender.location.x
        Dim numModulos As Integer = Me.progressCaracteristicas.PasosTotales

        Dim anchoModulo As Integer = sender.size.width

        ' The step width is the control's own width over its steps. Example: width 800
        ' and 8 steps give Math.Round(800 / 8) = 100, so a click at e.X = 300 gives 300 \
        ' 100 = 3.
        octavoAnchura = Math.Round(anchoModulo / numModulos)

        ' The backslash operator converts both operands to whole numbers before dividing, so the
        ' result is a whole step index stored in a Double. If the control's width were under half
        ' the step count, the step width would round to 0 and this division would throw.
        Dim elementoClickado As Double = e.X \ octavoAnchura

        mostrar_panel(elementoClickado)

    End Sub

    ''' <summary>
    ''' Hides the next link on the last step and the previous link on the first step. It hides the
    ''' progress control when there is at most one step. Example: with 12 steps at position 12, only
    ''' the previous link stays visible.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If Me.progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Me.Lkl_Seguinte.Visible = False
        Else
            Me.Lkl_Seguinte.Visible = True
        End If

        If Me.progressCaracteristicas.PosicionActual = 1 Then
            Me.Lkl_Anterior.Visible = False
        Else
            Me.Lkl_Anterior.Visible = True
        End If

        If Me.progressCaracteristicas.PasosTotales <= 1 Then
            Me.progressCaracteristicas.Visible = False
        Else
            Me.progressCaracteristicas.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Inserts p directly after p_anterior, but only when p is not already in paneles and
    ''' p_anterior is. Example: with [A, B, C], p X and p_anterior A, the array grows to four slots,
    ''' C and B shift right, and slot 1 gets X, giving [A, X, B, C] and PasosTotales 4.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        'Este procedimiento se usaba en la instalación de calefacción de la ampl006, ahora no se usa, pero no lo quito


        Dim posicion As Integer
        Dim posicion_panel_anterior As Integer

        'Si existe el panel, salimos del procedimiento
        posicion = Array.IndexOf(paneles, p)

        posicion_panel_anterior = Array.IndexOf(paneles, p_anterior)

        Dim i As Integer
        If posicion = -1 And posicion_panel_anterior > -1 Then
            'Se almacena el valor del tamañao del array
            Dim tam As Integer = paneles.Length
            'Se redimensiona el array de paneles
            ReDim Preserve paneles(tam)
            'Se mueven todos los elemntos del array 
            For i = tam To posicion_panel_anterior + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next
            ' The inserted panel is made visible but sent to the back, so the step currently
            ' brought to the front stays on top.
            p.SendToBack()
            p.Visible = True
            paneles(posicion_panel_anterior + 1) = p

            progressCaracteristicas.PasosTotales = paneles.Length

            comprobar_lb_siguiente_y_anterior()

        End If
    End Sub

    ''' <summary>
    ''' Removes p from paneles by shifting each later entry one slot left and then shrinking the
    ''' array by one. Example: removing X from [A, X, B, C] copies B into slot 1 and C into slot 2,
    ''' then keeps three slots, giving [A, B, C].
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        'Este procedimiento se usaba en la instalación de calefacción de la ampl006, ahora no se usa, pero no lo quito
        Dim posicion As Integer

        'Si existe el panel, salimos del procedimiento
        posicion = Array.IndexOf(paneles, p)

        If posicion > -1 Then
            'Se oculta el panel correspondiente que ha sido eliminado
            paneles(posicion).Visible = False
            Dim i As Integer
            Dim tam As Integer = paneles.Length
            'Se mueven todos los elemntos del array 
            For i = posicion To tam - 2
                paneles(i) = paneles(i + 1)
            Next
            ' An upper bound of tam - 2 keeps tam - 1 elements, which drops the duplicated last
            ' entry. With a single panel the bound is -1, leaving an empty array.
            ReDim Preserve paneles(tam - 2)

            progressCaracteristicas.PasosTotales = paneles.Length

            comprobar_lb_siguiente_y_anterior()

        End If
    End Sub

#End Region

#Region "Carga/recarga idiomas en paneles y controles"

    ''' <summary>
    ''' Builds a new panel_din from the current idioma and reapplies the language texts to the
    ''' dynamic and static panels. Unlike the load, it uses cargar_idioma_en_paneles for the dynamic
    ''' panels as well as the static ones, where the load used carga_panel_form.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        'Se cargan los distintos paneles
        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, _
                                                     oConn_Cat, _
                                                     id_proyecto, _
                                                     paneles_control, _
                                                     idioma, _
                                                     Nothing)

        Dim i As Integer
        For i = 0 To paneles_control.Length - 1
            If paneles_control(i).panel IsNot Nothing Then
                panel_din.cargar_idioma_en_paneles(paneles_control(i).panel, _
                                                   paneles_control(i).tabla, _
                                                   True)
            End If
        Next i

        For i = 0 To paneles_estaticos.Length - 1
            panel_din.cargar_idioma_en_paneles(paneles_estaticos(i).panel, _
                                               paneles_estaticos(i).tabla, _
                                               True)
        Next i
        ' The hint shown when the programme of needs has no rooms.
        For Each lb As Control In panel_locales.Controls.Find("lb_defina_locais", False)
            ' Controls.Find with searchAllChildren set to False looks only at the direct children
            ' of panel_locales, so the label must sit directly in that panel. When no match is
            ' found, nothing changes.
            lb.Text = mostrar_mensaje("defina_locais_programa_necesidades", False)
        Next
    End Sub

#End Region

#Region "Carga superficie"
    ''' <summary>
    ''' Reads only the first row of Pro_Nec_Niv_Tab and shows its util and total columns as the
    ''' useful and built surfaces. With no rows, both labels keep their current text.
    ''' </summary>
    Private Sub carga_superficie()
        Dim ds As DataSet
        ds = acceso_bd_P.ejecuta_consulta_con("Select * from Pro_Nec_Niv_Tab", error_txt)

        If ds.Tables(0).Rows.Count > 0 Then
            Dim util As String
            Dim total As String

            util = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("util"))

            total = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("total"))

            ' FixNull turns a database null into text. When the result is empty, the label keeps
            ' whatever text it already had instead of being blanked.
            If util <> "" Then lb_sup_util.Text = util

            If total <> "" Then lb_sup_construida.Text = total
        End If

    End Sub
#End Region

#Region "Cargar controles en paneles y controles estáticos"

    ''' <summary>
    ''' Fills slots 0 to 11, pairing each wizard panel with its table prefix. The load loop runs
    ''' over the whole paneles_control array and skips any slot whose panel is Nothing.
    ''' </summary>
    Private Sub cargar_controles_paneles()
        'Destino de la vivienda
        paneles_control(0).panel = Panel_destino_viv
        paneles_control(0).tabla = "CTE_Ins_Cal_Des_Viv_"

        'tipo de edificio WBG
        paneles_control(1).panel = Panel_tipo_edif
        paneles_control(1).tabla = "CTE_Ins_Cal_Tip_Edi_"

        'normativa
        paneles_control(2).panel = Panel_normativa
        paneles_control(2).tabla = "CTE_Ins_Cal_Nor_"

        'sistema de calefacción
        paneles_control(3).panel = Panel_sist_calefaccion
        paneles_control(3).tabla = "CTE_Ins_Cal_Sis_Cal_"

        'generacion de calor
        paneles_control(4).panel = Panel_generacion_calor
        paneles_control(4).tabla = "CTE_Ins_Cal_Gen_Cal_"

        'Redes de tuberia
        paneles_control(5).panel = Panel_redes_tuberias
        paneles_control(5).tabla = "CTE_Ins_Cal_Red_Tub_"

        'Potencia de calefaccion
        paneles_control(6).panel = Panel_pot_calef
        paneles_control(6).tabla = "CTE_Ins_Cal_Pot_Cal_"

        'Combustible
        paneles_control(7).panel = Panel_combustible
        paneles_control(7).tabla = "CTE_Ins_Cal_Com_"

        'Bombas
        paneles_control(8).panel = Panel_bombas
        paneles_control(8).tabla = "CTE_Ins_Cal_Bom_"

        'Vaso de expansion
        paneles_control(9).panel = Panel_vaso_expansion
        paneles_control(9).tabla = "CTE_Ins_Cal_Vas_Exp_"

        'Chimeneas
        paneles_control(10).panel = Panel_chimeneas
        paneles_control(10).tabla = "CTE_Ins_Cal_Chi_"

        'elección y justificación
        paneles_control(11).panel = Panel_justificacion_eleccion
        paneles_control(11).tabla = "CTE_Ins_Cal_Jus_"
    End Sub

    ''' <summary>
    ''' For each of the five values, the same key is written into the label's Name, the text box's
    ''' Name and the entry's nombre. The first four entries use the exterior conditions prefix and
    ''' the fifth uses the interior one, the same prefixes that the static panels use.
    ''' </summary>
    Private Sub cargar_controles_estaticos()

        'TEMPERATURAS
        'exterior
        lbl_exterior_temp_exterior.Name = "temp_ext"
        text_box_estaticos(0).textbox = txt_exterior_temp_exterior
        text_box_estaticos(0).nombre = "temp_ext"
        text_box_estaticos(0).textbox.Name = "temp_ext"
        text_box_estaticos(0).tabla = "CTE_Ins_Cal_Con_Ext_"

        'GRADOO_DIA ANUALES
        lbl_exterior_temp_grados_dia.Name = "grados_dia_anual"
        text_box_estaticos(1).textbox = txt_exterior_temp_grados_dia
        text_box_estaticos(1).nombre = "grados_dia_anual"
        text_box_estaticos(1).textbox.Name = "grados_dia_anual"
        text_box_estaticos(1).tabla = "CTE_Ins_Cal_Con_Ext_"

        'TEMP TERRENO
        lbl_exterior_temp_terreno.Name = "temp_terreno"
        text_box_estaticos(2).textbox = txt_exterior_temp_terreno
        text_box_estaticos(2).nombre = "temp_terreno"
        text_box_estaticos(2).textbox.Name = "temp_terreno"
        text_box_estaticos(2).tabla = "CTE_Ins_Cal_Con_Ext_"

        'temperatura de los locales no calefactados
        lbl_exterior_temp_locales_no_calefactados.Name = "temp_local_no_calef"
        text_box_estaticos(3).textbox = txt_exterior_temp_locales_no_calefactados
        text_box_estaticos(3).nombre = "temp_local_no_calef"
        text_box_estaticos(3).textbox.Name = "temp_local_no_calef"
        text_box_estaticos(3).tabla = "CTE_Ins_Cal_Con_Ext_"

        'local calefactado
        lbl_interior_local_calefactado.Name = "temp_interior"
        text_box_estaticos(4).textbox = txt_interior_local_calefactado
        text_box_estaticos(4).nombre = "temp_interior"
        text_box_estaticos(4).textbox.Name = "temp_interior"
        text_box_estaticos(4).tabla = "CTE_Ins_Cal_Con_Int_"
    End Sub
#End Region

#Region "Almacenar en bd p"
    ''' <summary>
    ''' Runs the statement on the project connection and only records the error text. Unlike
    ''' almacena_lista_bd, it shows no message.
    ''' </summary>
    Private Sub ejecuta_sql(ByVal cadena As String)
        error_txt = acceso_bd_P.ejecuta_actualizacion_con(cadena)
    End Sub

    ''' <summary>
    ''' Returns the highest Id in tabla. On an empty table, MAX yields a null, the assignment to
    ''' Integer throws, and the Catch returns 0. With no rows at all, the function keeps its default
    ''' of 0, so both cases give 0.
    ''' </summary>
    Private Function obtener_id_local(ByVal tabla As String) As Integer
        Dim ds As DataSet
        Dim sql As String
        sql = "Select max (Id) as Id from " & tabla


        ds = acceso_bd_P.ejecuta_consulta_con(sql, error_txt)

        If ds.Tables(0).Rows.Count > 0 Then
            Try
                obtener_id_local = ds.Tables(0).Rows(0).Item("Id")
            Catch ex As Exception
                Return 0
            End Try
        End If
    End Function

    ''' <summary>
    ''' Works as mark and sweep. Rows the caller left at modif=0 are deleted, then every remaining
    ''' row is reset to 0 for the next round, so callers must set modif to non-zero on the rows they
    ''' want to keep before calling. Example: rows marked 1, 0, 1 lose the middle one and end as 0,
    ''' 0. Reversing the two statements would delete everything. Only the second statement's error
    ''' survives in error_txt.
    ''' </summary>
    Private Sub borrar_no_eliminados(ByVal tabla As String)
        Dim sql As String

        'Eliminar de la base de datos los no seleccionados en el datagrid   
        sql = "delete from " & tabla & _
             " where modif=0"

        error_txt = acceso_bd_P.ejecuta_actualizacion_con(sql)

        'Marcar los existentes para que no se borren
        sql = "update  " & tabla & _
               " set modif=0 "
        error_txt = acceso_bd_P.ejecuta_actualizacion_con(sql)
    End Sub

    ''' <summary>
    ''' Returns True when the inner join finds at least one row, meaning id_local is both a room in
    ''' Pro_Nec_Niv_Loc_Tab and an entry in Ins_Cal_Loc_Tab_CTE. The result does not depend on
    ''' tabla. Unlike the next function, it does not check error_txt.
    ''' </summary>
    Private Function esta_local(ByVal tabla As String, ByVal id_local As Integer) As Boolean
        esta_local = False

        'Buscamos el local en el programa de necesidades, solo si está en el programa de necesidades estará en los locales instalacion T

        Dim sql As String
        Dim ds As DataSet
        sql = "select * from Pro_Nec_Niv_Loc_Tab inner JOIN  Ins_Cal_Loc_Tab_CTE ON Ins_Cal_Loc_Tab_CTE.Id_local=Pro_Nec_Niv_Loc_Tab.id where Ins_Cal_Loc_Tab_CTE.Id_local=" & id_local.ToString

        ds = acceso_bd_P.ejecuta_consulta_con(sql, error_txt)
        If ds.Tables(0).Rows.Count > 0 Then
            esta_local = True
        End If

    End Function
    ''' <summary>
    ''' Looks up id_local in the given table and returns False when the query reported an error or
    ''' found no row.
    ''' </summary>
    Private Function esta_local_ProgramaNecesidades(ByVal tabla As String, ByVal id_local As Integer) As Boolean
        esta_local_ProgramaNecesidades = False

        'Buscamos el local en el programa de necesidades, solo si está en el programa de necesidades estará en los locales instalacion T

        Dim sql As String
        Dim ds As DataSet

        sql = "Select * from " & tabla & " where id=" & id_local.ToString

        ds = acceso_bd_P.ejecuta_consulta_con(sql, error_txt)

        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                esta_local_ProgramaNecesidades = True
            End If
        End If


    End Function

    ''' <summary>
    ''' Runs the given statement as it stands and shows any returned error text as an exclamation
    ''' message.
    ''' </summary>
    Private Sub almacena_lista_bd(ByVal consulta As String)
        Dim sql As String
        sql = consulta

        error_txt = acceso_bd_P.ejecuta_actualizacion_con(sql)

        If error_txt <> "" Then
            mostrar_mensaje(error_txt, MsgBoxStyle.Exclamation)
        End If

    End Sub

#End Region

#Region "Almacenar en bd g"
    ''' <summary>
    ''' Deletes every row of tabla. It uses the project connection acceso_bd_P.
    ''' </summary>
    Private Sub borra_lista_bd(ByVal tabla As String)
        Dim sql As String
        'Eliminamos la tabla
        sql = "delete from " & tabla
        error_txt = acceso_bd_P.ejecuta_actualizacion_con(sql)
    End Sub



#End Region

#Region "XML generales"
    ''' <summary>
    ''' Returns the rows of tabla as an XML fragment without a single root. The NewDataSet wrapper
    ''' is stripped, including its empty form when the DataSet is empty, and elements named tabla
    ''' are renamed to nombre. Example: with nombre "fila", each &lt;tabla&gt;…&lt;/tabla&gt;
    ''' becomes &lt;fila&gt;…&lt;/fila&gt;. Callers must wrap the result themselves.
    ''' </summary>
    Private Function xml_tablas(ByVal tabla As String, ByVal nombre As String) As String
        Dim sql As String
        Dim ds As DataSet
        sql = " Select * from " & tabla

        ds = acceso_bd_P.ejecuta_consulta_con(sql, error_txt)

        Dim xml As String

        xml = ds.GetXml
        xml = xml.Replace("<NewDataSet>", "")
        xml = xml.Replace("</NewDataSet>", "")
        xml = xml.Replace("<NewDataSet/>", "")
        xml = xml.Replace("<tabla>", "<" & nombre & ">")
        xml = xml.Replace("</tabla>", "</" & nombre & ">")
        xml = xml.Replace("<tabla/>", "<" & nombre & "/>")

        xml_tablas = xml
    End Function

    ''' <summary>
    ''' Emits one nombre element per row. Local and Local_CTE both come from the Local_CTE column.
    ''' Text columns pass through FixNull and numeric ones through obten_doble before XML escaping.
    ''' When the query fails or returns no rows, the function variable is never assigned and the
    ''' result is Nothing.
    ''' </summary>
    Private Function XML_Locales(ByVal tabla As String, ByVal nombre As String) As String
        Dim sql As String
        Dim ds As DataSet
        sql = " Select * from " & tabla

        ds = acceso_bd_P.ejecuta_consulta_con(sql, error_txt)

        If error_txt = "" Then
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                XML_Locales = XML_Locales & "<" & nombre & ">"
                XML_Locales = XML_Locales & "<Local>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("Local_CTE"))) & "</Local>"
                XML_Locales = XML_Locales & "<Local_CTE>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("Local_CTE"))) & "</Local_CTE>"
                XML_Locales = XML_Locales & "<superficie>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(ds.Tables(0).Rows(i).Item("superficie"))) & "</superficie>"
                XML_Locales = XML_Locales & "<volumen>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(ds.Tables(0).Rows(i).Item("volumen"))) & "</volumen>"
                XML_Locales = XML_Locales & "<demanda>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(ds.Tables(0).Rows(i).Item("demanda"))) & "</demanda>"
                XML_Locales = XML_Locales & "<nombre_emisor>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("nombre_emisor"))) & "</nombre_emisor>"
                XML_Locales = XML_Locales & "<num_elementos>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(ds.Tables(0).Rows(i).Item("num_elementos"))) & "</num_elementos>"
                XML_Locales = XML_Locales & "<w_emitidos>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(ds.Tables(0).Rows(i).Item("w_emitidos"))) & "</w_emitidos>"
                XML_Locales = XML_Locales & "<Perdida>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(ds.Tables(0).Rows(i).Item("perdida"))) & "</Perdida>"
                XML_Locales = XML_Locales & "<Ganancia>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(ds.Tables(0).Rows(i).Item("ganancia"))) & "</Ganancia>"
                XML_Locales = XML_Locales & "</" & nombre & ">"
            Next
        End If

    End Function

    ''' <summary>
    ''' Builds the same element layout and order as XML_Locales, but from array_locales instead of a
    ''' query. It includes only entries whose calefactado is True, so a project with no heated room
    ''' yields Nothing.
    ''' </summary>
    Private Function XML_Locales2(ByVal tabla As String, ByVal nombre As String) As String

        For i As Integer = 0 To array_locales.Length - 1
            If array_locales(i).calefactado Then
                XML_Locales2 = XML_Locales2 & "<" & nombre & ">"
                XML_Locales2 = XML_Locales2 & "<Local>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.FixNull(array_locales(i).sNombre_local)) & "</Local>"
                XML_Locales2 = XML_Locales2 & "<Local_CTE>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.FixNull(array_locales(i).sNombre_local)) & "</Local_CTE>"
                XML_Locales2 = XML_Locales2 & "<superficie>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(array_locales(i).dSuperficie)) & "</superficie>"
                XML_Locales2 = XML_Locales2 & "<volumen>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(array_locales(i).dVolumen)) & "</volumen>"
                XML_Locales2 = XML_Locales2 & "<demanda>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(array_locales(i).dDemanda)) & "</demanda>"
                XML_Locales2 = XML_Locales2 & "<nombre_emisor>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.FixNull(array_locales(i).sNom_Emisor)) & "</nombre_emisor>"
                XML_Locales2 = XML_Locales2 & "<num_elementos>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(array_locales(i).iNum_elementos)) & "</num_elementos>"
                XML_Locales2 = XML_Locales2 & "<w_emitidos>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(array_locales(i).dW_emitido)) & "</w_emitidos>"
                XML_Locales2 = XML_Locales2 & "<Perdida>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(array_locales(i).dPerdida)) & "</Perdida>"
                XML_Locales2 = XML_Locales2 & "<Ganancia>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(array_locales(i).dGanancia)) & "</Ganancia>"
                XML_Locales2 = XML_Locales2 & "</" & nombre & ">"
            End If
        Next
    End Function

    ''' <summary>
    ''' Collects closures across all rooms, unique by sNombre_cerr. When a name appears more than
    ''' once, the first dKc seen is kept. Example: room 1 with W 0.5 and room 2 with W 0.7 and R 0.3
    ''' give W 0.5 and R 0.3, in that order.
    ''' </summary>
    Private Function XML_Cerramientos(ByVal tabla As String, ByVal nombre As String) As String

        Dim cerramientos(-1) As caract_cerramientos

        Dim ya_guardado As Boolean = False

        For i As Integer = 0 To array_locales.Length - 1
            If array_locales(i).cerramientos IsNot Nothing Then
                For c As Integer = 0 To array_locales(i).cerramientos.Length - 1
                    ya_guardado = False
                    For cc As Integer = 0 To cerramientos.Length - 1
                        If array_locales(i).cerramientos(c).sNombre_cerr = cerramientos(cc).sNombre_cerr Then
                            ya_guardado = True
                        End If
                    Next
                    If ya_guardado = False Then
                        'Redimensionamos el array
                        ReDim Preserve cerramientos(cerramientos.Length)
                        cerramientos(cerramientos.Length - 1).sNombre_cerr = array_locales(i).cerramientos(c).sNombre_cerr
                        cerramientos(cerramientos.Length - 1).dKc = array_locales(i).cerramientos(c).dKc
                    End If
                Next
            End If
        Next i


        ' No query runs in this function; the list is built only from array_locales.
        If cerramientos.Length > 0 Then
            For cc As Integer = 0 To cerramientos.Length - 1
                XML_Cerramientos = XML_Cerramientos & "<" & nombre & ">"
                XML_Cerramientos = XML_Cerramientos & "<cerramiento>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.FixNull(cerramientos(cc).sNombre_cerr)) & "</cerramiento>"
                XML_Cerramientos = XML_Cerramientos & "<Coeficiente>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(cerramientos(cc).dKc)) & "</Coeficiente>"
                XML_Cerramientos = XML_Cerramientos & "</" & nombre & ">"
            Next
        End If

    End Function

    ''' <summary>
    ''' Reads the closures from the table rather than from array_locales. DISTINCT works on the name
    ''' and coefficient pair, so one name stored with two coefficients yields two elements, unlike
    ''' XML_Cerramientos. Rows are ordered by name ascending, and a failed query gives Nothing.
    ''' </summary>
    Private Function XML_CerramientosEmpregados(ByVal tabla As String, ByVal nombre As String) As String
        Dim ds As DataSet
        Dim sql As String

        sql = " Select * from " & tabla
        sql = "SELECT DISTINCT cerramiento, Coeficiente FROM " & tabla & " order by 1 asc"

        ds = acceso_bd_P.ejecuta_consulta_con(sql, error_txt)

        If error_txt = "" Then
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                XML_CerramientosEmpregados = XML_CerramientosEmpregados & "<" & nombre & ">"
                XML_CerramientosEmpregados = XML_CerramientosEmpregados & "<cerramiento>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("cerramiento"))) & "</cerramiento>"
                XML_CerramientosEmpregados = XML_CerramientosEmpregados & "<Coeficiente>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(funciones.funciones.obten_doble(ds.Tables(0).Rows(i).Item("Coeficiente"))) & "</Coeficiente>"
                XML_CerramientosEmpregados = XML_CerramientosEmpregados & "</" & nombre & ">"
            Next
        End If

    End Function

#End Region

End Class
