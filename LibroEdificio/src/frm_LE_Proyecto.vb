' Edits the project-separata page of a building book. On load, its controls are filled from a
' table named after the form in the project database, and later edits to tracked controls mark the
' form as modified. Saving, finishing and closing with pending changes each write the control
' values back, rebuild the generated RTF through montar_xml and record the page state. Recording
' the state raises Evento_estado so the listener can refresh. montar_xml builds the RTF only when
' "Si" is checked and otherwise deletes earlier output, while the preview button regenerates it
' and opens it in a viewer.
Imports funciones.control_errores
Imports Tipos_de_datos
Imports Acceso_datos.forms_datos
Imports System.threading
Imports funciones.funciones
Imports System.IO
Imports System.Xml
Imports OleDb
Imports funciones.Clase_paneis_estaticos

Imports Microsoft.Win32
Partial Public Class frm_LE_Proyecto
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' conexion_P stores the control values and the page state, and conexion_Cat supplies the
    ''' document's file name and folder per language; conexion_P must be set before Load, which
    ''' reads through it.
    ''' </summary>
    Public conexion_P As OleDbConnection
    Public conexion_G As OleDbConnection
    Public conexion_Cat As OleDbConnection


    ''' <summary>
    ''' Set by the handlers attached in asigna_eventos and cleared by grabar_datos; the Closing
    ''' handler saves only while it is True.
    ''' </summary>
    Public modificado As Boolean = False
    ''' <summary>
    ''' ruta_proxecto prefixes every path built here; fichero and directorio are refreshed by
    ''' montar_xml and then read by the preview button to find the generated file.
    ''' </summary>
    Public ruta_proxecto, fichero, directorio As String
    Private _Visualizar As Boolean = True
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

#Region "threads"
    Private Fio As Thread
    ''' <summary>
    ''' Wait window created by each button path before its work starts and closed by the matching
    ''' Sub_ method when the work ends, even after an error.
    ''' </summary>
    Private F As controles.Form_Mensaxe_Estado = Nothing
#End Region


    Public Event Evento_estado(ByVal menu As String)

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The preview button is wired here instead of through Handles, so this line is its only
        ' subscription.
        AddHandler Btn_visualizar.Click, AddressOf Btn_visualizar_Click
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub Btn_rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        Rematando_datos()
    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        Grabando_datos()
    End Sub
 
    Private Sub grabar_datos()
        ' modificado is cleared only after both this call and montar_xml return, so an exception
        ' in either leaves the form marked modified and closing will try to save again.
        Gardar_valores_na_taboa_dun_formulario(Me, conexion_P, Me.Name & "_controis")

        montar_xml()

        Me.modificado = False
    End Sub
    Private Sub grabar_estado()
        ' The save path stores state 1 and the finish path state 2, both keyed by this form and
        ' the current language, and the event then tells the listener the state changed.
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, Me.conexion_P)
        RaiseEvent Evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, Me.conexion_P)
        RaiseEvent Evento_estado("memoria")
    End Sub

    Private Sub Sub_Xerando_datos()
        Try

            ' Errors are swallowed here, so the preview still opens whatever file is at the
            ' generated path afterwards.
            montar_xml()
            
        Catch ex As Exception

        End Try

        ' ocultar o formulario de espera
        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub

    Private Sub Sub_Grabando_datos()
        Try
            grabar_datos()
            ' Inside the same Try, the state is not recorded when saving throws; the error is
            ' shown and the wait window still closes.
            grabar_estado()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        ' ocultar o formulario de espera
        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub
    Private Sub Sub_Rematando_datos()
        Try
            grabar_datos()
            
            grabar_estado_finalizar()
            
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        ' ocultar o formulario de espera
        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub

    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        Dim tipo_control As String

        For Each c As System.Windows.Forms.Control In coleccion_controles
            ' Matching uses the exact lower-cased full type name, so subclasses of the listed
            ' types and unlisted containers are neither hooked nor searched.
            tipo_control = LCase(c.GetType().ToString)

            Select Case tipo_control
                Case "system.windows.forms.checkbox"
                    Dim ch As System.Windows.Forms.CheckBox = c
                    AddHandler ch.CheckedChanged, AddressOf evento_modificado

                Case "controles.control_radio_flat"
                    Dim ch As controles.control_radio_flat = c
                    AddHandler ch.CheckedChanged, AddressOf evento_modificado

                Case "system.windows.forms.textbox"
                    Dim tb As System.Windows.Forms.TextBox = c
                    AddHandler tb.TextChanged, AddressOf evento_modificado
                Case "controles.textbox_num"
                    Dim tb As controles.Textbox_num = c
                    AddHandler tb.TextChanged, AddressOf evento_modificado

                Case "system.windows.forms.panel", "system.windows.forms.groupbox", "controles.panelredondeado", "documentos_tortafen.checks", "controles.groupb", "controles.transpanel"
                    ' Containers recurse so inputs nested at any depth inside the listed container
                    ' types are reached.
                    Call asigna_eventos(c.Controls)


                Case "system.windows.forms.radiobutton"
                    Dim rb As System.Windows.Forms.RadioButton = c
                    AddHandler rb.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.checkedlistbox"
                    Dim pc As System.Windows.Forms.CheckedListBox = c
                    AddHandler pc.SelectedValueChanged, AddressOf evento_modificado
                Case "system.windows.forms.datetimepicker"
                    Dim dtp As System.Windows.Forms.DateTimePicker = c
                    AddHandler dtp.ValueChanged, AddressOf evento_modificado

            End Select

        Next

    End Sub
    Private Sub evento_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    Public Sub montar_xml()
        ' The file and folder of the window's language at this moment, so a language changed with the window open writes that language's document.
        fichero = get_fichero_rtf(Id_Form, idiomaToInt(), Me.conexion_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt(), Me.conexion_Cat, "documentos")
        Dim ficheiro_octava, ficheiro_novena As String
        ' fich_orixe keeps the language's real document name while fichero is switched to the
        ' template name; it is restored afterwards, and in Finally on error or early exit.
        Dim fich_orixe As String = fichero
        'se gen el RTF que se incluira en el informe de la complecion del libro
        Dim comand_txt As String = ""
        Dim cartafol_orixe As String
        Dim clase_xml As funciones.clase_xml
        Dim fw As System.IO.StreamWriter


        comand_txt = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The header links an XSLT stylesheet and opens the informe root, which is closed only
        ' after the body is written.
        comand_txt &= "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>" & "<informe>"

        'creamos xml para el informe de la separata proyecto
        Try
        If Radio_P01_01_Si.Checked = True Then

            ' The XML and RTF are produced under the template name, so the output is first named
            ' plantilla_02_gen.rtf and is renamed further down.
            fichero = "plantilla_02"
            'agrego  contido xml.
            'mensaxe de inicio
            comand_txt &= "<titulo_rtf>" & mostrar_mensaje("titulo_le_proxecto", False, MsgBoxStyle.Information, "") & "</titulo_rtf>"
            comand_txt &= "<texto_rtf> </texto_rtf>"

        Else
            ' With "No" chosen there is no separata: the documents an earlier "Si" wrote, in either
            ' language (0 Spanish, 1 Galician), are removed, so the book leaves them out; fichero keeps its value.
            For id_idioma As Integer = 0 To 1
                IO.File.Delete(Me.ruta_proxecto & get_directorio_rtf(Id_Form, id_idioma, Me.conexion_Cat, "documentos") & System.IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form, id_idioma, Me.conexion_Cat, "documentos") & "_gen.rtf")
            Next
            ' Exit Sub inside the Try still runs the Finally block, so fichero ends with the
            ' language's name.
            Exit Sub
        End If
        ' Accent conversion covers the whole text built so far, header included, before anything
        ' is written.
        comand_txt = pasar_texto_a_texto_xml_rtf_acentos(comand_txt)


        ' Overwrites the template's XML in the current language's folder in UTF-8; gen_rtf reads
        ' this file, so it must be closed before that call.
        fw = New System.IO.StreamWriter(Me.ruta_proxecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)

        clase_xml = New funciones.clase_xml(Conexion_P, Conexion_Cat, ruta_proxecto, idioma, Nothing)


        fw.WriteLine(comand_txt)

        'fin del xml
        fw.WriteLine("</informe>")

        fw.Close()

        ' generamos el RTF tomando datos del XML y aplicando la plantilla.
        clase_xml.gen_rtf(fichero, Me.directorio, True, True, False, False, False, False, "", True)


        ' With fich_orixe "a" and directorio "d", the target is ruta_proxecto & "d" & separator &
        ' "a_gen.rtf" and the source the same folder's "plantilla_02_gen.rtf": the template output
        ' takes the language's own name.
        ficheiro_octava = Me.ruta_proxecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fich_orixe & "_gen.rtf"
        ficheiro_novena = Me.ruta_proxecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        cartafol_orixe = Me.ruta_proxecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero


        ' File.Move throws if the destination already exists, so the new file is copied over the
        ' old one first; if that copy fails, the old file is kept.
        If System.IO.File.Exists(ficheiro_octava) Then
            Try
                System.IO.File.Copy(ficheiro_novena, ficheiro_octava, True)
                System.IO.File.Delete(ficheiro_novena)
            Catch ex As Exception

            End Try
        End If

        Try
            ' After a successful copy above the source is gone and this Move fails silently; when
            ' no target existed, this Move is what renames the file.
            System.IO.File.Move(ficheiro_novena, ficheiro_octava)
        Catch ex As Exception

        End Try
        fichero = fich_orixe

        ' Marks are stripped from the renamed final file, after fichero is back to the language's
        ' name.
        quitar_marcas_en_RTF(Me.ruta_proxecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
        Finally
            fichero = fich_orixe
        End Try


    End Sub

    Private Sub Radio_P01_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P01_01_Si.CheckedChanged
        If Radio_P01_01_Si.Checked Then
            ' Only "Si" allows a preview, since with "No" montar_xml deletes the output and writes
            ' nothing.
            Btn_visualizar.Enabled = True

        End If

    End Sub

    Private Sub Radio_P01_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P01_01_No.CheckedChanged
        If Radio_P01_01_No.Checked Then
            Btn_visualizar.Enabled = False

        End If

    End Sub

    Private Sub frm_LE_Proyecto_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Values are loaded before the change handlers exist, so filling the controls leaves
        ' modificado False, while the radio handlers already set the preview button.
        Cargar_valores_da_taboa_dun_formulario(Me, Me.conexion_P, Me.Name & "_controis")
        asigna_eventos(Me.Controls)

    End Sub

    Private Sub Grabando_datos()
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A2_Grabando)
        ' The work runs right after Show on the same thread, and the Sub_ method closes the
        ' window.
        F.Show()
        Sub_Grabando_datos()
    End Sub

    Private Sub Rematando_datos()
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A0_Finalizando)
        F.Show()
        Sub_Rematando_datos()
    End Sub

    Private Sub Btn_visualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A1_Visualizando)
        F.Show()
        Sub_Xerando_datos()
        ' Only one viewer is kept: the previous one closes before a new one opens on the freshly
        ' generated file as a child of this form's MDI parent.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.MdiParent
        form_visualizador.Show()
    End Sub

    Private Sub frm_LE_Proyecto_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Closing with unsaved changes records state 1 as a plain save does, not the finished
        ' state; after finishing, modificado is False, so nothing is saved here unless edits
        ' followed.
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
