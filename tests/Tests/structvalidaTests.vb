Public Class structvalidaTests

    <Fact>
    Public Sub A_activacion_rexeita_unha_clave_que_non_e_a_do_identificador()
        Dim valida As New struct_valida.Valida
        Assert.False(valida.CompruebaClave("1234-5678-9012-34567", "0123456789ABCDEF"))
    End Sub

    <Fact>
    Public Sub Sen_activacion_gardada_o_programa_non_queda_validado()
        Dim valida As New struct_valida.Valida
        Assert.False(valida.LeeClaveId(2))
    End Sub
End Class
