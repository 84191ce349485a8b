Imports System.Configuration
Imports System.Data.SQLite
Imports System.IO
Imports System.Reflection
Imports Xunit

Public Class VerificarBancoTests

    <Fact>
    Public Sub VerificarBancoListaContaEApontaFaltas()
        Dim app As Assembly = Assembly.Load("App")
        ' My.Settings of App is Friend: reached through its public base class.
        Dim configuracoes As ApplicationSettingsBase = app.GetType("My.MySettings").GetProperty("Default").GetValue(Nothing)
        Dim banco As String = Path.Combine(Path.GetTempPath(), "verificar-" & Guid.NewGuid().ToString("N") & ".sqlite")
        Using conn As New SQLiteConnection("Data Source=" & banco)
            conn.Open()
            Dim cmd As SQLiteCommand = conn.CreateCommand()
            cmd.CommandText = "CREATE TABLE usuario (nome NVARCHAR(50)); INSERT INTO usuario VALUES ('a'), ('b'); CREATE TABLE ensaio (nome NVARCHAR(50))"
            cmd.ExecuteNonQuery()
        End Using

        configuracoes("caminhoBanco") = banco
        Dim saida As String = Executa(app)
        Assert.Contains("  - ensaio" & vbLf & "  - usuario" & vbLf & vbLf & "Total: 2 tabela(s)", saida)
        Assert.Contains("OK Tabela 'usuario' encontrada (2 registros)", saida)
        Assert.Contains("OK Tabela 'ensaio' encontrada (0 registros)", saida)
        Assert.Contains("FALTA Tabela 'ensaio_amostra' nao encontrada!", saida)

        File.Delete(banco)
        configuracoes("caminhoBanco") = banco
        Assert.Contains("ERRO: Banco nao encontrado!", Executa(app))
    End Sub

    Private Function Executa(app As Assembly) As String
        Dim entrada As TextReader = Console.In, anterior As TextWriter = Console.Out
        Dim saida As New StringWriter With {.NewLine = vbLf}
        Console.SetIn(New StringReader(vbLf))
        Console.SetOut(saida)
        Try
            app.EntryPoint.Invoke(Nothing, Nothing)
        Finally
            Console.SetIn(entrada)
            Console.SetOut(anterior)
        End Try
        Return saida.ToString()
    End Function
End Class
