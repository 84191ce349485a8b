Option Strict Off
Option Explicit On

Partial Public Class melriZo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ensaioDataTable
        Inherits Global.System.Data.TypedTableBase(Of ensaioRow)
        
        Private columnnumeroEnsaio As Global.System.Data.DataColumn
        
        Private columnnome As Global.System.Data.DataColumn
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columnnumeroLote As Global.System.Data.DataColumn
        
        Private columndataEnsaio As Global.System.Data.DataColumn
        
        Private columnnumeroAmostras As Global.System.Data.DataColumn
        
        Private columnreferenciasPorBloco As Global.System.Data.DataColumn
        
        Private columnnumeroBlocos As Global.System.Data.DataColumn
        
        Private columnintervaloEntreMedicoes As Global.System.Data.DataColumn
        
        Private columntempoIncubacao01 As Global.System.Data.DataColumn
        
        Private columntempoIncubacao02 As Global.System.Data.DataColumn
        
        Private columntempoIncubacao03 As Global.System.Data.DataColumn
        
        Private columnreferencia01 As Global.System.Data.DataColumn
        
        Private columnreferencia02 As Global.System.Data.DataColumn
        
        Private columnreferencia03 As Global.System.Data.DataColumn
        
        Private columnconcentracao02 As Global.System.Data.DataColumn
        
        Private columnconcentracao03 As Global.System.Data.DataColumn
        
        Private columnunidade01 As Global.System.Data.DataColumn
        
        Private columnunidade02 As Global.System.Data.DataColumn
        
        Private columnunidade03 As Global.System.Data.DataColumn
        
        Private columnA2 As Global.System.Data.DataColumn
        
        Private columnA3 As Global.System.Data.DataColumn
        
        Private columnB2 As Global.System.Data.DataColumn
        
        Private columnB3 As Global.System.Data.DataColumn
        
        Private columnC2 As Global.System.Data.DataColumn
        
        Private columnC3 As Global.System.Data.DataColumn
        
        Private columnD2 As Global.System.Data.DataColumn
        
        Private columnD3 As Global.System.Data.DataColumn
        
        Private columnA5 As Global.System.Data.DataColumn
        
        Private columnA6 As Global.System.Data.DataColumn
        
        Private columnB5 As Global.System.Data.DataColumn
        
        Private columnB6 As Global.System.Data.DataColumn
        
        Private columnC5 As Global.System.Data.DataColumn
        
        Private columnC6 As Global.System.Data.DataColumn
        
        Private columnD5 As Global.System.Data.DataColumn
        
        Private columnD6 As Global.System.Data.DataColumn
        
        Private column2A2 As Global.System.Data.DataColumn
        
        Private column2A3 As Global.System.Data.DataColumn
        
        Private column2B2 As Global.System.Data.DataColumn
        
        Private column2B3 As Global.System.Data.DataColumn
        
        Private column2C2 As Global.System.Data.DataColumn
        
        Private column2C3 As Global.System.Data.DataColumn
        
        Private column2D2 As Global.System.Data.DataColumn
        
        Private column2D3 As Global.System.Data.DataColumn
        
        Private column2A5 As Global.System.Data.DataColumn
        
        Private column2A6 As Global.System.Data.DataColumn
        
        Private column2B5 As Global.System.Data.DataColumn
        
        Private column2B6 As Global.System.Data.DataColumn
        
        Private column2C5 As Global.System.Data.DataColumn
        
        Private column2C6 As Global.System.Data.DataColumn
        
        Private column2D5 As Global.System.Data.DataColumn
        
        Private column2D6 As Global.System.Data.DataColumn
        
        Private columnconcentracao01 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ensaioRowChanging As ensaioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ensaioRowChanged As ensaioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ensaioRowDeleting As ensaioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ensaioRowDeleted As ensaioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddensaioRow(ByVal nome As String, ByVal codigo As String, ByVal numeroLote As String, ByVal dataEnsaio As Date, ByVal numeroAmostras As Integer, ByVal referenciasPorBloco As Integer, ByVal numeroBlocos As Integer, ByVal intervaloEntreMedicoes As Integer, ByVal tempoIncubacao01 As Integer, ByVal tempoIncubacao02 As Integer, ByVal tempoIncubacao03 As Integer, ByVal referencia01 As String, ByVal referencia02 As String, ByVal referencia03 As String, ByVal concentracao02 As String, ByVal concentracao03 As String, ByVal unidade01 As String, ByVal unidade02 As String, ByVal unidade03 As String, ByVal A2 As Double, ByVal A3 As Double, ByVal B2 As Double, ByVal B3 As Double, ByVal C2 As Double, ByVal C3 As Double, ByVal D2 As Double, ByVal D3 As Double, ByVal A5 As Double, ByVal A6 As Double, ByVal B5 As Double, ByVal B6 As Double, ByVal C5 As Double, ByVal C6 As Double, ByVal D5 As Double, ByVal D6 As Double, ByVal _2A2 As Double, ByVal _2A3 As Double, ByVal _2B2 As Double, ByVal _2B3 As Double, ByVal _2C2 As Double, ByVal _2C3 As Double, ByVal _2D2 As Double, ByVal _2D3 As Double, ByVal _2A5 As Double, ByVal _2A6 As Double, ByVal _2B5 As Double, ByVal _2B6 As Double, ByVal _2C5 As Double, ByVal _2C6 As Double, ByVal _2D5 As Double, ByVal _2D6 As Double, ByVal concentracao01 As String) As ensaioRow
            Dim rowensaioRow As ensaioRow = CType(Me.NewRow,ensaioRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nome, codigo, numeroLote, dataEnsaio, numeroAmostras, referenciasPorBloco, numeroBlocos, intervaloEntreMedicoes, tempoIncubacao01, tempoIncubacao02, tempoIncubacao03, referencia01, referencia02, referencia03, concentracao02, concentracao03, unidade01, unidade02, unidade03, A2, A3, B2, B3, C2, C3, D2, D3, A5, A6, B5, B6, C5, C6, D5, D6, _2A2, _2A3, _2B2, _2B3, _2C2, _2C3, _2D2, _2D3, _2A5, _2A6, _2B5, _2B6, _2C5, _2C6, _2D5, _2D6, concentracao01}
            rowensaioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowensaioRow)
            Return rowensaioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynumeroEnsaio(ByVal numeroEnsaio As Long) As ensaioRow
            Return CType(Me.Rows.Find(New Object() {numeroEnsaio}),ensaioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ensaioDataTable = CType(MyBase.Clone,ensaioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ensaioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnumeroEnsaio = MyBase.Columns("numeroEnsaio")
            Me.columnnome = MyBase.Columns("nome")
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnnumeroLote = MyBase.Columns("numeroLote")
            Me.columndataEnsaio = MyBase.Columns("dataEnsaio")
            Me.columnnumeroAmostras = MyBase.Columns("numeroAmostras")
            Me.columnreferenciasPorBloco = MyBase.Columns("referenciasPorBloco")
            Me.columnnumeroBlocos = MyBase.Columns("numeroBlocos")
            Me.columnintervaloEntreMedicoes = MyBase.Columns("intervaloEntreMedicoes")
            Me.columntempoIncubacao01 = MyBase.Columns("tempoIncubacao01")
            Me.columntempoIncubacao02 = MyBase.Columns("tempoIncubacao02")
            Me.columntempoIncubacao03 = MyBase.Columns("tempoIncubacao03")
            Me.columnreferencia01 = MyBase.Columns("referencia01")
            Me.columnreferencia02 = MyBase.Columns("referencia02")
            Me.columnreferencia03 = MyBase.Columns("referencia03")
            Me.columnconcentracao02 = MyBase.Columns("concentracao02")
            Me.columnconcentracao03 = MyBase.Columns("concentracao03")
            Me.columnunidade01 = MyBase.Columns("unidade01")
            Me.columnunidade02 = MyBase.Columns("unidade02")
            Me.columnunidade03 = MyBase.Columns("unidade03")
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
            Me.columnconcentracao01 = MyBase.Columns("concentracao01")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnumeroEnsaio = New Global.System.Data.DataColumn("numeroEnsaio", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroEnsaio)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnnumeroLote = New Global.System.Data.DataColumn("numeroLote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroLote)
            Me.columndataEnsaio = New Global.System.Data.DataColumn("dataEnsaio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataEnsaio)
            Me.columnnumeroAmostras = New Global.System.Data.DataColumn("numeroAmostras", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroAmostras)
            Me.columnreferenciasPorBloco = New Global.System.Data.DataColumn("referenciasPorBloco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferenciasPorBloco)
            Me.columnnumeroBlocos = New Global.System.Data.DataColumn("numeroBlocos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroBlocos)
            Me.columnintervaloEntreMedicoes = New Global.System.Data.DataColumn("intervaloEntreMedicoes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintervaloEntreMedicoes)
            Me.columntempoIncubacao01 = New Global.System.Data.DataColumn("tempoIncubacao01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntempoIncubacao01)
            Me.columntempoIncubacao02 = New Global.System.Data.DataColumn("tempoIncubacao02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntempoIncubacao02)
            Me.columntempoIncubacao03 = New Global.System.Data.DataColumn("tempoIncubacao03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntempoIncubacao03)
            Me.columnreferencia01 = New Global.System.Data.DataColumn("referencia01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferencia01)
            Me.columnreferencia02 = New Global.System.Data.DataColumn("referencia02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferencia02)
            Me.columnreferencia03 = New Global.System.Data.DataColumn("referencia03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferencia03)
            Me.columnconcentracao02 = New Global.System.Data.DataColumn("concentracao02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcentracao02)
            Me.columnconcentracao03 = New Global.System.Data.DataColumn("concentracao03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcentracao03)
            Me.columnunidade01 = New Global.System.Data.DataColumn("unidade01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidade01)
            Me.columnunidade02 = New Global.System.Data.DataColumn("unidade02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidade02)
            Me.columnunidade03 = New Global.System.Data.DataColumn("unidade03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidade03)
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
            Me.columnconcentracao01 = New Global.System.Data.DataColumn("concentracao01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcentracao01)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnumeroEnsaio}, true))
            Me.columnnumeroEnsaio.AutoIncrement = true
            Me.columnnumeroEnsaio.AutoIncrementSeed = -1
            Me.columnnumeroEnsaio.AutoIncrementStep = -1
            Me.columnnumeroEnsaio.AllowDBNull = false
            Me.columnnumeroEnsaio.ReadOnly = true
            Me.columnnumeroEnsaio.Unique = true
            Me.columnnome.MaxLength = 255
            Me.columncodigo.MaxLength = 50
            Me.columnnumeroLote.MaxLength = 50
            Me.columnreferencia01.MaxLength = 30
            Me.columnreferencia02.MaxLength = 30
            Me.columnreferencia03.MaxLength = 30
            Me.columnconcentracao02.MaxLength = 20
            Me.columnconcentracao03.MaxLength = 20
            Me.columnunidade01.MaxLength = 10
            Me.columnunidade02.MaxLength = 10
            Me.columnunidade03.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewensaioRow() As ensaioRow
            Return CType(Me.NewRow,ensaioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ensaioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ensaioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ensaioRowChangedEvent) Is Nothing) Then
                RaiseEvent ensaioRowChanged(Me, New ensaioRowChangeEvent(CType(e.Row,ensaioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ensaioRowChangingEvent) Is Nothing) Then
                RaiseEvent ensaioRowChanging(Me, New ensaioRowChangeEvent(CType(e.Row,ensaioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ensaioRowDeletedEvent) Is Nothing) Then
                RaiseEvent ensaioRowDeleted(Me, New ensaioRowChangeEvent(CType(e.Row,ensaioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ensaioRowDeletingEvent) Is Nothing) Then
                RaiseEvent ensaioRowDeleting(Me, New ensaioRowChangeEvent(CType(e.Row,ensaioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveensaioRow(ByVal row As ensaioRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As melriZo = New melriZo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ensaioDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
