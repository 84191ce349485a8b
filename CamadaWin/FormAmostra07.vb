Imports CamadaDTO
Imports CamadaBLL

Imports System.ComponentModel


#Region " DOCUMENTAÇÃO "
' O OBJETIVO DESTE FORMULÁRIO É SERVIR DE BASE PARA AS TELAS DE AMOSTRAS E VEM PADRONIZADO
' PARA CARACTERÍSTICAS DE BACTÉRIAS EM MEIOS SÓLIDOS. CONTUDO, PARA USAR COM OUTROS TIPOS DE 
' ENSAIOS POSSUI DOIS GRUPOS SEPARADOS PARA DADOS LIVRE.
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormAmostra07
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ComboBoxNumeroDoBloco As System.Windows.Forms.ComboBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button

#Region " DECLARAÇÕES "
    ' DECLARAÇÕES
    Private selecaoIncial As Integer
    ''' <summary>
    ''' This field is Nothing until it is assigned, so reading it before then raises a
    ''' NullReferenceException.
    ''' </summary>
    Private amostra As EnsaioAmostra
#End Region

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Form release its window handle and child controls even if
        ' disposing the component container throws.
        Try
            ' components is Nothing until the designer adds a non-visual component. When disposing
            ' is False the call comes from the finalizer, and other managed objects must not be
            ' touched then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This must stay last, so the container's components are disposed before the form they
            ' belong to goes away.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
