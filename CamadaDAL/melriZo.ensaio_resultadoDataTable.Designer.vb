Option Strict Off
Option Explicit On

Partial Public Class melriZo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ensaio_resultadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ensaio_resultadoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2A2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2A2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2A3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2A3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2B2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2B2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2B3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2B3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2C2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2C2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2C3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2C3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2D2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2D3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2A5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2A5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2A6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2A6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2B5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2B5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2B6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2B6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2C5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2C5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2C6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2C6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2D5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2D5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2D6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2D6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ensaio_resultadoRow
            Get
                Return CType(Me.Rows(index),ensaio_resultadoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addensaio_resultadoRow(ByVal row As ensaio_resultadoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addensaio_resultadoRow( _
                    ByVal numeroEnsaio As String,  _
                    ByVal numeroIncubacao As String,  _
                    ByVal A2 As Double,  _
                    ByVal A3 As Double,  _
                    ByVal B2 As Double,  _
                    ByVal B3 As Double,  _
                    ByVal C2 As Double,  _
                    ByVal C3 As Double,  _
                    ByVal D2 As Double,  _
                    ByVal D3 As Double,  _
                    ByVal A5 As Double,  _
                    ByVal A6 As Double,  _
                    ByVal B5 As Double,  _
                    ByVal B6 As Double,  _
                    ByVal C5 As Double,  _
                    ByVal C6 As Double,  _
                    ByVal D5 As Double,  _
                    ByVal D6 As Double,  _
                    ByVal _2A2 As Double,  _
                    ByVal _2A3 As Double,  _
                    ByVal _2B2 As Double,  _
                    ByVal _2B3 As Double,  _
                    ByVal _2C2 As Double,  _
                    ByVal _2C3 As Double,  _
                    ByVal _2D2 As Double,  _
                    ByVal _2D3 As Double,  _
                    ByVal _2A5 As Double,  _
                    ByVal _2A6 As Double,  _
                    ByVal _2B5 As Double,  _
                    ByVal _2B6 As Double,  _
                    ByVal _2C5 As Double,  _
                    ByVal _2C6 As Double,  _
                    ByVal _2D5 As Double,  _
                    ByVal _2D6 As Double) As ensaio_resultadoRow
            Dim rowensaio_resultadoRow As ensaio_resultadoRow = CType(Me.NewRow,ensaio_resultadoRow)
            Dim columnValuesArray() As Object = New Object() {numeroEnsaio, numeroIncubacao, A2, A3, B2, B3, C2, C3, D2, D3, A5, A6, B5, B6, C5, C6, D5, D6, _2A2, _2A3, _2B2, _2B3, _2C2, _2C3, _2D2, _2D3, _2A5, _2A6, _2B5, _2B6, _2C5, _2C6, _2D5, _2D6}
            rowensaio_resultadoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowensaio_resultadoRow)
            Return rowensaio_resultadoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynumeroEnsaionumeroIncubacao(ByVal numeroEnsaio As String, ByVal numeroIncubacao As String) As ensaio_resultadoRow
            Return CType(Me.Rows.Find(New Object() {numeroEnsaio, numeroIncubacao}),ensaio_resultadoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ensaio_resultadoDataTable = CType(MyBase.Clone,ensaio_resultadoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ensaio_resultadoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnumeroEnsaio = MyBase.Columns("numeroEnsaio")
            Me.columnnumeroIncubacao = MyBase.Columns("numeroIncubacao")
            Me.columnA2 = MyBase.Columns("A2")
            Me.columnA3 = MyBase.Columns("A3")
            Me.columnB2 = MyBase.Columns("B2")
            Me.columnB3 = MyBase.Columns("B3")
            Me.columnC2 = MyBase.Columns("C2")
            Me.columnC3 = MyBase.Columns("C3")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnA5 = MyBase.Columns("A5")
            Me.columnA6 = MyBase.Columns("A6")
            Me.columnB5 = MyBase.Columns("B5")
            Me.columnB6 = MyBase.Columns("B6")
            Me.columnC5 = MyBase.Columns("C5")
            Me.columnC6 = MyBase.Columns("C6")
            Me.columnD5 = MyBase.Columns("D5")
            Me.columnD6 = MyBase.Columns("D6")
            Me.column2A2 = MyBase.Columns("2A2")
            Me.column2A3 = MyBase.Columns("2A3")
            Me.column2B2 = MyBase.Columns("2B2")
            Me.column2B3 = MyBase.Columns("2B3")
            Me.column2C2 = MyBase.Columns("2C2")
            Me.column2C3 = MyBase.Columns("2C3")
            Me.column2D2 = MyBase.Columns("2D2")
            Me.column2D3 = MyBase.Columns("2D3")
            Me.column2A5 = MyBase.Columns("2A5")
            Me.column2A6 = MyBase.Columns("2A6")
            Me.column2B5 = MyBase.Columns("2B5")
            Me.column2B6 = MyBase.Columns("2B6")
            Me.column2C5 = MyBase.Columns("2C5")
            Me.column2C6 = MyBase.Columns("2C6")
            Me.column2D5 = MyBase.Columns("2D5")
            Me.column2D6 = MyBase.Columns("2D6")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnumeroEnsaio = New Global.System.Data.DataColumn("numeroEnsaio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroEnsaio)
            Me.columnnumeroIncubacao = New Global.System.Data.DataColumn("numeroIncubacao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroIncubacao)
            Me.columnA2 = New Global.System.Data.DataColumn("A2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA2)
            Me.columnA3 = New Global.System.Data.DataColumn("A3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA3)
            Me.columnB2 = New Global.System.Data.DataColumn("B2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB2)
            Me.columnB3 = New Global.System.Data.DataColumn("B3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB3)
            Me.columnC2 = New Global.System.Data.DataColumn("C2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC2)
            Me.columnC3 = New Global.System.Data.DataColumn("C3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC3)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnA5 = New Global.System.Data.DataColumn("A5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA5)
            Me.columnA6 = New Global.System.Data.DataColumn("A6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA6)
            Me.columnB5 = New Global.System.Data.DataColumn("B5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB5)
            Me.columnB6 = New Global.System.Data.DataColumn("B6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB6)
            Me.columnC5 = New Global.System.Data.DataColumn("C5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC5)
            Me.columnC6 = New Global.System.Data.DataColumn("C6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC6)
            Me.columnD5 = New Global.System.Data.DataColumn("D5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD5)
            Me.columnD6 = New Global.System.Data.DataColumn("D6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD6)
            Me.column2A2 = New Global.System.Data.DataColumn("2A2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2A2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2A2")
            Me.column2A2.ExtendedProperties.Add("Generator_UserColumnName", "2A2")
            MyBase.Columns.Add(Me.column2A2)
            Me.column2A3 = New Global.System.Data.DataColumn("2A3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2A3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2A3")
            Me.column2A3.ExtendedProperties.Add("Generator_UserColumnName", "2A3")
            MyBase.Columns.Add(Me.column2A3)
            Me.column2B2 = New Global.System.Data.DataColumn("2B2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2B2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2B2")
            Me.column2B2.ExtendedProperties.Add("Generator_UserColumnName", "2B2")
            MyBase.Columns.Add(Me.column2B2)
            Me.column2B3 = New Global.System.Data.DataColumn("2B3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2B3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2B3")
            Me.column2B3.ExtendedProperties.Add("Generator_UserColumnName", "2B3")
            MyBase.Columns.Add(Me.column2B3)
            Me.column2C2 = New Global.System.Data.DataColumn("2C2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2C2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2C2")
            Me.column2C2.ExtendedProperties.Add("Generator_UserColumnName", "2C2")
            MyBase.Columns.Add(Me.column2C2)
            Me.column2C3 = New Global.System.Data.DataColumn("2C3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2C3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2C3")
            Me.column2C3.ExtendedProperties.Add("Generator_UserColumnName", "2C3")
            MyBase.Columns.Add(Me.column2C3)
            Me.column2D2 = New Global.System.Data.DataColumn("2D2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2D2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2D2")
            Me.column2D2.ExtendedProperties.Add("Generator_UserColumnName", "2D2")
            MyBase.Columns.Add(Me.column2D2)
            Me.column2D3 = New Global.System.Data.DataColumn("2D3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2D3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2D3")
            Me.column2D3.ExtendedProperties.Add("Generator_UserColumnName", "2D3")
            MyBase.Columns.Add(Me.column2D3)
            Me.column2A5 = New Global.System.Data.DataColumn("2A5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2A5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2A5")
            Me.column2A5.ExtendedProperties.Add("Generator_UserColumnName", "2A5")
            MyBase.Columns.Add(Me.column2A5)
            Me.column2A6 = New Global.System.Data.DataColumn("2A6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2A6.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2A6")
            Me.column2A6.ExtendedProperties.Add("Generator_UserColumnName", "2A6")
            MyBase.Columns.Add(Me.column2A6)
            Me.column2B5 = New Global.System.Data.DataColumn("2B5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2B5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2B5")
            Me.column2B5.ExtendedProperties.Add("Generator_UserColumnName", "2B5")
            MyBase.Columns.Add(Me.column2B5)
            Me.column2B6 = New Global.System.Data.DataColumn("2B6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2B6.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2B6")
            Me.column2B6.ExtendedProperties.Add("Generator_UserColumnName", "2B6")
            MyBase.Columns.Add(Me.column2B6)
            Me.column2C5 = New Global.System.Data.DataColumn("2C5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2C5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2C5")
            Me.column2C5.ExtendedProperties.Add("Generator_UserColumnName", "2C5")
            MyBase.Columns.Add(Me.column2C5)
            Me.column2C6 = New Global.System.Data.DataColumn("2C6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2C6.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2C6")
            Me.column2C6.ExtendedProperties.Add("Generator_UserColumnName", "2C6")
            MyBase.Columns.Add(Me.column2C6)
            Me.column2D5 = New Global.System.Data.DataColumn("2D5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2D5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2D5")
            Me.column2D5.ExtendedProperties.Add("Generator_UserColumnName", "2D5")
            MyBase.Columns.Add(Me.column2D5)
            Me.column2D6 = New Global.System.Data.DataColumn("2D6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2D6.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2D6")
            Me.column2D6.ExtendedProperties.Add("Generator_UserColumnName", "2D6")
            MyBase.Columns.Add(Me.column2D6)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnumeroEnsaio, Me.columnnumeroIncubacao}, true))
            Me.columnnumeroEnsaio.AllowDBNull = false
            Me.columnnumeroEnsaio.MaxLength = 100
            Me.columnnumeroIncubacao.AllowDBNull = false
            Me.columnnumeroIncubacao.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newensaio_resultadoRow() As ensaio_resultadoRow
            Return CType(Me.NewRow,ensaio_resultadoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ensaio_resultadoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ensaio_resultadoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ensaio_resultadoRowChangedEvent) Is Nothing) Then
                RaiseEvent ensaio_resultadoRowChanged(Me, New ensaio_resultadoRowChangeEvent(CType(e.Row,ensaio_resultadoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ensaio_resultadoRowChangingEvent) Is Nothing) Then
                RaiseEvent ensaio_resultadoRowChanging(Me, New ensaio_resultadoRowChangeEvent(CType(e.Row,ensaio_resultadoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ensaio_resultadoRowDeletedEvent) Is Nothing) Then
                RaiseEvent ensaio_resultadoRowDeleted(Me, New ensaio_resultadoRowChangeEvent(CType(e.Row,ensaio_resultadoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ensaio_resultadoRowDeletingEvent) Is Nothing) Then
                RaiseEvent ensaio_resultadoRowDeleting(Me, New ensaio_resultadoRowChangeEvent(CType(e.Row,ensaio_resultadoRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
