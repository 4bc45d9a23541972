' Backs a waste-management form: it shows an estimated cost read from a project XML file, loads
' project data from the database, and keeps two levels of waste elements in step with their
' on-screen controls. Element controls report check, quantity and volume changes, which are
' written into the oResiduosI or oResiduosII arrays at the index held in the control's Tag. A
' check change also rebuilds that level's list and adds or removes its panel. Panels are chained
' with Poner_Panel and Quitar_Panel into the shared paneles array, and Ir_ao_panel moves to them
' by name. Every user change sets the shared modificado flag.
Imports Tipos_de_datos.Enumeraciones
Imports Tipos_de_datos.Estructuras
Imports controles
Imports Acceso_datos
Imports funciones.funciones
Imports System.IO
Imports OleDb

Partial Public Class frm_LE_Xestion_Residuos
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Holds one waste entry of a level: the element control that edits it, the control that shows
    ''' it once selected, and the XR_elemento record the list controls receive.
    ''' </summary>
    Structure ResiduoNiv
        Dim control1 As Ctrl_Xestion_Residuos_Elemento_MAM
        Dim control2 As Ctrl_XestionResiduos_ElementoSeleccionado
        Dim Residuo As XR_elemento
    End Structure
    ''' <summary>
    ''' Reads the first row of datos.xml in the project's documents folder and copies one cost
    ''' column into lb_EstimacionCoste; if the file is absent, ncont stays 0 and the label is left
    ''' as it was.
    ''' </summary>
    Private Sub leer_xml_datos()
        Dim ds As DataSet
        Dim bExisteCargarTodos As Boolean = False
        Dim cpath As String = ""
        Dim pos As Integer = 0
        Dim ncont As Integer = 0
        Dim aux() As String
        Dim nom_xml As String = "datos"
        Dim tabla_temp As String


        ' The folder is stored in the form-level field directorio, so each call overwrites
        ' whatever value it held before.
        directorio = get_directorio_rtf(21, idiomaToInt(), Me.oConn_Cat, "documentos")
        ds = New DataSet
        If File.Exists(ruta_proxecto & directorio & "\" & nom_xml & ".xml") = True Then
            ds.ReadXml(ruta_proxecto & directorio & "\" & nom_xml & ".xml")
            ' ncont is the number of columns in the first row, so the label is only touched when
            ' that row has at least one value.
            ncont = ds.Tables(0).Rows(0).ItemArray.Length()


        End If

        If ncont > 0 Then
            Try
                ' Any error while reading the column, such as the column not being in the file, is
                ' swallowed and the label keeps its old text.
                lb_EstimacionCoste.Text = ds.Tables(0).Rows(0).Item("Gestion_de_residuosGESTIÓN_DE_RESIDUOSurb").ToString
            Catch ex As Exception

            End Try

        End If


    End Sub
#Region "Control de residuos"

    ''' <summary>
    ''' Fills the _Proyecto fields from the first row of Datos_Proyecto, running the query on
    ''' oConn_P but only when oConn_G is also set.
    ''' </summary>
    Private Sub cargar_datos_proxecto()
        Dim mDT As DataSet
        Dim sError As String
        Dim sSql As String
        Dim iContador As Integer = 0
        If Not Me.oConn_G Is Nothing And Not oConn_P Is Nothing Then

            acceso_bd.conexion = Me.oConn_P
            sSql = "SELECT * FROM Datos_Proyecto"
            mDT = acceso_bd.ejecuta_consulta(sSql, sError)
            ' An empty sError means the query succeeded; on failure, or when the table has no
            ' rows, every _Proyecto field keeps its previous value.
            If sError = "" Then
                If mDT.Tables(0).Rows.Count > 0 Then
                    iContador = CInt(FixNull(mDT.Tables(0).Rows(0).Item("tipo_edificio")))
                    _ProyectoNombre = FixNull(mDT.Tables(0).Rows(0).Item("nombre_proy"))
                    _ProyectoDescripcion = FixNull(mDT.Tables(0).Rows(0).Item("descripcion"))
                    _ProyectoDireccion = FixNull(mDT.Tables(0).Rows(0).Item("direccion"))
                    _ProyectoNumDireccion = FixNull(mDT.Tables(0).Rows(0).Item("numero_direccion"))
                    _ProyectoMunicipio = FixNull(mDT.Tables(0).Rows(0).Item("municipio"))
                    _ProyectoProvincia = FixNull(mDT.Tables(0).Rows(0).Item("provincia"))
                    _ProyectoTipoEdificio = FixNull(mDT.Tables(0).Rows(0).Item("tipo_edificio"))
                End If
            End If
            ' Closes the connection whether or not the query succeeded, but only inside the branch
            ' where both connections exist.
            acceso_bd.cerrar_conexion()
        End If
    End Sub

    ''' <summary>
    ''' A change in either the architect or the client agent list marks the form as modified.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_arquitecto.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse
        modificado = True
    End Sub

    ''' <summary>
    ''' iNivel picks the level array and Tag gives the index into it; for a level other than 1 or 2
    ''' only the modified flag changes. The level list is rebuilt so its panel appears or disappears
    ''' with the selection.
    ''' </summary>
    Private Sub ctrl_MAM_eventoCambioCheck(ByVal ElementoMAM As Ctrl_Xestion_Residuos_Elemento_MAM)
        modificado = True
        Select Case ElementoMAM.iNivel
            Case 1
                oResiduosI(CInt(ElementoMAM.Tag)).Residuo.boolExiste = ElementoMAM.Seleccionado
                coloca_Residuos_NivI()
            Case 2
                oResiduosII(CInt(ElementoMAM.Tag)).Residuo.boolExiste = ElementoMAM.Seleccionado
                coloca_Residuos_NivII()
        End Select
    End Sub
    ''' <summary>
    ''' Only the stored record is updated; unlike a check change, no list or panel is rebuilt.
    ''' </summary>
    Private Sub ctrl_MAM_eventoCambioCantidad(ByVal ElementoMAM As Ctrl_Xestion_Residuos_Elemento_MAM)
        modificado = True
        Select Case ElementoMAM.iNivel
            Case 1
                oResiduosI(CInt(ElementoMAM.Tag)).Residuo.Cantidad = ElementoMAM.Cantidad
            Case 2
                oResiduosII(CInt(ElementoMAM.Tag)).Residuo.Cantidad = ElementoMAM.Cantidad
        End Select
    End Sub
    ''' <summary>
    ''' Same pattern as the quantity change, for the volume value.
    ''' </summary>
    Private Sub ctrl_MAM_eventoCambioVolumen(ByVal ElementoMAM As Ctrl_Xestion_Residuos_Elemento_MAM)
        modificado = True
        Select Case ElementoMAM.iNivel
            Case 1
                oResiduosI(CInt(ElementoMAM.Tag)).Residuo.Volumen = ElementoMAM.Volumen
            Case 2
                oResiduosII(CInt(ElementoMAM.Tag)).Residuo.Volumen = ElementoMAM.Volumen
        End Select
    End Sub
    Private Sub coloca_Residuos_NivI()
        Dim iSeleccionados As Integer = 0
        Dim i As Integer

        Me.Control_XestionResiduos_I.limpiarResiduos()
        For i = 0 To oResiduosI.Length - 1
            If oResiduosI(i).Residuo.boolExiste Then
                Me.Control_XestionResiduos_I.engadeResiduo(oResiduosI(i).Residuo)
                iSeleccionados = iSeleccionados + 1
            End If
        Next

        ' pintamos ou non segundo teña residuos no 1er nivel
        If iSeleccionados > 0 Then
            ' IndexOf returns -1 when the title panel is absent, so "<= 0" re-inserts it after
            ' Panel_06 when it is missing and also when it sits at position 0.
            If Array.IndexOf(paneles, Panel_Titulo_parte_01) <= 0 Then
                Poner_Panel(Panel_Titulo_parte_01, Panel_06)
            End If

            ' Panel_07 always goes right after the title panel, ahead of any level II panel.
            Poner_Panel(Panel_07, Panel_Titulo_parte_01)
            Me.Control_XestionResiduos_I.Seleccionar_o_elemento(0)
        Else
            Quitar_Panel(Panel_07)


        End If



    End Sub
    Private Sub coloca_Residuos_NivII()
        Dim iSeleccionados As Integer = 0
        Dim i As Integer

        Me.Control_XestionResiduos_II.limpiarResiduos()
        For i = 0 To oResiduosII.Length - 1
            If oResiduosII(i).Residuo.boolExiste Then
                Me.Control_XestionResiduos_II.engadeResiduo(oResiduosII(i).Residuo)
                iSeleccionados = iSeleccionados + 1
            End If
        Next

        ' pintamos ou non segundo teña residuos no 2º nivel
        If iSeleccionados > 0 Then
            ' se non está o título do panel, este tamén se amosa
            If Array.IndexOf(paneles, Panel_Titulo_parte_01) <= 0 Then
                Poner_Panel(Panel_Titulo_parte_01, Panel_06)
            End If

            ' se hay un panel anterior a amosar, poñemos este despois
            If Array.IndexOf(paneles, Panel_07) > -1 Then
                ' Without this check, Panel_08 would be anchored to a Panel_07 that is not in
                ' paneles.
                Poner_Panel(Panel_08, Panel_07)
            Else
                'se non hay, pos de primeiras
                Poner_Panel(Panel_08, Panel_Titulo_parte_01)
            End If

            Me.Control_XestionResiduos_II.Seleccionar_o_elemento(0)
        Else
            Quitar_Panel(Panel_08)


        End If

    End Sub
