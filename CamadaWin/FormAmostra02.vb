Imports System.Drawing.Imaging
Imports CamadaDTO
Imports CamadaBLL
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormAmostra02
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ComboBoxNumeroDoBloco As System.Windows.Forms.ComboBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button

    'selecaoIncial = 0 se esta chamado o formNovoEnsaio pelo FormEnsaioAdicionar
    'selecaoInicial = 1 se esta chamado o formNovoEnsaio pelo FormEnsaioAdicionarPorTela
    Dim selecaoIncial As Integer
    'numero da amostra no conjunto total de amostras, se é a 1 , a 2 etc
    Dim NumeroDestaAmostra As Integer
    ''' <summary>
    ''' Like the Integer fields above, which start at 0, this starts as Nothing. An unset
    ''' selecaoIncial therefore reads as the FormEnsaioAdicionar case. amostra must be assigned
    ''' before any of its members is read, or the access throws NullReferenceException.
    ''' </summary>
    Dim amostra As EnsaioAmostra
    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string. Concatenation treats Nothing as
    ''' empty, but calling a method on it throws.
    ''' </summary>
    Dim localizacaoAmostras As String

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing until the designer adds a component that needs it. When
            ' disposing is False the call comes from the finalizer, and managed objects must not
            ' be touched then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form still releases its window handle and child
            ' controls even when disposing the component list throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
