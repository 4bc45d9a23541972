' Lets the user edit a project's list of agents in an embedded Control_agentes and writes that
' list back to the Agentes_LOE table of the main database when the window closes. The three
' connection properties pass each connection straight on to the control, so they must be set
' before the control is used. Cargar_os_axentes_da_bd_na_lista fills the control from the table.
' Closing calls Gardar_axentes, which reconciles the table with the control's elements by
' deleting, updating and inserting rows. The control's change event sets _modificado, and a save
' clears it unless a write reported an error.
Imports System.ComponentModel
Imports formulario_resx
Imports Acceso_datos

Public Class Form_axentes_xestion_proxecto
  Inherits formulario_resx.form_resx

#Region "Declaracions"
  ''' <summary>
  ''' Main database that holds Agentes_LOE. Without it, loading returns False and saving writes
  ''' nothing.
  ''' </summary>
  Private _conexionPrincipal As OleDb.OleDbConnection
  Private _conexionSecundaria As OleDb.OleDbConnection
  Private _conexionCAT As OleDb.OleDbConnection
  ''' <summary>
  ''' Set by the control's change event and recomputed at the end of every save. Gardar_axentes
  ''' itself does not read it.
  ''' </summary>
  Private _modificado As Boolean = False
#End Region

#Region "Propiedades"
  Public Property ConexionPrincipal() As OleDb.OleDbConnection
    Get
      Return (_conexionPrincipal)
    End Get
    Set(ByVal Value As OleDb.OleDbConnection)
      _conexionPrincipal = Value
      Me.Control_agentes1.ConexionPrincipal = Value
    End Set
  End Property

  Public Property ConexionSecundaria() As OleDb.OleDbConnection
    Get
      Return (_conexionSecundaria)
    End Get
    Set(ByVal Value As OleDb.OleDbConnection)
      _conexionSecundaria = Value
      Me.Control_agentes1.ConexionSecundaria = Value
    End Set
  End Property

  Public Property ConexionCAT() As OleDb.OleDbConnection
    Get
      Return (_conexionCAT)
    End Get
    Set(ByVal Value As OleDb.OleDbConnection)
      _conexionCAT = Value
      Me.Control_agentes1.ConexionCat = Value
    End Set
  End Property
#End Region

#Region "Metodos Publicos"
  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

  End Sub

  ''' <summary>
  ''' Passes the form's language to the control as an integer. Load also calls it so the control
  ''' starts in the window's language.
  ''' </summary>
  Public Overrides Sub recargar_formulario()
    Me.Control_agentes1.Idioma = Me.idiomaToInt


  End Sub
#End Region


