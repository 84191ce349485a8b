' Declares the state of a Windows Forms results window: the tab pages, grids, text boxes, combo
' boxes and buttons it shows, plus form-level fields shared by the form's members. Most of the
' working data sits in untyped ArrayList fields, with separate sets named for the sample and for
' three references, next to business objects from CamadaDTO. Each new instance creates every
' ArrayList empty and copies the selected sample number from FormGeral. The constructor then calls
' InitializeComponent, so field initializers never see a built control.
Imports CamadaBLL
Imports CamadaDTO
Imports System.Data.OleDb
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormResultados
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach these controls directly. WithEvents ties
    ''' any Handles clauses to whatever control the field holds, so assigning a different control to
    ''' one of these fields moves its handlers to the new control.
    ''' </summary>
    Friend WithEvents TabControlResultado As System.Windows.Forms.TabControl
    Friend WithEvents TabPageReferencia01 As System.Windows.Forms.TabPage
    Friend WithEvents TabPageReferencia02 As System.Windows.Forms.TabPage
    Friend WithEvents TabPageReferencia03 As System.Windows.Forms.TabPage
    Friend WithEvents TabPageAmostra As System.Windows.Forms.TabPage
    Friend WithEvents ComboBoxUnidade As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxConcentracao As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPreDiluicao As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSerieDiluicoes As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIdentificacaoAmostra As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCodigoAmostra As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxNumeroDiluicaoBloco As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBoxCE50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCE20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCorrecao02 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLimite As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFKT As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCorrecao01 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents LabelCorrecao As System.Windows.Forms.Label
    Friend WithEvents TextBoxABNT As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxTempoIncubacao As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewREF02 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewREF03 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonGraficos As System.Windows.Forms.Button
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each grid column has its own field, so code can refer to a specific column through its field
    ''' instead of by its index in the grid.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button12 As System.Windows.Forms.Button

    ''' <summary>
    ''' Field initializers run each time a FormResultados is constructed, before the body of Sub
    ''' New. This one copies the sample number FormGeral holds at that moment. A later change to
    ''' FormGeral.numeroAmostraSelecionada does not reach a form that is already open unless the
    ''' value is copied again.
    ''' </summary>
    Dim estaAmostra As Integer = FormGeral.numeroAmostraSelecionada
    ''' <summary>
    ''' Both Integer fields start at 0 until assigned, and serieDiluicoes starts as Nothing, so
    ''' calling a String method on it before it is assigned throws NullReferenceException.
    ''' </summary>
    Dim preDiluicaoAmostra As Integer
    Dim diluicoesAmostras As Integer
    Dim serieDiluicoes As String
    ''' <summary>
    ''' One Dim declares all seven as String, and each starts as Nothing.
    ''' </summary>
    Dim livre01, livre02, livre03, livre04, livre05, livre06, livre07 As String
    ''' <summary>
    ''' ArrayList holds items as Object, so values read back need a conversion such as CDbl before
    ''' arithmetic. Each list is created empty for every form instance. Add only appends, so code
    ''' that fills a list a second time must Clear it first, or the old entries stay in front of the
    ''' new ones.
    ''' </summary>
    Dim xGrafico01 As New ArrayList
    Dim yGrafico01 As New ArrayList
    Dim xGrafico02 As New ArrayList
    Dim yGrafico02 As New ArrayList
    Dim ict As New ArrayList
    Dim inibicao As New ArrayList
    Dim inibicaoMedia As New ArrayList
    Dim valido As New ArrayList
    ''' <summary>
    ''' A Double field, so it starts at 0 until assigned.
    ''' </summary>
    Dim validado As Double
    Dim FD As New ArrayList
    Dim Concentracao As New ArrayList
    Dim LogConcetracao As New ArrayList
    Dim GammaArray As New ArrayList
    Dim LogGama As New ArrayList
    Dim RegressaoLinear As New ArrayList
    Dim resultados As New ArrayList
    Dim resultadosFinal As New ArrayList
    Dim dadosAlterados As New ArrayList
    Dim dadosAlteradosFinal As New ArrayList

    ''' <summary>
    ''' Each working list has a matching Final list, and the sample and each of the three references
    ''' get their own pair. Filling one set therefore leaves the others untouched.
    ''' </summary>
    Dim dadosAlteradosRef01 As New ArrayList
    Dim dadosAlteradosFinalRef01 As New ArrayList
    Dim dadosAlteradosRef02 As New ArrayList
    Dim dadosAlteradosFinalRef02 As New ArrayList
    Dim dadosAlteradosRef03 As New ArrayList
    Dim dadosAlteradosFinalRef03 As New ArrayList

    Dim posicoes As New ArrayList
    Dim resultadosReferencia01 As New ArrayList
    Dim resultadosReferencia02 As New ArrayList
    Dim resultadosReferencia03 As New ArrayList
    Dim posicoesReferencia01 As New ArrayList
    Dim posicoesReferencia02 As New ArrayList
    Dim posicoesReferencia03 As New ArrayList
    Dim resultadosReferenciaFinal01 As New ArrayList
    Dim resultadosReferenciaFinal02 As New ArrayList
    Dim resultadosReferenciaFinal03 As New ArrayList
    Dim posicoesReferenciaFinal01 As New ArrayList
    Dim posicoesReferenciaFinal02 As New ArrayList
    Dim posicoesReferenciaFinal03 As New ArrayList

    ''' <summary>
    ''' These object fields start as Nothing. Unlike the ArrayList fields, _ensaioAmostras has no
    ''' New, so the list itself is Nothing until code assigns one, and calling Add on it first would
    ''' throw NullReferenceException.
    ''' </summary>
    Dim _ensaioResultado As EnsaioAmostraResultado
    Dim _ensaioResultadoT1 As EnsaioAmostraResultado
    Dim _ensaio As Ensaio
    Dim _ensaioAmostra As EnsaioAmostra
    Dim _ensaioAmostras As List(Of EnsaioAmostra)
    ''' <summary>
    ''' Both strings start as Nothing.
    ''' </summary>
    Dim textoObservacao, valorEntrada As String

    ''' <summary>
    ''' The field initializers above have already run when this body starts, so none of them can
    ''' rely on a control. Code that touches the control fields belongs after the
    ''' InitializeComponent call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
