Option Strict Off
Option Explicit On

Partial Public Class melriZo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ensaio_amostraRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livre2C1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livre2C1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livre2C1' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livre2C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livre2D1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livre2D1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livre2D1' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livre2D1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livre2A4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livre2A4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livre2A4' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livre2A4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livre2B4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livre2B4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livre2B4' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livre2B4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livre2C4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livre2C4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livre2C4' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livre2C4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livre2D4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livre2D4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livre2D4' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livre2D4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property posicoesLeitura() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.posicoesLeituraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'posicoesLeitura' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.posicoesLeituraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dataEnsaio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.dataEnsaioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataEnsaio' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.dataEnsaioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property responsavelColeta() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.responsavelColetaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'responsavelColeta' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.responsavelColetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property obsevacaoPre() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.obsevacaoPreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obsevacaoPre' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.obsevacaoPreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bacteriaNome() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.bacteriaNomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bacteriaNome' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.bacteriaNomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bacteriaFonte() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.bacteriaFonteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bacteriaFonte' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.bacteriaFonteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bacteriaNumeroLote() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.bacteriaNumeroLoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bacteriaNumeroLote' in table 'ensaio_amostra' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.bacteriaNumeroLoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dataLote() As Date
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.dataLoteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataLote' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.dataLoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dataValidade() As Date
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.dataValidadeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataValidade' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.dataValidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bacteriaCondicoesArmazenamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.bacteriaCondicoesArmazenamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bacteriaCondicoesArmazenamento' in table 'ensaio_amostr"& _ 
                            "a' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.bacteriaCondicoesArmazenamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property solucaoZinco() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.solucaoZincoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'solucaoZinco' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.solucaoZincoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property concentracaoZinco() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.concentracaoZincoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'concentracaoZinco' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.concentracaoZincoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dataPreparaZinco() As Date
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.dataPreparaZincoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataPreparaZinco' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.dataPreparaZincoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property solucaoFenol() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.solucaoFenolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'solucaoFenol' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.solucaoFenolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property concentracaoFenol() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.concentracaoFenolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'concentracaoFenol' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.concentracaoFenolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dataPreparaFenol() As Date
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.dataPreparaFenolColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataPreparaFenol' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.dataPreparaFenolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property solucaoCromo() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.solucaoCromoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'solucaoCromo' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.solucaoCromoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property concentracaoCromo() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.concentracaoCromoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'concentracaoCromo' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.concentracaoCromoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dataPreparaCromo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.dataPreparaCromoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataPreparaCromo' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.dataPreparaCromoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableensaio_amostra.codigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcodigoNull()
            Me(Me.tableensaio_amostra.codigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidentificacaoAmostraNull() As Boolean
            Return Me.IsNull(Me.tableensaio_amostra.identificacaoAmostraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidentificacaoAmostraNull()
            Me(Me.tableensaio_amostra.identificacaoAmostraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdataColetaNull() As Boolean
            Return Me.IsNull(Me.tableensaio_amostra.dataColetaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdataColetaNull()
            Me(Me.tableensaio_amostra.dataColetaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsarmazenamentoNull() As Boolean
            Return Me.IsNull(Me.tableensaio_amostra.armazenamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetarmazenamentoNull()
            Me(Me.tableensaio_amostra.armazenamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscaracteristicasNull() As Boolean
            Return Me.IsNull(Me.tableensaio_amostra.caracteristicasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcaracteristicasNull()
            Me(Me.tableensaio_amostra.caracteristicasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvalorPHNull() As Boolean
            Return Me.IsNull(Me.tableensaio_amostra.valorPHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvalorPHNull()
            Me(Me.tableensaio_amostra.valorPHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvalorSalinidadeNull() As Boolean
            Return Me.IsNull(Me.tableensaio_amostra.valorSalinidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvalorSalinidadeNull()
            Me(Me.tableensaio_amostra.valorSalinidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslocalizacaoAmostrasNull() As Boolean
            Return Me.IsNull(Me.tableensaio_amostra.localizacaoAmostrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlocalizacaoAmostrasNull()
            Me(Me.tableensaio_amostra.localizacaoAmostrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsajustePHNull() As Boolean
            Return Me.IsNull(Me.tableensaio_amostra.ajustePHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetajustePHNull()
            Me(Me.tableensaio_amostra.ajustePHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsajusteSalinidadeNull() As Boolean
            Return Me.IsNull(Me.tableensaio_amostra.ajusteSalinidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetajusteSalinidadeNull()
            Me(Me.tableensaio_amostra.ajusteSalinidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsobservacoesPreTratamentoNull() As Boolean
            Return Me.IsNull(Me.tableensaio_amostra.observacoesPreTratamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetobservacoesPreTratamentoNull()
            Me(Me.tableensaio_amostra.observacoesPreTratamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsserieDiluicoesNull() As Boolean
            Return Me.IsNull(Me.tableensaio_amostra.serieDiluicoesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetserieDiluicoesNull()
            Me(Me.tableensaio_amostra.serieDiluicoesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspreDiluicaoNull() As Boolean
            Return Me.IsNull(Me.tableensaio_amostra.preDiluicaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpreDiluicaoNull()
            Me(Me.tableensaio_amostra.preDiluicaoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
