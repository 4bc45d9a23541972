''' <summary>
''' The fixed report texts the program reads at run time from the bases embedded in Idiomas.
''' </summary>
Public Class ArquivosTests

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    <Fact>
    Public Sub O_texto_do_informe_sae_do_seu_arquivo_en_rtf()
        ' The DB SI report reads its fixed texts from the textos_xml base in the chosen language.
        Assert.Equal("Se a altura de evacuaci\'f3n excede de 24 m.", Idiomas.IdiomasUtilidades.leer_arquivo_resx("columna_seca_nota", Idiomas.IdiomasUtilidades.Idiomas.galego, "textos_xml", True))
        Assert.Equal("Si la altura de evacuaci\'f3n excede de 24 m.", Idiomas.IdiomasUtilidades.leer_arquivo_resx("columna_seca_nota", Idiomas.IdiomasUtilidades.Idiomas.espanol, "textos_xml", True))
        ' The DB HS texts in Galician hold no Spanish words (HS4 welded joints, HS1 roof overflows).
        Assert.Equal("Despois da soldadura a protecci\'f3n interior restabl\'e9cese ou apl\'edcase unha nova.", Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_5_1_1_2_04", Idiomas.IdiomasUtilidades.Idiomas.galego, "Textos_xml_DB_HS4", True))
        Assert.Equal("Neses casos disp\'f3\'f1ense rebosadoiros.", Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_2_4_4_1_5_01", Idiomas.IdiomasUtilidades.Idiomas.galego, "textos_xml_db_hs", True))
    End Sub
End Class
