' Designer-generated half of a Windows Forms form, which disposes the designer's component
' container and declares the form's controls and two form-level fields.
Imports CamadaBLL
Imports CamadaDTO
Imports System.Data.OleDb
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormAmostra10
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário chamadas pelo descarte
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is still disposed even if disposing components
        ' throws.
        Try
            ' Managed components are released only on an explicit Dispose (disposing True) and
            ' only if the designer created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ComboBoxNumeroDoBloco As System.Windows.Forms.ComboBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button

    ''' <summary>
    ''' Starts at 0 until some code assigns it.
    ''' </summary>
    Dim selecaoIncial As Integer
    Dim amostra As EnsaioAmostra

End Class
