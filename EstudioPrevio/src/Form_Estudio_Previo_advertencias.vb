' Shows two RTF documents in two boxes, tbRTF_memoria and tbRTF_planos, read from files under the
' current working directory. recargar_formulario builds each file name from a stored base path, a
' language suffix and ".rtf", so ruta_mem and ruta_plano must be set before it runs. Other forms
' may also call the loaders directly with a finished relative path.
Imports funciones.conversor
Imports Acceso_datos.consultas
Imports Acceso_datos.conector
Imports formulario_resx.FuncionesGlobales

Public Class Form_Estudio_Previo_advertencias
    Inherits formulario_resx.form_resx
    Private Sub Form_Estudio_Previo_advertencias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ua, ub As String
    End Sub

    'delegado para el acceso desde otros formularios
    Public Sub carga_rtf_mem(ByVal ruta As String)
        Dim res As String
        Dim dir_real As String = System.IO.Directory.GetCurrentDirectory()
        ' The path is the working directory, "\" and ruta, so ruta must be relative; a missing
        ' file throws here and leaves the box unchanged.
        Using lector As New System.IO.StreamReader(dir_real & "\" & ruta)
            res = lector.ReadToEnd()
        End Using
        Me.tbRTF_memoria.Rtf = res
    End Sub

    'delegado para el acceso desde otros formularios
    Public Sub carga_rtf_plano(ByVal ruta As String)
        Dim res As String
        Dim dir_real As String = System.IO.Directory.GetCurrentDirectory()
        Using lector As New System.IO.StreamReader(dir_real & "\" & ruta)
            res = lector.ReadToEnd()
        End Using
        Me.tbRTF_planos.Rtf = res
    End Sub

    Private Sub lb_cierra_form_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Public Overrides Sub recargar_formulario()
        ' With base "docs\aviso" and idioma "Galego", this reads "docs\aviso_gal.rtf".
        carga_rtf_mem(r_mem & get_ext_rtf() & ".rtf")
        carga_rtf_plano(r_plano & get_ext_rtf() & ".rtf")
    End Sub

    Private r_mem As String
    Public Property ruta_mem() As String
        Get
            Return r_mem
        End Get
        Set(ByVal Value As String)
            r_mem = Value
        End Set
    End Property
    Private r_plano As String
    Public Property ruta_plano() As String
        Get
            Return r_plano
        End Get
        Set(ByVal Value As String)
            r_plano = Value
        End Set
    End Property

    Private Function get_ext_rtf() As String
        Dim ext_rtf As String
        ' LCase makes the match case-insensitive; any other value leaves ext_rtf Nothing, which
        ' concatenates as empty, giving just base & ".rtf".
        Select Case LCase(idioma)
            Case "espanol"
                ext_rtf = "_esp"
            Case "galego"
                ext_rtf = "_gal"
        End Select
        Return ext_rtf
    End Function
End Class