#Region "Metodos Privados"
  ''' <summary>
  ''' Makes Agentes_LOE match the control's list. Rows whose id is in no element are deleted, and
  ''' valid elements are updated if their id exists and inserted if not. Example: table ids 1, 2, 3
  ''' and valid elements 2, 4 give deletes of 1 and 3, an update of 2 and an insert of 4.
  ''' </summary>
  Private Sub Gardar_axentes()
    Dim tabla As DataSet
    Dim axentes() As Agentes.Clase_estructuras_axente.Estructura_axente
    Dim numero_axentes As Integer
    ' Collects error text only from ejecuta_consulta and ejecuta_actualizacion. The gardar_en_bd
    ' calls add nothing to it.
    Dim fallo As String = ""
    Dim lentas_dat As Acceso_datos.Acceso_datos
    Dim ind1 As Integer
    Dim ind2 As Integer
    Dim ind3 As Integer
    Dim pk As Integer
    Dim flag As Boolean
    Dim numero_elementos As Integer

    axentes = Me.Control_agentes1.Elementos

    lentas_dat = New Acceso_datos.Acceso_datos
    If Not _conexionPrincipal Is Nothing Then
      lentas_dat.conexion = _conexionPrincipal
      If Not axentes Is Nothing Then
        numero_axentes = axentes.Length
        ' An empty or missing list clears both agent tables, including the documents table that
        ' the partial sync never touches.
        If numero_axentes = 0 Then
          fallo = lentas_dat.ejecuta_actualizacion("DELETE * FROM Agentes_LOE")
          fallo = fallo & lentas_dat.ejecuta_actualizacion("DELETE * FROM Agentes_Documentos_LOE")
        Else
          tabla = lentas_dat.ejecuta_consulta("SELECT * FROM Agentes_LOE", fallo)
          If fallo = "" Then

            numero_elementos = tabla.Tables(0).Rows.Count
            flag = False
            ' Delete pass. It checks every element, valid or not, so a row whose id matches an
            ' invalid element is kept but not rewritten.
            For ind2 = 0 To numero_elementos - 1
              pk = funciones.funciones.obten_entero(tabla.Tables(0).Rows(ind2)("id"))
              flag = False
              For ind1 = 0 To numero_axentes - 1
                If axentes(ind1).axente.id = pk Then
                  flag = True
                End If
              Next
              If flag = False Then
                fallo = fallo & lentas_dat.ejecuta_actualizacion("DELETE * FROM Agentes_LOE WHERE id = " & CStr(pk))
              End If
            Next

            ' This loop reads the DataSet loaded before the deletes, so an element's id is judged
            ' existing against that earlier snapshot.
            For ind1 = 0 To axentes.Length - 1
              If axentes(ind1).valido = True Then
                flag = False
                For ind3 = 0 To numero_elementos - 1
                  pk = funciones.funciones.obten_entero(tabla.Tables(0).Rows(ind3)("id"))
                  If axentes(ind1).axente.id = pk Then
                    flag = True
                  End If
                Next
                If flag = True Then
                  axentes(ind1).axente.gardar_en_bd(_conexionPrincipal, Agentes.Agente.tipo_sentencia_sql.Update, "Agentes_LOE")
                Else
                  axentes(ind1).axente.gardar_en_bd(_conexionPrincipal, Agentes.Agente.tipo_sentencia_sql.Insert, "Agentes_LOE")
                End If
              End If
            Next

          End If
        End If
      Else
        fallo = lentas_dat.ejecuta_actualizacion("DELETE * FROM Agentes_LOE")
        fallo = fallo & lentas_dat.ejecuta_actualizacion("DELETE * FROM Agentes_Documentos_LOE")
      End If

      ' Errors from closing are swallowed so that the message and the flag reset still happen.
      Try
        lentas_dat.cerrar_conexion()
      Catch ex As Exception

      End Try
      If fallo <> "" Then Idiomas.IdiomasUtilidades.mostrar_mensaxe(fallo, MsgBoxStyle.Exclamation, False)
    End If

    ' Reset even when no connection was set and nothing was written; stays set when a write failed.
    _modificado = (fallo <> "")
  End Sub

  ''' <summary>
  ''' Appends one element per Agentes_LOE row to the control, marked unchecked, without clearing
  ''' what the control already holds. Returns False when there is no connection, when the query
  ''' fails or when the table is empty, and True otherwise. On each path that opened a data object,
  ''' its connection is closed before returning.
  ''' </summary>
  Public Function Cargar_os_axentes_da_bd_na_lista() As Boolean
    Dim lentas_dat As Acceso_datos.Acceso_datos
    Dim tabla As DataSet
    Dim fallo As String
    Dim numero_elementos As Integer
    Dim ind As Integer
    Dim axente_aux As Agentes.Clase_estructuras_axente.Estructura_axente

    If Not _conexionPrincipal Is Nothing Then
      lentas_dat = New Acceso_datos.Acceso_datos
      fallo = ""
      lentas_dat.conexion = _conexionPrincipal

      tabla = lentas_dat.ejecuta_consulta("SELECT * FROM Agentes_LOE", fallo)
      If fallo = "" Then
        numero_elementos = tabla.Tables(0).Rows.Count
        If numero_elementos > 0 Then
          For ind = 0 To numero_elementos - 1
            ' A fresh Agente for each row. The structure is copied by value into the control, but
            ' its axente field is a reference.
            axente_aux.axente = New Agente
            axente_aux.axente.cargar_dataset(tabla, 0, ind)
            axente_aux.checkeado = False
            Me.Control_agentes1.Engadir_elemento(axente_aux)
          Next
        Else
          lentas_dat.cerrar_conexion()
          Return (False)
        End If
      Else
        lentas_dat.cerrar_conexion()
        Return (False)
      End If
      lentas_dat.cerrar_conexion()

      Return (True)
    Else
      Return (False)
    End If

  End Function

#End Region

  Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
    Me.Close()
  End Sub

  Private Sub Form_axentes_xestion_proxecto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Puts the control in project mode, in the window's language, before the form is first shown.
    Me.Control_agentes1.Tipo_de_consulta = Control_agentes.Enumerado_tipo_consulta.B_Proxecto
    recargar_formulario()
  End Sub

  Private Sub Control_agentes1_Evento_modificouse(ByVal c As Control_agentes) Handles Control_agentes1.Evento_modificouse
    _modificado = True
  End Sub


  ''' <summary>
  ''' Saves on every close, whether the window closes by the close label or otherwise, and whether
  ''' or not _modificado is set.
  ''' </summary>
  Private Sub Form_axentes_xestion_proxecto_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
    Me.Gardar_axentes()
  End Sub
End Class