#End Region

    ''' <summary>
    ''' Looks the panel name up among the first PasosTotales entries of paneles, with the last match
    ''' winning, and makes that panel current. Nothing happens if the name is not found or if
    ''' PasosTotales exceeds paneles.Length.
    ''' </summary>
    Public Sub Ir_ao_panel(ByVal nome_panel As String)
        Dim max_elem As Integer
        Dim i As Integer
        Dim id_panel As Integer = -1

        max_elem = Me.progressCaracteristicas.PasosTotales
        If Not Me.paneles Is Nothing Then


            If max_elem <= Me.paneles.Length Then
                For i = 0 To max_elem - 1

                    If Not paneles(i) Is Nothing Then
                        If paneles(i).Name = nome_panel Then
                            id_panel = i
                        End If
                    End If
                Next

                If id_panel > -1 Then
                    Me.panel_actual = id_panel

                    paneles(Me.panel_actual).Visible = True
                    paneles(Me.panel_actual).BringToFront()
                    ' The progress position is 1-based, so a panel found at index 3 shows as step
                    ' 4.
                    Me.progressCaracteristicas.PosicionActual = panel_actual + 1
                    comprobar_lb_siguiente_y_anterior()
                End If
            End If


        End If
    End Sub
    ''' <summary>
    ''' Each handler ties the same-numbered title label from all seven label sets (00 to 06) to one
    ''' target panel.
    ''' </summary>
    Private Sub lb_Titulo_parte_01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Titulo_parte_00_01.Click, lb_Titulo_parte_01_01.Click, lb_Titulo_parte_02_01.Click, lb_Titulo_parte_03_01.Click, lb_Titulo_parte_04_01.Click, lb_Titulo_parte_05_01.Click, lb_Titulo_parte_06_01.Click
        Ir_ao_panel(Me.Panel_02.Name)
    End Sub
    Private Sub lb_Titulo_parte_02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Titulo_parte_00_02.Click, lb_Titulo_parte_01_02.Click, lb_Titulo_parte_02_02.Click, lb_Titulo_parte_03_02.Click, lb_Titulo_parte_04_02.Click, lb_Titulo_parte_05_02.Click, lb_Titulo_parte_06_02.Click
        Ir_ao_panel(Me.Panel_02.Name)
    End Sub
    Private Sub lb_Titulo_parte_03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Titulo_parte_00_03.Click, lb_Titulo_parte_01_03.Click, lb_Titulo_parte_02_03.Click, lb_Titulo_parte_03_03.Click, lb_Titulo_parte_04_03.Click, lb_Titulo_parte_05_03.Click, lb_Titulo_parte_06_03.Click
        Ir_ao_panel(Me.Panel_03.Name)
    End Sub
    Private Sub lb_Titulo_parte_04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Titulo_parte_00_04.Click, lb_Titulo_parte_01_04.Click, lb_Titulo_parte_02_04.Click, lb_Titulo_parte_03_04.Click, lb_Titulo_parte_04_04.Click, lb_Titulo_parte_05_04.Click, lb_Titulo_parte_06_04.Click
        Ir_ao_panel(Me.Panel_04.Name)
    End Sub
    Private Sub lb_Titulo_parte_05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Titulo_parte_00_05.Click, lb_Titulo_parte_01_05.Click, lb_Titulo_parte_02_05.Click, lb_Titulo_parte_03_05.Click, lb_Titulo_parte_04_05.Click, lb_Titulo_parte_05_05.Click, lb_Titulo_parte_06_05.Click
        Ir_ao_panel(Me.Panel_05.Name)
    End Sub
    Private Sub lb_Titulo_parte_06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Titulo_parte_00_06.Click, lb_Titulo_parte_01_06.Click, lb_Titulo_parte_02_06.Click, lb_Titulo_parte_03_06.Click, lb_Titulo_parte_04_06.Click, lb_Titulo_parte_05_06.Click, lb_Titulo_parte_06_06.Click
        ' Labels numbered 06 lead to Panel_07, and labels 07 to 11 lead to the numbered panels
        ' from Panel_09_medidas onward.
        Ir_ao_panel(Me.Panel_07.Name)
    End Sub
    Private Sub lb_Titulo_parte_07_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Titulo_parte_02_07.Click, lb_Titulo_parte_03_07.Click, lb_Titulo_parte_04_07.Click, lb_Titulo_parte_05_07.Click, lb_Titulo_parte_06_07.Click, lb_Titulo_parte_00_07.Click, lb_Titulo_parte_01_07.Click
        Ir_ao_panel(Me.Panel_09_medidas.Name)
    End Sub
    Private Sub lb_Titulo_parte_08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Titulo_parte_02_08.Click, lb_Titulo_parte_03_08.Click, lb_Titulo_parte_04_08.Click, lb_Titulo_parte_05_08.Click, lb_Titulo_parte_06_08.Click, lb_Titulo_parte_00_08.Click, lb_Titulo_parte_01_08.Click
        Ir_ao_panel(Me.Panel_10_lugares.Name)
    End Sub
    Private Sub lb_Titulo_parte_09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Titulo_parte_02_09.Click, lb_Titulo_parte_03_09.Click, lb_Titulo_parte_04_09.Click, lb_Titulo_parte_05_09.Click, lb_Titulo_parte_06_09.Click, lb_Titulo_parte_00_09.Click, lb_Titulo_parte_01_09.Click
        Ir_ao_panel(Me.Panel_11_estimacion.Name)
    End Sub
    Private Sub lb_Titulo_parte_10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Titulo_parte_02_10.Click, lb_Titulo_parte_03_10.Click, lb_Titulo_parte_04_10.Click, lb_Titulo_parte_05_10.Click, lb_Titulo_parte_06_10.Click, lb_Titulo_parte_00_10.Click, lb_Titulo_parte_01_10.Click
        Ir_ao_panel(Me.Panel_12_financiacion.Name)
    End Sub
    Private Sub lb_Titulo_parte_11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Titulo_parte_02_11.Click, lb_Titulo_parte_03_11.Click, lb_Titulo_parte_04_11.Click, lb_Titulo_parte_05_11.Click, lb_Titulo_parte_06_11.Click, lb_Titulo_parte_00_11.Click, lb_Titulo_parte_01_11.Click
        Ir_ao_panel(Me.Panel_13_procedimiento.Name)
    End Sub


    ''' <summary>
    ''' Runs on both check and uncheck. Checking inserts Panel_01 after Panel_aplicacion1 and, when
    ''' attendance is selected, the full chain. Unchecking removes every panel, including the
    ''' waste-level panels.
    ''' </summary>
    Private Sub Radio_Aplicacion_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_Aplicacion_Si.CheckedChanged
        modificado = True
        If Radio_Aplicacion_Si.Checked Then

            Poner_Panel(Panel_01, Panel_aplicacion1)

            If Radio_01_asistencia.Checked Then
                ' Each call anchors on the panel placed by the previous call, so the order of
                ' these lines sets the page order and must be kept.
                Poner_Panel(Panel_agentes, Panel_01)
                Poner_Panel(Panel_Titulo_parte_00, Panel_agentes)
                Poner_Panel(Panel_02, Panel_Titulo_parte_00)
                Poner_Panel(Panel_03, Panel_02)
                Poner_Panel(Panel_04, Panel_03)
                Poner_Panel(Panel_05, Panel_04)
                Poner_Panel(Panel_06, Panel_05)
                ' Panel_Titulo_parte_02 follows Panel_06 directly. The waste title and level
                ' panels are later inserted between them by the two coloca calls.
                Poner_Panel(Panel_Titulo_parte_02, Panel_06)
                Poner_Panel(Panel_09_medidas, Panel_Titulo_parte_02)
                Poner_Panel(Panel_Titulo_parte_03, Panel_09_medidas)
                Poner_Panel(Panel_10_lugares, Panel_Titulo_parte_03)
                Poner_Panel(Panel_Titulo_parte_04, Panel_10_lugares)
                Poner_Panel(Panel_11_estimacion, Panel_Titulo_parte_04)
                Poner_Panel(Panel_Titulo_parte_05, Panel_11_estimacion)
                Poner_Panel(Panel_12_financiacion, Panel_Titulo_parte_05)
                Poner_Panel(Panel_Titulo_parte_06, Panel_12_financiacion)
                Poner_Panel(Panel_13_procedimiento, Panel_Titulo_parte_06)
                coloca_Residuos_NivI()
                coloca_Residuos_NivII()

            End If

        Else
            Quitar_Panel(Panel_01)
            Quitar_Panel(Panel_agentes)
            Quitar_Panel(Panel_Titulo_parte_00)
            Quitar_Panel(Panel_02)
            Quitar_Panel(Panel_03)
            Quitar_Panel(Panel_04)
            Quitar_Panel(Panel_05)
            Quitar_Panel(Panel_06)
            Quitar_Panel(Panel_Titulo_parte_01)
            Quitar_Panel(Panel_07)
            Quitar_Panel(Panel_08)
            Quitar_Panel(Panel_09_medidas)
            Quitar_Panel(Panel_10_lugares)
            Quitar_Panel(Panel_11_estimacion)
            Quitar_Panel(Panel_12_financiacion)
            Quitar_Panel(Panel_13_procedimiento)
            Quitar_Panel(Panel_Titulo_parte_02)
            Quitar_Panel(Panel_Titulo_parte_03)
            Quitar_Panel(Panel_Titulo_parte_04)
            Quitar_Panel(Panel_Titulo_parte_05)
            Quitar_Panel(Panel_Titulo_parte_06)
        End If
    End Sub


    ''' <summary>
    ''' Has an event-handler signature but no Handles clause; it rereads the XML to refresh the cost
    ''' estimate label.
    ''' </summary>
    Private Sub valores_orzamento(ByVal sender As Object, ByVal e As System.EventArgs)

        leer_xml_datos()
    End Sub

    ''' <summary>
    ''' Delegate signatures for handlers that receive a chapter number or a menu string.
    ''' </summary>
    Public Delegate Sub eventoControlCapituloEventHandler(ByVal iCapitulo As Integer)
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
End Class
