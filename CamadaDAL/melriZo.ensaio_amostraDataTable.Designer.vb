Option Strict Off
Option Explicit On

Partial Public Class melriZo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ensaio_amostraDataTable
        Inherits Global.System.Data.TypedTableBase(Of ensaio_amostraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynumeroEnsaioAmostranumeroEnsaio(ByVal numeroEnsaioAmostra As Long, ByVal numeroEnsaio As Long) As ensaio_amostraRow
            Return CType(Me.Rows.Find(New Object() {numeroEnsaioAmostra, numeroEnsaio}),ensaio_amostraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ensaio_amostraDataTable = CType(MyBase.Clone,ensaio_amostraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ensaio_amostraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnumeroEnsaioAmostra = MyBase.Columns("numeroEnsaioAmostra")
            Me.columnnumeroEnsaio = MyBase.Columns("numeroEnsaio")
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnidentificacaoAmostra = MyBase.Columns("identificacaoAmostra")
            Me.columndataColeta = MyBase.Columns("dataColeta")
            Me.columnarmazenamento = MyBase.Columns("armazenamento")
            Me.columncaracteristicas = MyBase.Columns("caracteristicas")
            Me.columnvalorPH = MyBase.Columns("valorPH")
            Me.columnvalorSalinidade = MyBase.Columns("valorSalinidade")
            Me.columnlocalizacaoAmostras = MyBase.Columns("localizacaoAmostras")
            Me.columnajustePH = MyBase.Columns("ajustePH")
            Me.columnajusteSalinidade = MyBase.Columns("ajusteSalinidade")
            Me.columnobservacoesPreTratamento = MyBase.Columns("observacoesPreTratamento")
            Me.columnserieDiluicoes = MyBase.Columns("serieDiluicoes")
            Me.columnpreDiluicao = MyBase.Columns("preDiluicao")
            Me.columnnumeroDiluicoesBloco = MyBase.Columns("numeroDiluicoesBloco")
            Me.columnconcentracao = MyBase.Columns("concentracao")
            Me.columnunidade = MyBase.Columns("unidade")
            Me.columnobservacoes = MyBase.Columns("observacoes")
            Me.columnlivreB1 = MyBase.Columns("livreB1")
            Me.columnlivreC1 = MyBase.Columns("livreC1")
            Me.columnlivreD1 = MyBase.Columns("livreD1")
            Me.columnlivreA4 = MyBase.Columns("livreA4")
            Me.columnlivreB4 = MyBase.Columns("livreB4")
            Me.columnlivreC4 = MyBase.Columns("livreC4")
            Me.columnlivreD4 = MyBase.Columns("livreD4")
            Me.columnnumeroBloco = MyBase.Columns("numeroBloco")
            Me.columnlivre2B1 = MyBase.Columns("livre2B1")
            Me.columnlivre2C1 = MyBase.Columns("livre2C1")
            Me.columnlivre2D1 = MyBase.Columns("livre2D1")
            Me.columnlivre2A4 = MyBase.Columns("livre2A4")
            Me.columnlivre2B4 = MyBase.Columns("livre2B4")
            Me.columnlivre2C4 = MyBase.Columns("livre2C4")
            Me.columnlivre2D4 = MyBase.Columns("livre2D4")
            Me.columnposicoesLeitura = MyBase.Columns("posicoesLeitura")
            Me.columndataEnsaio = MyBase.Columns("dataEnsaio")
            Me.columnresponsavelColeta = MyBase.Columns("responsavelColeta")
            Me.columnobsevacaoPre = MyBase.Columns("obsevacaoPre")
            Me.columnbacteriaNome = MyBase.Columns("bacteriaNome")
            Me.columnbacteriaFonte = MyBase.Columns("bacteriaFonte")
            Me.columnbacteriaNumeroLote = MyBase.Columns("bacteriaNumeroLote")
            Me.columndataLote = MyBase.Columns("dataLote")
            Me.columndataValidade = MyBase.Columns("dataValidade")
            Me.columnbacteriaCondicoesArmazenamento = MyBase.Columns("bacteriaCondicoesArmazenamento")
            Me.columnsolucaoZinco = MyBase.Columns("solucaoZinco")
            Me.columnconcentracaoZinco = MyBase.Columns("concentracaoZinco")
            Me.columndataPreparaZinco = MyBase.Columns("dataPreparaZinco")
            Me.columnsolucaoFenol = MyBase.Columns("solucaoFenol")
            Me.columnconcentracaoFenol = MyBase.Columns("concentracaoFenol")
            Me.columndataPreparaFenol = MyBase.Columns("dataPreparaFenol")
            Me.columnsolucaoCromo = MyBase.Columns("solucaoCromo")
            Me.columnconcentracaoCromo = MyBase.Columns("concentracaoCromo")
            Me.columndataPreparaCromo = MyBase.Columns("dataPreparaCromo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnumeroEnsaioAmostra = New Global.System.Data.DataColumn("numeroEnsaioAmostra", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroEnsaioAmostra)
            Me.columnnumeroEnsaio = New Global.System.Data.DataColumn("numeroEnsaio", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroEnsaio)
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnidentificacaoAmostra = New Global.System.Data.DataColumn("identificacaoAmostra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidentificacaoAmostra)
            Me.columndataColeta = New Global.System.Data.DataColumn("dataColeta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataColeta)
            Me.columnarmazenamento = New Global.System.Data.DataColumn("armazenamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarmazenamento)
            Me.columncaracteristicas = New Global.System.Data.DataColumn("caracteristicas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncaracteristicas)
            Me.columnvalorPH = New Global.System.Data.DataColumn("valorPH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalorPH)
            Me.columnvalorSalinidade = New Global.System.Data.DataColumn("valorSalinidade", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalorSalinidade)
            Me.columnlocalizacaoAmostras = New Global.System.Data.DataColumn("localizacaoAmostras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalizacaoAmostras)
            Me.columnajustePH = New Global.System.Data.DataColumn("ajustePH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnajustePH)
            Me.columnajusteSalinidade = New Global.System.Data.DataColumn("ajusteSalinidade", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnajusteSalinidade)
            Me.columnobservacoesPreTratamento = New Global.System.Data.DataColumn("observacoesPreTratamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservacoesPreTratamento)
            Me.columnserieDiluicoes = New Global.System.Data.DataColumn("serieDiluicoes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserieDiluicoes)
            Me.columnpreDiluicao = New Global.System.Data.DataColumn("preDiluicao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreDiluicao)
            Me.columnnumeroDiluicoesBloco = New Global.System.Data.DataColumn("numeroDiluicoesBloco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroDiluicoesBloco)
            Me.columnconcentracao = New Global.System.Data.DataColumn("concentracao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcentracao)
            Me.columnunidade = New Global.System.Data.DataColumn("unidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidade)
            Me.columnobservacoes = New Global.System.Data.DataColumn("observacoes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservacoes)
            Me.columnlivreB1 = New Global.System.Data.DataColumn("livreB1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivreB1)
            Me.columnlivreC1 = New Global.System.Data.DataColumn("livreC1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivreC1)
            Me.columnlivreD1 = New Global.System.Data.DataColumn("livreD1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivreD1)
            Me.columnlivreA4 = New Global.System.Data.DataColumn("livreA4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivreA4)
            Me.columnlivreB4 = New Global.System.Data.DataColumn("livreB4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivreB4)
            Me.columnlivreC4 = New Global.System.Data.DataColumn("livreC4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivreC4)
            Me.columnlivreD4 = New Global.System.Data.DataColumn("livreD4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivreD4)
            Me.columnnumeroBloco = New Global.System.Data.DataColumn("numeroBloco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroBloco)
            Me.columnlivre2B1 = New Global.System.Data.DataColumn("livre2B1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivre2B1)
            Me.columnlivre2C1 = New Global.System.Data.DataColumn("livre2C1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivre2C1)
            Me.columnlivre2D1 = New Global.System.Data.DataColumn("livre2D1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivre2D1)
            Me.columnlivre2A4 = New Global.System.Data.DataColumn("livre2A4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivre2A4)
            Me.columnlivre2B4 = New Global.System.Data.DataColumn("livre2B4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivre2B4)
            Me.columnlivre2C4 = New Global.System.Data.DataColumn("livre2C4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivre2C4)
            Me.columnlivre2D4 = New Global.System.Data.DataColumn("livre2D4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivre2D4)
            Me.columnposicoesLeitura = New Global.System.Data.DataColumn("posicoesLeitura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposicoesLeitura)
            Me.columndataEnsaio = New Global.System.Data.DataColumn("dataEnsaio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataEnsaio)
            Me.columnresponsavelColeta = New Global.System.Data.DataColumn("responsavelColeta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresponsavelColeta)
            Me.columnobsevacaoPre = New Global.System.Data.DataColumn("obsevacaoPre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobsevacaoPre)
            Me.columnbacteriaNome = New Global.System.Data.DataColumn("bacteriaNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbacteriaNome)
            Me.columnbacteriaFonte = New Global.System.Data.DataColumn("bacteriaFonte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbacteriaFonte)
            Me.columnbacteriaNumeroLote = New Global.System.Data.DataColumn("bacteriaNumeroLote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbacteriaNumeroLote)
            Me.columndataLote = New Global.System.Data.DataColumn("dataLote", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataLote)
            Me.columndataValidade = New Global.System.Data.DataColumn("dataValidade", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataValidade)
            Me.columnbacteriaCondicoesArmazenamento = New Global.System.Data.DataColumn("bacteriaCondicoesArmazenamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbacteriaCondicoesArmazenamento)
            Me.columnsolucaoZinco = New Global.System.Data.DataColumn("solucaoZinco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsolucaoZinco)
            Me.columnconcentracaoZinco = New Global.System.Data.DataColumn("concentracaoZinco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcentracaoZinco)
            Me.columndataPreparaZinco = New Global.System.Data.DataColumn("dataPreparaZinco", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataPreparaZinco)
            Me.columnsolucaoFenol = New Global.System.Data.DataColumn("solucaoFenol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsolucaoFenol)
            Me.columnconcentracaoFenol = New Global.System.Data.DataColumn("concentracaoFenol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcentracaoFenol)
            Me.columndataPreparaFenol = New Global.System.Data.DataColumn("dataPreparaFenol", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataPreparaFenol)
            Me.columnsolucaoCromo = New Global.System.Data.DataColumn("solucaoCromo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsolucaoCromo)
            Me.columnconcentracaoCromo = New Global.System.Data.DataColumn("concentracaoCromo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcentracaoCromo)
            Me.columndataPreparaCromo = New Global.System.Data.DataColumn("dataPreparaCromo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataPreparaCromo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnumeroEnsaioAmostra, Me.columnnumeroEnsaio}, true))
            Me.columnnumeroEnsaioAmostra.AllowDBNull = false
            Me.columnnumeroEnsaio.AllowDBNull = false
            Me.columncodigo.MaxLength = 50
            Me.columnidentificacaoAmostra.MaxLength = 255
            Me.columnarmazenamento.MaxLength = 536870911
            Me.columncaracteristicas.MaxLength = 536870911
            Me.columnvalorPH.MaxLength = 255
            Me.columnlocalizacaoAmostras.MaxLength = 536870911
            Me.columnobservacoesPreTratamento.MaxLength = 536870911
            Me.columnserieDiluicoes.MaxLength = 50
            Me.columnconcentracao.MaxLength = 10
            Me.columnunidade.MaxLength = 10
            Me.columnobservacoes.MaxLength = 536870911
            Me.columnposicoesLeitura.MaxLength = 255
            Me.columnresponsavelColeta.MaxLength = 255
            Me.columnobsevacaoPre.MaxLength = 536870911
            Me.columnbacteriaNome.MaxLength = 255
            Me.columnbacteriaFonte.MaxLength = 255
            Me.columnbacteriaNumeroLote.MaxLength = 255
            Me.columnbacteriaCondicoesArmazenamento.MaxLength = 536870911
            Me.columnsolucaoZinco.MaxLength = 255
            Me.columnconcentracaoZinco.MaxLength = 255
            Me.columnsolucaoFenol.MaxLength = 255
            Me.columnconcentracaoFenol.MaxLength = 255
            Me.columnsolucaoCromo.MaxLength = 255
            Me.columnconcentracaoCromo.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newensaio_amostraRow() As ensaio_amostraRow
            Return CType(Me.NewRow,ensaio_amostraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ensaio_amostraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ensaio_amostraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ensaio_amostraRowChangedEvent) Is Nothing) Then
                RaiseEvent ensaio_amostraRowChanged(Me, New ensaio_amostraRowChangeEvent(CType(e.Row,ensaio_amostraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ensaio_amostraRowChangingEvent) Is Nothing) Then
                RaiseEvent ensaio_amostraRowChanging(Me, New ensaio_amostraRowChangeEvent(CType(e.Row,ensaio_amostraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ensaio_amostraRowDeletedEvent) Is Nothing) Then
                RaiseEvent ensaio_amostraRowDeleted(Me, New ensaio_amostraRowChangeEvent(CType(e.Row,ensaio_amostraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ensaio_amostraRowDeletingEvent) Is Nothing) Then
                RaiseEvent ensaio_amostraRowDeleting(Me, New ensaio_amostraRowChangeEvent(CType(e.Row,ensaio_amostraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeensaio_amostraRow(ByVal row As ensaio_amostraRow)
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
            attribute2.FixedValue = "ensaio_amostraDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ensaio_resultadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ensaio_resultadoRow)
        
        Private columnnumeroEnsaio As Global.System.Data.DataColumn
        
        Private columnnumeroIncubacao As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ensaio_resultado"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numeroEnsaioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeroEnsaio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numeroIncubacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeroIncubacao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC2
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ensaio_resultadoRowChanging As ensaio_resultadoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ensaio_resultadoRowChanged As ensaio_resultadoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ensaio_resultadoRowDeleting As ensaio_resultadoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ensaio_resultadoRowDeleted As ensaio_resultadoRowChangeEventHandler
        
    End Class
    
End Class
