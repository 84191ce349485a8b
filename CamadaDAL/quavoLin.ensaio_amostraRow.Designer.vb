Option Strict Off
Option Explicit On

Partial Public Class quavoLin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ensaio_amostraRow
        Inherits Global.System.Data.DataRow
        
        Private tableensaio_amostra As ensaio_amostraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dataColeta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.dataColetaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataColeta' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.dataColetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property armazenamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.armazenamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'armazenamento' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.armazenamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property caracteristicas() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.caracteristicasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'caracteristicas' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.caracteristicasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valorPH() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.valorPHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valorPH' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.valorPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valorSalinidade() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.valorSalinidadeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valorSalinidade' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.valorSalinidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property localizacaoAmostras() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.localizacaoAmostrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'localizacaoAmostras' in table 'ensaio_amostra' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.localizacaoAmostrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ajustePH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.ajustePHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ajustePH' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.ajustePHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ajusteSalinidade() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.ajusteSalinidadeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ajusteSalinidade' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.ajusteSalinidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property observacoesPreTratamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.observacoesPreTratamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'observacoesPreTratamento' in table 'ensaio_amostra' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.observacoesPreTratamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serieDiluicoes() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.serieDiluicoesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serieDiluicoes' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.serieDiluicoesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preDiluicao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.preDiluicaoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'preDiluicao' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.preDiluicaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numeroDiluicoesBloco() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.numeroDiluicoesBlocoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroDiluicoesBloco' in table 'ensaio_amostra' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.numeroDiluicoesBlocoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property concentracao() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.concentracaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'concentracao' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.concentracaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unidade() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.unidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unidade' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.unidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property observacoes() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.observacoesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'observacoes' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.observacoesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livreB1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livreB1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livreB1' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livreB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livreC1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livreC1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livreC1' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livreC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livreD1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livreD1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livreD1' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livreD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livreA4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livreA4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livreA4' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livreA4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livreB4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livreB4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livreB4' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livreB4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livreC4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livreC4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livreC4' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livreC4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livreD4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livreD4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livreD4' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livreD4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numeroBloco() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.numeroBlocoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroBloco' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.numeroBlocoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property livre2B1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.livre2B1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'livre2B1' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.livre2B1Column) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
