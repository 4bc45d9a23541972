' Shows a logo in PictureBox1 that matches the licence value set on the form. Setting
' licencia_colexio stores the value and at once calls visualizar_controles_colexio. That method
' maps the value to a resource file name, loads the image through
' Cargar_Imaxe_Dun_Recurso_Incrustado, swaps it into the picture box and disposes the image it
' replaces. Cargar_Imaxe_Dun_Recurso_Incrustado relies on Get_Stream_Recurso_Incrustado to find
' the embedded resource in the executing assembly. Any failure along that path ends as an empty
' picture box rather than an exception.
Imports Tipos_de_datos.Funciones



Public Class frmayuda_ppal
    Inherits formulario_resx.form_resx

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Backing field for licencia_colexio; it is only assigned through the property setter, so the
    ''' shown logo follows every change to the value.
    ''' </summary>
    Dim _licenza_colexio As Tipos_de_datos.Enumerados.Colegios_arquitectos

    Public Property licencia_colexio() As Tipos_de_datos.Enumerados.Colegios_arquitectos
        Get
            'devolvemos el valor encapsulado
            Return _licenza_colexio
        End Get
        Set(ByVal Value As Tipos_de_datos.Enumerados.Colegios_arquitectos)
            'asignamos el valor
            _licenza_colexio = Value
            ' Assigning the property therefore redraws the logo each time, even when the same
            ' value is assigned again.
            visualizar_controles_colexio(_licenza_colexio)
        End Set
    End Property
    Private Sub frmayuda_ppal_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter

    End Sub
    ''' <summary>
    ''' Chooses a resource file name by matching the end of the embedded resource names, so only the
    ''' file part is given here, not the full manifest name.
    ''' </summary>
    Private Sub visualizar_controles_colexio(ByVal licenza_colexio As Tipos_de_datos.Enumerados.Colegios_arquitectos)

        '**********************Logo COLEGIO
        Dim nome_recurso_ca As String
        ' A value with no Case leaves nome_recurso_ca as Nothing, which VB compares as equal to an
        ' empty string, so the picture box is cleared for it.
        Select Case licenza_colexio 'determinamos os logos de organismos
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.TORTAFEN
                nome_recurso_ca = "TORTAFEN 360.png"
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.CSCAE
                nome_recurso_ca = "CSCAE 360.png"

            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Andalucia
                nome_recurso_ca = ("COA Andalucia 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Aragon
                nome_recurso_ca = ("COA Aragon 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Asturias
                nome_recurso_ca = ("COA Asturias 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Baleares
                nome_recurso_ca = ("COA Baleares 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Canarias
                nome_recurso_ca = ("COA Canarias 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Cantabria
                nome_recurso_ca = ("COA Cantabria 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_CMancha
                nome_recurso_ca = ("COA CMancha 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Castilla_Leon_Este
                nome_recurso_ca = ("COA Castilla y Leon Este 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Cataluña
                nome_recurso_ca = ("COA Cataluña 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Ceuta
                nome_recurso_ca = ("COA Ceuta 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Extremadura
                nome_recurso_ca = ("COA Extremadura 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Leon
                nome_recurso_ca = ("COA Leon 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Madrid
                nome_recurso_ca = ("COA Madrid 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Melilla
                nome_recurso_ca = ("COA Melilla 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Murcia
                nome_recurso_ca = ("COA Murcia 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_La_Rioja
                nome_recurso_ca = ("COA La Rioja 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Valencia
                nome_recurso_ca = ("COA Valencia 360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Vasco_Navarro
                nome_recurso_ca = ("COA Vasco Navarro 360.png")

            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Almeria '24/09/2009- adaptación
                nome_recurso_ca = ("COA Almeria_360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Cadiz
                nome_recurso_ca = ("COA Cadiz_360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Cordoba
                nome_recurso_ca = ("COA Cordoba_360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Granada
                nome_recurso_ca = ("COA Granada_360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Huelva
                nome_recurso_ca = ("COA Huelva_360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Jaen
                nome_recurso_ca = ("COA Jaen_360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Malaga
                nome_recurso_ca = ("COA Malaga_360.png")
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COA_Sevilla
                nome_recurso_ca = ("COA Sevilla_360.png")
        End Select
        ' The old image is kept aside so it can be disposed only after the picture box points to
        ' the new one, and is never left showing a disposed image.
        Dim imaxe_anterior As Drawing.Image = Me.PictureBox1.Image
        If nome_recurso_ca <> "" Then
            Me.PictureBox1.Image = Cargar_Imaxe_Dun_Recurso_Incrustado(nome_recurso_ca)
        Else
            Me.PictureBox1.Image = Nothing
        End If
        ' Releases the previous image's resources; without this each change of licence would leave
        ' the old bitmap alive until collection.
        If imaxe_anterior IsNot Nothing Then imaxe_anterior.Dispose()
    End Sub
    ''' <summary>
    ''' Returns Nothing when the resource is not found or the stream cannot be read as an image,
    ''' since Image.FromStream then throws and the Catch absorbs it.
    ''' </summary>
    Public Shared Function Cargar_Imaxe_Dun_Recurso_Incrustado(ByVal nome_imaxe As String) As Drawing.Image
        Try
            Return Drawing.Image.FromStream(Get_Stream_Recurso_Incrustado(nome_imaxe))
        Catch ex As Exception
            Return Nothing

        End Try


    End Function
    ''' <summary>
    ''' Returns a stream for the first manifest resource whose name ends with nome_recurso, or
    ''' Nothing if opening it fails.
    ''' </summary>
    Public Shared Function Get_Stream_Recurso_Incrustado(ByVal nome_recurso As String) As System.IO.Stream

        Dim myAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim nomesRecursos() As String = myAssembly.GetManifestResourceNames()

        'Buscamos o nome do arquivo cun calquera path
        Dim nomeRecursoArquivo As String = ""
        If Not nomesRecursos Is Nothing Then
            For i As Integer = 0 To nomesRecursos.Length - 1
                ' Suffix match: a resource named with a namespace and folder prefix, such as
                ' "X.Recursos.COA Madrid 360.png", is found from "COA Madrid 360.png"; the first
                ' match in the listed order wins.
                If nomesRecursos(i).EndsWith(nome_recurso) = True Then
                    nomeRecursoArquivo = nomesRecursos(i)
                    Exit For
                End If
            Next
        End If

        ' With no match the name stays empty; any exception from GetManifestResourceStream is
        ' turned into Nothing, which the image loader then also reduces to Nothing.
        Try
            Return myAssembly.GetManifestResourceStream(nomeRecursoArquivo)
        Catch ex As Exception
            Return Nothing
        End Try


    End Function

End Class
