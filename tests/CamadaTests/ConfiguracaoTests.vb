Imports CamadaBLL
Imports CamadaWin
Imports Xunit

<Collection("Banco")>
Public Class ConfiguracaoTests
    Implements IDisposable

    Private ReadOnly _banco As New BancoNovo

    Public Sub Dispose() Implements IDisposable.Dispose
        _banco.Dispose()
    End Sub

    ''' <summary>Logs in as FormLogin does and clicks Configuração.</summary>
    Private Shared Function Abre() As FormConfiguracao
        Dim geral As FormGeral = CamadaWin.My.MyProject.Forms.FormGeral
        geral.tecnicoLogado = "Administrador"
        geral.Show()
        geral.ToolStripButton2.PerformClick()
        Return CamadaWin.My.MyProject.Forms.FormConfiguracao
    End Function

    <Fact>
    Public Sub ConfiguracaoSalvaVoltaComoSalva()
        NaTela(Sub()
                   Dim conf As FormConfiguracao = Abre()
                   conf.TextBoxProp.Text = "Lab Águas Sul"
                   conf.TextBoxNSerie.Text = "SN-4711"
                   conf.TextBoxBaudRate.Text = "19200"
                   conf.ComboBoxDataBits.Text = "7"
                   conf.ComboBoxParity.Text = "Impar"
                   conf.ComboBoxStopBits.Text = "2"
                   conf.CheckBoxSonoro.Checked = True
                   ' The port list holds the ports the machine has; the luminometer stand-in adds one.
                   conf.ComboBoxSelecionaCOM.SelectedIndex = conf.ComboBoxSelecionaCOM.Items.Add("/dev/ttyUSB9")
                   conf.Button2.PerformClick()
                   Assert.True(conf.IsDisposed)

                   Dim salva As CamadaDTO.Config = New ConfigBLL().GetConfig()
                   Assert.Equal({"/dev/ttyUSB9", "Parity.Impar", "1"}, {salva.portaCom, salva.paridade, salva.sinalSonoro.ToString()})

                   conf = Abre()
                   Assert.Equal({"Lab Águas Sul", "SN-4711", "19200", "7", "Impar", "2"},
                                {conf.TextBoxProp.Text, conf.TextBoxNSerie.Text, conf.TextBoxBaudRate.Text, conf.ComboBoxDataBits.Text, conf.ComboBoxParity.Text, conf.ComboBoxStopBits.Text})
                   Assert.True(conf.CheckBoxSonoro.Checked)
               End Sub)
    End Sub
End Class
