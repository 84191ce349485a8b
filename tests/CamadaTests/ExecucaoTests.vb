Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports CamadaBLL
Imports CamadaDTO
Imports CamadaWin
Imports Xunit

''' <summary>
''' The semi-automatic run reading the luminometer stand-in (stubs/Luminometro). The test process must
''' run with stubs/Luminometro/bin/ptyshim.so preloaded (the README's test command does), as the program
''' must, for Mono to open a pty as a serial port.
''' </summary>
<Collection("Banco")>
Public Class ExecucaoTests
    Implements IDisposable

    Private ReadOnly _banco As New BancoNovo
    ''' <summary>The stand-in's port, in the test's folder: Mono opens a port by any path, so no root is needed.</summary>
    Private ReadOnly _porta As String = Path.Combine(_banco.Pasta, "ttyUSB0")

    Public Sub Dispose() Implements IDisposable.Dispose
        _banco.Dispose()
    End Sub

    ''' <summary>
    ''' Points configuracao at the port, makes a new assay and fills its sample as a user does, then
    ''' clicks "Ensaio Semiautomático"; returns the messages shown.
    ''' </summary>
    Private Function AbreExecucao() As List(Of String)
        Dim config As New ConfigBLL
        Dim c As Config = config.GetConfig()
        c.portaCom = _porta
        config.Salvar(c)
        NovoEnsaio("Efluente", 1, 1)
        Dim geral As FormGeral = CamadaWin.My.MyProject.Forms.FormGeral
        ' The shortest interval FormEnsaio offers is 10 s; the run reads the same field.
        geral.IntervaloEntreMedicoes = 1
        Dim amostra As FormAmostra01 = geral.frmchild4.frmchildAmostra01
        amostra.TextBoxIdentificacaoAmostra.Text = "Rio"
        amostra.TextBoxConcentracao.Text = "100"
        amostra.ComboBoxUnidade.SelectedIndex = 2
        Return Mensagens(Sub() amostra.Button2.PerformClick())
    End Function

    <Fact>
    Public Sub LeituraDoLuminometroSalvaNaPosicao()
        File.WriteAllLines(Path.Combine(_banco.Pasta, "leituras.txt"), {"1234.5"})
        Dim numero As Integer
        Dim luminometro As Process = Process.Start(New ProcessStartInfo("mono", String.Join(" ", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Luminometro.exe"), Path.Combine(_banco.Pasta, "leituras.txt"), _porta)) With {.UseShellExecute = False})
        Try
            Dim limite As Date = Date.Now.AddSeconds(10)
            Do Until File.Exists(_porta) OrElse Date.Now > limite
                Thread.Sleep(50)
            Loop
            NaTela(Sub()
                       Assert.Empty(AbreExecucao())
                       numero = CamadaWin.My.MyProject.Forms.FormGeral.numeroEnsaio
                       Dim execucao As FormExecucaoServico = CamadaWin.My.MyProject.Forms.FormExecucaoServico
                       execucao.ButtonInciciar.PerformClick()
                       limite = Date.Now.AddSeconds(10)
                       Do While execucao.TextBoxValorAtual.Text = "" AndAlso Date.Now < limite
                           Application.DoEvents()
                           Thread.Sleep(20)
                       Loop
                       ' Paused before the next countdown ends: the stand-in has no second reading.
                       execucao.ButtonParar.PerformClick()
                   End Sub)
            Assert.True(luminometro.WaitForExit(5000))
        Finally
            If Not luminometro.HasExited Then luminometro.Kill()
        End Try
        Assert.Equal(1234.5, New EnsaioAmostraResultadoBLL().GetEnsaioAmostrasPorEnsaioIncubacao(numero, "T0").A2)
    End Sub

    <Fact>
    Public Sub PortaAusenteAvisaSemParar()
        NaTela(Sub()
                   Assert.Equal({"Verifique as configurações da conexão com o equipamento!"}, AbreExecucao())
                   Assert.DoesNotContain(Application.OpenForms.OfType(Of FormExecucaoServico)(), Function(f) f.Visible)
                   ' Closed: the sample panel is usable again, to correct the settings and retry.
                   Assert.True(CamadaWin.My.MyProject.Forms.FormGeral.frmchild4.frmchildAmostra01.Button2.Enabled)
               End Sub)
    End Sub
End Class
