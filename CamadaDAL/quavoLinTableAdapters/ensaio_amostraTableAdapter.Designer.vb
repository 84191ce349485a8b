Option Strict Off
Option Explicit On

Namespace quavoLinTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ensaio_amostraTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ensaio_amostra"
            tableMapping.ColumnMappings.Add("numeroEnsaioAmostra", "numeroEnsaioAmostra")
            tableMapping.ColumnMappings.Add("numeroEnsaio", "numeroEnsaio")
            tableMapping.ColumnMappings.Add("codigo", "codigo")
            tableMapping.ColumnMappings.Add("identificacaoAmostra", "identificacaoAmostra")
            tableMapping.ColumnMappings.Add("dataColeta", "dataColeta")
            tableMapping.ColumnMappings.Add("armazenamento", "armazenamento")
            tableMapping.ColumnMappings.Add("caracteristicas", "caracteristicas")
            tableMapping.ColumnMappings.Add("valorPH", "valorPH")
            tableMapping.ColumnMappings.Add("valorSalinidade", "valorSalinidade")
            tableMapping.ColumnMappings.Add("localizacaoAmostras", "localizacaoAmostras")
            tableMapping.ColumnMappings.Add("ajustePH", "ajustePH")
            tableMapping.ColumnMappings.Add("ajusteSalinidade", "ajusteSalinidade")
            tableMapping.ColumnMappings.Add("observacoesPreTratamento", "observacoesPreTratamento")
            tableMapping.ColumnMappings.Add("serieDiluicoes", "serieDiluicoes")
            tableMapping.ColumnMappings.Add("preDiluicao", "preDiluicao")
            tableMapping.ColumnMappings.Add("numeroDiluicoesBloco", "numeroDiluicoesBloco")
            tableMapping.ColumnMappings.Add("concentracao", "concentracao")
            tableMapping.ColumnMappings.Add("unidade", "unidade")
            tableMapping.ColumnMappings.Add("observacoes", "observacoes")
            tableMapping.ColumnMappings.Add("livreB1", "livreB1")
            tableMapping.ColumnMappings.Add("livreC1", "livreC1")
            tableMapping.ColumnMappings.Add("livreD1", "livreD1")
            tableMapping.ColumnMappings.Add("livreA4", "livreA4")
            tableMapping.ColumnMappings.Add("livreB4", "livreB4")
            tableMapping.ColumnMappings.Add("livreC4", "livreC4")
            tableMapping.ColumnMappings.Add("livreD4", "livreD4")
            tableMapping.ColumnMappings.Add("numeroBloco", "numeroBloco")
            tableMapping.ColumnMappings.Add("livre2B1", "livre2B1")
            tableMapping.ColumnMappings.Add("livre2C1", "livre2C1")
            tableMapping.ColumnMappings.Add("livre2D1", "livre2D1")
            tableMapping.ColumnMappings.Add("livre2A4", "livre2A4")
            tableMapping.ColumnMappings.Add("livre2B4", "livre2B4")
            tableMapping.ColumnMappings.Add("livre2C4", "livre2C4")
            tableMapping.ColumnMappings.Add("livre2D4", "livre2D4")
            tableMapping.ColumnMappings.Add("posicoesLeitura", "posicoesLeitura")
            tableMapping.ColumnMappings.Add("dataEnsaio", "dataEnsaio")
            tableMapping.ColumnMappings.Add("responsavelColeta", "responsavelColeta")
            tableMapping.ColumnMappings.Add("obsevacaoPre", "obsevacaoPre")
            tableMapping.ColumnMappings.Add("bacteriaNome", "bacteriaNome")
            tableMapping.ColumnMappings.Add("bacteriaFonte", "bacteriaFonte")
            tableMapping.ColumnMappings.Add("bacteriaNumeroLote", "bacteriaNumeroLote")
            tableMapping.ColumnMappings.Add("dataLote", "dataLote")
            tableMapping.ColumnMappings.Add("dataValidade", "dataValidade")
            tableMapping.ColumnMappings.Add("bacteriaCondicoesArmazenamento", "bacteriaCondicoesArmazenamento")
            tableMapping.ColumnMappings.Add("solucaoZinco", "solucaoZinco")
            tableMapping.ColumnMappings.Add("concentracaoZinco", "concentracaoZinco")
            tableMapping.ColumnMappings.Add("dataPreparaZinco", "dataPreparaZinco")
            tableMapping.ColumnMappings.Add("solucaoFenol", "solucaoFenol")
            tableMapping.ColumnMappings.Add("concentracaoFenol", "concentracaoFenol")
            tableMapping.ColumnMappings.Add("dataPreparaFenol", "dataPreparaFenol")
            tableMapping.ColumnMappings.Add("solucaoCromo", "solucaoCromo")
            tableMapping.ColumnMappings.Add("concentracaoCromo", "concentracaoCromo")
            tableMapping.ColumnMappings.Add("dataPreparaCromo", "dataPreparaCromo")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ensaio_amostra] WHERE (([numeroEnsaioAmostra] = @Original_numeroEnsa"& _ 
                "ioAmostra) AND ([numeroEnsaio] = @Original_numeroEnsaio))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_numeroEnsaioAmostra", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "numeroEnsaioAmostra", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_numeroEnsaio", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "numeroEnsaio", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ensaio_amostra] ([numeroEnsaioAmostra], [numeroEnsaio], [codigo], [i"& _ 
                "dentificacaoAmostra], [dataColeta], [armazenamento], [caracteristicas], [valorPH"& _ 
                "], [valorSalinidade], [localizacaoAmostras], [ajustePH], [ajusteSalinidade], [ob"& _ 
                "servacoesPreTratamento], [serieDiluicoes], [preDiluicao], [numeroDiluicoesBloco]"& _ 
                ", [concentracao], [unidade], [observacoes], [livreB1], [livreC1], [livreD1], [li"& _ 
                "vreA4], [livreB4], [livreC4], [livreD4], [numeroBloco], [livre2B1], [livre2C1], ["& _ 
                "livre2D1], [livre2A4], [livre2B4], [livre2C4], [livre2D4], [posicoesLeitura], [da"& _ 
                "taEnsaio], [responsavelColeta], [obsevacaoPre], [bacteriaNome], [bacteriaFonte],"& _ 
                " [bacteriaNumeroLote], [dataLote], [dataValidade], [bacteriaCondicoesArmazenamen"& _ 
                "to], [solucaoZinco], [concentracaoZinco], [dataPreparaZinco], [solucaoFenol], [c"& _ 
                "oncentracaoFenol], [dataPreparaFenol], [solucaoCromo], [concentracaoCromo], [dat"& _ 
                "aPreparaCromo]) VALUES (@numeroEnsaioAmostra, @numeroEnsaio, @codigo, @identific"& _ 
                "acaoAmostra, @dataColeta, @armazenamento, @caracteristicas, @valorPH, @valorSali"& _ 
                "nidade, @localizacaoAmostras, @ajustePH, @ajusteSalinidade, @observacoesPreTrata"& _ 
                "mento, @serieDiluicoes, @preDiluicao, @numeroDiluicoesBloco, @concentracao, @uni"& _ 
                "dade, @observacoes, @livreB1, @livreC1, @livreD1, @livreA4, @livreB4, @livreC4, "& _ 
                "@livreD4, @numeroBloco, @livre2B1, @livre2C1, @livre2D1, @livre2A4, @livre2B4, @l"& _ 
                "ivre2C4, @livre2D4, @posicoesLeitura, @dataEnsaio, @responsavelColeta, @obsevaca"& _ 
                "oPre, @bacteriaNome, @bacteriaFonte, @bacteriaNumeroLote, @dataLote, @dataValidad"& _ 
                "e, @bacteriaCondicoesArmazenamento, @solucaoZinco, @concentracaoZinco, @dataPrep"& _ 
                "araZinco, @solucaoFenol, @concentracaoFenol, @dataPreparaFenol, @solucaoCromo, @"& _ 
                "concentracaoCromo, @dataPreparaCromo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroEnsaioAmostra", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "numeroEnsaioAmostra", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroEnsaio", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "numeroEnsaio", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@codigo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "codigo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@identificacaoAmostra", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "identificacaoAmostra", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataColeta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataColeta", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@armazenamento", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "armazenamento", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@caracteristicas", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "caracteristicas", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@valorPH", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "valorPH", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@valorSalinidade", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "valorSalinidade", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@localizacaoAmostras", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "localizacaoAmostras", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ajustePH", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ajustePH", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ajusteSalinidade", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ajusteSalinidade", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@observacoesPreTratamento", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "observacoesPreTratamento", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@serieDiluicoes", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "serieDiluicoes", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@preDiluicao", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "preDiluicao", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroDiluicoesBloco", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "numeroDiluicoesBloco", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracao", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "concentracao", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@unidade", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "unidade", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@observacoes", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "observacoes", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreB1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreB1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreC1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreC1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreD1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreD1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreA4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreA4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreB4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreB4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreC4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreC4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreD4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreD4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroBloco", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "numeroBloco", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2B1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2B1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2C1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2C1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2D1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2D1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2A4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2A4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2B4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2B4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2C4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2C4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2D4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2D4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@posicoesLeitura", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "posicoesLeitura", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataEnsaio", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataEnsaio", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@responsavelColeta", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "responsavelColeta", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@obsevacaoPre", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "obsevacaoPre", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@bacteriaNome", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "bacteriaNome", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@bacteriaFonte", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "bacteriaFonte", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@bacteriaNumeroLote", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "bacteriaNumeroLote", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataLote", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataLote", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataValidade", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataValidade", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@bacteriaCondicoesArmazenamento", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "bacteriaCondicoesArmazenamento", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@solucaoZinco", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "solucaoZinco", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracaoZinco", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "concentracaoZinco", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataPreparaZinco", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataPreparaZinco", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@solucaoFenol", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "solucaoFenol", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracaoFenol", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "concentracaoFenol", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataPreparaFenol", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataPreparaFenol", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@solucaoCromo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "solucaoCromo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracaoCromo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "concentracaoCromo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataPreparaCromo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataPreparaCromo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ensaio_amostra] SET [numeroEnsaioAmostra] = @numeroEnsaioAmostra, [numero"& _ 
                "Ensaio] = @numeroEnsaio, [codigo] = @codigo, [identificacaoAmostra] = @identifica"& _ 
                "caoAmostra, [dataColeta] = @dataColeta, [armazenamento] = @armazenamento, [carac"& _ 
                "teristicas] = @caracteristicas, [valorPH] = @valorPH, [valorSalinidade] = @valor"& _ 
                "Salinidade, [localizacaoAmostras] = @localizacaoAmostras, [ajustePH] = @ajustePH"& _ 
                ", [ajusteSalinidade] = @ajusteSalinidade, [observacoesPreTratamento] = @observac"& _ 
                "oesPreTratamento, [serieDiluicoes] = @serieDiluicoes, [preDiluicao] = @preDiluic"& _ 
                "ao, [numeroDiluicoesBloco] = @numeroDiluicoesBloco, [concentracao] = @concentrac"& _ 
                "ao, [unidade] = @unidade, [observacoes] = @observacoes, [livreB1] = @livreB1, [l"& _ 
                "ivreC1] = @livreC1, [livreD1] = @livreD1, [livreA4] = @livreA4, [livreB4] = @liv"& _ 
                "reB4, [livreC4] = @livreC4, [livreD4] = @livreD4, [numeroBloco] = @numeroBloco, ["& _ 
                "livre2B1] = @livre2B1, [livre2C1] = @livre2C1, [livre2D1] = @livre2D1, [livre2A4]"& _ 
                " = @livre2A4, [livre2B4] = @livre2B4, [livre2C4] = @livre2C4, [livre2D4] = @livre"& _ 
                "2D4, [posicoesLeitura] = @posicoesLeitura, [dataEnsaio] = @dataEnsaio, [responsa"& _ 
                "velColeta] = @responsavelColeta, [obsevacaoPre] = @obsevacaoPre, [bacteriaNome] "& _ 
                "= @bacteriaNome, [bacteriaFonte] = @bacteriaFonte, [bacteriaNumeroLote] = @bacte"& _ 
                "riaNumeroLote, [dataLote] = @dataLote, [dataValidade] = @dataValidade, [bacteriaC"& _ 
                "ondicoesArmazenamento] = @bacteriaCondicoesArmazenamento, [solucaoZinco] = @solu"& _ 
                "caoZinco, [concentracaoZinco] = @concentracaoZinco, [dataPreparaZinco] = @dataPr"& _ 
                "eparaZinco, [solucaoFenol] = @solucaoFenol, [concentracaoFenol] = @concentracaoFe"& _ 
                "nol, [dataPreparaFenol] = @dataPreparaFenol, [solucaoCromo] = @solucaoCromo, [co"& _ 
                "ncentracaoCromo] = @concentracaoCromo, [dataPreparaCromo] = @dataPreparaCromo WH"& _ 
                "ERE (([numeroEnsaioAmostra] = @Original_numeroEnsaioAmostra) AND ([numeroEnsaio]"& _ 
                " = @Original_numeroEnsaio))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroEnsaioAmostra", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "numeroEnsaioAmostra", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroEnsaio", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "numeroEnsaio", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@codigo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "codigo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@identificacaoAmostra", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "identificacaoAmostra", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataColeta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataColeta", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@armazenamento", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "armazenamento", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@caracteristicas", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "caracteristicas", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@valorPH", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "valorPH", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@valorSalinidade", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "valorSalinidade", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@localizacaoAmostras", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "localizacaoAmostras", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ajustePH", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ajustePH", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ajusteSalinidade", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ajusteSalinidade", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@observacoesPreTratamento", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "observacoesPreTratamento", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@serieDiluicoes", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "serieDiluicoes", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@preDiluicao", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "preDiluicao", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroDiluicoesBloco", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "numeroDiluicoesBloco", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracao", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "concentracao", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@unidade", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "unidade", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@observacoes", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "observacoes", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreB1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreB1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreC1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreC1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreD1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreD1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreA4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreA4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreB4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreB4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreC4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreC4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livreD4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livreD4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroBloco", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "numeroBloco", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2B1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2B1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2C1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2C1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2D1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2D1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2A4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2A4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2B4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2B4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2C4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2C4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@livre2D4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "livre2D4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@posicoesLeitura", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "posicoesLeitura", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataEnsaio", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataEnsaio", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@responsavelColeta", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "responsavelColeta", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@obsevacaoPre", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "obsevacaoPre", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@bacteriaNome", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "bacteriaNome", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@bacteriaFonte", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "bacteriaFonte", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@bacteriaNumeroLote", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "bacteriaNumeroLote", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataLote", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataLote", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataValidade", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataValidade", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@bacteriaCondicoesArmazenamento", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "bacteriaCondicoesArmazenamento", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@solucaoZinco", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "solucaoZinco", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracaoZinco", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "concentracaoZinco", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataPreparaZinco", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataPreparaZinco", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@solucaoFenol", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "solucaoFenol", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracaoFenol", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "concentracaoFenol", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataPreparaFenol", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataPreparaFenol", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@solucaoCromo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "solucaoCromo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracaoCromo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "concentracaoCromo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataPreparaCromo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "dataPreparaCromo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_numeroEnsaioAmostra", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "numeroEnsaioAmostra", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_numeroEnsaio", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "numeroEnsaio", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.CamadaDAL.My.MySettings.Default.jalrerexConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [numeroEnsaioAmostra], [numeroEnsaio], [codigo], [identificacaoAmostra], ["& _ 
                "dataColeta], [armazenamento], [caracteristicas], [valorPH], [valorSalinidade], ["& _ 
                "localizacaoAmostras], [ajustePH], [ajusteSalinidade], [observacoesPreTratamento]"& _ 
                ", [serieDiluicoes], [preDiluicao], [numeroDiluicoesBloco], [concentracao], [unid"& _ 
                "ade], [observacoes], [livreB1], [livreC1], [livreD1], [livreA4], [livreB4], [liv"& _ 
                "reC4], [livreD4], [numeroBloco], [livre2B1], [livre2C1], [livre2D1], [livre2A4], [l"& _ 
                "ivre2B4], [livre2C4], [livre2D4], [posicoesLeitura], [dataEnsaio], [responsavelCo"& _ 
                "leta], [obsevacaoPre], [bacteriaNome], [bacteriaFonte], [bacteriaNumeroLote], [d"& _ 
                "ataLote], [dataValidade], [bacteriaCondicoesArmazenamento], [solucaoZinco], [con"& _ 
                "centracaoZinco], [dataPreparaZinco], [solucaoFenol], [concentracaoFenol], [dataP"& _ 
                "reparaFenol], [solucaoCromo], [concentracaoCromo], [dataPreparaCromo] FROM [ensa"& _ 
                "io_amostra]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As quavoLin.ensaio_amostraDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As quavoLin.ensaio_amostraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As quavoLin.ensaio_amostraDataTable = New quavoLin.ensaio_amostraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As quavoLin.ensaio_amostraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As quavoLin) As Integer
            Return Me.Adapter.Update(dataSet, "ensaio_amostra")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_numeroEnsaioAmostra As Long, ByVal Original_numeroEnsaio As Long) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_numeroEnsaioAmostra,Long)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_numeroEnsaio,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal numeroEnsaioAmostra As Long,  _
                    ByVal numeroEnsaio As Long,  _
                    ByVal codigo As String,  _
                    ByVal identificacaoAmostra As String,  _
                    ByVal dataColeta As Global.System.Nullable(Of Date),  _
                    ByVal armazenamento As String,  _
                    ByVal caracteristicas As String,  _
                    ByVal valorPH As String,  _
                    ByVal valorSalinidade As Global.System.Nullable(Of Double),  _
                    ByVal localizacaoAmostras As String,  _
                    ByVal ajustePH As Global.System.Nullable(Of Double),  _
                    ByVal ajusteSalinidade As Global.System.Nullable(Of Double),  _
                    ByVal observacoesPreTratamento As String,  _
                    ByVal serieDiluicoes As String,  _
                    ByVal preDiluicao As Global.System.Nullable(Of Integer),  _
                    ByVal numeroDiluicoesBloco As Global.System.Nullable(Of Integer),  _
                    ByVal concentracao As String,  _
                    ByVal unidade As String,  _
                    ByVal observacoes As String,  _
                    ByVal livreB1 As Global.System.Nullable(Of Integer),  _
                    ByVal livreC1 As Global.System.Nullable(Of Integer),  _
                    ByVal livreD1 As Global.System.Nullable(Of Integer),  _
                    ByVal livreA4 As Global.System.Nullable(Of Integer),  _
                    ByVal livreB4 As Global.System.Nullable(Of Integer),  _
                    ByVal livreC4 As Global.System.Nullable(Of Integer),  _
                    ByVal livreD4 As Global.System.Nullable(Of Integer),  _
                    ByVal numeroBloco As Global.System.Nullable(Of Integer),  _
                    ByVal livre2B1 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2C1 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2D1 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2A4 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2B4 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2C4 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2D4 As Global.System.Nullable(Of Integer),  _
                    ByVal posicoesLeitura As String,  _
                    ByVal dataEnsaio As Global.System.Nullable(Of Date),  _
                    ByVal responsavelColeta As String,  _
                    ByVal obsevacaoPre As String,  _
                    ByVal bacteriaNome As String,  _
                    ByVal bacteriaFonte As String,  _
                    ByVal bacteriaNumeroLote As String,  _
                    ByVal dataLote As Global.System.Nullable(Of Date),  _
                    ByVal dataValidade As Global.System.Nullable(Of Date),  _
                    ByVal bacteriaCondicoesArmazenamento As String,  _
                    ByVal solucaoZinco As String,  _
                    ByVal concentracaoZinco As String,  _
                    ByVal dataPreparaZinco As Global.System.Nullable(Of Date),  _
                    ByVal solucaoFenol As String,  _
                    ByVal concentracaoFenol As String,  _
                    ByVal dataPreparaFenol As Global.System.Nullable(Of Date),  _
                    ByVal solucaoCromo As String,  _
                    ByVal concentracaoCromo As String,  _
                    ByVal dataPreparaCromo As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(numeroEnsaioAmostra,Long)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(numeroEnsaio,Long)
            If (codigo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(codigo,String)
            End If
            If (identificacaoAmostra Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(identificacaoAmostra,String)
            End If
            If (dataColeta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(dataColeta.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (armazenamento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(armazenamento,String)
            End If
            If (caracteristicas Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(caracteristicas,String)
            End If
            If (valorPH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(valorPH,String)
            End If
            If (valorSalinidade.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(valorSalinidade.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (localizacaoAmostras Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(localizacaoAmostras,String)
            End If
            If (ajustePH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ajustePH.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (ajusteSalinidade.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ajusteSalinidade.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (observacoesPreTratamento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(observacoesPreTratamento,String)
            End If
            If (serieDiluicoes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(serieDiluicoes,String)
            End If
            If (preDiluicao.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(preDiluicao.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (numeroDiluicoesBloco.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(numeroDiluicoesBloco.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (concentracao Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(concentracao,String)
            End If
            If (unidade Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(unidade,String)
            End If
            If (observacoes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(observacoes,String)
            End If
            If (livreB1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(livreB1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (livreC1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(livreC1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (livreD1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(livreD1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (livreA4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(livreA4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (livreB4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(livreB4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (livreC4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(livreC4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (livreD4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(livreD4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (numeroBloco.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(numeroBloco.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (livre2B1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(livre2B1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (livre2C1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(livre2C1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (livre2D1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(livre2D1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (livre2A4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(livre2A4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (livre2B4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(livre2B4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (livre2C4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(livre2C4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (livre2D4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(livre2D4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (posicoesLeitura Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(posicoesLeitura,String)
            End If
            If (dataEnsaio.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(dataEnsaio.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (responsavelColeta Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(responsavelColeta,String)
            End If
            If (obsevacaoPre Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(obsevacaoPre,String)
            End If
            If (bacteriaNome Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(bacteriaNome,String)
            End If
            If (bacteriaFonte Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(bacteriaFonte,String)
            End If
            If (bacteriaNumeroLote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(bacteriaNumeroLote,String)
            End If
            If (dataLote.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(dataLote.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (dataValidade.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(dataValidade.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (bacteriaCondicoesArmazenamento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(bacteriaCondicoesArmazenamento,String)
            End If
            If (solucaoZinco Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(solucaoZinco,String)
            End If
            If (concentracaoZinco Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(concentracaoZinco,String)
            End If
            If (dataPreparaZinco.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(dataPreparaZinco.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (solucaoFenol Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(solucaoFenol,String)
            End If
            If (concentracaoFenol Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(concentracaoFenol,String)
            End If
            If (dataPreparaFenol.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(dataPreparaFenol.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (solucaoCromo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(solucaoCromo,String)
            End If
            If (concentracaoCromo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(concentracaoCromo,String)
            End If
            If (dataPreparaCromo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(dataPreparaCromo.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal numeroEnsaioAmostra As Long,  _
                    ByVal numeroEnsaio As Long,  _
                    ByVal codigo As String,  _
                    ByVal identificacaoAmostra As String,  _
                    ByVal dataColeta As Global.System.Nullable(Of Date),  _
                    ByVal armazenamento As String,  _
                    ByVal caracteristicas As String,  _
                    ByVal valorPH As String,  _
                    ByVal valorSalinidade As Global.System.Nullable(Of Double),  _
                    ByVal localizacaoAmostras As String,  _
                    ByVal ajustePH As Global.System.Nullable(Of Double),  _
                    ByVal ajusteSalinidade As Global.System.Nullable(Of Double),  _
                    ByVal observacoesPreTratamento As String,  _
                    ByVal serieDiluicoes As String,  _
                    ByVal preDiluicao As Global.System.Nullable(Of Integer),  _
                    ByVal numeroDiluicoesBloco As Global.System.Nullable(Of Integer),  _
                    ByVal concentracao As String,  _
                    ByVal unidade As String,  _
                    ByVal observacoes As String,  _
                    ByVal livreB1 As Global.System.Nullable(Of Integer),  _
                    ByVal livreC1 As Global.System.Nullable(Of Integer),  _
                    ByVal livreD1 As Global.System.Nullable(Of Integer),  _
                    ByVal livreA4 As Global.System.Nullable(Of Integer),  _
                    ByVal livreB4 As Global.System.Nullable(Of Integer),  _
                    ByVal livreC4 As Global.System.Nullable(Of Integer),  _
                    ByVal livreD4 As Global.System.Nullable(Of Integer),  _
                    ByVal numeroBloco As Global.System.Nullable(Of Integer),  _
                    ByVal livre2B1 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2C1 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2D1 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2A4 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2B4 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2C4 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2D4 As Global.System.Nullable(Of Integer),  _
                    ByVal posicoesLeitura As String,  _
                    ByVal dataEnsaio As Global.System.Nullable(Of Date),  _
                    ByVal responsavelColeta As String,  _
                    ByVal obsevacaoPre As String,  _
                    ByVal bacteriaNome As String,  _
                    ByVal bacteriaFonte As String,  _
                    ByVal bacteriaNumeroLote As String,  _
                    ByVal dataLote As Global.System.Nullable(Of Date),  _
                    ByVal dataValidade As Global.System.Nullable(Of Date),  _
                    ByVal bacteriaCondicoesArmazenamento As String,  _
                    ByVal solucaoZinco As String,  _
                    ByVal concentracaoZinco As String,  _
                    ByVal dataPreparaZinco As Global.System.Nullable(Of Date),  _
                    ByVal solucaoFenol As String,  _
                    ByVal concentracaoFenol As String,  _
                    ByVal dataPreparaFenol As Global.System.Nullable(Of Date),  _
                    ByVal solucaoCromo As String,  _
                    ByVal concentracaoCromo As String,  _
                    ByVal dataPreparaCromo As Global.System.Nullable(Of Date),  _
                    ByVal Original_numeroEnsaioAmostra As Long,  _
                    ByVal Original_numeroEnsaio As Long) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(numeroEnsaioAmostra,Long)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(numeroEnsaio,Long)
            If (codigo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(codigo,String)
            End If
            If (identificacaoAmostra Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(identificacaoAmostra,String)
            End If
            If (dataColeta.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(dataColeta.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (armazenamento Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(armazenamento,String)
            End If
            If (caracteristicas Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(caracteristicas,String)
            End If
            If (valorPH Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(valorPH,String)
            End If
            If (valorSalinidade.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(valorSalinidade.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (localizacaoAmostras Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(localizacaoAmostras,String)
            End If
            If (ajustePH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ajustePH.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (ajusteSalinidade.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ajusteSalinidade.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (observacoesPreTratamento Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(observacoesPreTratamento,String)
            End If
            If (serieDiluicoes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(serieDiluicoes,String)
            End If
            If (preDiluicao.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(preDiluicao.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (numeroDiluicoesBloco.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(numeroDiluicoesBloco.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (concentracao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(concentracao,String)
            End If
            If (unidade Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(unidade,String)
            End If
            If (observacoes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(observacoes,String)
            End If
            If (livreB1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(livreB1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (livreC1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(livreC1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (livreD1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(livreD1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (livreA4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(livreA4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (livreB4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(livreB4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (livreC4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(livreC4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (livreD4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(livreD4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (numeroBloco.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(numeroBloco.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (livre2B1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(livre2B1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (livre2C1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(livre2C1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (livre2D1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(livre2D1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (livre2A4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(livre2A4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (livre2B4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(livre2B4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (livre2C4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(livre2C4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (livre2D4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(livre2D4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (posicoesLeitura Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(posicoesLeitura,String)
            End If
            If (dataEnsaio.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(dataEnsaio.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (responsavelColeta Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(responsavelColeta,String)
            End If
            If (obsevacaoPre Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(obsevacaoPre,String)
            End If
            If (bacteriaNome Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(bacteriaNome,String)
            End If
            If (bacteriaFonte Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(bacteriaFonte,String)
            End If
            If (bacteriaNumeroLote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(bacteriaNumeroLote,String)
            End If
            If (dataLote.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(dataLote.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (dataValidade.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(dataValidade.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (bacteriaCondicoesArmazenamento Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(bacteriaCondicoesArmazenamento,String)
            End If
            If (solucaoZinco Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(solucaoZinco,String)
            End If
            If (concentracaoZinco Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(concentracaoZinco,String)
            End If
            If (dataPreparaZinco.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(dataPreparaZinco.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (solucaoFenol Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(solucaoFenol,String)
            End If
            If (concentracaoFenol Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(concentracaoFenol,String)
            End If
            If (dataPreparaFenol.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(dataPreparaFenol.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (solucaoCromo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(solucaoCromo,String)
            End If
            If (concentracaoCromo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(concentracaoCromo,String)
            End If
            If (dataPreparaCromo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(dataPreparaCromo.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_numeroEnsaioAmostra,Long)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_numeroEnsaio,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal codigo As String,  _
                    ByVal identificacaoAmostra As String,  _
                    ByVal dataColeta As Global.System.Nullable(Of Date),  _
                    ByVal armazenamento As String,  _
                    ByVal caracteristicas As String,  _
                    ByVal valorPH As String,  _
                    ByVal valorSalinidade As Global.System.Nullable(Of Double),  _
                    ByVal localizacaoAmostras As String,  _
                    ByVal ajustePH As Global.System.Nullable(Of Double),  _
                    ByVal ajusteSalinidade As Global.System.Nullable(Of Double),  _
                    ByVal observacoesPreTratamento As String,  _
                    ByVal serieDiluicoes As String,  _
                    ByVal preDiluicao As Global.System.Nullable(Of Integer),  _
                    ByVal numeroDiluicoesBloco As Global.System.Nullable(Of Integer),  _
                    ByVal concentracao As String,  _
                    ByVal unidade As String,  _
                    ByVal observacoes As String,  _
                    ByVal livreB1 As Global.System.Nullable(Of Integer),  _
                    ByVal livreC1 As Global.System.Nullable(Of Integer),  _
                    ByVal livreD1 As Global.System.Nullable(Of Integer),  _
                    ByVal livreA4 As Global.System.Nullable(Of Integer),  _
                    ByVal livreB4 As Global.System.Nullable(Of Integer),  _
                    ByVal livreC4 As Global.System.Nullable(Of Integer),  _
                    ByVal livreD4 As Global.System.Nullable(Of Integer),  _
                    ByVal numeroBloco As Global.System.Nullable(Of Integer),  _
                    ByVal livre2B1 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2C1 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2D1 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2A4 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2B4 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2C4 As Global.System.Nullable(Of Integer),  _
                    ByVal livre2D4 As Global.System.Nullable(Of Integer),  _
                    ByVal posicoesLeitura As String,  _
                    ByVal dataEnsaio As Global.System.Nullable(Of Date),  _
                    ByVal responsavelColeta As String,  _
                    ByVal obsevacaoPre As String,  _
                    ByVal bacteriaNome As String,  _
                    ByVal bacteriaFonte As String,  _
                    ByVal bacteriaNumeroLote As String,  _
                    ByVal dataLote As Global.System.Nullable(Of Date),  _
                    ByVal dataValidade As Global.System.Nullable(Of Date),  _
                    ByVal bacteriaCondicoesArmazenamento As String,  _
                    ByVal solucaoZinco As String,  _
                    ByVal concentracaoZinco As String,  _
                    ByVal dataPreparaZinco As Global.System.Nullable(Of Date),  _
                    ByVal solucaoFenol As String,  _
                    ByVal concentracaoFenol As String,  _
                    ByVal dataPreparaFenol As Global.System.Nullable(Of Date),  _
                    ByVal solucaoCromo As String,  _
                    ByVal concentracaoCromo As String,  _
                    ByVal dataPreparaCromo As Global.System.Nullable(Of Date),  _
                    ByVal Original_numeroEnsaioAmostra As Long,  _
                    ByVal Original_numeroEnsaio As Long) As Integer
            Dim returnValue As Integer = Me.Update(Original_numeroEnsaioAmostra, Original_numeroEnsaio, codigo, identificacaoAmostra, dataColeta, armazenamento, caracteristicas, valorPH, valorSalinidade, localizacaoAmostras, ajustePH, ajusteSalinidade, observacoesPreTratamento, serieDiluicoes, preDiluicao, numeroDiluicoesBloco, concentracao, unidade, observacoes, livreB1, livreC1, livreD1, livreA4, livreB4, livreC4, livreD4, numeroBloco, livre2B1, livre2C1, livre2D1, livre2A4, livre2B4, livre2C4, livre2D4, posicoesLeitura, dataEnsaio, responsavelColeta, obsevacaoPre, bacteriaNome, bacteriaFonte, bacteriaNumeroLote, dataLote, dataValidade, bacteriaCondicoesArmazenamento, solucaoZinco, concentracaoZinco, dataPreparaZinco, solucaoFenol, concentracaoFenol, dataPreparaFenol, solucaoCromo, concentracaoCromo, dataPreparaCromo, Original_numeroEnsaioAmostra, Original_numeroEnsaio)
            Return returnValue
        End Function
    End Class
    
End Namespace
