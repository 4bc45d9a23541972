' Saves and reads Vaillant boiler data held in Access databases through OLE DB. The tipos_vaillant
' module holds one connection to bd\Vaillant.mdb that all callers share, and the boiler-type enum
' whose integer values pick the target tables. A Vaillant instance is built with the project
' connection. GrabaDatosCalefaccion or GrabaDatosACS then turns an array of form controls into
' delete and insert statements that replace the stored values in one Acceso_datos call, leaving
' any error text in error_txt. obtener_caracteristicas_modelo reads a model's image, description
' and optional table file through the shared connection.
Imports Tipos_de_datos.Estructuras.ctr_Valor_Vaillant
Imports Tipos_de_datos.Enumeraciones
Imports Tipos_de_datos.Estructuras.TiposPresupuesto

Module tipos_vaillant
    ''' <summary>
    ''' The data source path is relative, so the file is found from the process working directory;
    ''' this single instance is used by obtener_caracteristicas_modelo.
    ''' </summary>
    Public oConexion_Vaillant As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=bd\Vaillant.mdb")


    ''' <summary>
    ''' Members take the implicit values 0 to 14 in declaration order (ACS_ members 0 to 7, CAL_
    ''' members 8 to 14), and the save methods compare an incoming Integer against them, so
    ''' reordering members changes which table is written.
    ''' </summary>
    Public Enum tipo_caldera_vaillant
        ACS_Calentadores_agua_gas
        ACS_Acumuladores_indirecto
        ACS_Caldera_mural_gas_elect_condensacion_mixta
        ACS_Caldera_mural_gas_elect_acumulacion_mixta
        ACS_Caldera_mural_gas_elect_mixta
        ACS_Caldera_pie_quemador_mixta
        ACS_Acumuladores_agua_gas
        ACS_Sistema_solar
        CAL_Caldera_mural_gas_elect_condensacion
        CAL_Caldera_mural_gas_elect_condensacion_mixta
        CAL_Caldera_mural_gas_elect_acumulacion_mixta
        CAL_Caldera_mural_gas_elect_mixta
        CAL_Caldera_mural_gas_elect_mixta_calefaccion
        CAL_Caldera_pie_quemador_calefaccion
        CAL_Caldera_pie_quemador_mixta
    End Enum


End Module

Public Class Vaillant
    ''' <summary>
    ''' Holds the error text of the last database call made by a save method or by
    ''' obtener_caracteristicas_modelo.
    ''' </summary>
    Public error_txt As String = ""
    Dim oConn_P As OleDb.OleDbConnection
    Dim oConn_G As OleDb.OleDbConnection
    Dim oConn_Cat As OleDb.OleDbConnection
    Dim oPanel As Windows.Forms.Panel
    Dim id_Proyecto As Integer
    Dim funciones As New funciones.funciones

    ''' <summary>
    ''' Writes go through Conn_P only; the catalogue and general fields both take the shared module
    ''' connection.
    ''' </summary>
    Public Sub New(ByVal Conn_Cat As OleDb.OleDbConnection, ByVal Conn_G As OleDb.OleDbConnection, ByVal Conn_P As OleDb.OleDbConnection, ByVal panel As Windows.Forms.Panel, ByVal num_proy As Integer)
        oConn_P = Conn_P
        oConn_Cat = oConexion_Vaillant
        oConn_G = oConexion_Vaillant
        oPanel = panel
        id_Proyecto = num_proy
    End Sub
    Public Sub graba_datos(ByVal tipo_caldera)

    End Sub


    Public Sub GrabaDatosCalefaccion(ByVal tipo_caldera As Integer, ByVal controles() As Tipos_de_datos.Estructuras.ctr_Valor_Vaillant)
        grabaValoresTipoCalderaCal(controles, tipo_caldera)

    End Sub
    Public Sub GrabaDatosACS(ByVal tipo_caldera As Integer, ByVal controles() As Tipos_de_datos.Estructuras.ctr_Valor_Vaillant)
        grabaValoresTipoCalderaACS(controles, tipo_caldera)

    End Sub


    ''' <summary>
    ''' Builds a batch of SQL strings. Slot 0 clears the heating header table, slot 1 clears the
    ''' type-specific value table, slot 2 inserts a header row whose Id_Relacionado is that table's
    ''' number, and slot i+3 holds the insert for control i. Example: TipoCaldera 3
    ''' (ACS_Caldera_mural_gas_elect_acumulacion_mixta) targets Ins_Cal_Vaillant_2_Val with header
    ''' id 2.
    ''' </summary>
    Private Sub grabaValoresTipoCalderaCal(ByVal controles() As Tipos_de_datos.Estructuras.ctr_Valor_Vaillant, ByVal TipoCaldera As Integer)

        Dim longitud As Integer = controles.Length
        If controles Is Nothing Then
            longitud = 0
        Else
            longitud = controles.Length
        End If

        Dim valor As Object
        Dim cadena() As String
        ' ReDim takes an upper bound, so longitud + 2 gives the three fixed statements plus one
        ' slot per control; with 4 controls the indexes run 0 to 6.
        ReDim cadena(longitud + 2)
        Dim relacion As Integer

        Dim tabla As String
        Select Case TipoCaldera


            Case tipos_vaillant.tipo_caldera_vaillant.ACS_Caldera_mural_gas_elect_acumulacion_mixta
                tabla = "Ins_Cal_Vaillant_2_Val"
                cadena(0) = "delete from  Ins_Cal_Vaillant_Val "
                cadena(1) = "delete from  Ins_Cal_Vaillant_2_Val"
                cadena(2) = "insert into Ins_Cal_Vaillant_Val (Id_Relacionado,Valor) values (2,'')"
            Case tipos_vaillant.tipo_caldera_vaillant.ACS_Caldera_mural_gas_elect_mixta
                tabla = "Ins_Cal_Vaillant_3_Val"
                cadena(0) = "delete from  Ins_Cal_Vaillant_Val "
                cadena(1) = "delete from  Ins_Cal_Vaillant_3_Val"
                cadena(2) = "insert into Ins_Cal_Vaillant_Val (Id_Relacionado,Valor) values (3,'')"
            Case tipos_vaillant.tipo_caldera_vaillant.ACS_Caldera_pie_quemador_mixta
                tabla = "Ins_Cal_Vaillant_4_Val"
                cadena(0) = "delete from  Ins_Cal_Vaillant_Val "
                cadena(1) = "delete from  Ins_Cal_Vaillant_4_Val"
                cadena(2) = "insert into Ins_Cal_Vaillant_Val (Id_Relacionado,Valor) values (4,'')"
            Case tipos_vaillant.tipo_caldera_vaillant.ACS_Acumuladores_agua_gas
                tabla = "Ins_Cal_Vaillant_7_Val"
                cadena(0) = "delete from  Ins_Cal_Vaillant_Val "
                cadena(1) = "delete from  Ins_Cal_Vaillant_7_Val"
                cadena(2) = "insert into Ins_Cal_Vaillant_Val (Id_Relacionado,Valor) values (7,'')"
            ' For any other type, tabla is never assigned and VB compares it equal to "", so the
            ' loop adds no inserts.
            Case Else
                cadena(0) = "delete from  Ins_Cal_Vaillant_Val "
                cadena(1) = ""
                cadena(2) = ""

        End Select
        Dim Valoranterior As String
        For i As Integer = 0 To controles.Length - 1
            If tabla = "" Then Exit For

            Select Case controles(i).tipo
                ' A text control stores its text under the integer in its Tag, with single quotes
                ' doubled for the SQL literal; Tag 15 with text 3'5 gives values (15,'3''5').
                Case "t"
                    Valoranterior = controles(i).ctr.Text
                    relacion = (CType(controles(i).ctr.Tag, Integer))

                    cadena(i + 3) = "insert into " & tabla & " (Id_Relacionado,Valor) values (" & relacion & ",'" & Replace(valoranterior, "'", "''") & "')"
                ' A radio-style control is read late-bound through Object. Only a checked one
                ' records its Tag, with an empty value; an unchecked one leaves its slot unset.
                Case "r"
                    valor = controles(i).ctr
                    If valor.checked Then
                        Valoranterior = ""
                        relacion = (CType(controles(i).ctr.Tag, Integer))
                        cadena(i + 3) = "insert into " & tabla & " (Id_Relacionado,Valor) values (" & relacion & ",'" & Valoranterior & "')"
                    End If
            End Select

        Next

        'actualizo los datos en portal

        Dim oAccesoDatos As New Acceso_datos.Acceso_datos
        oAccesoDatos.conexion = oConn_P
        ' All statements go to the project connection in one call, and the returned text replaces
        ' error_txt; non-empty text shows the message box.
        error_txt = oAccesoDatos.ejecuta_multiples_actualizaciones(cadena)

        If error_txt <> "" Then
            MsgBox("error en la actualizacion de calefaccion")

        End If

    End Sub
    ''' <summary>
    ''' Follows the same scheme as grabaValoresTipoCalderaCal, but writes to the
    ''' Ins_Agu_Cal_Vaillant tables. Example: TipoCaldera 7 (ACS_Sistema_solar) writes
    ''' Ins_Agu_Cal_Vaillant_6_Val with header id 6.
    ''' </summary>
    Private Sub grabaValoresTipoCalderaACS(ByVal controles() As Tipos_de_datos.Estructuras.ctr_Valor_Vaillant, ByVal TipoCaldera As Integer)

        Dim longitud As Integer = controles.Length
        If controles Is Nothing Then
            longitud = 0
        Else
            longitud = controles.Length
        End If

        Dim valor As Object
        Dim cadena() As String
        ReDim cadena(longitud + 2)
        Dim relacion As Integer

        Dim tabla As String
        Select Case TipoCaldera
            Case tipos_vaillant.tipo_caldera_vaillant.ACS_Caldera_mural_gas_elect_condensacion_mixta
                tabla = "Ins_Agu_Cal_Vaillant_3_Val"
                cadena(0) = "delete from  Ins_Agu_Cal_Vaillant_Val "
                cadena(1) = "delete from  Ins_Agu_Cal_Vaillant_3_Val"
                cadena(2) = "insert into Ins_Agu_Cal_Vaillant_Val (Id_Relacionado,Valor) values (3,'')"
            Case tipos_vaillant.tipo_caldera_vaillant.ACS_Caldera_mural_gas_elect_acumulacion_mixta
                tabla = "Ins_Agu_Cal_Vaillant_4_Val"
                cadena(0) = "delete from  Ins_Agu_Cal_Vaillant_Val "
                cadena(1) = "delete from  Ins_Agu_Cal_Vaillant_4_Val"
                cadena(2) = "insert into Ins_Agu_Cal_Vaillant_Val (Id_Relacionado,Valor) values (4,'')"
            Case tipos_vaillant.tipo_caldera_vaillant.ACS_Caldera_mural_gas_elect_mixta
                tabla = "Ins_Agu_Cal_Vaillant_5_Val"
                cadena(0) = "delete from  Ins_Agu_Cal_Vaillant_Val "
                cadena(1) = "delete from  Ins_Agu_Cal_Vaillant_5_Val"
                cadena(2) = "insert into Ins_Agu_Cal_Vaillant_Val (Id_Relacionado,Valor) values (5,'')"
            Case tipos_vaillant.tipo_caldera_vaillant.ACS_Sistema_solar
                tabla = "Ins_Agu_Cal_Vaillant_6_Val"
                cadena(0) = "delete from  Ins_Agu_Cal_Vaillant_Val "
                cadena(1) = "delete from  Ins_Agu_Cal_Vaillant_6_Val"
                cadena(2) = "insert into Ins_Agu_Cal_Vaillant_Val (Id_Relacionado,Valor) values (6,'')"

            Case Else
                cadena(0) = "delete from  Ins_Agu_Cal_Vaillant_Val "
                cadena(1) = ""
                cadena(2) = ""
        End Select
        Dim Valoranterior As String
        ' The loop is bounded by longitud, so it matches the slots reserved by ReDim.
        For i As Integer = 0 To longitud - 1
            If tabla = "" Then Exit For

            Select Case controles(i).tipo
                Case "t"
                    Valoranterior = controles(i).ctr.Text
                    relacion = (CType(controles(i).ctr.Tag, Integer))

                    cadena(i + 3) = "insert into " & tabla & " (Id_Relacionado,Valor) values (" & relacion & ",'" & Replace(valoranterior, "'", "''") & "')"
                Case "r"
                    valor = controles(i).ctr
                    If valor.checked Then
                        Valoranterior = ""
                        relacion = (CType(controles(i).ctr.Tag, Integer))
                        cadena(i + 3) = "insert into " & tabla & " (Id_Relacionado,Valor) values (" & relacion & ",'" & Valoranterior & "')"
                    End If
            End Select

        Next

        'actualizo los datos en portal

        Dim oAccesoDatos As New Acceso_datos.Acceso_datos
        oAccesoDatos.conexion = oConn_P
        error_txt = oAccesoDatos.ejecuta_multiples_actualizaciones(cadena)

        If error_txt <> "" Then
            MsgBox("error en la actualizacion de calefaccion")

        End If

    End Sub
    ''' <summary>
    ''' Returns the image, a space and the characteristics text of the first row matching modelo.
    ''' When the characteristics are empty and ruta_tabla is set, the file's contents are appended
    ''' after another space. On a query error nothing is appended and the reason is left in
    ''' error_txt.
    ''' </summary>
    Public Function obtener_caracteristicas_modelo(ByVal modelo As String, ByVal idioma As Integer) As String
        Dim resultado As String = ""

        Dim oAccesoVaillant As New Acceso_datos.Acceso_datos
        Dim dr As System.Data.DataSet
        ' The model name is embedded as a literal with single quotes doubled, and the join on id
        ' links each generator model to its characteristics row.
        Dim consulta As String = "SELECT Caracteristicas_vaillant.caracteristicas,Caracteristicas_vaillant.imagen,Caracteristicas_vaillant.ruta_tabla FROM Caracteristicas_vaillant INNER JOIN Xeradores_de_calor_Vaillant ON Caracteristicas_vaillant.id = Xeradores_de_calor_Vaillant.id where Xeradores_de_calor_Vaillant.modelo='" & Replace(modelo, "'", "''") & "'"
        oAccesoVaillant.conexion = oConexion_Vaillant
        dr = oAccesoVaillant.ejecuta_consulta(consulta, error_txt)
        If error_txt = "" Then
            ' Only the first matching row is used; with no rows nothing is appended.
            If dr.Tables(0).Rows.Count > 0 Then
                resultado &= funciones.fixnull(dr.Tables(0).Rows(0).Item("imagen"))
                resultado &= " " & funciones.fixnull(dr.Tables(0).Rows(0).Item("caracteristicas"))
                If funciones.fixnull(dr.Tables(0).Rows(0).Item("caracteristicas")) = "" Then
                    Dim ruta_tabla As String = funciones.fixnull(dr.Tables(0).Rows(0).Item("ruta_tabla"))
                    If ruta_tabla <> "" Then
                        ' The path is the working directory and ruta_tabla joined by plain
                        ' concatenation, so ruta_tabla must begin with a separator. A missing file
                        ' throws out of this method, and Using closes the reader.
                        Using file_reader As New IO.StreamReader(System.IO.Directory.GetCurrentDirectory.ToString & ruta_tabla)
                            Dim txttabla As String = file_reader.ReadToEnd
                            resultado &= " " & txttabla
                        End Using
                    End If
                End If
            End If

        End If

        Return resultado
    End Function


End Class
