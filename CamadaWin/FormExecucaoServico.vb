' Holds the designer half of a Windows Forms form: it declares the form's controls, drawn shapes
' and two timers, and frees the designer's component container on disposal. It also declares the
' form's own state, namely a serial port, configuration and test objects, a capture flag and
' per-block counters, which are shared by whatever code in the class reads or assigns them.
Imports System.IO.Ports
Imports CamadaDTO
Imports CamadaBLL
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormExecucaoServico
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is still disposed even if releasing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose, where disposing is True, and
            ' only if the designer ever created the container, which stays Nothing when no
            ' component needs one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs last, so the form's own handle and child controls are torn down
            ' after the designer-owned components.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Twenty oval shapes cover every pairing of a letter A to D with a digit 1 to 5, declared
    ''' WithEvents so event handlers can attach to them with Handles clauses.
    ''' </summary>
    Friend WithEvents OvalShape2A5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2B5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2C5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2D5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2A4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2B4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2C4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2D4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2A3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2B3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2C3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2D3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2A2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2B2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2C2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2D2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2B1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2C1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2D1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2A1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This is one of two Windows Forms timers on the form; Timer2 is the other. Both raise Tick on
    ''' the UI thread, so their handlers can update labels directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LabelTimer1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxProximaMedicao As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxUltimaMedicao As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonFechar As System.Windows.Forms.Button
    Friend WithEvents ButtonInciciar As System.Windows.Forms.Button
    Friend WithEvents ButtonParar As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxValorAtual As System.Windows.Forms.TextBox
    Friend WithEvents LabelPosicaoMedicaoAtual As System.Windows.Forms.Label
    Friend WithEvents LabelBlocoMedicaoAtual As System.Windows.Forms.Label
    Friend WithEvents LabelPosicaoProximaMedicao As System.Windows.Forms.Label
    Friend WithEvents LabelBlocoProximaMedicao As System.Windows.Forms.Label
    Friend WithEvents LabelValorUltimaMedicao As System.Windows.Forms.Label
    Friend WithEvents LabelPosicaoUltimaMedicao As System.Windows.Forms.Label
    Friend WithEvents LabelBlocoUltimaMedicao As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    ''' <summary>
    ''' The PowerPacks shapes below are drawn only when hosted by a ShapeContainer, which is added
    ''' to a control's Controls collection.
    ''' </summary>
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShape15 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape14 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape13 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents GroupBoxINC01 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTimer2 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxINC03 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTimer4 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxINC02 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTimer3 As System.Windows.Forms.Label

    ''' <summary>
    ''' This flag defaults to False until code in the class sets it.
    ''' </summary>
    Dim iniciouCaptura As Boolean
    ''' <summary>
    ''' The port is only declared here, so it stays Nothing until an instance is assigned, and any
    ''' use before that throws NullReferenceException.
    ''' </summary>
    Dim com1 As SerialPort
    Private _config As Config
    Dim _ensaioAmostraResultado As EnsaioAmostraResultado
    Private _ensaio As Ensaio
    ''' <summary>
    ''' These Integer fields, CubetaAtual through totaldeDiluiçoesBloco02, all start at 0 when the
    ''' form is constructed.
    ''' </summary>
    Private CubetaAtual As Integer
    Private TotalCubetasBloco01 As Integer
    Private TotalCubetasBloco02 As Integer
    ''' <summary>
    ''' As a String field, posicaoBloco starts as Nothing rather than an empty string.
    ''' </summary>
    Private posicaoBloco As String
    Private totaldeDiluiçoesBloco01 As Integer
    Private totaldeDiluiçoesBloco02 As Integer
    ''' <summary>
    ''' Executa and resultado are plain Dim fields, which makes them Private by default, and both
    ''' start as Nothing.
    ''' </summary>
    Dim Executa As String
    Dim resultado As String

End Class
