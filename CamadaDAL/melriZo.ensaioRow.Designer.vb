Partial Public Class melriZo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ensaioRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.C3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C3' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.D2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.D2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.D3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.D3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.A5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A5' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.A5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.A6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A6' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.A6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.B5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B5' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.B5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.B6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B6' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.B6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.C5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C5' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.C5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.C6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C6' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.C6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.D5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D5' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.D5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio.D6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D6' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio.D6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2A2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio._2A2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2A2' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio._2A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2A3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio._2A3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2A3' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio._2A3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2B2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio._2B2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2B2' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio._2B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2B3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio._2B3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2B3' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio._2B3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2C2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio._2C2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2C2' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio._2C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2C3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio._2C3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2C3' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio._2C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2D2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio._2D2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2D2' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio._2D2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2D3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio._2D3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2D3' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio._2D3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2A5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio._2A5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2A5' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio._2A5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2A6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio._2A6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2A6' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio._2A6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2B5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio._2B5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2B5' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio._2B5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2B6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio._2B6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2B6' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio._2B6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2C5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableensaio._2C5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2C5' in table 'ensaio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableensaio._2C5Column) = value
            End Set
        End Property
        
    End Class
    
End Class
