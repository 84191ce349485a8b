' Declares, for one part of a partial form, ArrayList fields that each start empty, a constructor
' that runs the designer setup, and a Dispose override that releases the component container
' before the base form.
Imports CamadaBLL

Imports Microsoft.Reporting.WinForms

Partial Public Class FormResultados2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim xGrafico01 As New ArrayList
    ''' <summary>
    ''' Each field is created along with the form instance, so code that reads it sees an empty list
    ''' rather than Nothing until items are added.
    ''' </summary>
    Dim yGrafico01 As New ArrayList
    Dim xGrafico02 As New ArrayList
    Dim yGrafico02 As New ArrayList

    Dim ict As New ArrayList
    Dim inibicao As New ArrayList
    Dim inibicaoMedia As New ArrayList
    Dim valido As New ArrayList
    Dim FD As New ArrayList
    Dim Concentracao As New ArrayList
    Dim LogConcetracao As New ArrayList
    Dim GammaArray As New ArrayList
    Dim LogGama As New ArrayList
    Dim RegressaoLinear As New ArrayList
    Dim resultados As New ArrayList
    Dim resultadosFinal As New ArrayList
    Dim posicoes As New ArrayList


    'CAMPOS DE RESULTADOS
    Dim resultadosReferencia01 As New ArrayList
    ''' <summary>
    ''' The three numbered reference lists are separate instances, so adding to one never changes
    ''' another.
    ''' </summary>
    Dim resultadosReferencia02 As New ArrayList
    Dim resultadosReferencia03 As New ArrayList

    Dim posicoesReferencia01 As New ArrayList
    Dim posicoesReferencia02 As New ArrayList
    Dim posicoesReferencia03 As New ArrayList

    'CAMPOS Final DE RESULTADOS
    Dim resultadosReferenciaFinal01 As New ArrayList
    Dim resultadosReferenciaFinal02 As New ArrayList
    Dim resultadosReferenciaFinal03 As New ArrayList

    Dim posicoesReferenciaFinal01 As New ArrayList
    Dim posicoesReferenciaFinal02 As New ArrayList
    Dim posicoesReferenciaFinal03 As New ArrayList

    ''' <summary>
    ''' InitializeComponent must run here before any control on the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on an explicit dispose and only when it exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this is in Finally, the base form is still disposed even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
