' Lists each room from Locais_necesidades as a checkable row in Panel_elementos and fills
' Locais_HS3_OUT with one entry per row: name, ID, useful surface, a fixed minimum value and the
' tick state. Load calls Cargar_locais, which clears old rows, appends a control and an output
' entry at the same index through Engadir_elemento, and restores ticks from Locais_in by matching
' ID_local. Handler_evento_chequeado writes later tick changes into the entry at the control's
' Posicion and sets Modificado, but not while _cargando_datos is true. Locais_necesidades and
' Locais_in must be set before the form is shown.
Imports Tipos_de_datos.Enumerados
Imports Idiomas
Imports Tipos_de_datos.Estructuras

Public Class Form_mostrar_locais_ventas_portas
    Inherits formulario_resx.form_resx

#Region "Definicion de variables"
    ''' <summary>
    ''' Row controls; index i matches entry i of _locais_out.vLocais and the control's own Posicion.
    ''' </summary>
    Private _controis_elementos() As Control_locais_existentes_datos
    Private _locais_out As Tipo_locais_ventas_portas_HS3
    ''' <summary>
    ''' Last used index; -1 marks an empty list, and Valeirar_control resets it to this value.
    ''' </summary>
    Private _num_elementos As Integer = -1
    Private _modificado As Boolean = False
    Public conP As OleDb.OleDbConnection
    ''' <summary>
    ''' Set only during Load so that restoring earlier ticks leaves Modificado false.
    ''' </summary>
    Private _cargando_datos As Boolean = False
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "propiedades"
    Public ReadOnly Property Locais_HS3_OUT() As Tipo_locais_ventas_portas_HS3
        Get
            Return Me._locais_out
        End Get
    End Property

    Public Property Modificado() As Boolean
        Get
            Return Me._modificado
        End Get

        Set(ByVal value As Boolean)
            Me._modificado = value
        End Set
    End Property
#End Region

#Region "Definicion de estructuras externas"
    ''' <summary>
    ''' Earlier selection; entries are matched to rows by ID_local, and unmatched ones are ignored.
    ''' </summary>
    Public Locais_in As Tipo_locais_ventas_portas_HS3
    Public Locais_necesidades As Tipo_Item_local()
#End Region

