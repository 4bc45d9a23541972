' Sets up and drives a multi-panel budget form. Two properties keep the PEM and
' remaining-percentage labels in step with their backing fields, and three handlers page through
' the chapter panels in paneles while keeping progressCaracteristicas on the matching 1-based
' step. The Load handler fixes the order of work: it fills paneles, adds three columns to
' Presupuesto_basico and builds the chapter-to-textbox table. It then picks values or percentage
' mode, clears and reloads the inputs, runs the calculations and, in percentage mode, rescales
' from the saved PEM. Change handlers are attached last, so only edits made after loading set the
' shared modificado flag.
Imports System.IO

Partial Public Class Form_Proy_Bas_orzamento
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Setting PEM always rewrites lb_pem, so code that changes the total should go through this
    ''' property rather than _pem, or the label will show a stale figure.
    ''' </summary>
    Public Property PEM() As Double
        Get
            Return _pem
        End Get
        Set(ByVal value As Double)
            _pem = value
            ' The "#.###" pattern shows up to three decimals with no thousands separator, so
            ' 1234.5 is shown as 1234.5 and 1234.56789 as 1234.568.
            lb_pem.Text = Format(_pem, "#.###")


        End Set
    End Property

    ''' <summary>
    ''' Setting the remaining percentage updates its label and toggles the warning, so the warning
    ''' always matches the last value assigned here.
    ''' </summary>
    Public Property PorcentaxeRestante() As Double
        Get
            Return _porcentaxeRestante
        End Get
        Set(ByVal value As Double)
            _porcentaxeRestante = value


            lb_porcentaxe_restante_valor.Text = Format(_porcentaxeRestante, "0.##")
            ' The check is done on the value rounded to two decimals, matching what the label can
            ' show: 0.004 rounds to 0 and hides the warning, while 0.02 or any negative amount
            ' such as -5 keeps it visible.
            If Math.Round(_porcentaxeRestante, 2) = 0 Then
                advertencia_porcentaxe_restante.Visible = False
            Else
                advertencia_porcentaxe_restante.Visible = True
            End If


        End Set
    End Property

    ''' <summary>
    ''' Steps back one chapter panel. At the first panel, index 0, nothing changes, but the progress
    ''' step is still reassigned.
    ''' </summary>
    Private Sub LinkLabelAnt_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelAnt.LinkClicked
        If panel_actual > 0 Then
            panel_actual -= 1
            Dim i As Integer

            ' Hiding every panel before showing one keeps exactly one chapter visible, whatever
            ' state the panels were in.
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        ' progressCaracteristicas counts steps from 1 while panel_actual counts from 0, hence the
        ' +1.
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Mirror of the previous-link handler: it advances only while a later panel exists, so the
    ''' last index is paneles.Length - 1.
    ''' </summary>
    Private Sub LinkLabelSig_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSig.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Maps a click on the progress control to a chapter by splitting its width into PasosTotales
    ''' equal segments. The result is bounded by PasosTotales but used to index paneles, so
    ''' PasosTotales must not exceed paneles.Length.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim locx As Integer = sender.location.x
        Dim ancho As Integer = sender.size.width
        Dim pasosTotales As Integer = progressCaracteristicas.PasosTotales
        ' Example: a 400-pixel-wide control with 4 steps gives segments of 100. Math.Round rounds
        ' halves to even, so a width of 402 gives 100.5, which becomes 100.
        Dim anchoCapitulo As Double = Math.Round((ancho / pasosTotales))
        ' The \ operator does integer division, so a click at X = 250 with 100-pixel segments
        ' gives 2 and opens the third panel.
        Dim resultado As Double = e.X \ anchoCapitulo
        ' Clicks past the last full segment are ignored. With a width of 402 and segments of 100,
        ' X = 401 gives 4, which fails the check, so the current panel stays and only the progress
        ' position is reassigned.
        If resultado < progressCaracteristicas.PasosTotales And resultado >= 0 Then
            panel_actual = resultado
            Dim i As Integer

            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    
    ''' <summary>
    ''' The order of the steps matters. The control arrays must be filled before they are cleared,
    ''' the mode must be known before values are read, the calculations must run after reading, and
    ''' handlers are attached only at the end.
    ''' </summary>
    Private Sub Form_Proyecto_Basico_presupuesto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only four slots are filled here, yet the loops below touch every element of paneles, so
        ' each slot must hold a panel by this point.
        paneles(0) = Pnl_01
        paneles(1) = Pnl_02
        paneles(2) = Pnl_03
        paneles(3) = Pnl_04

        ' Starting at 100 leaves the remaining-percentage warning visible until the loaded or
        ' calculated shares bring it down to zero.
        PorcentaxeRestante = 100

        'Añadimos los campos iva gastos_gen y beneficio_ind
        funciones.funciones.FTabla_inserta_campo_tabla("Presupuesto_basico", "iva", " double", conexion_p)
        funciones.funciones.FTabla_inserta_campo_tabla("Presupuesto_basico", "gastos_gen", " double", conexion_p)
        funciones.funciones.FTabla_inserta_campo_tabla("Presupuesto_basico", "beneficio_ind", " double", conexion_p)

        'Creamos el array que nos permitirá cambiar de capítulo
        Dim i As Integer
        ' Every panel gets the same Top and Left, so they stack in one place and only Visible
        ' decides which chapter is seen.
        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
            paneles(i).Top = 72
            paneles(i).Left = 8

        Next
        paneles(0).Visible = True
        panel_actual = 0


        'Asginamos los controles al array para que sean manejables
        asignar_controles()
        'Inicializamos el array de controles
        cargar_textbox()
        ' The percentage boxes must be registered here, before inicia_valoresPorcentaxe walks
        ' arrayTxtPorcentaxe to clear them.
        asignarArrayTxtPorcentaxe()
        engade_evento()
        deshabilita_todo()
        ' The radio state may already be set by this call. The file check below only runs when it
        ' leaves both options unchecked.
        cargar_valores_radio()

        'Vemos con cual de los dos radiobuton hay que cargar los datos
        If Radio_orzamento_porcentaxes.Checked = False And Radio_orzamento_valores.Checked = False Then
            Dim nom_archivo As String = "datos"

            ' The folder is stored in the shared directorio field, not in a local variable, and is
            ' then combined with ruta_proyecto to build the path checked below.
            directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")


            ' Example: the checked path is ruta_proyecto followed by directorio and \datos.xml. If
            ' that file exists the form opens in values mode; otherwise it opens in percentage
            ' mode.
            If File.Exists(ruta_proyecto & directorio & "\" & nom_archivo & ".xml") = True Then
                Radio_orzamento_valores.Checked = True
            Else
                Radio_orzamento_porcentaxes.Checked = True
            End If
        End If

        ' Both sets of boxes are emptied before leer_xml_datos, so any box the XML does not fill
        ' stays blank instead of keeping designer text.
        inicia_valoresValor()
        inicia_valoresPorcentaxe()
        leer_xml_datos()

        ' cargado is set to True before the calculation calls that follow.
        cargado = True


        'Calcula valor obra construcción
        calcula_valor_edif()

        calcula_valor_urb()

        calcula_valor_cc_ss()

        ' calcula_PEC is called after the building, urbanisation and cc_ss values have been
        ' calculated.
        calcula_PEC()

        ' In percentage mode the chapters are shares of the PEM that was given and saved, not of
        ' the sum of their amounts (shares under 100 % would come back enlarged).
        If Radio_orzamento_porcentaxes.Checked Then
            oAcceso_datos.conexion = conexion_p
            Dim gardado As DataSet = oAcceso_datos.ejecuta_consulta("SELECT pem FROM Presupuesto_basico", error_txt)
            ' AndAlso stops at the first failing test, so the table is only read when the query
            ' reported no error. A missing row, or a pem of zero or less, leaves the values
            ' calculated above untouched.
            If error_txt = "" AndAlso gardado.Tables(0).Rows.Count > 0 AndAlso funciones.funciones.obten_doble(gardado.Tables(0).Rows(0)("pem").ToString) > 0 Then
                ' Assigning through the PEM property also refreshes lb_pem before the shares are
                ' recalculated from it.
                PEM = funciones.funciones.obten_doble(gardado.Tables(0).Rows(0)("pem").ToString)
                CalculaPorcentaxesParticulares()
                ajusta_pem(1)
            End If
        End If

        ' Attaching the change handlers after all loading and calculation means that text set
        ' during Load does not mark the form as modified.
        asigna_eventos(Controls)

        Pnl_05.SendToBack()
    End Sub

    ''' <summary>
    ''' Clears every value box registered by cargar_textbox. If cargar_textbox has not run, the loop
    ''' reaches entries whose textbox field is still unset.
    ''' </summary>
    Private Sub inicia_valoresValor()
        Dim i As Integer
        For i = 0 To array_textbox.Length - 1
            array_textbox(i).textbox.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Same clearing pass for the percentage boxes registered in arrayTxtPorcentaxe.
    ''' </summary>
    Private Sub inicia_valoresPorcentaxe()
        Dim i As Integer
        For i = 0 To arrayTxtPorcentaxe.Length - 1
            arrayTxtPorcentaxe(i).textbox.Text = ""
        Next
    End Sub

    'Esta funcion va safata a safata asignando el evento modificado
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        Dim i As Integer
        For i = 0 To coleccion_controles.Count - 1
            ' The match is on the exact lower-cased full type name, so a control whose type is not
            ' listed, including a subclass of a listed type, gets no handler and its edits do not
            ' set modificado.
            Select Case LCase(coleccion_controles(i).GetType.ToString)
                Case "system.windows.forms.checkbox"
                    Dim objeto As CheckBox
                    objeto = coleccion_controles(i)
                    AddHandler objeto.CheckedChanged, AddressOf evento_modificado
                Case "controles.control_radio_flat"
                    Dim objeto As controles.control_radio_flat
                    objeto = coleccion_controles(i)
                    AddHandler objeto.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.textbox"
                    Dim objeto As TextBox
                    objeto = coleccion_controles(i)
                    AddHandler objeto.TextChanged, AddressOf evento_modificado
                Case "controles.textbox_num"
                    Dim objeto As controles.Textbox_num
                    objeto = coleccion_controles(i)
                    AddHandler objeto.TextChanged, AddressOf evento_modificado
                ' Only these container types are walked recursively (the chapters' boxes sit in
                ' controles.Groupb). Listing "system.windows.forms.panel" twice has no effect.
                Case "system.windows.forms.panel", "system.windows.forms.panel", "system.windows.forms.groupbox", "controles.panelredondeado", "documentos_tortafen.checks", "controles.groupb"
                    ' Recursing into listed containers reaches input controls nested at any depth,
                    ' provided every container on the way is of a listed type.
                    asigna_eventos(coleccion_controles(i).Controls)
                Case "system.windows.forms.radiobutton"
                    Dim objeto As RadioButton
                    objeto = coleccion_controles(i)
                    AddHandler objeto.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.checkedlistbox"
                    Dim objeto As CheckedListBox
                    objeto = coleccion_controles(i)
                    AddHandler objeto.SelectedValueChanged, AddressOf evento_modificado
                Case "system.windows.forms.datetimepicker"
                    Dim objeto As System.Windows.Forms.DateTimePicker
                    objeto = coleccion_controles(i)
                    AddHandler objeto.ValueChanged, AddressOf evento_modificado
            End Select
        Next
    End Sub

    'Esta función deja constancia de que los datos han sufrido modificaciones
    Private Sub evento_modificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This only ever sets the flag. Nothing in this file clears it, so once set it stays True
        ' for the life of the form.
        modificado = True
    End Sub

    ''' <summary>
    ''' Fills array_textbox indices 0 to 63. Each entry links an input box to its description text,
    ''' its chapter name and the two labels that show them. Entries in the same chapter share one
    ''' chapter label.
    ''' </summary>
    Private Sub cargar_textbox()

        array_textbox(0).textbox = tb1
        array_textbox(0).descripcion = "Consolidaciones"
        array_textbox(0).capitulo = "ACTUACIONES PREVIAS"
        array_textbox(0).capitulo_lb = Label6
        array_textbox(0).descripcion_lb = Label7


        array_textbox(1).textbox = tb2
        array_textbox(1).descripcion = "Derribas y demoliciones"
        array_textbox(1).capitulo = "ACTUACIONES PREVIAS"
        array_textbox(1).capitulo_lb = Label6
        array_textbox(1).descripcion_lb = Label3

        array_textbox(2).textbox = tb3
        array_textbox(2).descripcion = "Contenciones"
        array_textbox(2).capitulo = "ACONDICIONAMIENTO Y CIMENTACIONES"
        array_textbox(2).capitulo_lb = Label10
        array_textbox(2).descripcion_lb = Label9

        array_textbox(3).textbox = tb4
        ' This description is read from the label at run time, unlike the others, which are fixed
        ' strings, so it follows whatever text Label8 holds when this runs.
        array_textbox(3).descripcion = Label8.Text
        array_textbox(3).capitulo = "ACONDICIONAMIENTO Y CIMENTACIONES"
        array_textbox(3).capitulo_lb = Label10
        array_textbox(3).descripcion_lb = Label8

        array_textbox(4).textbox = tb5
        array_textbox(4).descripcion = "Movimientos de tierras"
        array_textbox(4).capitulo = "ACONDICIONAMIENTO Y CIMENTACIONES"
        array_textbox(4).capitulo_lb = Label10
        array_textbox(4).descripcion_lb = Label12

        array_textbox(5).textbox = tb6
        array_textbox(5).descripcion = "Pilotes"
        array_textbox(5).capitulo = "ACONDICIONAMIENTO Y CIMENTACIONES"
        array_textbox(5).capitulo_lb = Label10
        array_textbox(5).descripcion_lb = Label11

        array_textbox(6).textbox = tb7
        array_textbox(6).descripcion = "Encepados"
        array_textbox(6).capitulo = "ACONDICIONAMIENTO Y CIMENTACIONES"
        array_textbox(6).capitulo_lb = Label10
        array_textbox(6).descripcion_lb = Label14

        array_textbox(7).textbox = tb8
        array_textbox(7).descripcion = "Superficiales"
        array_textbox(7).capitulo = "ACONDICIONAMIENTO Y CIMENTACIONES"
        array_textbox(7).capitulo_lb = Label10
        array_textbox(7).descripcion_lb = Label13

        array_textbox(8).textbox = tb9
        array_textbox(8).descripcion = "Acero"
        array_textbox(8).capitulo = "ESTRUCTURAS"
        array_textbox(8).capitulo_lb = Label21
        array_textbox(8).descripcion_lb = Label20

        array_textbox(9).textbox = tb10
        array_textbox(9).descripcion = "Encofrados"
        array_textbox(9).capitulo = "ESTRUCTURAS"
        array_textbox(9).capitulo_lb = Label21
        array_textbox(9).descripcion_lb = Label19

        array_textbox(10).textbox = tb11
        array_textbox(10).descripcion = "Fábricas"
        array_textbox(10).capitulo = "ESTRUCTURAS"
        array_textbox(10).capitulo_lb = Label21
        array_textbox(10).descripcion_lb = Label18

        array_textbox(11).textbox = tb12
        array_textbox(11).descripcion = "Hormigón armado"
        array_textbox(11).capitulo = "ESTRUCTURAS"
        array_textbox(11).capitulo_lb = Label21
        array_textbox(11).descripcion_lb = Label17

        array_textbox(12).textbox = tb13
        array_textbox(12).descripcion = "Hormigón prefabricado"
        array_textbox(12).capitulo = "ESTRUCTURAS"
        array_textbox(12).capitulo_lb = Label21
        array_textbox(12).descripcion_lb = Label16

        array_textbox(13).textbox = tb14
        array_textbox(13).descripcion = "Madera"
        array_textbox(13).capitulo = "ESTRUCTURAS"
        array_textbox(13).capitulo_lb = Label21
        array_textbox(13).descripcion_lb = Label15

        array_textbox(14).textbox = tb15
        array_textbox(14).descripcion = "Acristalamiento"
        array_textbox(14).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(14).capitulo_lb = Label26
        array_textbox(14).descripcion_lb = Label25

        array_textbox(15).textbox = tb16
        array_textbox(15).descripcion = "Defensas"
        array_textbox(15).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(15).capitulo_lb = Label26
        array_textbox(15).descripcion_lb = Label24

        array_textbox(16).textbox = tb17
        array_textbox(16).descripcion = "Fábrica"
        array_textbox(16).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(16).capitulo_lb = Label26
        array_textbox(16).descripcion_lb = Label23

        array_textbox(17).textbox = tb18
        array_textbox(17).descripcion = "Prefabricadas"
        array_textbox(17).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(17).capitulo_lb = Label26
        array_textbox(17).descripcion_lb = Label22

        array_textbox(18).textbox = tb19
        array_textbox(18).descripcion = "Biombos. Carpintería"
        array_textbox(18).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(18).capitulo_lb = Label26
        array_textbox(18).descripcion_lb = Label4

        array_textbox(19).textbox = tb20
        array_textbox(19).descripcion = "Puertas. Carpintería"
        array_textbox(19).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(19).capitulo_lb = Label26
        array_textbox(19).descripcion_lb = Label2

        array_textbox(20).textbox = tb21
        array_textbox(20).descripcion = "Acabados"
        array_textbox(20).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(20).capitulo_lb = Label26
        array_textbox(20).descripcion_lb = Label28

        array_textbox(21).textbox = tb22
        array_textbox(21).descripcion = "Tabiques y tableros"
        array_textbox(21).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(21).capitulo_lb = Label26
        array_textbox(21).descripcion_lb = Label27

        array_textbox(22).textbox = tb23
        array_textbox(22).descripcion = "Ventanas. Carpintería"
        array_textbox(22).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(22).capitulo_lb = Label26
        array_textbox(22).descripcion_lb = Label29

        array_textbox(23).textbox = tb24
        array_textbox(23).descripcion = "Audiovisuales"
        array_textbox(23).capitulo = "INSTALACIONES"
        array_textbox(23).capitulo_lb = Label34
        array_textbox(23).descripcion_lb = Label33

        array_textbox(24).textbox = tb25
        array_textbox(24).descripcion = "Climatización"
        array_textbox(24).capitulo = "INSTALACIONES"
        array_textbox(24).capitulo_lb = Label34
        array_textbox(24).descripcion_lb = Label32

        array_textbox(25).textbox = tb26
        array_textbox(25).descripcion = "Electricidad"
        array_textbox(25).capitulo = "INSTALACIONES"
        array_textbox(25).capitulo_lb = Label34
        array_textbox(25).descripcion_lb = Label31

        array_textbox(26).textbox = tb27
        array_textbox(26).descripcion = "Fontanería"
        array_textbox(26).capitulo = "INSTALACIONES"
        array_textbox(26).capitulo_lb = Label34
        array_textbox(26).descripcion_lb = Label30

        array_textbox(27).textbox = tb28
        array_textbox(27).descripcion = "Gas"
        array_textbox(27).capitulo = "INSTALACIONES"
        array_textbox(27).capitulo_lb = Label34
        array_textbox(27).descripcion_lb = Label36

        array_textbox(28).textbox = tb29
        array_textbox(28).descripcion = "Protección"
        array_textbox(28).capitulo = "INSTALACIONES"
        array_textbox(28).capitulo_lb = Label34
        array_textbox(28).descripcion_lb = Label35

        array_textbox(29).textbox = tb30
        array_textbox(29).descripcion = "Salubridad"
        array_textbox(29).capitulo = "INSTALACIONES"
        array_textbox(29).capitulo_lb = Label34
        array_textbox(29).descripcion_lb = Label38

        array_textbox(30).textbox = tb31
        array_textbox(30).descripcion = "Transporte"
        array_textbox(30).capitulo = "INSTALACIONES"
        array_textbox(30).capitulo_lb = Label34
        array_textbox(30).descripcion_lb = Label37

        array_textbox(31).textbox = tb32
        array_textbox(31).descripcion = "Fijas"
        array_textbox(31).capitulo = "ESCALERAS"
        array_textbox(31).capitulo_lb = Label72
        array_textbox(31).descripcion_lb = Label71

        array_textbox(32).textbox = tb33
        array_textbox(32).descripcion = "Plegables"
        array_textbox(32).capitulo = "ESCALERAS"
        array_textbox(32).capitulo_lb = Label72
        array_textbox(32).descripcion_lb = Label70

        array_textbox(33).textbox = tb34
        array_textbox(33).descripcion = "Antifuego"
        array_textbox(33).capitulo = "AISLAMIENTO E IMPERMEABILIZACIÓN"
        array_textbox(33).capitulo_lb = Label60
        array_textbox(33).descripcion_lb = Label69

        array_textbox(34).textbox = tb35
        array_textbox(34).descripcion = "Impermeabilización"
        array_textbox(34).capitulo = "AISLAMIENTO E IMPERMEABILIZACIÓN"
        array_textbox(34).capitulo_lb = Label60
        array_textbox(34).descripcion_lb = Label68

        array_textbox(35).textbox = tb36
        array_textbox(35).descripcion = "Termoacústicos"
        array_textbox(35).capitulo = "AISLAMIENTO E IMPERMEABILIZACIÓN"
        array_textbox(35).capitulo_lb = Label60
        array_textbox(35).descripcion_lb = Label59

        array_textbox(36).textbox = tb37
        array_textbox(36).descripcion = "Azotea"
        array_textbox(36).capitulo = "CUBIERTAS"
        array_textbox(36).capitulo_lb = Label49
        array_textbox(36).descripcion_lb = Label67

        array_textbox(37).textbox = tb38
        array_textbox(37).descripcion = "Lucernarios"
        array_textbox(37).capitulo = "CUBIERTAS"
        array_textbox(37).capitulo_lb = Label49
        array_textbox(37).descripcion_lb = Label66

        array_textbox(38).textbox = tb39
        array_textbox(38).descripcion = "Tejados"
        array_textbox(38).capitulo = "CUBIERTAS"
        array_textbox(38).capitulo_lb = Label49
        array_textbox(38).descripcion_lb = Label65

        array_textbox(39).textbox = tb40
        array_textbox(39).descripcion = "Paramentos"
        array_textbox(39).capitulo = "REVESTIMIENTOS"
        array_textbox(39).capitulo_lb = Label64
        array_textbox(39).descripcion_lb = Label63

        array_textbox(40).textbox = tb41
        array_textbox(40).descripcion = "Suelos y escaleras"
        array_textbox(40).capitulo = "REVESTIMIENTOS"
        array_textbox(40).capitulo_lb = Label64
        array_textbox(40).descripcion_lb = Label62

        array_textbox(41).textbox = tb42
        array_textbox(41).descripcion = "Techos"
        array_textbox(41).capitulo = "REVESTIMIENTOS"
        array_textbox(41).capitulo_lb = Label64
        array_textbox(41).descripcion_lb = Label48

        array_textbox(42).textbox = tb43
        array_textbox(42).descripcion = "Indicadores"
        array_textbox(42).capitulo = "SEÑALIZACIÓN Y EQUIPAMIENTO"
        array_textbox(42).capitulo_lb = Label43
        array_textbox(42).descripcion_lb = Label61

        array_textbox(43).textbox = tb44
        array_textbox(43).descripcion = "Contenciones"
        array_textbox(43).capitulo = "ACONDICINAMIENTO Y CONTENCIONES"
        array_textbox(43).capitulo_lb = Label91
        array_textbox(43).descripcion_lb = Label90

        array_textbox(44).textbox = tb45
        array_textbox(44).descripcion = "Movimientos de tierras"
        array_textbox(44).capitulo = "ACONDICINAMIENTO Y CONTENCIONES"
        array_textbox(44).capitulo_lb = Label91
        array_textbox(44).descripcion_lb = Label89

        array_textbox(45).textbox = tb46
        array_textbox(45).descripcion = "Saneamiento"
        array_textbox(45).capitulo = "ACONDICINAMIENTO Y CONTENCIONES"
        array_textbox(45).capitulo_lb = Label91
        array_textbox(45).descripcion_lb = Label93

        ' The chapter name ESTRUCTURAS also appears at indices 8 to 13 with Label21. Here it uses
        ' Label97, so capitulo text alone does not tell the two groups apart, but capitulo_lb
        ' does.
        array_textbox(46).textbox = tb47
        array_textbox(46).descripcion = "Estructuras de hormigón"
        array_textbox(46).capitulo = "ESTRUCTURAS"
        array_textbox(46).capitulo_lb = Label97
        array_textbox(46).descripcion_lb = Label96

        array_textbox(47).textbox = tb48
        array_textbox(47).descripcion = "Juntas e impermeabilización"
        array_textbox(47).capitulo = "ESTRUCTURAS"
        array_textbox(47).capitulo_lb = Label97
        array_textbox(47).descripcion_lb = Label95

        array_textbox(48).textbox = tb49
        array_textbox(48).descripcion = "Estructuras metálicas"
        array_textbox(48).capitulo = "ESTRUCTURAS"
        array_textbox(48).capitulo_lb = Label97
        array_textbox(48).descripcion_lb = Label94

        array_textbox(49).textbox = tb50
        array_textbox(49).descripcion = "Audiovisuales"
        array_textbox(49).capitulo = "INSTALACIONES"
        array_textbox(49).capitulo_lb = Label101
        array_textbox(49).descripcion_lb = Label100

        array_textbox(50).textbox = tb51
        array_textbox(50).descripcion = "Electricidad"
        array_textbox(50).capitulo = "INSTALACIONES"
        array_textbox(50).capitulo_lb = Label101
        array_textbox(50).descripcion_lb = Label99

        array_textbox(51).textbox = tb52
        array_textbox(51).descripcion = "Abastecimiento"
        array_textbox(51).capitulo = "INSTALACIONES"
        array_textbox(51).capitulo_lb = Label101
        array_textbox(51).descripcion_lb = Label98

        array_textbox(52).textbox = tb53
        array_textbox(52).descripcion = "Saneamiento"
        array_textbox(52).capitulo = "INSTALACIONES"
        array_textbox(52).capitulo_lb = Label101
        array_textbox(52).descripcion_lb = Label102

        array_textbox(53).textbox = tb54
        array_textbox(53).descripcion = "Acondicionamiento del suelo"
        array_textbox(53).capitulo = "JARDINERÍA"
        array_textbox(53).capitulo_lb = Label107
        array_textbox(53).descripcion_lb = Label106

        array_textbox(54).textbox = tb55
        array_textbox(54).descripcion = "Operación de postimplantación"
        array_textbox(54).capitulo = "JARDINERÍA"
        array_textbox(54).capitulo_lb = Label107
        array_textbox(54).descripcion_lb = Label105

        array_textbox(55).textbox = tb56
        array_textbox(55).descripcion = "Plantación"
        array_textbox(55).capitulo = "JARDINERÍA"
        array_textbox(55).capitulo_lb = Label107
        array_textbox(55).descripcion_lb = Label104

        array_textbox(56).textbox = tb57
        array_textbox(56).descripcion = "Formación del cesped"
        array_textbox(56).capitulo = "JARDINERÍA"
        array_textbox(56).capitulo_lb = Label107
        array_textbox(56).descripcion_lb = Label103

        array_textbox(57).textbox = tb58
        array_textbox(57).descripcion = "Peatonales"
        array_textbox(57).capitulo = "FIRMES Y PAVIMENTOS"
        array_textbox(57).capitulo_lb = Label110
        array_textbox(57).descripcion_lb = Label109

        array_textbox(58).textbox = tb59
        array_textbox(58).descripcion = "Viales"
        array_textbox(58).capitulo = "FIRMES Y PAVIMENTOS"
        array_textbox(58).capitulo_lb = Label110
        array_textbox(58).descripcion_lb = Label108

        array_textbox(59).textbox = tb60
        array_textbox(59).descripcion = "Mobiliario urbano"
        array_textbox(59).capitulo = "SEÑALIZACIÓN Y EQUIPAMIENTOS"
        array_textbox(59).capitulo_lb = Label76
        array_textbox(59).descripcion_lb = Label75

        array_textbox(60).textbox = tb61
        array_textbox(60).descripcion = "Señalización y balizamiento"
        array_textbox(60).capitulo = "SEÑALIZACIÓN Y EQUIPAMIENTOS"
        array_textbox(60).capitulo_lb = Label76
        array_textbox(60).descripcion_lb = Label74

        ' tb61_bis takes index 61. From here on, box tbN sits at index N rather than N - 1, so
        ' tb62 is at index 62.
        array_textbox(61).textbox = tb61_bis
        array_textbox(61).descripcion = "Gestion de residuos"
        array_textbox(61).capitulo = "GESTIÓN DE RESIDUOS"
        array_textbox(61).capitulo_lb = lb_tit_gestion_residuos
        array_textbox(61).descripcion_lb = lb_desc_gestion_residuos

        array_textbox(62).textbox = tb62
        array_textbox(62).descripcion = "Control de calidad"
        array_textbox(62).capitulo = "CONTROL DE CALIDAD Y SEGURIDAD Y SALUD"
        array_textbox(62).capitulo_lb = Label125
        array_textbox(62).descripcion_lb = Label122

        ' Index 63 is the last one filled, so array_textbox needs at least 64 elements.
        array_textbox(63).textbox = tb63
        array_textbox(63).descripcion = "Seguridad y salud"
        array_textbox(63).capitulo = "CONTROL DE CALIDAD Y SEGURIDAD Y SALUD"
        array_textbox(63).capitulo_lb = Label125
        array_textbox(63).descripcion_lb = Label123

    End Sub

End Class
