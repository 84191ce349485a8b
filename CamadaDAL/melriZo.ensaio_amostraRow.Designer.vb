Option Strict Off
Option Explicit On

Partial Public Class melriZo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ensaioRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_2D2Null()
            Me(Me.tableensaio._2D2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_2D3Null() As Boolean
            Return Me.IsNull(Me.tableensaio._2D3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_2D3Null()
            Me(Me.tableensaio._2D3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_2A5Null() As Boolean
            Return Me.IsNull(Me.tableensaio._2A5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_2A5Null()
            Me(Me.tableensaio._2A5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_2A6Null() As Boolean
            Return Me.IsNull(Me.tableensaio._2A6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_2A6Null()
            Me(Me.tableensaio._2A6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_2B5Null() As Boolean
            Return Me.IsNull(Me.tableensaio._2B5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_2B5Null()
            Me(Me.tableensaio._2B5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_2B6Null() As Boolean
            Return Me.IsNull(Me.tableensaio._2B6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_2B6Null()
            Me(Me.tableensaio._2B6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_2C5Null() As Boolean
            Return Me.IsNull(Me.tableensaio._2C5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_2C5Null()
            Me(Me.tableensaio._2C5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_2C6Null() As Boolean
            Return Me.IsNull(Me.tableensaio._2C6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_2C6Null()
            Me(Me.tableensaio._2C6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_2D5Null() As Boolean
            Return Me.IsNull(Me.tableensaio._2D5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_2D5Null()
            Me(Me.tableensaio._2D5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_2D6Null() As Boolean
            Return Me.IsNull(Me.tableensaio._2D6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_2D6Null()
            Me(Me.tableensaio._2D6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isconcentracao01Null() As Boolean
            Return Me.IsNull(Me.tableensaio.concentracao01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setconcentracao01Null()
            Me(Me.tableensaio.concentracao01Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ensaio_amostraRow
        Inherits Global.System.Data.DataRow
        
        Private tableensaio_amostra As ensaio_amostraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableensaio_amostra = CType(Me.Table,ensaio_amostraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numeroEnsaioAmostra() As Long
            Get
                Return CType(Me(Me.tableensaio_amostra.numeroEnsaioAmostraColumn),Long)
            End Get
            Set
                Me(Me.tableensaio_amostra.numeroEnsaioAmostraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numeroEnsaio() As Long
            Get
                Return CType(Me(Me.tableensaio_amostra.numeroEnsaioColumn),Long)
            End Get
            Set
                Me(Me.tableensaio_amostra.numeroEnsaioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.codigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo' in table 'ensaio_amostra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property identificacaoAmostra() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio_amostra.identificacaoAmostraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'identificacaoAmostra' in table 'ensaio_amostra' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableensaio_amostra.identificacaoAmostraColumn) = value
            End Set
        End Property
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'localizacaoAmostras' in table 'ensaio_amostra' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'observacoesPreTratamento' in table 'ensaio_amostra' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroDiluicoesBloco' in table 'ensaio_amostra' is DBNull.", e)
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
        
    End Class
    
End Class