#Region "procedementos"
    ''' <summary>
    ''' Builds one row per room, then scans all of Locais_in.vLocais for that room's ID; if several
    ''' entries match, the last one decides the tick.
    ''' </summary>
    Private Sub Cargar_locais()
        Valeirar_control()
        If Not Me.Locais_necesidades Is Nothing Then
            Dim num_locais As Integer = Me.Locais_necesidades.Length
            Dim i As Integer
            For i = 0 To (num_locais - 1)
                Engadir_elemento(Me.Locais_necesidades(i))
                If Not Me.Locais_in.vLocais Is Nothing Then
                    Dim num_locais_in As Integer = Me.Locais_in.vLocais.Length
                    Dim j As Integer
                    For j = 0 To (num_locais_in - 1)
                        If Me._locais_out.vLocais(i).ID_local = Me.Locais_in.vLocais(j).ID_local Then
                            Me._controis_elementos(i).Chequeado = Me.Locais_in.vLocais(j).bCheckeado
                        End If
                    Next
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Appends one row and one output entry at the same new index, so Posicion can later locate the
    ''' entry directly.
    ''' </summary>
    Private Sub Engadir_elemento(ByVal e As Tipo_Item_local)
        Me._num_elementos += 1
        If Me._num_elementos = 0 Then
            ReDim Me._controis_elementos(Me._num_elementos)
            ReDim Me._locais_out.vLocais(Me._num_elementos)
        Else
            ReDim Preserve Me._controis_elementos(Me._num_elementos)
            ReDim Preserve Me._locais_out.vLocais(Me._num_elementos)
        End If
        Me._controis_elementos(Me._num_elementos) = New Control_locais_existentes_datos
        Me._controis_elementos(Me._num_elementos).Nome_elemento = e.sNombre_local
        Me._controis_elementos(Me._num_elementos).ID = e.iId
        Me._controis_elementos(Me._num_elementos).Posicion = Me._num_elementos
        Me._controis_elementos(Me._num_elementos).Chequeado = False
        Me._locais_out.vLocais(Me._num_elementos).sNome = e.sNombre_local
        ' The room's surface is copied as given; no check is made on its value.
        Me._locais_out.vLocais(Me._num_elementos).dSupUtil = e.dSuperficie_local
        ' Every entry starts with the same fixed value 1.0, whatever the room.
        Me._locais_out.vLocais(Me._num_elementos).dSupMinimaProyecto = 1.0
        Me._locais_out.vLocais(Me._num_elementos).ID_local = e.iId
        AddHandler Me._controis_elementos(Me._num_elementos).Evento_chequeado, AddressOf Handler_evento_chequeado

        ' Each row is placed directly below the previous one; for example, two rows 25 high give Y
        ' = 1 and 26.
        Dim pos_anterior, pos_actual As Point
        If Me._num_elementos > 0 Then
            pos_anterior = New Point(0, Me._controis_elementos(Me._num_elementos - 1).Location.Y + Me._controis_elementos(Me._num_elementos - 1).Height)
            pos_actual = pos_anterior
        Else
            pos_anterior = New Point(0, 1)
            pos_actual = pos_anterior
        End If
        Me.Panel_elementos.Controls.Add(Me._controis_elementos(Me._num_elementos))
        Me._controis_elementos(Me._num_elementos).Location = pos_actual

        Me._controis_elementos(Me._num_elementos).Color_No_Seleccionado = Color.White
        Me._controis_elementos(Me._num_elementos).Color_Seleccionado = Color.FromArgb(92, 120, 143)
        Me._controis_elementos(Me._num_elementos).Seleccionado = False

    End Sub

    ''' <summary>
    ''' Updates only the entry at the control's Posicion, ignores out-of-range positions, and flags
    ''' Modificado only for real changes outside loading.
    ''' </summary>
    Private Sub Handler_evento_chequeado(ByVal c As Control_locais_existentes_datos)
        Dim pos As Integer = c.Posicion
        Dim ch As Boolean = c.Chequeado
        If Not Me._controis_elementos Is Nothing Then
            If Not Me._locais_out.vLocais Is Nothing Then
                If pos > -1 And pos < Me._locais_out.vLocais.Length Then
                    If ch <> Me._locais_out.vLocais(pos).bCheckeado Then
                        Me._locais_out.vLocais(pos).bCheckeado = ch
                        If Me._cargando_datos = False Then
                            Me.Modificado = True
                        End If
                    End If

                End If
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Removes every row from the panel and clears both arrays, so the next row is added at index
    ''' 0; nothing happens if no rows exist yet.
    ''' </summary>
    Private Sub Valeirar_control()
        If Not Me._controis_elementos Is Nothing Then
            Dim i As Integer
            For i = 0 To Me._num_elementos
                Me.Panel_elementos.Controls.Remove(Me._controis_elementos(i))
            Next
            Me._num_elementos = -1
            Me._controis_elementos = Nothing
            Me._locais_out.vLocais = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Setting DialogResult closes a modal dialog and returns OK to the caller.
    ''' </summary>
    Private Sub Btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_aceptar.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_cancelar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub Form_mostrar_locais_ventas_portas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me._cargando_datos = True
        Me.Cargar_locais()
        ' An empty list means no rooms were available, so the message explains where to define
        ' them and the dialog is cancelled.
        If Me._controis_elementos Is Nothing Then
            IdiomasUtilidades.mostrar_mensaxe("No se ha creado ningún local. Para definir locales en el proyecto vaya al programa de necesidades. Podrá encontrar este apartado en Proyecto Básico -> Memoria descriptiva", MsgBoxStyle.Information, False)
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
        Me._cargando_datos = False
    End Sub
End Class
