' Routes test lookups, saves, single-field updates and deletes to EnsaioDAL, creating a new
' EnsaioDAL for each call and returning whatever it gives back. Reads come by code, by date range,
' or as the whole list. Writes come from the test form's raw values, from a whole Ensaio object,
' or as a single named field.
Imports CamadaDTO
Imports CamadaDAL


Public Class EnsaioBLL


    Public Function GetTodosEnsaios() As List(Of Ensaio)
        Dim _ensaioDal As New EnsaioDAL

        Return _ensaioDal.GetEnsaios
    End Function

    ''' <summary>
    ''' Fetches one test by its integer code through GetEnsaioPorId.
    ''' </summary>
    Public Function GetEnsaioPorCodigo(_CodigoEnsaio As Integer) As Ensaio
        Dim _ensaioDal As New EnsaioDAL
        Return _ensaioDal.GetEnsaioPorId(_CodigoEnsaio)


    End Function
  ''' <summary>
  ''' The code filter here is a String, while the lookup by code takes an Integer. The dates and the
  ''' code reach GetEnsaiosPorData untouched, so that method decides how the range bounds and the
  ''' code filter are applied.
  ''' </summary>
  Public Function GetEnsaiosPorData(_DataInicial As Date, _DataFinal As Date, _CodigoEnsaio As String) As List(Of Ensaio)
    Dim _ensaioDal As New EnsaioDAL
    Return _ensaioDal.GetEnsaiosPorData(_DataInicial, _DataFinal, _CodigoEnsaio)


  End Function
  ''' <summary>
  ''' Takes 22 values named after the test form's controls, most of them text, including three
  ''' reference, concentration and unit triples. It returns the DAL's String result, and the DAL
  ''' must accept the values in this exact order.
  ''' </summary>
  Public Function SalvarFormEnsaio(numeroEnsaio As Integer,
                                         TextBoxNomeEnsaio As String,
                                       TextBoxNumeroLote As String,
                                       dataEnsaio As Date,
                                       ComboBoxNumeroAmostra As String,
                                       ComboBoxNumeroBlocos As String,
                                       ComboBoxReferenciasPorBloco As String,
                                       ComboBoxIntervaloEntreMedicoes As String,
                                       ComboBox1aIncubacao As String,
                                       ComboBox2aIncubacao As String,
                                       ComboBox3aIncubacao As String,
                                       ComboBoxReferencia01 As String,
                                       ComboBoxReferencia02 As String,
                                       ComboBoxReferencia03 As String,
                                       TextBoxConcentracao01 As String,
                                       TextBoxConcentracao02 As String,
                                       TextBoxConcentracao03 As String,
                                       ComboBoxUnidade01 As String,
                                       ComboBoxUnidade02 As String,
                                       ComboBoxUnidade03 As String,
                                       tecnicoResponsavel As String,
        ampola As String
        ) As String
    Dim _ensaioDal As New EnsaioDAL
    ' No value is converted or checked here; dataEnsaio is the only Date and numeroEnsaio the only
    ' Integer.
    Return _ensaioDal.SalvarFormEnsaio(numeroEnsaio,
                                         TextBoxNomeEnsaio,
                                         TextBoxNumeroLote,
                                         dataEnsaio,
                                         ComboBoxNumeroAmostra,
                                         ComboBoxNumeroBlocos,
                                         ComboBoxReferenciasPorBloco,
                                         ComboBoxIntervaloEntreMedicoes,
                                         ComboBox1aIncubacao,
                                         ComboBox2aIncubacao,
                                         ComboBox3aIncubacao,
                                         ComboBoxReferencia01,
                                         ComboBoxReferencia02,
                                         ComboBoxReferencia03,
                                         TextBoxConcentracao01,
                                         TextBoxConcentracao02,
                                         TextBoxConcentracao03,
                                         ComboBoxUnidade01,
                                         ComboBoxUnidade02,
                                         ComboBoxUnidade03,
                                       tecnicoResponsavel,
                                       ampola)
  End Function
  ''' <summary>
  ''' Writes one field, named by campo, of the test numbered numeroEnsaio, using resultado as its
  ''' text value.
  ''' </summary>
  Public Function SalvaAtributoEnsaio(numeroEnsaio As Integer, campo As String, resultado As String)
    Dim _ensaioDal As New EnsaioDAL

    Return _ensaioDal.SalvaAtributoEnsaio(numeroEnsaio, campo, resultado)

  End Function
  ''' <summary>
  ''' Saves a whole Ensaio object through EnsaioDAL.Salva, and the untyped return reaches callers as
  ''' Object.
  ''' </summary>
  Public Function Salvar(cls As Ensaio)
    Dim _ensaioDal As New EnsaioDAL

    Return _ensaioDal.Salva(cls)
  End Function
    ''' <summary>
    ''' Deletes a test by its integer code through DeletaEnsaio and returns that result untyped.
    ''' </summary>
    Public Function DeletarEnsaio(_CodigoEnsaio As Integer)
      Dim _ensaioDal As New EnsaioDAL

      Return _ensaioDal.DeletaEnsaio(_CodigoEnsaio)


  End Function

End Class
