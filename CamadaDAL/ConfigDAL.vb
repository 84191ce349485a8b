' Loads and saves the single configuration row numbered 1 through AcessoDados, mapping its columns
' to and from a Config object. Each call creates its own AcessoDados.
Imports CamadaDTO
Public Class ConfigDAL

    ''' <summary>
    ''' ExecuteAndGetRow throws when the row is missing. Null columns become 0 for numeric fields
    ''' and an empty string for text fields.
    ''' </summary>
    Public Function GetConfig() As Config

        Dim strsql As String
        Dim objAcessoDados As New AcessoDados
        Dim dr As DataRow

        strsql = "Select * from configuracao where numeroConfiguracao = 1"

        dr = objAcessoDados.ExecuteAndGetRow(strsql)

        Dim objConfig As New Config
        objConfig.numeroConfiguracao = IIf(IsDBNull(dr("numeroConfiguracao")), 0, dr("numeroConfiguracao"))
        objConfig.proprietario = IIf(IsDBNull(dr("proprietario")), "", dr("proprietario"))
        objConfig.numeroSerie = IIf(IsDBNull(dr("numeroSerie")), "", dr("numeroSerie"))
        objConfig.sinalSonoro = IIf(IsDBNull(dr("sinalSonoro")), 0, dr("sinalSonoro"))
        objConfig.portaCom = IIf(IsDBNull(dr("portaCom")), "", dr("portaCom"))
        objConfig.boundRate = IIf(IsDBNull(dr("boundRate")), "", dr("boundRate"))
        objConfig.stopBits = IIf(IsDBNull(dr("stopBits")), "", dr("stopBits"))
        objConfig.paridade = IIf(IsDBNull(dr("paridade")), "", dr("paridade"))
        objConfig.dataBits = IIf(IsDBNull(dr("dataBits")), "", dr("dataBits"))

        Return objConfig

    End Function

    Public Function Salvar(ByVal ens As Config) As Boolean

        Dim acc As AcessoDados

        Dim strsql As String = String.Empty

        acc = New AcessoDados

        ' Text values have single quotes doubled so they stay inside their SQL literals, e.g.
        ' d'agua becomes d''agua; sinalSonoro is inserted as its string form.
        strsql = "Update configuracao set proprietario ='" & Replace(ens.proprietario, "'", "''") & "' , numeroSerie ='" & Replace(ens.numeroSerie, "'", "''") & "' , boundRate ='" & Replace(ens.boundRate, "'", "''") & "' , dataBits ='" & Replace(ens.dataBits, "'", "''") & "' , paridade ='" & Replace(ens.paridade, "'", "''") & "' , portaCom ='" & Replace(ens.portaCom, "'", "''") & "' , sinalSonoro ='" & ens.sinalSonoro & "' , stopBits='" & Replace(ens.stopBits, "'", "''") & "'  where numeroConfiguracao= '1'"

        ' The ExecuteQuery result is discarded, so True is returned even if no row numbered 1
        ' exists; only exceptions reach the caller.
        Try
            acc.ExecuteQuery(strsql)
        Catch ex As Exception
            Throw
        End Try

        Return True

    End Function

End Class
