' Edits a list of storage-room records, showing one record at a time in text boxes, yes/no combo
' boxes and five fraction sub-controls, and writing every edit straight back into the shared
' `_elementos.Almacens` array at index `_posicion_control_actual`. Records arrive through the
' `Almacens` setter or `Engadir_elemento`, which append, select and load each one into the
' widgets. While `_cargando_datos` is True, widget change handlers still write values back but do
' not mark the control modified, so loading never raises `Evento_modificouse`. Setting `Ocupacion`
' recomputes `dSUt_HS` for every record, and `Comprobar_advertencias` shows or hides warning
' controls for the displayed record.
Imports Tipos_de_datos
Imports Idiomas.IdiomasUtilidades
Public Class Control_almacens
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Raised only by the `Modificado` setter when it is set to True, which outside loading happens
    ''' after each user edit through `Marcar_modificado`.
    ''' </summary>
    Public Event Evento_modificouse(ByVal c As Control_almacens)
    Public Event Evento_cambiou_os_datos_do_elemento_seleccionado(ByVal c As Control_almacens)
    ''' <summary>
    ''' Base name of the embedded RTF resource; `Cargar_idioma_informacion` appends the
    ''' language-specific RTF extension to it.
    ''' </summary>
    Private C_RTF_INFO_01 As String = "DB_HS2_Almacens_01"

    ''' <summary>
    ''' Backing store shared by every handler below; each edit is written into `Almacens` at
    ''' `_posicion_control_actual`.
    ''' </summary>
    Dim _elementos As Tipos_de_datos.Estructuras.Item_almacens
    Public Property Almacens() As Tipos_de_datos.Estructuras.Item_almacens
        Get
            Return _elementos
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.Item_almacens)
            ' Raising the loading flag keeps change events fired while widgets are filled from
            ' marking the control modified.
            _cargando_datos = True

            ' Resets the append counter so the first `Engadir_elemento` call redimensions the
            ' array from scratch instead of preserving old entries.
            _num_elementos = -1
            _elementos = value

            If Not (_elementos.Almacens Is Nothing) Then
                If _elementos.Almacens.Length > 0 Then
                    Dim I As Integer
                    ' VB evaluates the For bound once, so the loop uses the incoming length even
                    ' though `Engadir_elemento` redimensions `_elementos.Almacens` on every pass.
                    For I = 0 To _elementos.Almacens.Length - 1
                        Engadir_elemento(value.Almacens(I))
                    Next 'For I = 0 To _elementos.Almacens.Length - 1

                End If
            End If

            _cargando_datos = False
        End Set

    End Property
    ''' <summary>
    ''' Index of the last appended record; -1 means none yet, and `Engadir_elemento` increments it
    ''' before using it as the new upper bound.
    ''' </summary>
    Dim _num_elementos As Integer = -1
    ''' <summary>
    ''' Set together with `_posicion_control_actual` by `Engadir_elemento`; `Elemento_seleccionado`
    ''' only tests it against -1.
    ''' </summary>
    Dim _posicion_elemento_seleccionado As Integer = -1
    ''' <summary>
    ''' Index of the record currently shown in the widgets; every handler checks it is within the
    ''' array bounds before writing.
    ''' </summary>
    Dim _posicion_control_actual As Integer = -1
    ''' <summary>
    ''' Starts True and is set to False by the first `Engadir_elemento` call.
    ''' </summary>
    Dim _vacio As Boolean = True
    Dim _idioma As Idiomas.IdiomasUtilidades.Idiomas

    Dim _mostrar_elementos As Boolean = False
    Dim _modificado As Boolean = False
    ''' <summary>
    ''' Starts True so that change events fired inside `InitializeComponent` (field initializers run
    ''' before the constructor body) cannot mark the control modified; `New` clears it afterwards.
    ''' </summary>
    Dim _cargando_datos As Boolean = True
    Dim _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipos_de_datos.Enumerados.Tipo_de_obras.Obra_nova

    ''' <summary>
    ''' Setting True raises `Evento_modificouse`; setting False only clears the flag and raises
    ''' nothing.
    ''' </summary>
    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
            If value = True Then
                RaiseEvent Evento_modificouse(Me)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Storing the language also reloads the information RTF, and `mostrar_info` later uses the
    ''' stored value to pick resource extensions and titles.
    ''' </summary>
    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = value
            Cargar_idioma_informacion(value)

        End Set
    End Property


    Public Property Tipo_de_obra() As Tipos_de_datos.Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal value As Tipos_de_datos.Enumerados.Tipo_de_obras)
            _tipo_de_obra = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the record at `_posicion_control_actual` whenever `_posicion_elemento_seleccionado`
    ''' is above -1, and Nothing otherwise; `Engadir_elemento` sets both indexes to the same value.
    ''' </summary>
    Public ReadOnly Property Elemento_seleccionado() As Tipos_de_datos.Estructuras.Item_almacen
        Get
            If _posicion_elemento_seleccionado > -1 Then
                Return _elementos.Almacens(_posicion_control_actual)
            Else
                Return Nothing
            End If

        End Get
    End Property

    Public ReadOnly Property Posicion_elemento_seleccionado() As Integer
        Get
            Return _posicion_elemento_seleccionado
        End Get

    End Property

    Public ReadOnly Property Vacio() As Boolean
        Get
            Return _vacio
        End Get

    End Property

    Dim _dOcupacion As Double
    ''' <summary>
    ''' Multiplier used by `Calcular_SUt_HS`; setting it recomputes `dSUt_HS` for all records, not
    ''' just the displayed one.
    ''' </summary>
    Public Property Ocupacion() As Double

        Get
            Return _dOcupacion
        End Get
        Set(ByVal value As Double)
            _dOcupacion = value

            Actualizar_almacens_en_funcion_da_ocupacion()
        End Set
    End Property

    ''' <summary>
    ''' `InitializeComponent` runs while `_cargando_datos` is still True from its initializer;
    ''' clearing it afterwards lets later user edits mark the control modified.
    ''' </summary>
    Public Sub New()

        ' Esta chamada é necesaria para o deseñador.
        InitializeComponent()
        _cargando_datos = False
        ' Engada calquera inicialización despois da chamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Builds a default record: two pairs of enum and text answers kept in step, an optional name,
    ''' and five checked fractions whose `dSU` is zero. `dSUt_HS` therefore computes to 0 until a
    ''' fraction's `dSU` changes.
    ''' </summary>
    Public Function Get_elemento_valeiro(Optional ByVal nome As String = "") As Tipos_de_datos.Estructuras.Item_almacen
        Dim resultado As New Tipos_de_datos.Estructuras.Item_almacen
        resultado.dSUt_HS = 0#
        resultado.dSUt_P = 0#

        resultado.ePreg_01 = Enumerados.Tipo_de_dato_SI_NON.No
        resultado.ePreg_01_01 = Enumerados.Tipo_de_dato_SI_NON.Si
        resultado.ePreg_02 = Enumerados.Tipo_de_dato_SI_NON.Si
        resultado.ePreg_03 = Enumerados.Tipo_de_dato_SI_NON.No
        resultado.ePreg_03_01 = Enumerados.Tipo_de_dato_SI_NON.Si
        resultado.ePreg_04 = Enumerados.Tipo_de_dato_SI_NON.Si
        resultado.ePreg_05 = Enumerados.Tipo_de_dato_SI_NON.Si

        resultado.iPosicion = 0
        resultado.sNome_almacen = nome
        resultado.sPreg_01 = "No"
        resultado.sPreg_01_01 = "Si"
        resultado.sPreg_02 = "Si"
        resultado.sPreg_03 = "No"
        resultado.sPreg_03_01 = "Si"
        resultado.sPreg_04 = "Si"
        resultado.sPreg_05 = "Si"

        resultado.sSituacion = ""

        ' Exactly five fractions (indices 0 to 4) are created, matching the five fixed indexes
        ' `Engadir_elemento` and `Cargar_os_datos_dun_elemento` address.
        resultado.vFraccions.Fraccions = New Tipos_de_datos.Estructuras.Item_fraccion(4) {}

        resultado.vFraccions.Fraccions(0).sNome_fraccion = "Papel / cartón"
        resultado.vFraccions.Fraccions(0).iPosicion = 0
        resultado.vFraccions.Fraccions(0).bCheckeado = True
        resultado.vFraccions.Fraccions(0).dCf = 0.0R
        resultado.vFraccions.Fraccions(0).dGf = 1.55R
        resultado.vFraccions.Fraccions(0).dMf = 1.0R
        resultado.vFraccions.Fraccions(0).dSU = 0.0R
        resultado.vFraccions.Fraccions(0).dTf = 7.0R
        ' The record index is overwritten by `Engadir_elemento` once the record is appended.
        resultado.vFraccions.Fraccions(0).iPosicion_almacen = 0

        resultado.vFraccions.Fraccions(1).sNome_fraccion = "Envases ligeros"
        resultado.vFraccions.Fraccions(1).iPosicion = 1
        resultado.vFraccions.Fraccions(1).bCheckeado = True
        resultado.vFraccions.Fraccions(1).dCf = 0.0R
        resultado.vFraccions.Fraccions(1).dGf = 8.4R
        resultado.vFraccions.Fraccions(1).dMf = 1.0R
        resultado.vFraccions.Fraccions(1).dSU = 0.0R
        resultado.vFraccions.Fraccions(1).dTf = 2.0R
        resultado.vFraccions.Fraccions(1).iPosicion_almacen = 0

        resultado.vFraccions.Fraccions(2).sNome_fraccion = "Materia orgánica"
        resultado.vFraccions.Fraccions(2).iPosicion = 2
        resultado.vFraccions.Fraccions(2).bCheckeado = True
        resultado.vFraccions.Fraccions(2).dCf = 0.0R
        resultado.vFraccions.Fraccions(2).dGf = 1.5R
        resultado.vFraccions.Fraccions(2).dMf = 1.0R
        resultado.vFraccions.Fraccions(2).dSU = 0.0R
        resultado.vFraccions.Fraccions(2).dTf = 1.0R
        resultado.vFraccions.Fraccions(2).iPosicion_almacen = 0

        resultado.vFraccions.Fraccions(3).sNome_fraccion = "Vidrio"
        resultado.vFraccions.Fraccions(3).iPosicion = 3
        resultado.vFraccions.Fraccions(3).bCheckeado = True
        resultado.vFraccions.Fraccions(3).dCf = 0.0R
        resultado.vFraccions.Fraccions(3).dGf = 0.48R
        resultado.vFraccions.Fraccions(3).dMf = 1.0R
        resultado.vFraccions.Fraccions(3).dSU = 0.0R
        resultado.vFraccions.Fraccions(3).dTf = 7.0R
        resultado.vFraccions.Fraccions(3).iPosicion_almacen = 0

        resultado.vFraccions.Fraccions(4).sNome_fraccion = "Varios"
        resultado.vFraccions.Fraccions(4).iPosicion = 4
        resultado.vFraccions.Fraccions(4).bCheckeado = True
        resultado.vFraccions.Fraccions(4).dCf = 0.0R
        resultado.vFraccions.Fraccions(4).dGf = 1.5R
        resultado.vFraccions.Fraccions(4).dMf = 4.0R
        resultado.vFraccions.Fraccions(4).dSU = 0.0R
        resultado.vFraccions.Fraccions(4).dTf = 7.0R
        resultado.vFraccions.Fraccions(4).iPosicion_almacen = 0

        Return resultado
    End Function

    ''' <summary>
    ''' Appends a record, makes it current and selected, and loads it into the widgets. The record
    ''' must carry at least five fractions, since indices 0 to 4 are written directly.
    ''' </summary>
    Public Sub Engadir_elemento(ByVal e As Tipos_de_datos.Estructuras.Item_almacen)
        _num_elementos = _num_elementos + 1
        ' On the first add the array is created fresh with one slot; later adds grow it by one and
        ' keep the existing records.
        If _num_elementos = 0 Then
            ReDim _elementos.Almacens(_num_elementos)
            e.iPosicion = _num_elementos
        Else
            ReDim Preserve _elementos.Almacens(_num_elementos)
            e.iPosicion = _num_elementos
        End If

        _elementos.Almacens(_num_elementos) = e
        _vacio = False
        ' All three selection indexes move to the new record, so subsequent widget edits land on
        ' it. For example, the third add sets all three to 2.
        _elementos.Posicion_almacen_seleccionado = _num_elementos
        _posicion_control_actual = _num_elementos
        _posicion_elemento_seleccionado = _num_elementos
        _elementos.Almacens(_num_elementos).iPosicion = _num_elementos
        ' Stamps each fraction with its owning record's index so the fractions stay consistent
        ' with the record's `iPosicion`.
        _elementos.Almacens(_num_elementos).vFraccions.Fraccions(0).iPosicion_almacen = _num_elementos
        _elementos.Almacens(_num_elementos).vFraccions.Fraccions(1).iPosicion_almacen = _num_elementos
        _elementos.Almacens(_num_elementos).vFraccions.Fraccions(2).iPosicion_almacen = _num_elementos
        _elementos.Almacens(_num_elementos).vFraccions.Fraccions(3).iPosicion_almacen = _num_elementos
        _elementos.Almacens(_num_elementos).vFraccions.Fraccions(4).iPosicion_almacen = _num_elementos

        ' Loading sets combo indexes and text, which fires the change handlers; they write the
        ' same values back into the new current record.
        Cargar_os_datos_dun_elemento(_elementos.Almacens(_num_elementos))

    End Sub

    ''' <summary>
    ''' Resource name is `C_RTF_INFO_01` plus the language's RTF extension; the RTF stays open in
    ''' `Control_informacion` until closed.
    ''' </summary>
    Private Sub Cargar_idioma_informacion(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim Mensaxe As String = ""
        Dim Sarquivo As IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_INFO_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion.Cargar_RTF(Sarquivo, RichTextBoxStreamType.RichText, Mensaxe, "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub


#Region "Datos"


    ''' <summary>
    ''' Fills every widget from one record. `ByRef` passes the array element itself rather than a
    ''' copy.
    ''' </summary>
    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Tipos_de_datos.Estructuras.Item_almacen)
        Dim p As Integer = e.iPosicion
        ' The previous flag value is saved and restored, so a call made during the `Almacens`
        ' setter leaves the setter's True in place, and a standalone call returns to False.
        Dim Cargando_datos_ant As Boolean = _cargando_datos

        _cargando_datos = True

        Txt_Nome_almacen.Text = e.sNome_almacen
        Txt_situacion_almacen.Text = e.sSituacion

        ' The format keeps at least one integer digit and up to four decimals, dropping the
        ' separator when none remain. For example, 6.4 shows as "6,4" under a comma-decimal
        ' culture, and 3 shows as "3".
        Lbl_SUt_HS.Text = Format(e.dSUt_HS, "############0.####")
        Txt_SUt_P.Text = Format(e.dSUt_P, "############0.####")

        ' Each assignment fires that combo's `SelectedIndexChanged`, which writes the index back
        ' and enables or disables dependent combos.
        Ccf_P_01.SelectedIndex = e.ePreg_01
        Ccf_P_01_01.SelectedIndex = e.ePreg_01_01
        Ccf_P_02.SelectedIndex = e.ePreg_02
        Ccf_P_03.SelectedIndex = e.ePreg_03
        Ccf_P_03_01.SelectedIndex = e.ePreg_03_01
        Ccf_P_04.SelectedIndex = e.ePreg_04
        Ccf_P_05.SelectedIndex = e.ePreg_05

        Control_fraccion_item_01.Fraccion = e.vFraccions.Fraccions(0)
        Control_fraccion_item_02.Fraccion = e.vFraccions.Fraccions(1)
        Control_fraccion_item_03.Fraccion = e.vFraccions.Fraccions(2)
        Control_fraccion_item_04.Fraccion = e.vFraccions.Fraccions(3)
        Control_fraccion_item_05.Fraccion = e.vFraccions.Fraccions(4)

        ' Called once more after all combos are set, because the checks made inside the earlier
        ' handlers could read a dependent combo that had not been loaded yet.
        Comprobar_advertencias()

        _cargando_datos = Cargando_datos_ant

    End Sub

    ''' <summary>
    ''' Recomputes every record for the new occupancy but refreshes the label only for the displayed
    ''' record; that label change in turn re-runs the warning checks.
    ''' </summary>
    Private Sub Actualizar_almacens_en_funcion_da_ocupacion()
        If Not _elementos.Almacens Is Nothing Then
            Dim I As Integer
            For I = 0 To _elementos.Almacens.Length - 1
                Calcular_SUt_HS(I)
            Next

            ' Guards against an index of -1 or one past the end when no record is displayed.
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.Almacens.Length Then
                Lbl_SUt_HS.Text = Format(_elementos.Almacens(_posicion_control_actual).dSUt_HS, "############0.####")
            End If
        End If 'If Not _elementos.Almacens Is Nothing Then

    End Sub

    ''' <summary>
    ''' Stores the recomputed total in the record at index `p`, and does nothing for a missing array
    ''' or an out-of-range index.
    ''' </summary>
    Private Sub Calcular_SUt_HS(ByVal p As Integer)
        If Not _elementos.Almacens Is Nothing Then
            If p > -1 And p < _elementos.Almacens.Length Then
                'calcula o valor do almacen p
                _elementos.Almacens(p).dSUt_HS = Calcular_SUt_HS(_elementos.Almacens(p))
            End If
        End If 'If Not _elementos.Almacens Is Nothing Then
    End Sub

    ''' <summary>
    ''' Sums `dSU` over checked fractions only and scales the sum by 0.8 times `_dOcupacion`. For
    ''' example, checked `dSU` values 1.0, 0.5 and 0.5 plus an unchecked 2.0 give a sum of 2.0, and
    ''' with `Ocupacion` 4 the result is 0.8 * 4 * 2.0 = 6.4. A record with no fraction array yields
    ''' 0.
    ''' </summary>
    Private Function Calcular_SUt_HS(ByRef a As Tipos_de_datos.Estructuras.Item_almacen) As Double
        Dim resultado As Double = 0.0R

        If Not a.vFraccions.Fraccions Is Nothing Then



            Dim f As Tipos_de_datos.Estructuras.Item_fraccion
            For Each f In a.vFraccions.Fraccions
                If f.bCheckeado Then
                    resultado = resultado + f.dSU
                End If
            Next
            resultado = 0.8 * _dOcupacion * resultado

        End If
        Return resultado
    End Function

    ''' <summary>
    ''' Any refresh of the computed total, whether from occupancy or from a fraction edit,
    ''' re-evaluates the warnings.
    ''' </summary>
    Private Sub Lbl_SUt_HS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl_SUt_HS.TextChanged
        Comprobar_advertencias()
    End Sub

    ''' <summary>
    ''' Parses the typed area into the current record and marks the control modified; the warnings
    ''' are re-evaluated even when no record is current.
    ''' </summary>
    Private Sub Txt_SUt_P_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_SUt_P.TextChanged
        If Not _elementos.Almacens Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.Almacens.Length Then
                Try
                    ' Dots become commas before parsing with the current culture, so "12.5" and
                    ' "12,5" both read as 12.5 under a comma-decimal culture.
                    _elementos.Almacens(_posicion_control_actual).dSUt_P = Double.Parse(Txt_SUt_P.Text.Replace(".", ","))
                Catch ex As Exception
                    ' On a parse failure the box is reset to the last stored value. This re-enters
                    ' the handler, which then parses the restored text successfully.
                    Txt_SUt_P.Text = Format(_elementos.Almacens(_posicion_control_actual).dSUt_P, "############0.####")
                End Try
                ' Reached on both success and failure, and suppressed only while loading.
                Marcar_modificado()
            End If
        End If
        Comprobar_advertencias()
    End Sub

    ''' <summary>
    ''' Toggles the warning controls for the displayed record and leaves them unchanged when no
    ''' record is current.
    ''' </summary>
    Private Sub Comprobar_advertencias()
        Dim advertencia As String = ""

        If Not _elementos.Almacens Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.Almacens.Length Then
                Dim t As Tipos_de_datos.Estructuras.Item_almacen
                t = _elementos.Almacens(_posicion_control_actual)

                ' Strict comparison: with a computed 6.4 and a project value of 5 the warning
                ' shows, while equal values hide it.
                If t.dSUt_HS > t.dSUt_P Then

                    advertencia = advertencia & Control_advertencia_F_01.mensaxe
                    Control_advertencia_F_01.mensaxe = "ADVERTENCIA: " & Chr(34) & "La superficie útil del proyecto no puede ser inferior a la calculada según el DB-HS" & Chr(34) & "."
                    Control_advertencia_F_01.Visible = True
                Else
                    Control_advertencia_F_01.Visible = False
                End If

                ' Shown only for one combination of the main question and its sub-question, index
                ' 0 on `Ccf_P_01` and index 1 on `Ccf_P_01_01`; the same pattern applies to
                ' `Ccf_P_03` and `Ccf_P_03_01` below.
                If Ccf_P_01.SelectedIndex = 0 And Ccf_P_01_01.SelectedIndex = 1 Then
                    Control_advertencia_P_01.Visible = True

                    If advertencia = "" Then
                        advertencia = advertencia & Control_advertencia_P_01.mensaxe
                    Else
                        advertencia = advertencia & Environment.NewLine & Control_advertencia_P_01.mensaxe

                    End If
                Else
                    Control_advertencia_P_01.Visible = False
                End If

                ' These single questions warn whenever index 1 is chosen.
                If Ccf_P_02.SelectedIndex = 1 Then
                    Control_advertencia_P_02.Visible = True
                    If advertencia = "" Then
                        advertencia = advertencia & Control_advertencia_P_02.mensaxe
                    Else
                        advertencia = advertencia & Environment.NewLine & Control_advertencia_P_02.mensaxe

                    End If

                Else
                    Control_advertencia_P_02.Visible = False
                End If

                If Ccf_P_03.SelectedIndex = 0 And Ccf_P_03_01.SelectedIndex = 1 Then
                    Control_advertencia_P_03.Visible = True
                    If advertencia = "" Then
                        advertencia = advertencia & Control_advertencia_P_03.mensaxe
                    Else
                        advertencia = advertencia & Environment.NewLine & Control_advertencia_P_03.mensaxe

                    End If

                Else
                    Control_advertencia_P_03.Visible = False
                End If

                If Ccf_P_04.SelectedIndex = 1 Then
                    Control_advertencia_P_04.Visible = True
                    If advertencia = "" Then
                        advertencia = advertencia & Control_advertencia_P_04.mensaxe
                    Else
                        advertencia = advertencia & Environment.NewLine & Control_advertencia_P_04.mensaxe

                    End If

                Else
                    Control_advertencia_P_04.Visible = False
                End If


                If Ccf_P_05.SelectedIndex = 1 Then
                    Control_advertencia_P_05.Visible = True
                    If advertencia = "" Then
                        advertencia = advertencia & Control_advertencia_P_05.mensaxe
                    Else
                        advertencia = advertencia & Environment.NewLine & Control_advertencia_P_05.mensaxe

                    End If

                Else
                    Control_advertencia_P_05.Visible = False
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' The single gate between widget edits and `Evento_modificouse`; it stays silent while
    ''' `_cargando_datos` is True.
    ''' </summary>
    Private Sub Marcar_modificado()
        If _cargando_datos = False Then
            Me.Modificado = True
        End If
    End Sub

    ''' <summary>
    ''' Stores both the index and the displayed text of the answer, so the enum and string fields of
    ''' the record stay paired.
    ''' </summary>
    Private Sub Ccf_P_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P_01.SelectedIndexChanged
        If Not _elementos.Almacens Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.Almacens.Length Then
                _elementos.Almacens(_posicion_control_actual).ePreg_01 = Ccf_P_01.SelectedIndex
                _elementos.Almacens(_posicion_control_actual).sPreg_01 = Ccf_P_01.SelectedItem

                ' The sub-question combo is editable only while index 0 is chosen; disabling it
                ' keeps its stored value unchanged.
                If Ccf_P_01.SelectedIndex = 0 Then
                    Ccf_P_01_01.Enabled = True
                Else
                    Ccf_P_01_01.Enabled = False
                End If

                Comprobar_advertencias()
                Marcar_modificado()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same write-back pattern as the main question: both the index and the text go into the
    ''' current record, then warnings and the modified flag are updated.
    ''' </summary>
    Private Sub Ccf_P_01_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P_01_01.SelectedIndexChanged
        If Not _elementos.Almacens Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.Almacens.Length Then
                _elementos.Almacens(_posicion_control_actual).ePreg_01_01 = Ccf_P_01_01.SelectedIndex
                _elementos.Almacens(_posicion_control_actual).sPreg_01_01 = Ccf_P_01_01.SelectedItem
                Comprobar_advertencias()
                Marcar_modificado()

            End If
        End If
    End Sub

    Private Sub Ccf_P_02_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P_02.SelectedIndexChanged
        If Not _elementos.Almacens Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.Almacens.Length Then
                _elementos.Almacens(_posicion_control_actual).ePreg_02 = Ccf_P_02.SelectedIndex
                _elementos.Almacens(_posicion_control_actual).sPreg_02 = Ccf_P_02.SelectedItem
                Comprobar_advertencias()
                Marcar_modificado()
            End If
        End If
    End Sub

    Private Sub Ccf_P_03_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P_03.SelectedIndexChanged
        If Not _elementos.Almacens Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.Almacens.Length Then
                _elementos.Almacens(_posicion_control_actual).ePreg_03 = Ccf_P_03.SelectedIndex
                _elementos.Almacens(_posicion_control_actual).sPreg_03 = Ccf_P_03.SelectedItem
                If Ccf_P_03.SelectedIndex = 0 Then
                    Ccf_P_03_01.Enabled = True
                Else
                    Ccf_P_03_01.Enabled = False
                End If
                Comprobar_advertencias()

                Marcar_modificado()
            End If
        End If
    End Sub

    Private Sub Ccf_P_03_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P_03_01.SelectedIndexChanged
        If Not _elementos.Almacens Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.Almacens.Length Then
                _elementos.Almacens(_posicion_control_actual).ePreg_03_01 = Ccf_P_03_01.SelectedIndex
                _elementos.Almacens(_posicion_control_actual).sPreg_03_01 = Ccf_P_03_01.SelectedItem
                Comprobar_advertencias()
                Marcar_modificado()

            End If
        End If
    End Sub

    Private Sub Ccf_P_04_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P_04.SelectedIndexChanged
        If Not _elementos.Almacens Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.Almacens.Length Then
                _elementos.Almacens(_posicion_control_actual).ePreg_04 = Ccf_P_04.SelectedIndex
                _elementos.Almacens(_posicion_control_actual).sPreg_04 = Ccf_P_04.SelectedItem
                Comprobar_advertencias()
                Marcar_modificado()
            End If
        End If
    End Sub

    Private Sub Ccf_P_05_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P_05.SelectedIndexChanged
        If Not _elementos.Almacens Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.Almacens.Length Then
                _elementos.Almacens(_posicion_control_actual).ePreg_05 = Ccf_P_05.SelectedIndex
                _elementos.Almacens(_posicion_control_actual).sPreg_05 = Ccf_P_05.SelectedItem
                Comprobar_advertencias()
                Marcar_modificado()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Name and location edits go straight into the current record with no validation; an empty
    ''' string is stored as-is.
    ''' </summary>
    Private Sub Txt_Nome_almacen_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Nome_almacen.TextChanged
        If Not _elementos.Almacens Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.Almacens.Length Then
                _elementos.Almacens(_posicion_control_actual).sNome_almacen = Txt_Nome_almacen.Text
                Marcar_modificado()
            End If
        End If
    End Sub

    Private Sub Txt_situacion_almacen_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_situacion_almacen.TextChanged
        If Not _elementos.Almacens Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.Almacens.Length Then

                _elementos.Almacens(_posicion_control_actual).sSituacion = Txt_situacion_almacen.Text
                Marcar_modificado()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shared by all five fraction controls. The sender's `Posicion` selects which fraction slot to
    ''' replace, so it must lie between 0 and 4.
    ''' </summary>
    Private Sub Cambiou_unha_fraccion(ByVal e As Control_almacen_fraccion_item) Handles Control_fraccion_item_01.Evento_modificouse, Control_fraccion_item_02.Evento_modificouse, Control_fraccion_item_03.Evento_modificouse, Control_fraccion_item_04.Evento_modificouse, Control_fraccion_item_05.Evento_modificouse
        If Not _elementos.Almacens Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.Almacens.Length Then
                Dim ip As Integer = e.Posicion
                _elementos.Almacens(_posicion_control_actual).vFraccions.Fraccions(ip) = e.Fraccion
                ' The fraction copied from the child control may carry another record's index, so
                ' it is restamped with the current one.
                _elementos.Almacens(_posicion_control_actual).vFraccions.Fraccions(ip).iPosicion_almacen = _posicion_control_actual

                ' Only the edited record is recomputed here, whereas setting `Ocupacion`
                ' recomputes them all.
                Calcular_SUt_HS(_posicion_control_actual)
                Lbl_SUt_HS.Text = Format(_elementos.Almacens(_posicion_control_actual).dSUt_HS, "############0.####")
                Comprobar_advertencias()

                Marcar_modificado()
            End If
        End If
    End Sub
#End Region

#Region "mostrar info"
    ''' <summary>
    ''' With `e_Imaxe` set, `sArquivo` is used as the full embedded resource name of a bitmap;
    ''' otherwise the language's RTF extension is appended to it. Either way the dialog is modal.
    ''' </summary>
    Private Sub mostrar_info(ByVal sArquivo As String, ByVal id_titulo As String, Optional ByVal e_Imaxe As Boolean = False, Optional ByVal sTexto_imaxe As String = "")
        Dim titulo As String = ""

        If e_Imaxe Then
            Dim f As New controles.Form_mostrar_imaxe
            Dim mBitmap As New System.Drawing.Bitmap(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo))
            f.Imaxe = mBitmap
            f.TituloFormulario = ""
            f.TituloImaxe = sTexto_imaxe
            f.ShowDialog()

        Else
            Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
            f.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
            f.StartPosition = FormStartPosition.CenterScreen

            ' An empty id leaves both titles blank; otherwise the title text is looked up by id in
            ' the current language.
            If id_titulo <> "" Then
                titulo = Idiomas.IdiomasUtilidades.cargar_mensaxe(id_titulo, _idioma)
            End If
            f.pe_de_paxina = ""
            f.Titulo = titulo
            f.titulo_formulario = titulo
            f.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Image links pass complete names ending in .png, while the RTF links below pass base names
    ''' that get a language extension.
    ''' </summary>
    Private Sub Lkl_fraccion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_fraccion.LinkClicked
        mostrar_info("DB_HS_S2_Taboa_A_3_bn.png", "", True)

    End Sub

    Private Sub Lkl_Cf_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Cf.LinkClicked
        mostrar_info("DB_HS_S2_Taboa_2_1_bn.png", "", True)
    End Sub

    Private Sub Lkl_Mf_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Mf.LinkClicked
        mostrar_info("DB_HS2_Fraccions_Mf", "")
    End Sub

    Private Sub Lkl_SU_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_SU.LinkClicked
        mostrar_info("DB_HS2_Fraccions_SU", "")
    End Sub

    Private Sub Lkl_SUt_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_SUt.LinkClicked
        mostrar_info("DB_HS2_Fraccions_SUt", "")
    End Sub


    Private Sub Lkl_situacion_almacen_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_situacion_almacen.LinkClicked
        mostrar_info("DB_HS_RTF_S2_P80_info_01", "")
    End Sub

    Private Sub Lkl_existe_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_existe.LinkClicked
        mostrar_info("DB_HS2_info_almacens", "")
    End Sub
#End Region

End Class
