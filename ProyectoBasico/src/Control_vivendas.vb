' Keeps an editable, vertically stacked list of dwelling rows. Two parallel arrays share one
' index: the row controls in _controis_elementos and the records in _elementos.vVivendas.
' _num_elementos holds the last valid index of both. Adding a row appends to both arrays and
' places the new control under the previous one; removing a row shifts the later entries down one
' slot and moves their controls up. Seleccionar_o_elemento keeps the highlighted row, the stored
' selection index and the link states in step. The _se_estan_cargando_elementos flag stops bulk
' loads from setting Modificado, which raises Evento_modificouse_o_control when set to True.
Imports controles
Imports System.ComponentModel
Imports Tipos_de_datos.Estructuras

Public Class Control_vivendas

    ''' <summary>
    ''' Raised each time Modificado is set to True, passing this control so the listener knows which
    ''' list changed.
    ''' </summary>
    Public Event Evento_modificouse_o_control(ByVal c As Control_vivendas)

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Eliminar stays disabled until a row is selected; Seleccionar_o_elemento turns it on and
        ' off afterwards.
        Me.Lkl_Eliminar.Enabled = False
        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' The records, index-aligned with _controis_elementos: slot i of vVivendas is shown by control
    ''' i.
    ''' </summary>
    Private _elementos As Item_vivendas
    Private _controis_elementos() As Control_vivendas_item
    ''' <summary>
    ''' This is the last valid index, not a count: with three rows it is 2, and -1 means the list is
    ''' empty.
    ''' </summary>
    Private _num_elementos As Integer = -1
    Private _posicion_elemento_seleccionado As Integer = -1
    ''' <summary>
    ''' While True, adding or renaming a row does not set Modificado. It starts True, so only a
    ''' user-driven add clears it.
    ''' </summary>
    Private _se_estan_cargando_elementos As Boolean = True
    Private _vacio As Boolean = True
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _modificado As Boolean = False


    Private Sub LinkLabel_Engadir_elemento_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir.LinkClicked
        ' Clearing the flag makes Engadir_elemento treat this new blank row as a user change and
        ' set Modificado.
        _se_estan_cargando_elementos = False
        Engadir_elemento(get_elemento_valeiro)
    End Sub

    Private Sub LinkLabel_Eliminar_elemento_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar.LinkClicked
        If _num_elementos >= 0 And _posicion_elemento_seleccionado > -1 Then

            ' pt keeps the removed row's location so the next row can move into that spot.
            Dim pt As New Point
            pt = _controis_elementos(_posicion_elemento_seleccionado).Location
            'Eliminamolo do pannel
            pnl_elementos.Controls.Remove(_controis_elementos(_posicion_elemento_seleccionado))
            _controis_elementos(_posicion_elemento_seleccionado).Dispose()
            _num_elementos -= 1
            If _num_elementos = -1 Then _vacio = True
            'Entonces só quedaba un elemento, polo que baleira a estrutura e o cjto de controis
            If _num_elementos >= 0 Then
                Dim i As Integer

                ' Shift-down loop. Example: with four rows (indices 0..3), removing index 1 lowers
                ' _num_elementos to 2, and slots 1 and 2 receive the old entries 2 and 3. Each
                ' moved record's iPosicion and each control's Posicion drop by one, matching their
                ' new slot.
                For i = _posicion_elemento_seleccionado To _num_elementos
                    _controis_elementos(i) = _controis_elementos(i + 1)
                    _elementos.vVivendas(i) = _elementos.vVivendas(i + 1)
                    _elementos.vVivendas(i).iPosicion = _elementos.vVivendas(i + 1).iPosicion - 1
                    _controis_elementos(i).Posicion = i
                    _controis_elementos(i).Location = pt
                    ' After the copy, slot i+1 still holds the same control just placed at i, so
                    ' pt advances by that row's height.
                    pt = New Point(pt.X, pt.Y + _controis_elementos(i + 1).Height)
                Next
                ' Drops the stale duplicate left in the old last slot of each array.
                ReDim Preserve _controis_elementos(_num_elementos)
                ReDim Preserve _elementos.vVivendas(_num_elementos)

                ' If the removed slot still exists, the row that moved into it gets focus. If the
                ' last row was removed, the new last row becomes the selection.
                If _posicion_elemento_seleccionado <= _num_elementos And _posicion_elemento_seleccionado > -1 Then
                    _controis_elementos(_posicion_elemento_seleccionado).Focus()
                Else
                    If _num_elementos >= 0 Then
                        _posicion_elemento_seleccionado = _num_elementos
                        _controis_elementos(_posicion_elemento_seleccionado).Focus()
                    End If


                End If


            Else
                ' The only row was removed, so the controls array and the records are reset and
                ' nothing is selected.
                _controis_elementos = Nothing
                _elementos = New Item_vivendas
                _posicion_elemento_seleccionado = -1
            End If

            Me.Modificado = True

        End If
    End Sub

    Private Sub Engadir_elemento(ByVal e As Item_vivenda)

        ' The first element uses ReDim without Preserve because the arrays may be Nothing at that
        ' point.
        _num_elementos += 1
        If _num_elementos = 0 Then
            ReDim _controis_elementos(_num_elementos)
            ReDim _elementos.vVivendas(_num_elementos)

        Else
            ReDim Preserve _controis_elementos(_num_elementos)
            ReDim Preserve _elementos.vVivendas(_num_elementos)
        End If
        ' The record takes its array index as iPosicion, which Cargar_os_datos_dun_elemento later
        ' uses to find its control.
        e.iPosicion = _num_elementos
        _elementos.vVivendas(_num_elementos) = e

        Dim pt, pt2 As Point
        If _num_elementos > 0 Then
            ' The new row sits directly below the previous one: y is the previous row's Y plus its
            ' Height. The first row goes at y = 1.
            pt = New Point(0, Me._controis_elementos(_num_elementos - 1).Location.Y + _controis_elementos(_num_elementos - 1).Height)
        Else
            pt = New Point(0, 1)
            _vacio = False
        End If

        _controis_elementos(_num_elementos) = New Control_vivendas_item
        _controis_elementos(_num_elementos).Posicion = _num_elementos
        _controis_elementos(_num_elementos).Valor_Txt_01 = e.sNome_vivenda
        _posicion_elemento_seleccionado = _num_elementos




        pnl_elementos.Controls.Add(_controis_elementos(_num_elementos))
        _controis_elementos(_num_elementos).Location = pt
        _controis_elementos(_num_elementos).Color_No_Seleccionado = Color.White
        _controis_elementos(_num_elementos).Color_Seleccionado = Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))

        ' Name edits are routed to Cambiou_de_valor_o_campo_1 and clicks on a row to
        ' Manejador_cambiou_o_elemento_seleccionado.
        AddHandler _controis_elementos(_num_elementos).Evento_cambiou_o_valor_do_campo_01, AddressOf Cambiou_de_valor_o_campo_1
        AddHandler _controis_elementos(_num_elementos).Evento_Control_seleccionado, AddressOf Manejador_cambiou_o_elemento_seleccionado
        _controis_elementos(_num_elementos).Seleccionado = True


        _controis_elementos(_num_elementos).Txt_01.Focus()
        If Not _se_estan_cargando_elementos Then
            Modificado = True
        End If


    End Sub
    ''' <summary>
    ''' A name change is accepted only from the selected row, and only when it differs from the
    ''' stored name and no other row already uses it. A duplicate shows message 473 and returns
    ''' focus to the text box, leaving the stored name unchanged. In both cases Modificado is set
    ''' unless a load is in progress.
    ''' </summary>
    Private Sub Cambiou_de_valor_o_campo_1(ByVal ctrl As Control_vivendas_item)

        If Me._controis_elementos Is Nothing = False Then
            If Me._posicion_elemento_seleccionado = ctrl.Posicion Then
                If ctrl.Valor_Txt_01 <> Me._elementos.vVivendas(ctrl.Posicion).sNome_vivenda Then
                    If Me.Hai_mais_dun_elemento_co_mesmo_nome(Me._controis_elementos(ctrl.Posicion), ctrl.Posicion) = False Then

                        Me._elementos.vVivendas(ctrl.Posicion).sNome_vivenda = ctrl.Valor_Txt_01
                    Else

                        Idiomas.IdiomasUtilidades.mostrar_mensaxe(473, _idioma, MsgBoxStyle.Exclamation, "", False)
                        ctrl.Txt_01.Focus()
                    End If
                    If Not (_se_estan_cargando_elementos) Then
                        Modificado = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Compares the given row's text against every other row (all indices except pos). It returns
    ''' True on the first non-empty match found by the count, so blank names never count as
    ''' duplicates.
    ''' </summary>
    Private Function Hai_mais_dun_elemento_co_mesmo_nome(ByVal e As Control_vivendas_item, ByVal pos As Integer) As Boolean
        Dim valor_txt As String
        Dim num_coincidencias As Integer
        Dim cont As Integer
        Dim retorno As Boolean

        retorno = False
        cont = 0
        num_coincidencias = 0
        If Me._controis_elementos Is Nothing = False Then

            For cont = 0 To Me._controis_elementos.Length - 1
                If cont <> pos Then

                    If Me._controis_elementos(cont).Valor_Txt_01 <> "" And Me._controis_elementos(cont).Valor_Txt_01 = e.Valor_Txt_01 Then
                        num_coincidencias = num_coincidencias + 1

                    End If

                End If
            Next cont
        End If
        If num_coincidencias > 0 Then retorno = True
        Return retorno
    End Function

    ''' <summary>
    ''' Fills the row at e.iPosicion with the record's name and three surface values. The format
    ''' keeps at least one integer digit and up to four decimals, so 12.5 shows as "12.5" and 0 as
    ''' "0".
    ''' </summary>
    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Item_vivenda)
        Dim cont As Integer
        Dim bCambio As Boolean
        cont = e.iPosicion
        ' The previous flag is saved, and loading mode is forced so the text assignments below
        ' cannot set Modificado. The flag is cleared again only if it was False before.
        bCambio = _se_estan_cargando_elementos

        _se_estan_cargando_elementos = True

        _controis_elementos(cont).Valor_Txt_01 = e.sNome_vivenda
        _controis_elementos(cont).Valor_Txt_02 = Strings.Format(e.dSupUtil, "############0.####")
        _controis_elementos(cont).Valor_Txt_03 = Strings.Format(e.dSupComputable, "############0.####")
        _controis_elementos(cont).Valor_Txt_04 = Strings.Format(e.dSupConstruida, "############0.####")
        If Not bCambio Then _se_estan_cargando_elementos = False

    End Sub
    ''' <summary>
    ''' Clicking a row selects it, then reloads its fields from the stored record.
    ''' </summary>
    Private Sub Manejador_cambiou_o_elemento_seleccionado(ByVal e As Control_vivendas_item)
        Me.Seleccionar_o_elemento(e.Posicion)
        Me.Cargar_os_datos_dun_elemento(Me._elementos.vVivendas(e.Posicion))
    End Sub
    ''' <summary>
    ''' An index past the end is clamped to the last row, but in that branch the highlights are not
    ''' changed. A negative index, or no rows at all, gives -1. The result is also written into
    ''' _elementos.iPosicion_item_seleccionado, and it decides whether Eliminar and copiar are
    ''' enabled.
    ''' </summary>
    Public Sub Seleccionar_o_elemento(ByVal indice As Integer)
        Dim i As Integer
        _posicion_elemento_seleccionado = indice
        If _controis_elementos Is Nothing = False And indice > -1 Then
            If indice < _controis_elementos.Length Then
                For i = 0 To _controis_elementos.Length - 1

                    If i <> indice Then

                        If _controis_elementos(i).Seleccionado Then
                            _controis_elementos(i).Seleccionado = False
                        End If

                    Else
                        If _controis_elementos(i).Seleccionado = False Then
                            _controis_elementos(i).Seleccionado = True
                        End If
                    End If
                Next i
            Else
                _posicion_elemento_seleccionado = _controis_elementos.Length - 1
            End If

        Else
            _posicion_elemento_seleccionado = -1
        End If
        _elementos.iPosicion_item_seleccionado = _posicion_elemento_seleccionado
        If _posicion_elemento_seleccionado > -1 Then
            Lkl_Eliminar.Enabled = True
            Lkl_copiar.Enabled = True
        Else
            Lkl_Eliminar.Enabled = False
            Lkl_copiar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Appends each record in order through Engadir_elemento, which replaces every record's
    ''' iPosicion with its array index.
    ''' </summary>
    Private Sub Cargar_os_elementos_na_lista(ByVal es As Item_vivendas)
        Dim x As Item_vivenda
        Dim y As Integer
        If es.vVivendas Is Nothing = False Then

            For y = 0 To es.vVivendas.Length - 1
                x = es.vVivendas(y)
                Me.Engadir_elemento(x)
            Next y


        End If

    End Sub

    ''' <summary>
    ''' Builds the blank record used for a user-added row. Its iPosicion of -1 is replaced once
    ''' Engadir_elemento stores it.
    ''' </summary>
    Private Function get_elemento_valeiro() As Item_vivenda
        Dim e As Item_vivenda
        e.dSupComputable = 0
        e.dSupConstruida = 0
        e.dSupUtil = 0
        e.iPosicion = -1
        e.sNome_vivenda = ""
        e.vLocais = New Item_locais
        e.vPlantas = New Item_plantas

        Return e

    End Function


    ''' <summary>
    ''' Removes and disposes every row control from 0 to _num_elementos, then resets the arrays and
    ''' the selection. With an empty list the loop does nothing. Modificado is not touched.
    ''' </summary>
    Public Sub Valeirar_control()
        Dim i As Integer
        For i = 0 To _num_elementos

            Me.pnl_elementos.Controls.Remove(_controis_elementos(i))
            _controis_elementos(i).Dispose()

        Next i


        Me._num_elementos = -1
        Me._controis_elementos = Nothing
        Me._elementos.vVivendas = Nothing
        Me._elementos.iPosicion_item_seleccionado = -1
        Me._posicion_elemento_seleccionado = -1
        Me._vacio = True
    End Sub

    ''' <summary>
    ''' Loads the language-specific embedded RTF into Control_informacion_sectores and uses the
    ''' localized tab title as both the tab name and the program text.
    ''' </summary>
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim s As System.IO.Stream
        Dim rtf As String
        Dim nome_pestana As String
        Dim texto_nome_programa As String
        s = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_taboa_1_1" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        nome_pestana = Idiomas.IdiomasUtilidades.cargar_mensaxe("titulo_info_sectores", idioma)
        rtf = ""


        texto_nome_programa = nome_pestana
        Me.Control_informacion_sectores.Cargar_RTF(s, _
                                                   Windows.Forms.RichTextBoxStreamType.RichText, _
                                                   nome_pestana, _
                                                    rtf, texto_nome_programa, _
                                                    Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub
    ''' <summary>
    ''' Opens a modal RTF viewer with the localized "usos previstos" title and the embedded resource
    ''' for the current language.
    ''' </summary>
    Private Sub Lkl_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        Dim frm As Form_Informacion_Rtf
        frm = New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        frm.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe("titulo_usos_previstos", Me._idioma)
        frm.Titulo = frm.titulo_formulario
        frm.pe_de_paxina = ""
        frm.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_usos_previstos" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        frm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Assigning a value replaces the whole list: the control is emptied, then rebuilt from Value
    ''' with loading mode on, so Modificado is not raised.
    ''' </summary>
    Public Property Elementos() As Item_vivendas
        Get
            Return _elementos
        End Get
        Set(ByVal Value As Item_vivendas)
            _se_estan_cargando_elementos = True
            Me.Valeirar_control()
            Me.Cargar_os_elementos_na_lista(Value)
            _se_estan_cargando_elementos = False
        End Set
    End Property

    ''' <summary>
    ''' Only assigning True raises the event; assigning False just stores the value.
    ''' </summary>
    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal Value As Boolean)
            _modificado = Value
            If _modificado = True Then RaiseEvent Evento_modificouse_o_control(Me)
        End Set
    End Property

    ''' <summary>
    ''' Changing the language reloads the information panel in that language.
    ''' </summary>
    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return Me._idioma
        End Get
        Set(ByVal Value As Idiomas.IdiomasUtilidades.Idiomas)
            Me._idioma = Value
            Me.Cargar_idioma(Value)
        End Set
    End Property

    ''' <summary>
    ''' Returns the selected record, or a new empty Item_vivenda when nothing is selected or the
    ''' index is past the end of the array.
    ''' </summary>
    Public ReadOnly Property Elemento_seleccionado() As Item_vivenda
        Get
            If Me._posicion_elemento_seleccionado > -1 And Not _elementos.vVivendas Is Nothing Then
                If Me._posicion_elemento_seleccionado < Me._elementos.vVivendas.Length Then

                    Return Me._elementos.vVivendas(Me._posicion_elemento_seleccionado)
                Else
                    Return New Item_vivenda
                End If
            Else
                Return New Item_vivenda
            End If

        End Get
    End Property

    Public ReadOnly Property Posicion_elemento_seleccionado() As Integer
        Get
            Return Me._posicion_elemento_seleccionado
        End Get

    End Property

    ''' <summary>
    ''' True when the list has no rows. Set on removal of the last row and on Valeirar_control, and
    ''' cleared when the first row is added.
    ''' </summary>
    Public ReadOnly Property Vacio() As Boolean
        Get
            Return _vacio
        End Get
    End Property

End Class
