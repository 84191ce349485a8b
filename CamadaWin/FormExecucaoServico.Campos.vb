' Keeps the per-run state of a form that executes a test: settings copied from FormGeral, counters
' for the current block and cuvette, incubation timers and flags, and connection and wait flags.
' The settings are read when the form instance is created, so FormGeral must hold them before the
' form is constructed.
Imports System.IO.Ports
Imports System.Threading

Partial Public Class FormExecucaoServico
    Inherits System.Windows.Forms.Form

    Dim returnStr As String = ""

    Dim numeroEnsaio As Integer = FormGeral.numeroEnsaio
    Dim numeroAmostra As Integer = FormGeral.numeroAmostrasEnsaio

    Dim ensBLL As New CamadaBLL.EnsaioBLL

    Dim StopPlay As String = "Play"
    ''' <summary>
    ''' Block and cuvette counters start at 1, while the count of references used starts at 0.
    ''' </summary>
    Dim NumeroBlocoAtual As Integer = 1
    Dim numeroReferenciais As Integer = FormGeral.numeroPadroesPorBloco 'seta o numero de canais por bloco a serem usados
    ''' <summary>
    ''' For example, 3 references per block gives 6.
    ''' </summary>
    Dim numeroReferenciaisCubeta As Integer = (numeroReferenciais * 2) 'precisamos dobrar pois estamos informando o posicionamento por cubeta 
    Dim numeroReferenciaisUsados As Integer = 0
    Dim TotalCubetasUsadas As Integer = 1
    Dim TotalBlocosUsados As Integer = 1
    Dim NumeroDeBlocos As Integer = FormGeral.numeroBlocos
    Dim NumeroDeAmostrasEnsaio As Integer = FormGeral.numeroAmostrasEnsaio
    Dim EnsaioAutoManual As String = FormGeral.TipoEnsaio

    Dim aguardaIncubacao As Boolean = False
    Dim tempoIncubacao01 As String = "00"
    Dim tempoIncubacao02 As String = "00"
    Dim tempoIncubacao03 As String = "00"
    Dim NumeroIncubacao As String = "T0"
    Dim Incubacao01 As Boolean = False
    Dim Incubacao02 As String = False
    Dim Incubacao03 As String = False
    Dim conectou As Boolean = False
    Dim esperaCom As Boolean = False
    Dim esperandoDadoCom As Boolean = False
    Dim entrouLoop As Boolean = False

    Dim dadosRecebidos As New ArrayList
    Dim numeroDadoTratado As Integer = 0

    ''' <summary>
    ''' The field initializers, including the FormGeral reads, run before InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
