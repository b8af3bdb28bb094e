Namespace DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PedidoenEsperaDetTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PedidoenEsperaDet"
            tableMapping.ColumnMappings.Add("PedidoId", "PedidoId")
            tableMapping.ColumnMappings.Add("PedNoLin", "PedNoLin")
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("BodCod", "BodCod")
            tableMapping.ColumnMappings.Add("PedCantidad", "PedCantidad")
            tableMapping.ColumnMappings.Add("PedBonificado", "PedBonificado")
            tableMapping.ColumnMappings.Add("PedPrecio", "PedPrecio")
            tableMapping.ColumnMappings.Add("PedSubTotal", "PedSubTotal")
            tableMapping.ColumnMappings.Add("PedDstTotal", "PedDstTotal")
            tableMapping.ColumnMappings.Add("PedIsvTotal", "PedIsvTotal")
            tableMapping.ColumnMappings.Add("PedGravTotal", "PedGravTotal")
            tableMapping.ColumnMappings.Add("PedExenTotal", "PedExenTotal")
            tableMapping.ColumnMappings.Add("PedNeto", "PedNeto")
            tableMapping.ColumnMappings.Add("PedPagIsv", "PedPagIsv")
            tableMapping.ColumnMappings.Add("PedPorIsv", "PedPorIsv")
            tableMapping.ColumnMappings.Add("PedPorDsto", "PedPorDsto")
            tableMapping.ColumnMappings.Add("PedObs", "PedObs")
            tableMapping.ColumnMappings.Add("PedExonerado", "PedExonerado")
            tableMapping.ColumnMappings.Add("PedYaImpreso", "PedYaImpreso")
            tableMapping.ColumnMappings.Add("PedDesProd", "PedDesProd")
            tableMapping.ColumnMappings.Add("PedPagIC", "PedPagIC")
            tableMapping.ColumnMappings.Add("PedPorIC", "PedPorIC")
            tableMapping.ColumnMappings.Add("PedImptC", "PedImptC")
            tableMapping.ColumnMappings.Add("PedPagPropina", "PedPagPropina")
            tableMapping.ColumnMappings.Add("PedPorPropina", "PedPorPropina")
            tableMapping.ColumnMappings.Add("PedTotPropina", "PedTotPropina")
            tableMapping.ColumnMappings.Add("PedTipoVenta", "PedTipoVenta")
            tableMapping.ColumnMappings.Add("PedPrecioSin", "PedPrecioSin")
            tableMapping.ColumnMappings.Add("CodigoCIde", "CodigoCIde")
            tableMapping.ColumnMappings.Add("PedLinR", "PedLinR")
            tableMapping.ColumnMappings.Add("PedCheckC", "PedCheckC")
            tableMapping.ColumnMappings.Add("PedHoraEntregado", "PedHoraEntregado")
            tableMapping.ColumnMappings.Add("PedEntregado", "PedEntregado")
            tableMapping.ColumnMappings.Add("PedValCuarta", "PedValCuarta")
            tableMapping.ColumnMappings.Add("PedValTercera", "PedValTercera")
            tableMapping.ColumnMappings.Add("PedPorCuarta", "PedPorCuarta")
            tableMapping.ColumnMappings.Add("PedPorTercera", "PedPorTercera")
            tableMapping.ColumnMappings.Add("PedCantPedir", "PedCantPedir")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[PedidoenEsperaDet] WHERE (([PedidoId] = @Original_PedidoId) A"& _ 
                "ND ([PedNoLin] = @Original_PedNoLin))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PedidoId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 16, 0, "PedidoId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PedNoLin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedNoLin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[PedidoenEsperaDet] ([PedidoId], [PedNoLin], [Codigo], [BodCod"& _ 
                "], [PedCantidad], [PedBonificado], [PedPrecio], [PedSubTotal], [PedDstTotal], [P"& _ 
                "edIsvTotal], [PedGravTotal], [PedExenTotal], [PedNeto], [PedPagIsv], [PedPorIsv]"& _ 
                ", [PedPorDsto], [PedObs], [PedExonerado], [PedYaImpreso], [PedDesProd], [PedPagI"& _ 
                "C], [PedPorIC], [PedImptC], [PedPagPropina], [PedPorPropina], [PedTotPropina], ["& _ 
                "PedTipoVenta], [PedPrecioSin], [CodigoCIde], [PedLinR], [PedCheckC], [PedHoraEnt"& _ 
                "regado], [PedEntregado], [PedValCuarta], [PedValTercera], [PedPorCuarta], [PedPo"& _ 
                "rTercera], [PedCantPedir]) VALUES (@PedidoId, @PedNoLin, @Codigo, @BodCod, @PedC"& _ 
                "antidad, @PedBonificado, @PedPrecio, @PedSubTotal, @PedDstTotal, @PedIsvTotal, @P"& _ 
                "edGravTotal, @PedExenTotal, @PedNeto, @PedPagIsv, @PedPorIsv, @PedPorDsto, @PedOb"& _ 
                "s, @PedExonerado, @PedYaImpreso, @PedDesProd, @PedPagIC, @PedPorIC, @PedImptC, @P"& _ 
                "edPagPropina, @PedPorPropina, @PedTotPropina, @PedTipoVenta, @PedPrecioSin, @Codi"& _ 
                "goCIde, @PedLinR, @PedCheckC, @PedHoraEntregado, @PedEntregado, @PedValCuarta, @P"& _ 
                "edValTercera, @PedPorCuarta, @PedPorTercera, @PedCantPedir)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedidoId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 16, 0, "PedidoId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedNoLin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedNoLin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BodCod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BodCod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedCantidad", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedCantidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedBonificado", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedBonificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPrecio", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedSubTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedSubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedDstTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedDstTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedIsvTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedIsvTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedGravTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedGravTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedExenTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedExenTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedNeto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedNeto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPagIsv", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPagIsv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPorIsv", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPorIsv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPorDsto", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPorDsto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedObs", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedObs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedExonerado", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedExonerado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedYaImpreso", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedYaImpreso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedDesProd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedDesProd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPagIC", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPagIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPorIC", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPorIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedImptC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedImptC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPagPropina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPagPropina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPorPropina", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPorPropina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedTotPropina", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedTotPropina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedTipoVenta", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedTipoVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPrecioSin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedPrecioSin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoCIde", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCIde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedLinR", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedLinR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedCheckC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedCheckC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedHoraEntregado", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedHoraEntregado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedEntregado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedEntregado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedValCuarta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedValCuarta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedValTercera", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedValTercera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPorCuarta", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPorCuarta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPorTercera", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPorTercera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedCantPedir", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedCantPedir", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[PedidoenEsperaDet] SET [PedidoId] = @PedidoId, [PedNoLin] = @PedNo"& _ 
                "Lin, [Codigo] = @Codigo, [BodCod] = @BodCod, [PedCantidad] = @PedCantidad, [PedB"& _ 
                "onificado] = @PedBonificado, [PedPrecio] = @PedPrecio, [PedSubTotal] = @PedSubTo"& _ 
                "tal, [PedDstTotal] = @PedDstTotal, [PedIsvTotal] = @PedIsvTotal, [PedGravTotal] ="& _ 
                " @PedGravTotal, [PedExenTotal] = @PedExenTotal, [PedNeto] = @PedNeto, [PedPagIsv]"& _ 
                " = @PedPagIsv, [PedPorIsv] = @PedPorIsv, [PedPorDsto] = @PedPorDsto, [PedObs] = @"& _ 
                "PedObs, [PedExonerado] = @PedExonerado, [PedYaImpreso] = @PedYaImpreso, [PedDesPr"& _ 
                "od] = @PedDesProd, [PedPagIC] = @PedPagIC, [PedPorIC] = @PedPorIC, [PedImptC] = @"& _ 
                "PedImptC, [PedPagPropina] = @PedPagPropina, [PedPorPropina] = @PedPorPropina, [Pe"& _ 
                "dTotPropina] = @PedTotPropina, [PedTipoVenta] = @PedTipoVenta, [PedPrecioSin] = @"& _ 
                "PedPrecioSin, [CodigoCIde] = @CodigoCIde, [PedLinR] = @PedLinR, [PedCheckC] = @Pe"& _ 
                "dCheckC, [PedHoraEntregado] = @PedHoraEntregado, [PedEntregado] = @PedEntregado, "& _ 
                "[PedValCuarta] = @PedValCuarta, [PedValTercera] = @PedValTercera, [PedPorCuarta] "& _ 
                "= @PedPorCuarta, [PedPorTercera] = @PedPorTercera, [PedCantPedir] = @PedCantPedi"& _ 
                "r WHERE (([PedidoId] = @Original_PedidoId) AND ([PedNoLin] = @Original_PedNoLin)"& _ 
                ")"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedidoId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 16, 0, "PedidoId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedNoLin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedNoLin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BodCod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BodCod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedCantidad", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedCantidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedBonificado", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedBonificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPrecio", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedSubTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedSubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedDstTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedDstTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedIsvTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedIsvTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedGravTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedGravTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedExenTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedExenTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedNeto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedNeto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPagIsv", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPagIsv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPorIsv", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPorIsv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPorDsto", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPorDsto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedObs", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedObs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedExonerado", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedExonerado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedYaImpreso", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedYaImpreso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedDesProd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedDesProd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPagIC", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPagIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPorIC", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPorIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedImptC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedImptC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPagPropina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPagPropina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPorPropina", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPorPropina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedTotPropina", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedTotPropina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedTipoVenta", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedTipoVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPrecioSin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedPrecioSin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoCIde", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCIde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedLinR", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedLinR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedCheckC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedCheckC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedHoraEntregado", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedHoraEntregado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedEntregado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedEntregado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedValCuarta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedValCuarta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedValTercera", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PedValTercera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPorCuarta", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPorCuarta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedPorTercera", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedPorTercera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedCantPedir", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedCantPedir", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PedidoId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 16, 0, "PedidoId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PedNoLin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedNoLin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("PosDBConnectionString1").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT PedidoId, PedNoLin, Codigo, BodCod, PedCantidad, PedBonificado, PedPrecio,"& _ 
                " PedSubTotal, PedDstTotal, PedIsvTotal, PedGravTotal, PedExenTotal, PedNeto, PedP"& _ 
                "agIsv, PedPorIsv, PedPorDsto, PedObs, PedExonerado, PedYaImpreso, PedDesProd, Ped"& _ 
                "PagIC, PedPorIC, PedImptC, PedPagPropina, PedPorPropina, PedTotPropina, PedTipoVe"& _ 
                "nta, PedPrecioSin, CodigoCIde, PedLinR, PedCheckC, PedHoraEntregado, PedEntregado"& _ 
                ", PedValCuarta, PedValTercera, PedPorCuarta, PedPorTercera, PedCantPedir FROM dbo"& _ 
                ".PedidoenEsperaDet"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet.PedidoenEsperaDetDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet.PedidoenEsperaDetDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet.PedidoenEsperaDetDataTable = New DataSet.PedidoenEsperaDetDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet.PedidoenEsperaDetDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "PedidoenEsperaDet")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_PedidoId As Decimal, ByVal Original_PedNoLin As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_PedidoId,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_PedNoLin,Integer)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal PedidoId As Decimal,  _
                    ByVal PedNoLin As Integer,  _
                    ByVal Codigo As String,  _
                    ByVal BodCod As Global.System.Nullable(Of Short),  _
                    ByVal PedCantidad As Global.System.Nullable(Of Decimal),  _
                    ByVal PedBonificado As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPrecio As Global.System.Nullable(Of Decimal),  _
                    ByVal PedSubTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedDstTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedIsvTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedGravTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedExenTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedNeto As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPagIsv As String,  _
                    ByVal PedPorIsv As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPorDsto As Global.System.Nullable(Of Decimal),  _
                    ByVal PedObs As String,  _
                    ByVal PedExonerado As String,  _
                    ByVal PedYaImpreso As String,  _
                    ByVal PedDesProd As String,  _
                    ByVal PedPagIC As String,  _
                    ByVal PedPorIC As Global.System.Nullable(Of Decimal),  _
                    ByVal PedImptC As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPagPropina As Global.System.Nullable(Of Boolean),  _
                    ByVal PedPorPropina As Global.System.Nullable(Of Decimal),  _
                    ByVal PedTotPropina As Global.System.Nullable(Of Decimal),  _
                    ByVal PedTipoVenta As String,  _
                    ByVal PedPrecioSin As Global.System.Nullable(Of Decimal),  _
                    ByVal CodigoCIde As String,  _
                    ByVal PedLinR As Global.System.Nullable(Of Short),  _
                    ByVal PedCheckC As Global.System.Nullable(Of Boolean),  _
                    ByVal PedHoraEntregado As String,  _
                    ByVal PedEntregado As Global.System.Nullable(Of Boolean),  _
                    ByVal PedValCuarta As Global.System.Nullable(Of Decimal),  _
                    ByVal PedValTercera As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPorCuarta As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPorTercera As Global.System.Nullable(Of Decimal),  _
                    ByVal PedCantPedir As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(PedidoId,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(PedNoLin,Integer)
            If (Codigo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Codigo,String)
            End If
            If (BodCod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(BodCod.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PedCantidad.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PedCantidad.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PedBonificado.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PedBonificado.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (PedPrecio.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PedPrecio.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PedSubTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PedSubTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PedDstTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PedDstTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (PedIsvTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PedIsvTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (PedGravTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PedGravTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (PedExenTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PedExenTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (PedNeto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(PedNeto.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (PedPagIsv Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(PedPagIsv,String)
            End If
            If (PedPorIsv.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(PedPorIsv.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (PedPorDsto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(PedPorDsto.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (PedObs Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(PedObs,String)
            End If
            If (PedExonerado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(PedExonerado,String)
            End If
            If (PedYaImpreso Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(PedYaImpreso,String)
            End If
            If (PedDesProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PedDesProd,String)
            End If
            If (PedPagIC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(PedPagIC,String)
            End If
            If (PedPorIC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PedPorIC.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PedImptC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(PedImptC.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PedPagPropina.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PedPagPropina.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (PedPorPropina.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(PedPorPropina.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (PedTotPropina.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(PedTotPropina.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PedTipoVenta Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(PedTipoVenta,String)
            End If
            If (PedPrecioSin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(PedPrecioSin.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (CodigoCIde Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(CodigoCIde,String)
            End If
            If (PedLinR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PedLinR.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (PedCheckC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(PedCheckC.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (PedHoraEntregado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(PedHoraEntregado,String)
            End If
            If (PedEntregado.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(PedEntregado.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (PedValCuarta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(PedValCuarta.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (PedValTercera.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(PedValTercera.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (PedPorCuarta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(PedPorCuarta.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (PedPorTercera.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(PedPorTercera.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (PedCantPedir.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(PedCantPedir.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal PedidoId As Decimal,  _
                    ByVal PedNoLin As Integer,  _
                    ByVal Codigo As String,  _
                    ByVal BodCod As Global.System.Nullable(Of Short),  _
                    ByVal PedCantidad As Global.System.Nullable(Of Decimal),  _
                    ByVal PedBonificado As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPrecio As Global.System.Nullable(Of Decimal),  _
                    ByVal PedSubTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedDstTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedIsvTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedGravTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedExenTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedNeto As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPagIsv As String,  _
                    ByVal PedPorIsv As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPorDsto As Global.System.Nullable(Of Decimal),  _
                    ByVal PedObs As String,  _
                    ByVal PedExonerado As String,  _
                    ByVal PedYaImpreso As String,  _
                    ByVal PedDesProd As String,  _
                    ByVal PedPagIC As String,  _
                    ByVal PedPorIC As Global.System.Nullable(Of Decimal),  _
                    ByVal PedImptC As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPagPropina As Global.System.Nullable(Of Boolean),  _
                    ByVal PedPorPropina As Global.System.Nullable(Of Decimal),  _
                    ByVal PedTotPropina As Global.System.Nullable(Of Decimal),  _
                    ByVal PedTipoVenta As String,  _
                    ByVal PedPrecioSin As Global.System.Nullable(Of Decimal),  _
                    ByVal CodigoCIde As String,  _
                    ByVal PedLinR As Global.System.Nullable(Of Short),  _
                    ByVal PedCheckC As Global.System.Nullable(Of Boolean),  _
                    ByVal PedHoraEntregado As String,  _
                    ByVal PedEntregado As Global.System.Nullable(Of Boolean),  _
                    ByVal PedValCuarta As Global.System.Nullable(Of Decimal),  _
                    ByVal PedValTercera As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPorCuarta As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPorTercera As Global.System.Nullable(Of Decimal),  _
                    ByVal PedCantPedir As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PedidoId As Decimal,  _
                    ByVal Original_PedNoLin As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PedidoId,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(PedNoLin,Integer)
            If (Codigo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Codigo,String)
            End If
            If (BodCod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(BodCod.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PedCantidad.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PedCantidad.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PedBonificado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PedBonificado.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (PedPrecio.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PedPrecio.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PedSubTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PedSubTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PedDstTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PedDstTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (PedIsvTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PedIsvTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (PedGravTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PedGravTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (PedExenTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PedExenTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (PedNeto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PedNeto.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (PedPagIsv Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PedPagIsv,String)
            End If
            If (PedPorIsv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(PedPorIsv.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (PedPorDsto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(PedPorDsto.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (PedObs Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(PedObs,String)
            End If
            If (PedExonerado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(PedExonerado,String)
            End If
            If (PedYaImpreso Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(PedYaImpreso,String)
            End If
            If (PedDesProd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(PedDesProd,String)
            End If
            If (PedPagIC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(PedPagIC,String)
            End If
            If (PedPorIC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(PedPorIC.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PedImptC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(PedImptC.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PedPagPropina.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(PedPagPropina.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (PedPorPropina.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(PedPorPropina.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (PedTotPropina.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(PedTotPropina.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PedTipoVenta Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PedTipoVenta,String)
            End If
            If (PedPrecioSin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(PedPrecioSin.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (CodigoCIde Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(CodigoCIde,String)
            End If
            If (PedLinR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PedLinR.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (PedCheckC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(PedCheckC.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (PedHoraEntregado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(PedHoraEntregado,String)
            End If
            If (PedEntregado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(PedEntregado.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (PedValCuarta.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(PedValCuarta.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (PedValTercera.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(PedValTercera.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (PedPorCuarta.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(PedPorCuarta.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (PedPorTercera.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(PedPorTercera.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (PedCantPedir.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(PedCantPedir.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_PedidoId,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_PedNoLin,Integer)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Codigo As String,  _
                    ByVal BodCod As Global.System.Nullable(Of Short),  _
                    ByVal PedCantidad As Global.System.Nullable(Of Decimal),  _
                    ByVal PedBonificado As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPrecio As Global.System.Nullable(Of Decimal),  _
                    ByVal PedSubTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedDstTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedIsvTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedGravTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedExenTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal PedNeto As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPagIsv As String,  _
                    ByVal PedPorIsv As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPorDsto As Global.System.Nullable(Of Decimal),  _
                    ByVal PedObs As String,  _
                    ByVal PedExonerado As String,  _
                    ByVal PedYaImpreso As String,  _
                    ByVal PedDesProd As String,  _
                    ByVal PedPagIC As String,  _
                    ByVal PedPorIC As Global.System.Nullable(Of Decimal),  _
                    ByVal PedImptC As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPagPropina As Global.System.Nullable(Of Boolean),  _
                    ByVal PedPorPropina As Global.System.Nullable(Of Decimal),  _
                    ByVal PedTotPropina As Global.System.Nullable(Of Decimal),  _
                    ByVal PedTipoVenta As String,  _
                    ByVal PedPrecioSin As Global.System.Nullable(Of Decimal),  _
                    ByVal CodigoCIde As String,  _
                    ByVal PedLinR As Global.System.Nullable(Of Short),  _
                    ByVal PedCheckC As Global.System.Nullable(Of Boolean),  _
                    ByVal PedHoraEntregado As String,  _
                    ByVal PedEntregado As Global.System.Nullable(Of Boolean),  _
                    ByVal PedValCuarta As Global.System.Nullable(Of Decimal),  _
                    ByVal PedValTercera As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPorCuarta As Global.System.Nullable(Of Decimal),  _
                    ByVal PedPorTercera As Global.System.Nullable(Of Decimal),  _
                    ByVal PedCantPedir As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PedidoId As Decimal,  _
                    ByVal Original_PedNoLin As Integer) As Integer
            Return Me.Update(Original_PedidoId, Original_PedNoLin, Codigo, BodCod, PedCantidad, PedBonificado, PedPrecio, PedSubTotal, PedDstTotal, PedIsvTotal, PedGravTotal, PedExenTotal, PedNeto, PedPagIsv, PedPorIsv, PedPorDsto, PedObs, PedExonerado, PedYaImpreso, PedDesProd, PedPagIC, PedPorIC, PedImptC, PedPagPropina, PedPorPropina, PedTotPropina, PedTipoVenta, PedPrecioSin, CodigoCIde, PedLinR, PedCheckC, PedHoraEntregado, PedEntregado, PedValCuarta, PedValTercera, PedPorCuarta, PedPorTercera, PedCantPedir, Original_PedidoId, Original_PedNoLin)
        End Function
    End Class
    
End Namespace
