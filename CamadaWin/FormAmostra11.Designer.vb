<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormAmostra11
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBoxAmostras As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShapeA7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeA6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeA5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeA4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeA3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeA2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeA1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUnidade As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxConcentracao As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxObservacao As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPreDiluicao As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSerieDiluicoes As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIdentificacaoAmostra As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCodigoAmostra As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxNumeroDiluicaoBloco As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents OvalShape4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents GroupBoxLivre As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLivre6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLivre5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLivre4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLivre7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLivre3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLivre2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLivre1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxLivre2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLivre13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLivre12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLivre11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLivre14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLivre10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLivre9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLivre8 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxBloco1 As System.Windows.Forms.GroupBox
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents GroupBoxBloco2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShape5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape8 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2A6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2B6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2C6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2D6 As Microsoft.VisualBasic.PowerPacks.OvalShape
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
    Friend WithEvents ComboBoxNumeroDoBloco As System.Windows.Forms.ComboBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button

    Private selecaoIncial As Integer
    Private NumeroDestaAmostra As Integer
    Private amostra As CamadaDTO.EnsaioAmostra
    Private localizacaoAmostras As String

End Class
