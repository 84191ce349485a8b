' Partial form class whose handlers reload results for estaAmostra via pegaResultados when
' ComboBoxTempoIncubacao's selection changes, and show FormGraficos on ButtonGraficos clicks.
Partial Public Class FormResultados2
    Inherits System.Windows.Forms.Form

#Region "Campos"
#End Region

  Private Sub ComboBoxTempoIncubacao_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTempoIncubacao.SelectedIndexChanged
    ' Each selection change runs a full reload; estaAmostra must already hold the sample.
    pegaResultados(estaAmostra)
  End Sub

  Private Sub ButtonGraficos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGraficos.Click
    FormGraficos.Show()
  End Sub

  Private Sub TabPageAmostra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPageAmostra.Click

  End Sub
End Class
