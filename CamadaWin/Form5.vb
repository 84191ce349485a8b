Public Class Form5

    Private valorBP As Integer

    Private Sub Form5_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        'CRIA UMA VARIAVEL CAPAZ DE SELECIONAR UM DISPOSITIVO COMPUTACIONAL 
        Dim path As New FolderBrowserDialog

        'A VARIAVEL É LAÇADA EM UM IF PARA CONFIRMAÇÃO DOS DADOS SELECIONADOS APÓS CONFIRMAÇÃO inicia-se o pensamento do “selecione os dados selecionados para futura obtenção” 
        If path.ShowDialog = Windows.Forms.DialogResult.OK Then


        End If
    End Sub

    Private Sub ComboBoxNumeroAmostra_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxNumeroAmostra.SelectedIndexChanged
        ' CInt throws if the item text is not a whole number, so every resource item in this list
        ' must stay numeric.
        Dim localH As Integer = CInt(ComboBoxNumeroAmostra.Text)

        ' The count is stored only on Form1's shared field; this form keeps no copy.
        Form1.numeroAmostrasEnsaio = CInt(localH.ToString)
    End Sub
End Class
