Imports CamadaWin
Imports Xunit

<Collection("Banco")>
Public Class TelasTests
    Implements IDisposable

    Private ReadOnly _banco As New BancoNovo

    Public Sub Dispose() Implements IDisposable.Dispose
        _banco.Dispose()
    End Sub

    <Fact>
    Public Sub BotoesDeFormGeralMostramSuasTelas()
        NaTela(Sub()
                   Dim geral As FormGeral = Entra()

                   geral.Abrir.PerformClick()
                   Assert.True(geral.frmchildAbrir.Visible)
                   Assert.NotNull(geral.frmchildAbrir.dataGridiEnsaios.DataSource)

                   geral.ToolStripButton3.PerformClick()
                   Assert.True(geral.frmchild3.Visible)
                   Assert.False(geral.frmchildAbrir.Visible)
                   Assert.All({geral.frmchild3.ComboBoxNumeroAmostra, geral.frmchild3.ComboBox1aIncubacao, geral.frmchild3.ComboBoxReferencia01, geral.frmchild3.ComboBoxUnidade01}, Sub(c) Assert.NotEmpty(c.Items))
                   Assert.Equal("Administrador", geral.frmchild3.TextBoxTecnico.Text)

                   geral.ToolStripButton2.PerformClick()
                   Dim config As FormConfiguracao = CamadaWin.My.MyProject.Forms.FormConfiguracao
                   Assert.True(config.Visible)
                   Assert.Equal({"9600", "8", "None", "1"}, {config.TextBoxBaudRate.Text, config.ComboBoxDataBits.Text, config.ComboBoxParity.Text, config.ComboBoxStopBits.Text})

                   geral.ToolStripButton4.PerformClick()
                   Assert.True(geral.frmchild5.Visible)
                   Assert.False(geral.frmchild3.Visible)
                   Assert.True(geral.ToolStripContainer1.ContentPanel.ClientRectangle.Contains(geral.frmchild5.Bounds))
                   Assert.Equal("admin", geral.frmchild5.dataGridiUsuario.Rows(0).Cells("usuario").Value)
               End Sub)
    End Sub
End Class
