Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' Runs test code on one long-lived UI thread, where the program's default form instances live,
''' answers the message boxes the code shows and records their texts.
''' </summary>
Public Module Tela

    Private _fila As Form
    Private ReadOnly _trava As New Object

    Public Sub NaTela(acao As Action)
        SyncLock _trava
            If _fila Is Nothing Then
                Dim pronto As New ManualResetEvent(False)
                Dim t As New Thread(Sub()
                                        _fila = New Form
                                        Dim h = _fila.Handle
                                        pronto.Set()
                                        Application.Run()
                                    End Sub)
                t.IsBackground = True
                t.SetApartmentState(ApartmentState.STA)
                t.Start()
                pronto.WaitOne()
            End If
        End SyncLock
        Dim erro As Exception = Nothing
        _fila.Invoke(Sub()
                         Try
                             acao()
                         Catch ex As Exception
                             erro = ex
                         Finally
                             FechaTudo()
                         End Try
                     End Sub)
        If erro IsNot Nothing Then Throw New Exception(erro.ToString(), erro)
    End Sub

    ''' <summary>
    ''' Logs in as admin through FormLogin, as a user does; returns FormGeral.
    ''' </summary>
    Public Function Entra() As CamadaWin.FormGeral
        Dim login As CamadaWin.FormLogin = CamadaWin.My.MyProject.Forms.FormLogin
        login.Show()
        login.TextBoxUsuario.Text = "admin"
        login.TextBoxSenha.Text = "admin"
        login.ButtonEntrar.PerformClick()
        Return CamadaWin.My.MyProject.Forms.FormGeral
    End Function

    Public ReadOnly Property Geral As CamadaWin.FormGeral
        Get
            Return CamadaWin.My.MyProject.Forms.FormGeral
        End Get
    End Property

    ''' <summary>"Novo", the assay's name and counts in FormEnsaio, then "Salvar e continuar"; returns its number.</summary>
    Public Function NovoEnsaio(nome As String, amostras As Integer, blocos As Integer) As Integer
        Geral.tecnicoLogado = "Administrador"
        Geral.Show()
        Geral.ToolStripButton3.PerformClick()
        Dim ensaio As CamadaWin.FormEnsaio = Geral.frmchild3
        ensaio.TextBoxNomeEnsaio.Text = nome
        ensaio.ComboBoxNumeroAmostra.Text = amostras.ToString()
        ensaio.ComboBoxNumeroBlocos.Text = blocos.ToString()
        ensaio.ButtonSalvaContinua.PerformClick()
        Return Geral.numeroEnsaio
    End Function

    ''' <summary>A control of a sample panel by its name (the panels are distinct classes).</summary>
    Public Function Campo(painel As Form, nome As String) As Control
        Return painel.Controls.Find(nome, True)(0)
    End Function

    ''' <summary>
    ''' Disposes every form the test opened and the program's default instances.
    ''' </summary>
    Private Sub FechaTudo()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f IsNot _fila Then f.Dispose()
        Next
        For Each p In GetType(CamadaWin.My.MyProject.MyForms).GetProperties()
            If p.CanWrite Then p.SetValue(CamadaWin.My.MyProject.Forms, Nothing)
        Next
    End Sub

    ''' <summary>
    ''' Runs acao, answering each message box it shows with resposta; returns their texts in order.
    ''' </summary>
    Public Function Mensagens(acao As Action, Optional resposta As DialogResult = DialogResult.OK) As List(Of String)
        Dim textos As New List(Of String)
        Dim relogio As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler relogio.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                         If f.GetType().Name = "MessageBoxForm" Then
                                             textos.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                             f.DialogResult = resposta
                                             f.Close()
                                         End If
                                     Next
                                 End Sub
        relogio.Start()
        Try
            acao()
        Finally
            relogio.Dispose()
        End Try
        Return textos
    End Function

End Module
