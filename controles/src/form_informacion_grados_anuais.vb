' Shows a degree-day zone and its numeric range on two labels. Assigning zona_grados_dia stores
' the zone and calls poner_rango, which gets the bounds from limites_grados_dia and fills the
' labels.
Imports formulario_resx
Imports Idiomas.clase_idioma
Public Class form_informacion_grados_anuais
    Inherits formulario_resx.form_resx
    Public _zonagradosdia As String = ""

    Public Property zona_grados_dia() As String
        Get
            Return _zonagradosdia
        End Get
        Set(ByVal Value As String)
            _zonagradosdia = Value
            ' Runs after the field is stored because poner_rango reads the zone back through this
            ' property.
            poner_rango()
        End Set
    End Property

    Public Sub poner_rango()
        Dim Inferior As Integer
        Dim Superior As String
        ' Both bounds come back by reference. For example, zone "c" gives 801 and "1300", which
        ' CInt turns into 1300.
        limites_grados_dia(Inferior, Superior, zona_grados_dia)
        Dim Tope As Integer = CInt(Superior)
        Dim valor As String
        ' An empty zone leaves both labels unchanged.
        If zona_grados_dia <> "" Then
            valor = "Entre " + Inferior.ToString + mostrar_mensaje("conjuncion_Y", False, MsgBoxStyle.Information, "") _
           + Tope.ToString
            lb_grados_valor.Text = valor
            lb_zona_valor.Text = zona_grados_dia
        End If

    End Sub
    Private Sub limites_grados_dia(ByRef Inferior As Integer, ByRef Superior As String, ByVal zona As String)
        ' Upper-casing lets "a" match "A"; because zona is ByVal, the caller's string is not
        ' changed.
        zona = zona.ToUpper

        Select Case zona
            Case "A"
                Superior = 400
                Inferior = -1000
            Case "B"
                Superior = 800
                Inferior = 401
            Case "C"
                Superior = 1300
                Inferior = 801
            Case "D"
                Superior = 1800
                Inferior = 1301
            Case "E"
                Superior = 20000
                Inferior = 1801
            ' An unrecognised zone gives Inferior -1 and Superior 0.
            Case Else
                Superior = 0
                Inferior = -1
        End Select


    End Sub


End Class
