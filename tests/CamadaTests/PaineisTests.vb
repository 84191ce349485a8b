Imports System.Reflection
Imports System.Windows.Forms
Imports CamadaWin
Imports Xunit

<Collection("Banco")>
Public Class PaineisTests
    Implements IDisposable

    Private ReadOnly _banco As New BancoNovo

    Public Sub Dispose() Implements IDisposable.Dispose
        _banco.Dispose()
    End Sub

    ''' <summary>Raises a control's event as a user would, through its protected On... method.</summary>
    Private Shared Sub Dispara(controle As Control, metodo As String, e As EventArgs)
        controle.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(controle, {e})
    End Sub

    Private Shared Function Tecla(caixa As TextBox, c As Char) As Boolean
        Dim e As New KeyPressEventArgs(c)
        Dispara(caixa, "OnKeyPress", e)
        Return e.Handled
    End Function

    ''' <summary>A panel's control by name (the panels are different classes with the same controls).</summary>
    Private Shared Function Ctl(painel As Form, nome As String) As Object
        Return painel.Controls.Find(nome, True)(0)
    End Function

    Private Shared Function PreDiluicoes(painel As Form) As String()
        Return CType(Ctl(painel, "ComboBoxPreDiluicao"), ComboBox).Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray()
    End Function

    Private Shared Sub Preenche(painel As Form, nome As String)
        Ctl(painel, "TextBoxIdentificacaoAmostra").Text = nome
        Ctl(painel, "TextBoxConcentracao").Text = "100"
        Ctl(painel, "ComboBoxUnidade").SelectedIndex = 0
    End Sub

    <Fact>
    Public Sub Paineis05_09_10RespondemComoOsIrmaos()
        NaTela(Sub()
                   Dim geral As FormGeral = Entra()
                   NovoEnsaio("Painéis", 10, 2)
                   Dim amostras As FormConfiguraAmostras = geral.frmchild4
                   Preenche(amostras.frmchildAmostra01, "A01")

                   For Each nn In {"05", "09", "10"}
                       Dim painel As Form = CallByName(amostras, "frmchildAmostra" & nn, CallType.Get)
                       Assert.Empty(Mensagens(Sub() amostras.ListBox1.SelectedItem = "Amostra " & nn))
                       Assert.True(painel.Visible, nn)

                       Ctl(painel, "ComboBoxSerieDiluicoes").SelectedItem = "Geométrica multiplo de 1,5"
                       Assert.Contains("3", PreDiluicoes(painel))
                       Ctl(painel, "ComboBoxSerieDiluicoes").SelectedItem = "Livre"
                       Assert.Equal({"Livre"}, PreDiluicoes(painel))

                       Assert.True(Tecla(Ctl(painel, "TextBoxConcentracao"), "a"c), nn)
                       Assert.False(Tecla(Ctl(painel, "TextBoxConcentracao"), "5"c), nn)

                       Ctl(painel, "ComboBoxNumeroDoBloco").SelectedItem = 2
                       Dispara(Ctl(painel, "ComboBoxNumeroDoBloco"), "OnDropDownClosed", EventArgs.Empty)
                       Ctl(painel, "ComboBoxNumeroDiluicaoBloco").SelectedItem = 1
                       Assert.Equal({2, 1}, {CallByName(geral, "numeroDoBlocoA_" & nn, CallType.Get), CallByName(geral, "numeroDiluicoesPorBlocoA_" & nn, CallType.Get)})

                       Preenche(painel, "A" & nn)
                       Dim bpl As Integer = Application.OpenForms.OfType(Of FormBPL).Count(Function(f) f.Visible)
                       Assert.Empty(Mensagens(Sub() Ctl(painel, "Button1").PerformClick()))
                       Assert.Equal(bpl + 1, Application.OpenForms.OfType(Of FormBPL).Count(Function(f) f.Visible))
                   Next
               End Sub)
    End Sub
End Class
