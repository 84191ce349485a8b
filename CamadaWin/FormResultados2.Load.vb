' Fills this results form when it loads by copying the test's setup values from the frmchild3
' instance held by the default FormGeral form. Each copied field is disabled so the user sees it
' but cannot edit it here. The incubation-time list is then built from the three incubation
' values. PegaAmostraSelecionada runs last, once every control already holds the copied values.
Partial Public Class FormResultados2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once on Load; any frmchild3 access that returns Nothing raises an exception here and
    ''' stops the rest of the load.
    ''' </summary>
    Private Sub FormResultados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '#Region "'GERAL'"
        TextBoxNomeEnsaio.Enabled = False
        TextBoxNomeEnsaio.Text = (My.Forms.FormGeral.frmchild3.TextBoxNomeEnsaio.Text)
        TextBoxCodigo.Enabled = False
        TextBoxDataEnsaio.Enabled = False
        ' Copies the date picker's displayed Text, so the date string follows whatever format that
        ' picker shows.
        TextBoxDataEnsaio.Text = (My.Forms.FormGeral.frmchild3.DateTimeEnsaio.Text)
        TextBoxNumeroLote.Enabled = False
        TextBoxNumeroLote.Text = (My.Forms.FormGeral.frmchild3.TextBoxNumeroLote.Text)
        ComboBoxNumeroAmostra.Enabled = False
        ComboBoxNumeroAmostra.Text = (My.Forms.FormGeral.frmchild3.ComboBoxNumeroAmostra.Text)
        ComboBoxNumeroBlocos.Enabled = False
        ComboBoxNumeroBlocos.Text = (My.Forms.FormGeral.frmchild3.ComboBoxNumeroBlocos.Text)
        ComboBoxReferenciasPorBloco.Enabled = False
        ComboBoxReferenciasPorBloco.Text = (My.Forms.FormGeral.frmchild3.ComboBoxReferenciasPorBloco.Text)
        ComboBoxIntervaloEntreMedicoes.Enabled = False
        ComboBoxIntervaloEntreMedicoes.Text = (My.Forms.FormGeral.frmchild3.ComboBoxIntervaloEntreMedicoes.Text)
        ComboBoxDilucao01.Enabled = False
        ' The three dilution boxes take their text from the source form's concentration text
        ' boxes, not from dilution controls.
        ComboBoxDilucao01.Text = (My.Forms.FormGeral.frmchild3.TextBoxConcentracao01.Text)
        ComboBoxDilucao02.Enabled = False
        ComboBoxDilucao02.Text = (My.Forms.FormGeral.frmchild3.TextBoxConcentracao02.Text)
        ComboBoxDilucao03.Enabled = False
        ComboBoxDilucao03.Text = (My.Forms.FormGeral.frmchild3.TextBoxConcentracao03.Text)
        ComboBox1aIncubacao.Enabled = False
        ComboBox1aIncubacao.Text = (My.Forms.FormGeral.frmchild3.ComboBox1aIncubacao.Text)
        ComboBox2aIncubacao.Enabled = False
        ComboBox2aIncubacao.Text = (My.Forms.FormGeral.frmchild3.ComboBox2aIncubacao.Text)
        ComboBox3aIncubacao.Enabled = False
        ComboBox3aIncubacao.Text = (My.Forms.FormGeral.frmchild3.ComboBox3aIncubacao.Text)
        ComboBoxReferencia01.Enabled = False
        ComboBoxReferencia01.Text = (My.Forms.FormGeral.frmchild3.ComboBoxReferencia01.Text)
        ComboBoxReferencia02.Enabled = False
        ComboBoxReferencia02.Text = (My.Forms.FormGeral.frmchild3.ComboBoxReferencia02.Text)
        ComboBoxReferencia03.Enabled = False
        ComboBoxReferencia03.Text = (My.Forms.FormGeral.frmchild3.ComboBoxReferencia03.Text)
        ComboBoxUnidade01.Enabled = False
        ComboBoxUnidade01.Text = (My.Forms.FormGeral.frmchild3.ComboBoxUnidade01.Text)
        ComboBoxUnidade02.Enabled = False
        ComboBoxUnidade02.Text = (My.Forms.FormGeral.frmchild3.ComboBoxUnidade02.Text)
        ComboBoxUnidade03.Enabled = False
        ComboBoxUnidade03.Text = (My.Forms.FormGeral.frmchild3.ComboBoxUnidade03.Text)
        '#End Region
        '#Region "'DADOS'"
        ComboBoxUnidade01.Enabled = False
        ComboBoxUnidade01.Text = (My.Forms.FormGeral.frmchild3.ComboBoxUnidade01.Text)
        ComboBoxUnidade02.Enabled = False
        ComboBoxUnidade02.Text = (My.Forms.FormGeral.frmchild3.ComboBoxUnidade02.Text)
        ComboBoxUnidade03.Enabled = False
        ComboBoxUnidade03.Text = (My.Forms.FormGeral.frmchild3.ComboBoxUnidade03.Text)

        ' The list is rebuilt only while no time is shown, so a value already present keeps its
        ' existing list. Clearing first stops the three options from being added twice. For
        ' example, incubations of 24, 48 and 72 give exactly those three items; an empty source
        ' box still adds an empty item.
        If ComboBoxTempoIncubacao.Text = "" Then
            ComboBoxTempoIncubacao.Items.Clear()
            ComboBoxTempoIncubacao.Items.AddRange(New Object() {My.Forms.FormGeral.frmchild3.ComboBox1aIncubacao.Text, My.Forms.FormGeral.frmchild3.ComboBox2aIncubacao.Text, My.Forms.FormGeral.frmchild3.ComboBox3aIncubacao.Text})
        End If

        'se o relatorio do ensaio de ECA estiver gerado esta rotina vai popular o formulario
        'verifica se o ensaio foi selecionado
        PegaAmostraSelecionada()

    End Sub

End Class
