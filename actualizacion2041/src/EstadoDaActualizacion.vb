' Stores the current step of an update as one line in a text file: set_estado writes a step and
' get_estado reads it back. The enum lists the steps in order, from no state through start to
' finished.
Imports Microsoft.VisualBasic
Imports System


Imports System.IO

Public Class EstadoDaActualizacion
    ''' <summary>
    ''' Members after B_INICIANDO take consecutive values, so C_COPIA_TEMPORAL_DE_V_ACTUAL is 1 and
    ''' Q_REMATADO is 15.
    ''' </summary>
    Enum Estado_Actualizacion
        A_SEN_ESTADO = -1
        B_INICIANDO = 0
        C_COPIA_TEMPORAL_DE_V_ACTUAL
        D_APUNTAR_APP_A_TEMPORAL
        E_ELIMINAR_DIRECTORIO_MEMORIAS
        F_RENOMEAR_V_ACTUAL_A_MEMORIAS
        G_COPIAR_RECURSO_ACTUALIZACION
        H_EXECUTAR_RECURSO_ACTUALIZACION
        I_ELIMINAR_RECURSO_ACTUALIZACION
        J_CREAR_VERSION_OLD_XML
        K_COPIAR_RECURSO_VERSION
        L_ELIMINAR_VERSIONS_RESIDUAIS
        M_APUNTAR_APP_A_MEMORIAS
        N_RENOMEAR_TEMPORAL_A_SUA_VERSION
        O_ELIMINAR_ARQUIVOS_TEMPORAIS
        P_ELIMINAR_LOGS
        Q_REMATADO
    End Enum


    Public Shared Function set_estado(ByVal arquivo_estados As String, ByVal estado As String) As Boolean
        ' creamos el stream escritor
        Dim escritor As StreamWriter = New StreamWriter(arquivo_estados, False)
        escritor.WriteLine(estado)
        escritor.Flush()
        escritor.Close()
        Return True
    End Function

    Public Shared Function get_estado(ByVal arquivo_estado As String) As String
        Dim sRetorno As String = ""
        ' A missing file, or an exception while reading, gives an empty string; otherwise only the
        ' first line is returned.
        If File.Exists(arquivo_estado) Then
            Dim streamReader As System.IO.StreamReader
            streamReader = New System.IO.StreamReader(arquivo_estado)
            Try
                sRetorno = streamReader.ReadLine
            Catch ex As Exception
                sRetorno = ""
            End Try
            streamReader.Close()
        End If

        Return sRetorno
    End Function

End Class
