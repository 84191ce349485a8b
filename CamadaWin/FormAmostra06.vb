Imports CamadaDTO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormAmostra06
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ComboBoxNumeroDoBloco As System.Windows.Forms.ComboBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button

    ''' <summary>
    ''' Class-level Dim fields are Private. These start as 0, 0, Nothing and Nothing until code
    ''' assigns them, so a zero sample number cannot be told apart from one that was never set.
    ''' </summary>
    Dim selecaoIncial As Integer
    Dim NumeroDestaAmostra As Integer
    Dim amostra As EnsaioAmostra '  Conterá a amostra a ser editada no modo de edição
    ''' <summary>
    ''' This String starts as Nothing, not as an empty String, so calling a String method on it
    ''' before it is assigned throws a NullReferenceException.
    ''' </summary>
    Dim localizacaoAmostras As String

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form's Dispose still runs if releasing the component
        ' container throws, so the window handle and child controls are released either way.
        Try
            ' components is Nothing when the designer added no non-visual components. When
            ' disposing is False the call comes from the finalizer, and other managed objects must
            ' not be touched then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
