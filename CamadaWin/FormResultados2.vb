' Designer-generated partial declaration of a Windows Forms form that holds its labels, button,
' group box and combo box, plus private state for an assay, its samples, dilution values and a
' result.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormResultados2
    Inherits System.Windows.Forms.Form

    'Obrigatória pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label

    Private estaAmostra As Integer
    Private preDiluicaoAmostra As Integer
    Private diluicoesAmostras As Integer
    Private serieDiluicoes As String

    Private validado As Double

    ''' <summary>
    ''' Dim at class level makes this field Private; ArrayList stores Object items, so reads need
    ''' casts.
    ''' </summary>
    Dim posicoesFinal As ArrayList

    ''' <summary>
    ''' These references stay Nothing until assigned.
    ''' </summary>
    Private _ensaioResultado As CamadaDTO.EnsaioAmostraResultado
    Private _ensaio As CamadaDTO.Ensaio
    Private _ensaioAmostra As CamadaDTO.EnsaioAmostra
    Private _ensaioAmostras As List(Of CamadaDTO.EnsaioAmostra)



End Class
