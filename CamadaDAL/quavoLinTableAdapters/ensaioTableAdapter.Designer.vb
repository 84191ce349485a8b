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
    Public Class ensaioTableAdapter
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
            tableMapping.DataSetTable = "ensaio"
            tableMapping.ColumnMappings.Add("numeroEnsaio", "numeroEnsaio")
            tableMapping.ColumnMappings.Add("nome", "nome")
            tableMapping.ColumnMappings.Add("codigo", "codigo")
            tableMapping.ColumnMappings.Add("numeroLote", "numeroLote")
            tableMapping.ColumnMappings.Add("dataEnsaio", "dataEnsaio")
            tableMapping.ColumnMappings.Add("numeroAmostras", "numeroAmostras")
            tableMapping.ColumnMappings.Add("referenciasPorBloco", "referenciasPorBloco")
            tableMapping.ColumnMappings.Add("numeroBlocos", "numeroBlocos")
            tableMapping.ColumnMappings.Add("intervaloEntreMedicoes", "intervaloEntreMedicoes")
            tableMapping.ColumnMappings.Add("tempoIncubacao01", "tempoIncubacao01")
            tableMapping.ColumnMappings.Add("tempoIncubacao02", "tempoIncubacao02")
            tableMapping.ColumnMappings.Add("tempoIncubacao03", "tempoIncubacao03")
            tableMapping.ColumnMappings.Add("referencia01", "referencia01")
            tableMapping.ColumnMappings.Add("referencia02", "referencia02")
            tableMapping.ColumnMappings.Add("referencia03", "referencia03")
            tableMapping.ColumnMappings.Add("concentracao02", "concentracao02")
            tableMapping.ColumnMappings.Add("concentracao03", "concentracao03")
            tableMapping.ColumnMappings.Add("unidade01", "unidade01")
            tableMapping.ColumnMappings.Add("unidade02", "unidade02")
            tableMapping.ColumnMappings.Add("unidade03", "unidade03")
            tableMapping.ColumnMappings.Add("A2", "A2")
            tableMapping.ColumnMappings.Add("A3", "A3")
            tableMapping.ColumnMappings.Add("B2", "B2")
            tableMapping.ColumnMappings.Add("B3", "B3")
            tableMapping.ColumnMappings.Add("C2", "C2")
            tableMapping.ColumnMappings.Add("C3", "C3")
            tableMapping.ColumnMappings.Add("D2", "D2")
            tableMapping.ColumnMappings.Add("D3", "D3")
            tableMapping.ColumnMappings.Add("A5", "A5")
            tableMapping.ColumnMappings.Add("A6", "A6")
            tableMapping.ColumnMappings.Add("B5", "B5")
            tableMapping.ColumnMappings.Add("B6", "B6")
            tableMapping.ColumnMappings.Add("C5", "C5")
            tableMapping.ColumnMappings.Add("C6", "C6")
            tableMapping.ColumnMappings.Add("D5", "D5")
            tableMapping.ColumnMappings.Add("D6", "D6")
            tableMapping.ColumnMappings.Add("2A2", "2A2")
            tableMapping.ColumnMappings.Add("2A3", "2A3")
            tableMapping.ColumnMappings.Add("2B2", "2B2")
            tableMapping.ColumnMappings.Add("2B3", "2B3")
            tableMapping.ColumnMappings.Add("2C2", "2C2")
            tableMapping.ColumnMappings.Add("2C3", "2C3")
            tableMapping.ColumnMappings.Add("2D2", "2D2")
            tableMapping.ColumnMappings.Add("2D3", "2D3")
            tableMapping.ColumnMappings.Add("2A5", "2A5")
            tableMapping.ColumnMappings.Add("2A6", "2A6")
            tableMapping.ColumnMappings.Add("2B5", "2B5")
            tableMapping.ColumnMappings.Add("2B6", "2B6")
            tableMapping.ColumnMappings.Add("2C5", "2C5")
            tableMapping.ColumnMappings.Add("2C6", "2C6")
            tableMapping.ColumnMappings.Add("2D5", "2D5")
            tableMapping.ColumnMappings.Add("2D6", "2D6")
            tableMapping.ColumnMappings.Add("concentracao01", "concentracao01")
            tableMapping.ColumnMappings.Add("tecnicoResponsavel", "tecnicoResponsavel")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ensaio] WHERE (([numeroEnsaio] = @Original_numeroEnsaio))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_numeroEnsaio", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "numeroEnsaio", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ensaio] ([nome], [codigo], [numeroLote], [dataEnsaio], [numeroAmost"& _ 
                "ras], [referenciasPorBloco], [numeroBlocos], [intervaloEntreMedicoes], [tempoInc"& _ 
                "ubacao01], [tempoIncubacao02], [tempoIncubacao03], [referencia01], [referencia02"& _ 
                "], [referencia03], [concentracao02], [concentracao03], [unidade01], [unidade02],"& _ 
                " [unidade03], [A2], [A3], [B2], [B3], [C2], [C3], [D2], [D3], [A5], [A6], [B5], ["& _ 
                "B6], [C5], [C6], [D5], [D6], [2A2], [2A3], [2B2], [2B3], [2C2], [2C3], [2D2], [2D"& _ 
                "3], [2A5], [2A6], [2B5], [2B6], [2C5], [2C6], [2D5], [2D6], [concentracao01], [te"& _ 
                "cnicoResponsavel]) VALUES (@nome, @codigo, @numeroLote, @dataEnsaio, @numeroAmos"& _ 
                "tras, @referenciasPorBloco, @numeroBlocos, @intervaloEntreMedicoes, @tempoIncuba"& _ 
                "cao01, @tempoIncubacao02, @tempoIncubacao03, @referencia01, @referencia02, @refe"& _ 
                "rencia03, @concentracao02, @concentracao03, @unidade01, @unidade02, @unidade03, "& _ 
                "@A2, @A3, @B2, @B3, @C2, @C3, @D2, @D3, @A5, @A6, @B5, @B6, @C5, @C6, @D5, @D6, @"& _ 
                "2A2, @2A3, @2B2, @2B3, @2C2, @2C3, @2D2, @2D3, @2A5, @2A6, @2B5, @2B6, @2C5, @2C"& _ 
                "6, @2D5, @2D6, @concentracao01, @tecnicoResponsavel)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@nome", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "nome", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@codigo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "codigo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroLote", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "numeroLote", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataEnsaio", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dataEnsaio", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroAmostras", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "numeroAmostras", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@referenciasPorBloco", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "referenciasPorBloco", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroBlocos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "numeroBlocos", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@intervaloEntreMedicoes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "intervaloEntreMedicoes", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@tempoIncubacao01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "tempoIncubacao01", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@tempoIncubacao02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "tempoIncubacao02", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@tempoIncubacao03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "tempoIncubacao03", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@referencia01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "referencia01", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@referencia02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "referencia02", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@referencia03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "referencia03", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracao02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "concentracao02", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracao03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "concentracao03", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@unidade01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "unidade01", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@unidade02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "unidade02", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@unidade03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "unidade03", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@A2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "A2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@A3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "A3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@B2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "B2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@B3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "B3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@C2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@C3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@D2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "D2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@D3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "D3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@A5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "A5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@A6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "A6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@B5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "B5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@B6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "B6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@C5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@C6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@D5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "D5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@D6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "D6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2A2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2A2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2A3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2A3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2B2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2B2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2B3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2B3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2C2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2C2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2C3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2C3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2D2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2D2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2D3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2D3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2A5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2A5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2A6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2A6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2B5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2B5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2B6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2B6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2C5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2C5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2C6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2C6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2D5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2D5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2D6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2D6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracao01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "concentracao01", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@tecnicoResponsavel", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "tecnicoResponsavel", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ensaio] SET [nome] = @nome, [codigo] = @codigo, [numeroLote] = @numeroLot"& _ 
                "e, [dataEnsaio] = @dataEnsaio, [numeroAmostras] = @numeroAmostras, [referenciasP"& _ 
                "orBloco] = @referenciasPorBloco, [numeroBlocos] = @numeroBlocos, [intervaloEntre"& _ 
                "Medicoes] = @intervaloEntreMedicoes, [tempoIncubacao01] = @tempoIncubacao01, [te"& _ 
                "mpoIncubacao02] = @tempoIncubacao02, [tempoIncubacao03] = @tempoIncubacao03, [re"& _ 
                "ferencia01] = @referencia01, [referencia02] = @referencia02, [referencia03] = @r"& _ 
                "eferencia03, [concentracao02] = @concentracao02, [concentracao03] = @concentraca"& _ 
                "o03, [unidade01] = @unidade01, [unidade02] = @unidade02, [unidade03] = @unidade03"& _ 
                ", [A2] = @A2, [A3] = @A3, [B2] = @B2, [B3] = @B3, [C2] = @C2, [C3] = @C3, [D2] ="& _ 
                " @D2, [D3] = @D3, [A5] = @A5, [A6] = @A6, [B5] = @B5, [B6] = @B6, [C5] = @C5, [C"& _ 
                "6] = @C6, [D5] = @D5, [D6] = @D6, [2A2] = @2A2, [2A3] = @2A3, [2B2] = @2B2, [2B3"& _ 
                "] = @2B3, [2C2] = @2C2, [2C3] = @2C3, [2D2] = @2D2, [2D3] = @2D3, [2A5] = @2A5, "& _ 
                "[2A6] = @2A6, [2B5] = @2B5, [2B6] = @2B6, [2C5] = @2C5, [2C6] = @2C6, [2D5] = @2"& _ 
                "D5, [2D6] = @2D6, [concentracao01] = @concentracao01, [tecnicoResponsavel] = @te"& _ 
                "cnicoResponsavel WHERE (([numeroEnsaio] = @Original_numeroEnsaio))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@nome", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "nome", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@codigo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "codigo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroLote", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "numeroLote", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dataEnsaio", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dataEnsaio", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroAmostras", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "numeroAmostras", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@referenciasPorBloco", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "referenciasPorBloco", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@numeroBlocos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "numeroBlocos", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@intervaloEntreMedicoes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "intervaloEntreMedicoes", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@tempoIncubacao01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "tempoIncubacao01", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@tempoIncubacao02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "tempoIncubacao02", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@tempoIncubacao03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "tempoIncubacao03", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@referencia01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "referencia01", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@referencia02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "referencia02", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@referencia03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "referencia03", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracao02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "concentracao02", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracao03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "concentracao03", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@unidade01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "unidade01", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@unidade02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "unidade02", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@unidade03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "unidade03", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@A2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "A2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@A3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "A3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@B2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "B2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@B3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "B3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@C2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@C3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@D2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "D2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@D3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "D3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@A5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "A5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@A6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "A6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@B5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "B5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@B6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "B6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@C5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@C6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@D5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "D5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@D6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "D6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2A2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2A2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2A3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2A3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2B2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2B2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2B3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2B3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2C2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2C2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2C3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2C3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2D2", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2D2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2D3", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2D3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2A5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2A5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2A6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2A6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2B5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2B5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2B6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2B6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2C5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2C5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2C6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2C6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2D5", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2D5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@2D6", Global.System.Data.SqlDbType.[Float], 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "2D6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@concentracao01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "concentracao01", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@tecnicoResponsavel", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "tecnicoResponsavel", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_numeroEnsaio", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "numeroEnsaio", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.jalrerexConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [numeroEnsaio], [nome], [codigo], [numeroLote], [dataEnsaio], [numeroAmost"& _ 
                "ras], [referenciasPorBloco], [numeroBlocos], [intervaloEntreMedicoes], [tempoInc"& _ 
                "ubacao01], [tempoIncubacao02], [tempoIncubacao03], [referencia01], [referencia02"& _ 
                "], [referencia03], [concentracao02], [concentracao03], [unidade01], [unidade02],"& _ 
                " [unidade03], [A2], [A3], [B2], [B3], [C2], [C3], [D2], [D3], [A5], [A6], [B5], ["& _ 
                "B6], [C5], [C6], [D5], [D6], [2A2], [2A3], [2B2], [2B3], [2C2], [2C3], [2D2], [2D"& _ 
                "3], [2A5], [2A6], [2B5], [2B6], [2C5], [2C6], [2D5], [2D6], [concentracao01], [te"& _ 
                "cnicoResponsavel] FROM [ensaio]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As quavoLin.ensaioDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As quavoLin.ensaioDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As quavoLin.ensaioDataTable = New quavoLin.ensaioDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As quavoLin.ensaioDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As quavoLin) As Integer
            Return Me.Adapter.Update(dataSet, "ensaio")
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
        Public Overloads Overridable Function Delete(ByVal Original_numeroEnsaio As Long) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_numeroEnsaio,Long)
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
        Public Overloads Overridable Function Insert(ByVal nome As String, ByVal codigo As String, ByVal numeroLote As String, ByVal dataEnsaio As Global.System.Nullable(Of Date), ByVal numeroAmostras As Global.System.Nullable(Of Integer), ByVal referenciasPorBloco As Global.System.Nullable(Of Integer), ByVal numeroBlocos As Global.System.Nullable(Of Integer), ByVal intervaloEntreMedicoes As Global.System.Nullable(Of Integer), ByVal tempoIncubacao01 As Global.System.Nullable(Of Integer), ByVal tempoIncubacao02 As Global.System.Nullable(Of Integer), ByVal tempoIncubacao03 As Global.System.Nullable(Of Integer), ByVal referencia01 As String, ByVal referencia02 As String, ByVal referencia03 As String, ByVal concentracao02 As String, ByVal concentracao03 As String, ByVal unidade01 As String, ByVal unidade02 As String, ByVal unidade03 As String, ByVal A2 As Global.System.Nullable(Of Double), ByVal A3 As Global.System.Nullable(Of Double), ByVal B2 As Global.System.Nullable(Of Double), ByVal B3 As Global.System.Nullable(Of Double), ByVal C2 As Global.System.Nullable(Of Double), ByVal C3 As Global.System.Nullable(Of Double), ByVal D2 As Global.System.Nullable(Of Double), ByVal D3 As Global.System.Nullable(Of Double), ByVal A5 As Global.System.Nullable(Of Double), ByVal A6 As Global.System.Nullable(Of Double), ByVal B5 As Global.System.Nullable(Of Double), ByVal B6 As Global.System.Nullable(Of Double), ByVal C5 As Global.System.Nullable(Of Double), ByVal C6 As Global.System.Nullable(Of Double), ByVal D5 As Global.System.Nullable(Of Double), ByVal D6 As Global.System.Nullable(Of Double), ByVal _2A2 As Global.System.Nullable(Of Double), ByVal _2A3 As Global.System.Nullable(Of Double), ByVal _2B2 As Global.System.Nullable(Of Double), ByVal _2B3 As Global.System.Nullable(Of Double), ByVal _2C2 As Global.System.Nullable(Of Double), ByVal _2C3 As Global.System.Nullable(Of Double), ByVal _2D2 As Global.System.Nullable(Of Double), ByVal _2D3 As Global.System.Nullable(Of Double), ByVal _2A5 As Global.System.Nullable(Of Double), ByVal _2A6 As Global.System.Nullable(Of Double), ByVal _2B5 As Global.System.Nullable(Of Double), ByVal _2B6 As Global.System.Nullable(Of Double), ByVal _2C5 As Global.System.Nullable(Of Double), ByVal _2C6 As Global.System.Nullable(Of Double), ByVal _2D5 As Global.System.Nullable(Of Double), ByVal _2D6 As Global.System.Nullable(Of Double), ByVal concentracao01 As String, ByVal tecnicoResponsavel As String) As Integer
            If (nome Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(nome,String)
            End If
            If (codigo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(codigo,String)
            End If
            If (numeroLote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(numeroLote,String)
            End If
            If (dataEnsaio.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(dataEnsaio.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (numeroAmostras.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(numeroAmostras.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (referenciasPorBloco.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(referenciasPorBloco.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (numeroBlocos.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(numeroBlocos.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (intervaloEntreMedicoes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(intervaloEntreMedicoes.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (tempoIncubacao01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(tempoIncubacao01.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (tempoIncubacao02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(tempoIncubacao02.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (tempoIncubacao03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(tempoIncubacao03.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (referencia01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(referencia01,String)
            End If
            If (referencia02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(referencia02,String)
            End If
            If (referencia03 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(referencia03,String)
            End If
            If (concentracao02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(concentracao02,String)
            End If
            If (concentracao03 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(concentracao03,String)
            End If
            If (unidade01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(unidade01,String)
            End If
            If (unidade02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(unidade02,String)
            End If
            If (unidade03 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(unidade03,String)
            End If
            If (A2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(A2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (A3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(A3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (B2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(B2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (B3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(B3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (C2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(C2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (C3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(C3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (D2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(D2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (D3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(D3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (A5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(A5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (A6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(A6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (B5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(B5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (B6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(B6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (C5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(C5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (C6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(C6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (D5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(D5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (D6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(D6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (_2A2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(_2A2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (_2A3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(_2A3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (_2B2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(_2B2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (_2B3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(_2B3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (_2C2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(_2C2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (_2C3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(_2C3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (_2D2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(_2D2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (_2D3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(_2D3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (_2A5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(_2A5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (_2A6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(_2A6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (_2B5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(_2B5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (_2B6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(_2B6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (_2C5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(_2C5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (_2C6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(_2C6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (_2D5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(_2D5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (_2D6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(_2D6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (concentracao01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(concentracao01,String)
            End If
            If (tecnicoResponsavel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(tecnicoResponsavel,String)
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
        Public Overloads Overridable Function Update(ByVal nome As String, ByVal codigo As String, ByVal numeroLote As String, ByVal dataEnsaio As Global.System.Nullable(Of Date), ByVal numeroAmostras As Global.System.Nullable(Of Integer), ByVal referenciasPorBloco As Global.System.Nullable(Of Integer), ByVal numeroBlocos As Global.System.Nullable(Of Integer), ByVal intervaloEntreMedicoes As Global.System.Nullable(Of Integer), ByVal tempoIncubacao01 As Global.System.Nullable(Of Integer), ByVal tempoIncubacao02 As Global.System.Nullable(Of Integer), ByVal tempoIncubacao03 As Global.System.Nullable(Of Integer), ByVal referencia01 As String, ByVal referencia02 As String, ByVal referencia03 As String, ByVal concentracao02 As String, ByVal concentracao03 As String, ByVal unidade01 As String, ByVal unidade02 As String, ByVal unidade03 As String, ByVal A2 As Global.System.Nullable(Of Double), ByVal A3 As Global.System.Nullable(Of Double), ByVal B2 As Global.System.Nullable(Of Double), ByVal B3 As Global.System.Nullable(Of Double), ByVal C2 As Global.System.Nullable(Of Double), ByVal C3 As Global.System.Nullable(Of Double), ByVal D2 As Global.System.Nullable(Of Double), ByVal D3 As Global.System.Nullable(Of Double), ByVal A5 As Global.System.Nullable(Of Double), ByVal A6 As Global.System.Nullable(Of Double), ByVal B5 As Global.System.Nullable(Of Double), ByVal B6 As Global.System.Nullable(Of Double), ByVal C5 As Global.System.Nullable(Of Double), ByVal C6 As Global.System.Nullable(Of Double), ByVal D5 As Global.System.Nullable(Of Double), ByVal D6 As Global.System.Nullable(Of Double), ByVal _2A2 As Global.System.Nullable(Of Double), ByVal _2A3 As Global.System.Nullable(Of Double), ByVal _2B2 As Global.System.Nullable(Of Double), ByVal _2B3 As Global.System.Nullable(Of Double), ByVal _2C2 As Global.System.Nullable(Of Double), ByVal _2C3 As Global.System.Nullable(Of Double), ByVal _2D2 As Global.System.Nullable(Of Double), ByVal _2D3 As Global.System.Nullable(Of Double), ByVal _2A5 As Global.System.Nullable(Of Double), ByVal _2A6 As Global.System.Nullable(Of Double), ByVal _2B5 As Global.System.Nullable(Of Double), ByVal _2B6 As Global.System.Nullable(Of Double), ByVal _2C5 As Global.System.Nullable(Of Double), ByVal _2C6 As Global.System.Nullable(Of Double), ByVal _2D5 As Global.System.Nullable(Of Double), ByVal _2D6 As Global.System.Nullable(Of Double), ByVal concentracao01 As String, ByVal tecnicoResponsavel As String, ByVal Original_numeroEnsaio As Long) As Integer
            If (nome Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(nome,String)
            End If
            If (codigo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(codigo,String)
            End If
            If (numeroLote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(numeroLote,String)
            End If
            If (dataEnsaio.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(dataEnsaio.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (numeroAmostras.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(numeroAmostras.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (referenciasPorBloco.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(referenciasPorBloco.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (numeroBlocos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(numeroBlocos.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (intervaloEntreMedicoes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(intervaloEntreMedicoes.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (tempoIncubacao01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(tempoIncubacao01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (tempoIncubacao02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(tempoIncubacao02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (tempoIncubacao03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(tempoIncubacao03.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (referencia01 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(referencia01,String)
            End If
            If (referencia02 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(referencia02,String)
            End If
            If (referencia03 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(referencia03,String)
            End If
            If (concentracao02 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(concentracao02,String)
            End If
            If (concentracao03 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(concentracao03,String)
            End If
            If (unidade01 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(unidade01,String)
            End If
            If (unidade02 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(unidade02,String)
            End If
            If (unidade03 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(unidade03,String)
            End If
            If (A2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(A2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (A3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(A3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (B2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(B2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (B3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(B3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (C2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(C2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (C3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(C3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (D2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(D2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (D3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(D3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (A5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(A5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (A6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(A6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (B5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(B5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (B6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(B6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (C5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(C5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (C6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(C6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (D5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(D5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (D6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(D6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (_2A2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(_2A2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (_2A3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(_2A3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (_2B2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(_2B2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (_2B3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(_2B3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (_2C2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(_2C2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (_2C3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(_2C3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (_2D2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(_2D2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (_2D3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(_2D3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (_2A5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(_2A5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (_2A6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(_2A6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (_2B5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(_2B5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (_2B6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(_2B6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (_2C5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(_2C5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (_2C6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(_2C6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (_2D5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(_2D5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (_2D6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(_2D6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (concentracao01 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(concentracao01,String)
            End If
            If (tecnicoResponsavel Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(tecnicoResponsavel,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_numeroEnsaio,Long)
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
    End Class
    
End Namespace
