Option Strict Off
Option Explicit On

Partial Public Class quavoLin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class configuracaoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sinalSonoro() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracao.sinalSonoroColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sinalSonoro' in table 'configuracao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracao.sinalSonoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property portaCom() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracao.portaComColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'portaCom' in table 'configuracao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracao.portaComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property boundRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracao.boundRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boundRate' in table 'configuracao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracao.boundRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stopBits() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracao.stopBitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stopBits' in table 'configuracao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracao.stopBitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paridade() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracao.paridadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paridade' in table 'configuracao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracao.paridadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dataBits() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracao.dataBitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataBits' in table 'configuracao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracao.dataBitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsproprietarioNull() As Boolean
            Return Me.IsNull(Me.tableconfiguracao.proprietarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetproprietarioNull()
            Me(Me.tableconfiguracao.proprietarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnumeroSerieNull() As Boolean
            Return Me.IsNull(Me.tableconfiguracao.numeroSerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnumeroSerieNull()
            Me(Me.tableconfiguracao.numeroSerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssinalSonoroNull() As Boolean
            Return Me.IsNull(Me.tableconfiguracao.sinalSonoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsinalSonoroNull()
            Me(Me.tableconfiguracao.sinalSonoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsportaComNull() As Boolean
            Return Me.IsNull(Me.tableconfiguracao.portaComColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetportaComNull()
            Me(Me.tableconfiguracao.portaComColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsboundRateNull() As Boolean
            Return Me.IsNull(Me.tableconfiguracao.boundRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetboundRateNull()
            Me(Me.tableconfiguracao.boundRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstopBitsNull() As Boolean
            Return Me.IsNull(Me.tableconfiguracao.stopBitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstopBitsNull()
            Me(Me.tableconfiguracao.stopBitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsparidadeNull() As Boolean
            Return Me.IsNull(Me.tableconfiguracao.paridadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetparidadeNull()
            Me(Me.tableconfiguracao.paridadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdataBitsNull() As Boolean
            Return Me.IsNull(Me.tableconfiguracao.dataBitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdataBitsNull()
            Me(Me.tableconfiguracao.dataBitsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ensaioRow
        Inherits Global.System.Data.DataRow
        
        Private tableensaio As ensaioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableensaio = CType(Me.Table,ensaioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numeroEnsaio() As Long
            Get
                Return CType(Me(Me.tableensaio.numeroEnsaioColumn),Long)
            End Get
            Set
                Me(Me.tableensaio.numeroEnsaioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nome' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio.codigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numeroLote() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio.numeroLoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroLote' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.numeroLoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dataEnsaio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableensaio.dataEnsaioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataEnsaio' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.dataEnsaioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numeroAmostras() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio.numeroAmostrasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroAmostras' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.numeroAmostrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property referenciasPorBloco() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio.referenciasPorBlocoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'referenciasPorBloco' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.referenciasPorBlocoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numeroBlocos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio.numeroBlocosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroBlocos' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.numeroBlocosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intervaloEntreMedicoes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio.intervaloEntreMedicoesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intervaloEntreMedicoes' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.intervaloEntreMedicoesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tempoIncubacao01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio.tempoIncubacao01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tempoIncubacao01' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.tempoIncubacao01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tempoIncubacao02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio.tempoIncubacao02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tempoIncubacao02' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.tempoIncubacao02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tempoIncubacao03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableensaio.tempoIncubacao03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tempoIncubacao03' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.tempoIncubacao03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property referencia01() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio.referencia01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'referencia01' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.referencia01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property referencia02() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio.referencia02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'referencia02' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.referencia02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property referencia03() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio.referencia03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'referencia03' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.referencia03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property concentracao02() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio.concentracao02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'concentracao02' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.concentracao02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property concentracao03() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio.concentracao03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'concentracao03' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.concentracao03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unidade01() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio.unidade01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unidade01' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.unidade01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unidade02() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio.unidade02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unidade02' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.unidade02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unidade03() As String
            Get
                Try 
                    Return CType(Me(Me.tableensaio.unidade03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unidade03' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.unidade03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.A2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A2' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.A3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A3' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.A3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.B2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B2' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.B3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B3' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.B3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.C2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C2' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.C2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
