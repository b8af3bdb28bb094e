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
    Public Class ProductosTableAdapter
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
            tableMapping.DataSetTable = "Productos"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Estilo", "Estilo")
            tableMapping.ColumnMappings.Add("CodClas", "CodClas")
            tableMapping.ColumnMappings.Add("CodSClas", "CodSClas")
            tableMapping.ColumnMappings.Add("CodProv", "CodProv")
            tableMapping.ColumnMappings.Add("CostoTeorico", "CostoTeorico")
            tableMapping.ColumnMappings.Add("CostoCompra", "CostoCompra")
            tableMapping.ColumnMappings.Add("UM", "UM")
            tableMapping.ColumnMappings.Add("PagaIsv", "PagaIsv")
            tableMapping.ColumnMappings.Add("PorIsv", "PorIsv")
            tableMapping.ColumnMappings.Add("ProImg", "ProImg")
            tableMapping.ColumnMappings.Add("PrecioV1", "PrecioV1")
            tableMapping.ColumnMappings.Add("PrecioV2", "PrecioV2")
            tableMapping.ColumnMappings.Add("PrecioV3", "PrecioV3")
            tableMapping.ColumnMappings.Add("TipoProd", "TipoProd")
            tableMapping.ColumnMappings.Add("PorU1", "PorU1")
            tableMapping.ColumnMappings.Add("PorU2", "PorU2")
            tableMapping.ColumnMappings.Add("PorU3", "PorU3")
            tableMapping.ColumnMappings.Add("ProdActivo", "ProdActivo")
            tableMapping.ColumnMappings.Add("PCuentaIng1", "PCuentaIng1")
            tableMapping.ColumnMappings.Add("PCuentaIng2", "PCuentaIng2")
            tableMapping.ColumnMappings.Add("PCuentaIng3", "PCuentaIng3")
            tableMapping.ColumnMappings.Add("PCuentaIng4", "PCuentaIng4")
            tableMapping.ColumnMappings.Add("PCuentaCos1", "PCuentaCos1")
            tableMapping.ColumnMappings.Add("PCuentaCos2", "PCuentaCos2")
            tableMapping.ColumnMappings.Add("PCuentaCos3", "PCuentaCos3")
            tableMapping.ColumnMappings.Add("PCuentaCos4", "PCuentaCos4")
            tableMapping.ColumnMappings.Add("PCuentaInv1", "PCuentaInv1")
            tableMapping.ColumnMappings.Add("PCuentaInv2", "PCuentaInv2")
            tableMapping.ColumnMappings.Add("PCuentaInv3", "PCuentaInv3")
            tableMapping.ColumnMappings.Add("PCuentaInv4", "PCuentaInv4")
            tableMapping.ColumnMappings.Add("PMinima", "PMinima")
            tableMapping.ColumnMappings.Add("PBonificable", "PBonificable")
            tableMapping.ColumnMappings.Add("PAplicablemerma", "PAplicablemerma")
            tableMapping.ColumnMappings.Add("PEditarDesc", "PEditarDesc")
            tableMapping.ColumnMappings.Add("PESolObs", "PESolObs")
            tableMapping.ColumnMappings.Add("PEPorDsto", "PEPorDsto")
            tableMapping.ColumnMappings.Add("PPrinComanda", "PPrinComanda")
            tableMapping.ColumnMappings.Add("PPagIsconsumo", "PPagIsconsumo")
            tableMapping.ColumnMappings.Add("PPorIsConsumo", "PPorIsConsumo")
            tableMapping.ColumnMappings.Add("PPagPropina", "PPagPropina")
            tableMapping.ColumnMappings.Add("PPrnComanda", "PPrnComanda")
            tableMapping.ColumnMappings.Add("PProNivelP", "PProNivelP")
            tableMapping.ColumnMappings.Add("PPPrecioMasIsv", "PPPrecioMasIsv")
            tableMapping.ColumnMappings.Add("PPromoPorDst", "PPromoPorDst")
            tableMapping.ColumnMappings.Add("PPromoFecFin", "PPromoFecFin")
            tableMapping.ColumnMappings.Add("PPromoFecIni", "PPromoFecIni")
            tableMapping.ColumnMappings.Add("PPCodMarca", "PPCodMarca")
            tableMapping.ColumnMappings.Add("PrecioV4", "PrecioV4")
            tableMapping.ColumnMappings.Add("PorU4", "PorU4")
            tableMapping.ColumnMappings.Add("PPDescriptivos", "PPDescriptivos")
            tableMapping.ColumnMappings.Add("PPrincipiosActivos", "PPrincipiosActivos")
            tableMapping.ColumnMappings.Add("PPNoUsarApps", "PPNoUsarApps")
            tableMapping.ColumnMappings.Add("PPNoUsarVenta", "PPNoUsarVenta")
            tableMapping.ColumnMappings.Add("TipoPId", "TipoPId")
            tableMapping.ColumnMappings.Add("PCompleIde", "PCompleIde")
            tableMapping.ColumnMappings.Add("PHabComplementos", "PHabComplementos")
            tableMapping.ColumnMappings.Add("Codigo_woo", "Codigo_woo")
            tableMapping.ColumnMappings.Add("PPesoBalanza", "PPesoBalanza")
            tableMapping.ColumnMappings.Add("PPUrl_Img4", "PPUrl_Img4")
            tableMapping.ColumnMappings.Add("PPUrl_Img3", "PPUrl_Img3")
            tableMapping.ColumnMappings.Add("PPUrl_Img2", "PPUrl_Img2")
            tableMapping.ColumnMappings.Add("PPUrl_Img1", "PPUrl_Img1")
            tableMapping.ColumnMappings.Add("PPrintTicket", "PPrintTicket")
            tableMapping.ColumnMappings.Add("PPHorSincrono", "PPHorSincrono")
            tableMapping.ColumnMappings.Add("PPFecSincrono", "PPFecSincrono")
            tableMapping.ColumnMappings.Add("PPStaSincrono", "PPStaSincrono")
            tableMapping.ColumnMappings.Add("PPNotas", "PPNotas")
            tableMapping.ColumnMappings.Add("PPFecVence", "PPFecVence")
            tableMapping.ColumnMappings.Add("PPUFecVenta", "PPUFecVenta")
            tableMapping.ColumnMappings.Add("PPUFecIngreso", "PPUFecIngreso")
            tableMapping.ColumnMappings.Add("PPFecCreado", "PPFecCreado")
            tableMapping.ColumnMappings.Add("PPPrecWoocomer", "PPPrecWoocomer")
            tableMapping.ColumnMappings.Add("PPHabWoocomer", "PPHabWoocomer")
            tableMapping.ColumnMappings.Add("PPImg4_Url", "PPImg4_Url")
            tableMapping.ColumnMappings.Add("PPImg3_Url", "PPImg3_Url")
            tableMapping.ColumnMappings.Add("PPImg2_Url", "PPImg2_Url")
            tableMapping.ColumnMappings.Add("PPImg1_Url", "PPImg1_Url")
            tableMapping.ColumnMappings.Add("PEmpMaster", "PEmpMaster")
            tableMapping.ColumnMappings.Add("PEmp", "PEmp")
            tableMapping.ColumnMappings.Add("PPLeerPesoLabel", "PPLeerPesoLabel")
            tableMapping.ColumnMappings.Add("PrecioMinimo", "PrecioMinimo")
            tableMapping.ColumnMappings.Add("PrecioV5", "PrecioV5")
            tableMapping.ColumnMappings.Add("PorU5", "PorU5")
            tableMapping.ColumnMappings.Add("PFactorD", "PFactorD")
            tableMapping.ColumnMappings.Add("PCosDolar", "PCosDolar")
            tableMapping.ColumnMappings.Add("PrecioVC6", "PrecioVC6")
            tableMapping.ColumnMappings.Add("PrecioVC5", "PrecioVC5")
            tableMapping.ColumnMappings.Add("PrecioVC4", "PrecioVC4")
            tableMapping.ColumnMappings.Add("PrecioVC3", "PrecioVC3")
            tableMapping.ColumnMappings.Add("PrecioVC2", "PrecioVC2")
            tableMapping.ColumnMappings.Add("PrecioVC1", "PrecioVC1")
            tableMapping.ColumnMappings.Add("PorUC6", "PorUC6")
            tableMapping.ColumnMappings.Add("PorUC5", "PorUC5")
            tableMapping.ColumnMappings.Add("PorUC4", "PorUC4")
            tableMapping.ColumnMappings.Add("PorUC3", "PorUC3")
            tableMapping.ColumnMappings.Add("PorUC2", "PorUC2")
            tableMapping.ColumnMappings.Add("PorUC1", "PorUC1")
            tableMapping.ColumnMappings.Add("PrecioV6", "PrecioV6")
            tableMapping.ColumnMappings.Add("PorU6", "PorU6")
            tableMapping.ColumnMappings.Add("CodRefer2", "CodRefer2")
            tableMapping.ColumnMappings.Add("CodRefer1", "CodRefer1")
            tableMapping.ColumnMappings.Add("PValorComisIns", "PValorComisIns")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Productos] WHERE (([Codigo] = @Original_Codigo))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Productos] ([Codigo], [Descripcion], [Estilo], [CodClas], [Cod"& _ 
                "SClas], [CodProv], [CostoTeorico], [CostoCompra], [UM], [PagaIsv], [PorIsv], [Pr"& _ 
                "oImg], [PrecioV1], [PrecioV2], [PrecioV3], [TipoProd], [PorU1], [PorU2], [PorU3]"& _ 
                ", [ProdActivo], [PCuentaIng1], [PCuentaIng2], [PCuentaIng3], [PCuentaIng4], [PCu"& _ 
                "entaCos1], [PCuentaCos2], [PCuentaCos3], [PCuentaCos4], [PCuentaInv1], [PCuentaI"& _ 
                "nv2], [PCuentaInv3], [PCuentaInv4], [PMinima], [PBonificable], [PAplicablemerma]"& _ 
                ", [PEditarDesc], [PESolObs], [PEPorDsto], [PPrinComanda], [PPagIsconsumo], [PPor"& _ 
                "IsConsumo], [PPagPropina], [PPrnComanda], [PProNivelP], [PPPrecioMasIsv], [PProm"& _ 
                "oPorDst], [PPromoFecFin], [PPromoFecIni], [PPCodMarca], [PrecioV4], [PorU4], [PP"& _ 
                "Descriptivos], [PPrincipiosActivos], [PPNoUsarApps], [PPNoUsarVenta], [TipoPId],"& _ 
                " [PCompleIde], [PHabComplementos], [Codigo_woo], [PPesoBalanza], [PPUrl_Img4], ["& _ 
                "PPUrl_Img3], [PPUrl_Img2], [PPUrl_Img1], [PPrintTicket], [PPHorSincrono], [PPFec"& _ 
                "Sincrono], [PPStaSincrono], [PPNotas], [PPFecVence], [PPUFecVenta], [PPUFecIngre"& _ 
                "so], [PPFecCreado], [PPPrecWoocomer], [PPHabWoocomer], [PPImg4_Url], [PPImg3_Url"& _ 
                "], [PPImg2_Url], [PPImg1_Url], [PEmpMaster], [PEmp], [PPLeerPesoLabel], [Precio"& _ 
                "Minimo], [PrecioV5], [PorU5], [PFactorD], [PCosDolar], [PrecioVC6], [PrecioVC5],"& _ 
                " [PrecioVC4], [PrecioVC3], [PrecioVC2], [PrecioVC1], [PorUC6], [PorUC5], [PorUC4"& _ 
                "], [PorUC3], [PorUC2], [PorUC1], [PrecioV6], [PorU6], [CodRefer2], [CodRefer1], "& _ 
                "[PValorComisIns]) VALUES (@Codigo, @Descripcion, @Estilo, @CodClas, @CodSClas, @"& _ 
                "CodProv, @CostoTeorico, @CostoCompra, @UM, @PagaIsv, @PorIsv, @ProImg, @PrecioV1"& _ 
                ", @PrecioV2, @PrecioV3, @TipoProd, @PorU1, @PorU2, @PorU3, @ProdActivo, @PCuenta"& _ 
                "Ing1, @PCuentaIng2, @PCuentaIng3, @PCuentaIng4, @PCuentaCos1, @PCuentaCos2, @PCu"& _ 
                "entaCos3, @PCuentaCos4, @PCuentaInv1, @PCuentaInv2, @PCuentaInv3, @PCuentaInv4, "& _ 
                "@PMinima, @PBonificable, @PAplicablemerma, @PEditarDesc, @PESolObs, @PEPorDsto, "& _ 
                "@PPrinComanda, @PPagIsconsumo, @PPorIsConsumo, @PPagPropina, @PPrnComanda, @PPro"& _ 
                "NivelP, @PPPrecioMasIsv, @PPromoPorDst, @PPromoFecFin, @PPromoFecIni, @PPCodMarc"& _ 
                "a, @PrecioV4, @PorU4, @PPDescriptivos, @PPrincipiosActivos, @PPNoUsarApps, @PPNo"& _ 
                "UsarVenta, @TipoPId, @PCompleIde, @PHabComplementos, @Codigo_woo, @PPesoBalanza,"& _ 
                " @PPUrl_Img4, @PPUrl_Img3, @PPUrl_Img2, @PPUrl_Img1, @PPrintTicket, @PPHorSincro"& _ 
                "no, @PPFecSincrono, @PPStaSincrono, @PPNotas, @PPFecVence, @PPUFecVenta, @PPUFec"& _ 
                "Ingreso, @PPFecCreado, @PPPrecWoocomer, @PPHabWoocomer, @PPImg4_Url, @PPImg3_Url"& _ 
                ", @PPImg2_Url, @PPImg1_Url, @PEmpMaster, @PEmp, @PPLeerPesoLabel, @PrecioMinimo,"& _ 
                " @PrecioV5, @PorU5, @PFactorD, @PCosDolar, @PrecioVC6, @PrecioVC5, @PrecioVC4, @P"& _ 
                "recioVC3, @PrecioVC2, @PrecioVC1, @PorUC6, @PorUC5, @PorUC4, @PorUC3, @PorUC2, @"& _ 
                "PorUC1, @PrecioV6, @PorU6, @CodRefer2, @CodRefer1, @PValorComisIns)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estilo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Estilo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodClas", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodClas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodSClas", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodSClas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodProv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 0, "CodProv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostoTeorico", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "CostoTeorico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostoCompra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "CostoCompra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UM", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PagaIsv", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PagaIsv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorIsv", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorIsv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProImg", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProImg", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioV1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioV1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioV2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioV2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioV3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioV3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoProd", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoProd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorU1", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorU1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorU2", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorU2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorU3", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorU3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProdActivo", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdActivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaIng1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaIng1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaIng2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaIng2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaIng3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaIng3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaIng4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaIng4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaCos1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaCos1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaCos2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaCos2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaCos3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaCos3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaCos4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaCos4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaInv1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaInv1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaInv2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaInv2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaInv3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaInv3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaInv4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaInv4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMinima", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMinima", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PBonificable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PBonificable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PAplicablemerma", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAplicablemerma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PEditarDesc", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PEditarDesc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESolObs", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESolObs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PEPorDsto", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PEPorDsto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPrinComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPrinComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPagIsconsumo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPagIsconsumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPorIsConsumo", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPorIsConsumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPagPropina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPagPropina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPrnComanda", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPrnComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PProNivelP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PProNivelP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPPrecioMasIsv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPPrecioMasIsv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPromoPorDst", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPromoPorDst", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPromoFecFin", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPromoFecFin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPromoFecIni", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPromoFecIni", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPCodMarca", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPCodMarca", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioV4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioV4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorU4", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorU4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPDescriptivos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPDescriptivos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPrincipiosActivos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPrincipiosActivos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPNoUsarApps", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPNoUsarApps", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPNoUsarVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPNoUsarVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoPId", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoPId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCompleIde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCompleIde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHabComplementos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHabComplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_woo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 16, 0, "Codigo_woo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPesoBalanza", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPesoBalanza", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPUrl_Img4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPUrl_Img4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPUrl_Img3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPUrl_Img3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPUrl_Img2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPUrl_Img2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPUrl_Img1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPUrl_Img1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPrintTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPrintTicket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPHorSincrono", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPHorSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPFecSincrono", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPFecSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPStaSincrono", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPStaSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPNotas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPNotas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPFecVence", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPFecVence", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPUFecVenta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPUFecVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPUFecIngreso", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPUFecIngreso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPFecCreado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPFecCreado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPPrecWoocomer", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PPPrecWoocomer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPHabWoocomer", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPHabWoocomer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPImg4_Url", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPImg4_Url", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPImg3_Url", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPImg3_Url", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPImg2_Url", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPImg2_Url", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPImg1_Url", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPImg1_Url", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PEmpMaster", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PEmpMaster", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PEmp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PEmp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPLeerPesoLabel", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPLeerPesoLabel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioMinimo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioMinimo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioV5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioV5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorU5", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorU5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFactorD", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 11, 4, "PFactorD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCosDolar", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCosDolar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioVC6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioVC6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioVC5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioVC5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioVC4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioVC4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioVC3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioVC3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioVC2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioVC2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioVC1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioVC1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorUC6", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorUC6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorUC5", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorUC5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorUC4", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorUC4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorUC3", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorUC3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorUC2", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorUC2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorUC1", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorUC1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioV6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioV6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorU6", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorU6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodRefer2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodRefer2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodRefer1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodRefer1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PValorComisIns", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PValorComisIns", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Productos] SET [Codigo] = @Codigo, [Descripcion] = @Descripcion, [E"& _ 
                "stilo] = @Estilo, [CodClas] = @CodClas, [CodSClas] = @CodSClas, [CodProv] = @Cod"& _ 
                "Prov, [CostoTeorico] = @CostoTeorico, [CostoCompra] = @CostoCompra, [UM] = @UM, "& _ 
                "[PagaIsv] = @PagaIsv, [PorIsv] = @PorIsv, [ProImg] = @ProImg, [PrecioV1] = @Prec"& _ 
                "ioV1, [PrecioV2] = @PrecioV2, [PrecioV3] = @PrecioV3, [TipoProd] = @TipoProd, [P"& _ 
                "orU1] = @PorU1, [PorU2] = @PorU2, [PorU3] = @PorU3, [ProdActivo] = @ProdActivo, "& _ 
                "[PCuentaIng1] = @PCuentaIng1, [PCuentaIng2] = @PCuentaIng2, [PCuentaIng3] = @PCu"& _ 
                "entaIng3, [PCuentaIng4] = @PCuentaIng4, [PCuentaCos1] = @PCuentaCos1, [PCuentaCo"& _ 
                "s2] = @PCuentaCos2, [PCuentaCos3] = @PCuentaCos3, [PCuentaCos4] = @PCuentaCos4, "& _ 
                "[PCuentaInv1] = @PCuentaInv1, [PCuentaInv2] = @PCuentaInv2, [PCuentaInv3] = @PCu"& _ 
                "entaInv3, [PCuentaInv4] = @PCuentaInv4, [PMinima] = @PMinima, [PBonificable] = @"& _ 
                "PBonificable, [PAplicablemerma] = @PAplicablemerma, [PEditarDesc] = @PEditarDesc,"& _ 
                " [PESolObs] = @PESolObs, [PEPorDsto] = @PEPorDsto, [PPrinComanda] = @PPrinComand"& _ 
                "a, [PPagIsconsumo] = @PPagIsconsumo, [PPorIsConsumo] = @PPorIsConsumo, [PPagProp"& _ 
                "ina] = @PPagPropina, [PPrnComanda] = @PPrnComanda, [PProNivelP] = @PProNivelP, ["& _ 
                "PPPrecioMasIsv] = @PPPrecioMasIsv, [PPromoPorDst] = @PPromoPorDst, [PPromoFecFin"& _ 
                "] = @PPromoFecFin, [PPromoFecIni] = @PPromoFecIni, [PPCodMarca] = @PPCodMarca, ["& _ 
                "PrecioV4] = @PrecioV4, [PorU4] = @PorU4, [PPDescriptivos] = @PPDescriptivos, [PP"& _ 
                "rincipiosActivos] = @PPrincipiosActivos, [PPNoUsarApps] = @PPNoUsarApps, [PPNoUs"& _ 
                "arVenta] = @PPNoUsarVenta, [TipoPId] = @TipoPId, [PCompleIde] = @PCompleIde, [PH"& _ 
                "abComplementos] = @PHabComplementos, [Codigo_woo] = @Codigo_woo, [PPesoBalanza] "& _ 
                "= @PPesoBalanza, [PPUrl_Img4] = @PPUrl_Img4, [PPUrl_Img3] = @PPUrl_Img3, [PPUrl_"& _ 
                "Img2] = @PPUrl_Img2, [PPUrl_Img1] = @PPUrl_Img1, [PPrintTicket] = @PPrintTicket,"& _ 
                " [PPHorSincrono] = @PPHorSincrono, [PPFecSincrono] = @PPFecSincrono, [PPStaSincr"& _ 
                "ono] = @PPStaSincrono, [PPNotas] = @PPNotas, [PPFecVence] = @PPFecVence, [PPUFec"& _ 
                "Venta] = @PPUFecVenta, [PPUFecIngreso] = @PPUFecIngreso, [PPFecCreado] = @PPFecC"& _ 
                "reado, [PPPrecWoocomer] = @PPPrecWoocomer, [PPHabWoocomer] = @PPHabWoocomer, [PP"& _ 
                "Img4_Url] = @PPImg4_Url, [PPImg3_Url] = @PPImg3_Url, [PPImg2_Url] = @PPImg2_Url,"& _ 
                " [PPImg1_Url] = @PPImg1_Url, [PEmpMaster] = @PEmpMaster, [PEmp] = @PEmp, [PPLeer"& _ 
                "PesoLabel] = @PPLeerPesoLabel, [PrecioMinimo] = @PrecioMinimo, [PrecioV5] = @Prec"& _ 
                "ioV5, [PorU5] = @PorU5, [PFactorD] = @PFactorD, [PCosDolar] = @PCosDolar, [Precio"& _ 
                "VC6] = @PrecioVC6, [PrecioVC5] = @PrecioVC5, [PrecioVC4] = @PrecioVC4, [PrecioVC"& _ 
                "3] = @PrecioVC3, [PrecioVC2] = @PrecioVC2, [PrecioVC1] = @PrecioVC1, [PorUC6] = @"& _ 
                "PorUC6, [PorUC5] = @PorUC5, [PorUC4] = @PorUC4, [PorUC3] = @PorUC3, [PorUC2] = @P"& _ 
                "orUC2, [PorUC1] = @PorUC1, [PrecioV6] = @PrecioV6, [PorU6] = @PorU6, [CodRefer2] "& _ 
                "= @CodRefer2, [CodRefer1] = @CodRefer1, [PValorComisIns] = @PValorComisIns WHERE"& _ 
                " (([Codigo] = @Original_Codigo))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estilo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Estilo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodClas", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodClas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodSClas", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodSClas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodProv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 0, "CodProv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostoTeorico", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "CostoTeorico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostoCompra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "CostoCompra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UM", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PagaIsv", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PagaIsv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorIsv", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorIsv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProImg", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProImg", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioV1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioV1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioV2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioV2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioV3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioV3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoProd", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoProd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorU1", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorU1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorU2", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorU2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorU3", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorU3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProdActivo", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdActivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaIng1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaIng1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaIng2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaIng2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaIng3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaIng3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaIng4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaIng4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaCos1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaCos1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaCos2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaCos2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaCos3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaCos3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaCos4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaCos4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaInv1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaInv1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaInv2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaInv2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaInv3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaInv3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCuentaInv4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCuentaInv4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMinima", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMinima", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PBonificable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PBonificable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PAplicablemerma", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAplicablemerma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PEditarDesc", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PEditarDesc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESolObs", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESolObs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PEPorDsto", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PEPorDsto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPrinComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPrinComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPagIsconsumo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPagIsconsumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPorIsConsumo", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPorIsConsumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPagPropina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPagPropina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPrnComanda", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPrnComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PProNivelP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PProNivelP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPPrecioMasIsv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPPrecioMasIsv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPromoPorDst", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPromoPorDst", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPromoFecFin", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPromoFecFin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPromoFecIni", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPromoFecIni", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPCodMarca", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPCodMarca", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioV4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioV4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorU4", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorU4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPDescriptivos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPDescriptivos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPrincipiosActivos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPrincipiosActivos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPNoUsarApps", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPNoUsarApps", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPNoUsarVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPNoUsarVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoPId", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoPId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCompleIde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCompleIde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHabComplementos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHabComplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_woo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 16, 0, "Codigo_woo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPesoBalanza", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPesoBalanza", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPUrl_Img4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPUrl_Img4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPUrl_Img3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPUrl_Img3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPUrl_Img2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPUrl_Img2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPUrl_Img1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPUrl_Img1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPrintTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPrintTicket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPHorSincrono", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPHorSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPFecSincrono", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPFecSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPStaSincrono", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPStaSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPNotas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPNotas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPFecVence", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPFecVence", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPUFecVenta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPUFecVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPUFecIngreso", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPUFecIngreso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPFecCreado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPFecCreado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPPrecWoocomer", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PPPrecWoocomer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPHabWoocomer", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPHabWoocomer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPImg4_Url", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPImg4_Url", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPImg3_Url", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPImg3_Url", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPImg2_Url", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPImg2_Url", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPImg1_Url", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPImg1_Url", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PEmpMaster", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PEmpMaster", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PEmp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PEmp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PPLeerPesoLabel", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PPLeerPesoLabel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioMinimo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioMinimo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioV5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioV5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorU5", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorU5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFactorD", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 11, 4, "PFactorD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCosDolar", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCosDolar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioVC6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioVC6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioVC5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioVC5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioVC4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioVC4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioVC3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioVC3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioVC2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioVC2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioVC1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioVC1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorUC6", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorUC6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorUC5", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorUC5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorUC4", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorUC4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorUC3", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorUC3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorUC2", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorUC2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorUC1", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorUC1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioV6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 4, "PrecioV6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorU6", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorU6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodRefer2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodRefer2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodRefer1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodRefer1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PValorComisIns", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PValorComisIns", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("PosDBConnectionString3").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Codigo, Descripcion, Estilo, CodClas, CodSClas, CodProv, CostoTeorico, Cos"& _ 
                "toCompra, UM, PagaIsv, PorIsv, ProImg, PrecioV1, PrecioV2, PrecioV3, TipoProd, P"& _ 
                "orU1, PorU2, PorU3, ProdActivo, PCuentaIng1, PCuentaIng2, PCuentaIng3, PCuentaIn"& _ 
                "g4, PCuentaCos1, PCuentaCos2, PCuentaCos3, PCuentaCos4, PCuentaInv1, PCuentaInv2"& _ 
                ", PCuentaInv3, PCuentaInv4, PMinima, PBonificable, PAplicablemerma, PEditarDesc,"& _ 
                " PESolObs, PEPorDsto, PPrinComanda, PPagIsconsumo, PPorIsConsumo, PPagPropina, P"& _ 
                "PrnComanda, PProNivelP, PPPrecioMasIsv, PPromoPorDst, PPromoFecFin, PPromoFecIni"& _ 
                ", PPCodMarca, PrecioV4, PorU4, PPDescriptivos, PPrincipiosActivos, PPNoUsarApps,"& _ 
                " PPNoUsarVenta, TipoPId, PCompleIde, PHabComplementos, Codigo_woo, PPesoBalanza,"& _ 
                " PPUrl_Img4, PPUrl_Img3, PPUrl_Img2, PPUrl_Img1, PPrintTicket, PPHorSincrono, PPF"& _ 
                "ecSincrono, PPStaSincrono, PPNotas, PPFecVence, PPUFecVenta, PPUFecIngreso, PPFe"& _ 
                "cCreado, PPPrecWoocomer, PPHabWoocomer, PPImg4_Url, PPImg3_Url, PPImg2_Url, PPImg"& _ 
                "1_Url, PEmpMaster, PEmp, PPLeerPesoLabel, PrecioMinimo, PrecioV5, PorU5, PFactorD"& _ 
                ", PCosDolar, PrecioVC6, PrecioVC5, PrecioVC4, PrecioVC3, PrecioVC2, PrecioVC1, Po"& _ 
                "rUC6, PorUC5, PorUC4, PorUC3, PorUC2, PorUC1, PrecioV6, PorU6, CodRefer2, CodRefe"& _ 
                "r1, PValorComisIns FROM dbo.Productos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet.ProductosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet.ProductosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet.ProductosDataTable = New DataSet.ProductosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet.ProductosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Productos")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As String) As Integer
            If (Original_Codigo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,String)
            End If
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
        Public Overloads Overridable Function Insert(ByVal Codigo As String, ByVal Descripcion As String, ByVal Estilo As String, ByVal CodClas As Short, ByVal CodSClas As Short, ByVal CodProv As Decimal, ByVal CostoTeorico As Decimal, ByVal CostoCompra As Decimal, ByVal UM As String, ByVal PagaIsv As String, ByVal PorIsv As Decimal, ByVal ProImg() As Byte, ByVal PrecioV1 As Decimal, ByVal PrecioV2 As Decimal, ByVal PrecioV3 As Decimal, ByVal TipoProd As String, ByVal PorU1 As Decimal, ByVal PorU2 As Decimal, ByVal PorU3 As Decimal, ByVal ProdActivo As String, ByVal PCuentaIng1 As Short, ByVal PCuentaIng2 As Short, ByVal PCuentaIng3 As Short, ByVal PCuentaIng4 As Short, ByVal PCuentaCos1 As Short, ByVal PCuentaCos2 As Short, ByVal PCuentaCos3 As Short, ByVal PCuentaCos4 As Short, ByVal PCuentaInv1 As Short, ByVal PCuentaInv2 As Short, ByVal PCuentaInv3 As Short, ByVal PCuentaInv4 As Short, ByVal PMinima As Decimal, ByVal PBonificable As Global.System.Nullable(Of Boolean), ByVal PAplicablemerma As String, ByVal PEditarDesc As String, ByVal PESolObs As String, ByVal PEPorDsto As Global.System.Nullable(Of Decimal), ByVal PPrinComanda As Global.System.Nullable(Of Boolean), ByVal PPagIsconsumo As Global.System.Nullable(Of Boolean), ByVal PPorIsConsumo As Global.System.Nullable(Of Decimal), ByVal PPagPropina As Global.System.Nullable(Of Boolean), ByVal PPrnComanda As String, ByVal PProNivelP As Global.System.Nullable(Of Boolean), ByVal PPPrecioMasIsv As Global.System.Nullable(Of Boolean), ByVal PPromoPorDst As Global.System.Nullable(Of Decimal), ByVal PPromoFecFin As Global.System.Nullable(Of Date), ByVal PPromoFecIni As Global.System.Nullable(Of Date), ByVal PPCodMarca As Global.System.Nullable(Of Short), ByVal PrecioV4 As Global.System.Nullable(Of Decimal), ByVal PorU4 As Global.System.Nullable(Of Decimal), ByVal PPDescriptivos As String, ByVal PPrincipiosActivos As String, ByVal PPNoUsarApps As Global.System.Nullable(Of Boolean), ByVal PPNoUsarVenta As Global.System.Nullable(Of Boolean), ByVal TipoPId As Global.System.Nullable(Of Short), ByVal PCompleIde As Global.System.Nullable(Of Integer), ByVal PHabComplementos As Global.System.Nullable(Of Boolean), ByVal Codigo_woo As Global.System.Nullable(Of Decimal), ByVal PPesoBalanza As Global.System.Nullable(Of Boolean), ByVal PPUrl_Img4 As String, ByVal PPUrl_Img3 As String, ByVal PPUrl_Img2 As String, ByVal PPUrl_Img1 As String, ByVal PPrintTicket As Global.System.Nullable(Of Boolean), ByVal PPHorSincrono As String, ByVal PPFecSincrono As Global.System.Nullable(Of Date), ByVal PPStaSincrono As Global.System.Nullable(Of Boolean), ByVal PPNotas As String, ByVal PPFecVence As Global.System.Nullable(Of Date), ByVal PPUFecVenta As Global.System.Nullable(Of Date), ByVal PPUFecIngreso As Global.System.Nullable(Of Date), ByVal PPFecCreado As Global.System.Nullable(Of Date), ByVal PPPrecWoocomer As Global.System.Nullable(Of Decimal), ByVal PPHabWoocomer As Global.System.Nullable(Of Boolean), ByVal PPImg4_Url As String, ByVal PPImg3_Url As String, ByVal PPImg2_Url As String, ByVal PPImg1_Url As String, ByVal PEmpMaster As Global.System.Nullable(Of Integer), ByVal PEmp As Global.System.Nullable(Of Integer), ByVal PPLeerPesoLabel As Global.System.Nullable(Of Boolean), ByVal PrecioMinimo As Global.System.Nullable(Of Decimal), ByVal PrecioV5 As Global.System.Nullable(Of Decimal), ByVal PorU5 As Global.System.Nullable(Of Decimal), ByVal PFactorD As Global.System.Nullable(Of Decimal), ByVal PCosDolar As Global.System.Nullable(Of Decimal), ByVal PrecioVC6 As Global.System.Nullable(Of Decimal), ByVal PrecioVC5 As Global.System.Nullable(Of Decimal), ByVal PrecioVC4 As Global.System.Nullable(Of Decimal), ByVal PrecioVC3 As Global.System.Nullable(Of Decimal), ByVal PrecioVC2 As Global.System.Nullable(Of Decimal), ByVal PrecioVC1 As Global.System.Nullable(Of Decimal), ByVal PorUC6 As Global.System.Nullable(Of Decimal), ByVal PorUC5 As Global.System.Nullable(Of Decimal), ByVal PorUC4 As Global.System.Nullable(Of Decimal), ByVal PorUC3 As Global.System.Nullable(Of Decimal), ByVal PorUC2 As Global.System.Nullable(Of Decimal), ByVal PorUC1 As Global.System.Nullable(Of Decimal), ByVal PrecioV6 As Global.System.Nullable(Of Decimal), ByVal PorU6 As Global.System.Nullable(Of Decimal), ByVal CodRefer2 As String, ByVal CodRefer1 As String, ByVal PValorComisIns As Global.System.Nullable(Of Decimal)) As Integer
            If (Codigo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,String)
            End If
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (Estilo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Estilo")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Estilo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(CodClas,Short)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(CodSClas,Short)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(CodProv,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(CostoTeorico,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(CostoCompra,Decimal)
            If (UM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UM")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(UM,String)
            End If
            If (PagaIsv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PagaIsv")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PagaIsv,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(PorIsv,Decimal)
            If (ProImg Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ProImg,Byte())
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(PrecioV1,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(PrecioV2,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(PrecioV3,Decimal)
            If (TipoProd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TipoProd")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(TipoProd,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(PorU1,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(PorU2,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(PorU3,Decimal)
            If (ProdActivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProdActivo")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ProdActivo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(PCuentaIng1,Short)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(PCuentaIng2,Short)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(PCuentaIng3,Short)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(PCuentaIng4,Short)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(PCuentaCos1,Short)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(PCuentaCos2,Short)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(PCuentaCos3,Short)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(PCuentaCos4,Short)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(PCuentaInv1,Short)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(PCuentaInv2,Short)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(PCuentaInv3,Short)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(PCuentaInv4,Short)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(PMinima,Decimal)
            If (PBonificable.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(PBonificable.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (PAplicablemerma Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(PAplicablemerma,String)
            End If
            If (PEditarDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(PEditarDesc,String)
            End If
            If (PESolObs Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(PESolObs,String)
            End If
            If (PEPorDsto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(PEPorDsto.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (PPrinComanda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(PPrinComanda.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (PPagIsconsumo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(PPagIsconsumo.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (PPorIsConsumo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(PPorIsConsumo.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (PPagPropina.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(PPagPropina.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (PPrnComanda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(PPrnComanda,String)
            End If
            If (PProNivelP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(PProNivelP.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (PPPrecioMasIsv.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(PPPrecioMasIsv.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (PPromoPorDst.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(PPromoPorDst.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PPromoFecFin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(PPromoFecFin.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PPromoFecIni.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(PPromoFecIni.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (PPCodMarca.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(PPCodMarca.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PrecioV4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(PrecioV4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PorU4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PorU4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (PPDescriptivos Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PPDescriptivos,String)
            End If
            If (PPrincipiosActivos Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(PPrincipiosActivos,String)
            End If
            If (PPNoUsarApps.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(PPNoUsarApps.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (PPNoUsarVenta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(PPNoUsarVenta.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (TipoPId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(TipoPId.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (PCompleIde.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(PCompleIde.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (PHabComplementos.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(PHabComplementos.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Codigo_woo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Codigo_woo.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (PPesoBalanza.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(PPesoBalanza.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (PPUrl_Img4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(PPUrl_Img4,String)
            End If
            If (PPUrl_Img3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(PPUrl_Img3,String)
            End If
            If (PPUrl_Img2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(PPUrl_Img2,String)
            End If
            If (PPUrl_Img1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(PPUrl_Img1,String)
            End If
            If (PPrintTicket.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(PPrintTicket.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (PPHorSincrono Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(PPHorSincrono,String)
            End If
            If (PPFecSincrono.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(PPFecSincrono.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (PPStaSincrono.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(PPStaSincrono.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (PPNotas Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(PPNotas,String)
            End If
            If (PPFecVence.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(PPFecVence.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PPUFecVenta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(PPUFecVenta.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (PPUFecIngreso.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(PPUFecIngreso.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (PPFecCreado.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(PPFecCreado.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (PPPrecWoocomer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(PPPrecWoocomer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (PPHabWoocomer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(PPHabWoocomer.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (PPImg4_Url Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(PPImg4_Url,String)
            End If
            If (PPImg3_Url Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(PPImg3_Url,String)
            End If
            If (PPImg2_Url Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(PPImg2_Url,String)
            End If
            If (PPImg1_Url Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(PPImg1_Url,String)
            End If
            If (PEmpMaster.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(PEmpMaster.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (PEmp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(PEmp.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (PPLeerPesoLabel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(PPLeerPesoLabel.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (PrecioMinimo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(PrecioMinimo.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (PrecioV5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(PrecioV5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (PorU5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(PorU5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (PFactorD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(PFactorD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (PCosDolar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(PCosDolar.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (PrecioVC6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(PrecioVC6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (PrecioVC5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(PrecioVC5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (PrecioVC4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(PrecioVC4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (PrecioVC3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(PrecioVC3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (PrecioVC2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(PrecioVC2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (PrecioVC1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(PrecioVC1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (PorUC6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(PorUC6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (PorUC5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(PorUC5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (PorUC4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(PorUC4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (PorUC3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(PorUC3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (PorUC2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(PorUC2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (PorUC1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(PorUC1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (PrecioV6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(PrecioV6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (PorU6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(PorU6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (CodRefer2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(CodRefer2,String)
            End If
            If (CodRefer1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(CodRefer1,String)
            End If
            If (PValorComisIns.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(PValorComisIns.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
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
                    ByVal Codigo As String,  _
                    ByVal Descripcion As String,  _
                    ByVal Estilo As String,  _
                    ByVal CodClas As Short,  _
                    ByVal CodSClas As Short,  _
                    ByVal CodProv As Decimal,  _
                    ByVal CostoTeorico As Decimal,  _
                    ByVal CostoCompra As Decimal,  _
                    ByVal UM As String,  _
                    ByVal PagaIsv As String,  _
                    ByVal PorIsv As Decimal,  _
                    ByVal ProImg() As Byte,  _
                    ByVal PrecioV1 As Decimal,  _
                    ByVal PrecioV2 As Decimal,  _
                    ByVal PrecioV3 As Decimal,  _
                    ByVal TipoProd As String,  _
                    ByVal PorU1 As Decimal,  _
                    ByVal PorU2 As Decimal,  _
                    ByVal PorU3 As Decimal,  _
                    ByVal ProdActivo As String,  _
                    ByVal PCuentaIng1 As Short,  _
                    ByVal PCuentaIng2 As Short,  _
                    ByVal PCuentaIng3 As Short,  _
                    ByVal PCuentaIng4 As Short,  _
                    ByVal PCuentaCos1 As Short,  _
                    ByVal PCuentaCos2 As Short,  _
                    ByVal PCuentaCos3 As Short,  _
                    ByVal PCuentaCos4 As Short,  _
                    ByVal PCuentaInv1 As Short,  _
                    ByVal PCuentaInv2 As Short,  _
                    ByVal PCuentaInv3 As Short,  _
                    ByVal PCuentaInv4 As Short,  _
                    ByVal PMinima As Decimal,  _
                    ByVal PBonificable As Global.System.Nullable(Of Boolean),  _
                    ByVal PAplicablemerma As String,  _
                    ByVal PEditarDesc As String,  _
                    ByVal PESolObs As String,  _
                    ByVal PEPorDsto As Global.System.Nullable(Of Decimal),  _
                    ByVal PPrinComanda As Global.System.Nullable(Of Boolean),  _
                    ByVal PPagIsconsumo As Global.System.Nullable(Of Boolean),  _
                    ByVal PPorIsConsumo As Global.System.Nullable(Of Decimal),  _
                    ByVal PPagPropina As Global.System.Nullable(Of Boolean),  _
                    ByVal PPrnComanda As String,  _
                    ByVal PProNivelP As Global.System.Nullable(Of Boolean),  _
                    ByVal PPPrecioMasIsv As Global.System.Nullable(Of Boolean),  _
                    ByVal PPromoPorDst As Global.System.Nullable(Of Decimal),  _
                    ByVal PPromoFecFin As Global.System.Nullable(Of Date),  _
                    ByVal PPromoFecIni As Global.System.Nullable(Of Date),  _
                    ByVal PPCodMarca As Global.System.Nullable(Of Short),  _
                    ByVal PrecioV4 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorU4 As Global.System.Nullable(Of Decimal),  _
                    ByVal PPDescriptivos As String,  _
                    ByVal PPrincipiosActivos As String,  _
                    ByVal PPNoUsarApps As Global.System.Nullable(Of Boolean),  _
                    ByVal PPNoUsarVenta As Global.System.Nullable(Of Boolean),  _
                    ByVal TipoPId As Global.System.Nullable(Of Short),  _
                    ByVal PCompleIde As Global.System.Nullable(Of Integer),  _
                    ByVal PHabComplementos As Global.System.Nullable(Of Boolean),  _
                    ByVal Codigo_woo As Global.System.Nullable(Of Decimal),  _
                    ByVal PPesoBalanza As Global.System.Nullable(Of Boolean),  _
                    ByVal PPUrl_Img4 As String,  _
                    ByVal PPUrl_Img3 As String,  _
                    ByVal PPUrl_Img2 As String,  _
                    ByVal PPUrl_Img1 As String,  _
                    ByVal PPrintTicket As Global.System.Nullable(Of Boolean),  _
                    ByVal PPHorSincrono As String,  _
                    ByVal PPFecSincrono As Global.System.Nullable(Of Date),  _
                    ByVal PPStaSincrono As Global.System.Nullable(Of Boolean),  _
                    ByVal PPNotas As String,  _
                    ByVal PPFecVence As Global.System.Nullable(Of Date),  _
                    ByVal PPUFecVenta As Global.System.Nullable(Of Date),  _
                    ByVal PPUFecIngreso As Global.System.Nullable(Of Date),  _
                    ByVal PPFecCreado As Global.System.Nullable(Of Date),  _
                    ByVal PPPrecWoocomer As Global.System.Nullable(Of Decimal),  _
                    ByVal PPHabWoocomer As Global.System.Nullable(Of Boolean),  _
                    ByVal PPImg4_Url As String,  _
                    ByVal PPImg3_Url As String,  _
                    ByVal PPImg2_Url As String,  _
                    ByVal PPImg1_Url As String,  _
                    ByVal PEmpMaster As Global.System.Nullable(Of Integer),  _
                    ByVal PEmp As Global.System.Nullable(Of Integer),  _
                    ByVal PPLeerPesoLabel As Global.System.Nullable(Of Boolean),  _
                    ByVal PrecioMinimo As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioV5 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorU5 As Global.System.Nullable(Of Decimal),  _
                    ByVal PFactorD As Global.System.Nullable(Of Decimal),  _
                    ByVal PCosDolar As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioVC6 As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioVC5 As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioVC4 As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioVC3 As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioVC2 As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioVC1 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorUC6 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorUC5 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorUC4 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorUC3 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorUC2 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorUC1 As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioV6 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorU6 As Global.System.Nullable(Of Decimal),  _
                    ByVal CodRefer2 As String,  _
                    ByVal CodRefer1 As String,  _
                    ByVal PValorComisIns As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Codigo As String) As Integer
            If (Codigo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,String)
            End If
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (Estilo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Estilo")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Estilo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CodClas,Short)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CodSClas,Short)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CodProv,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CostoTeorico,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CostoCompra,Decimal)
            If (UM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UM")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(UM,String)
            End If
            If (PagaIsv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PagaIsv")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PagaIsv,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PorIsv,Decimal)
            If (ProImg Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ProImg,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PrecioV1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PrecioV2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(PrecioV3,Decimal)
            If (TipoProd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TipoProd")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(TipoProd,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(PorU1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(PorU2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(PorU3,Decimal)
            If (ProdActivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProdActivo")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ProdActivo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(PCuentaIng1,Short)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(PCuentaIng2,Short)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(PCuentaIng3,Short)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(PCuentaIng4,Short)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(PCuentaCos1,Short)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(PCuentaCos2,Short)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PCuentaCos3,Short)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(PCuentaCos4,Short)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(PCuentaInv1,Short)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PCuentaInv2,Short)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(PCuentaInv3,Short)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(PCuentaInv4,Short)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(PMinima,Decimal)
            If (PBonificable.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(PBonificable.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (PAplicablemerma Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(PAplicablemerma,String)
            End If
            If (PEditarDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(PEditarDesc,String)
            End If
            If (PESolObs Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(PESolObs,String)
            End If
            If (PEPorDsto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(PEPorDsto.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (PPrinComanda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(PPrinComanda.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (PPagIsconsumo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(PPagIsconsumo.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (PPorIsConsumo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(PPorIsConsumo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (PPagPropina.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(PPagPropina.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (PPrnComanda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(PPrnComanda,String)
            End If
            If (PProNivelP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(PProNivelP.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (PPPrecioMasIsv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(PPPrecioMasIsv.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (PPromoPorDst.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(PPromoPorDst.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PPromoFecFin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(PPromoFecFin.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PPromoFecIni.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(PPromoFecIni.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (PPCodMarca.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(PPCodMarca.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PrecioV4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(PrecioV4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PorU4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(PorU4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (PPDescriptivos Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(PPDescriptivos,String)
            End If
            If (PPrincipiosActivos Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(PPrincipiosActivos,String)
            End If
            If (PPNoUsarApps.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(PPNoUsarApps.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (PPNoUsarVenta.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(PPNoUsarVenta.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (TipoPId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(TipoPId.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (PCompleIde.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(PCompleIde.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (PHabComplementos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(PHabComplementos.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Codigo_woo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Codigo_woo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (PPesoBalanza.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(PPesoBalanza.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (PPUrl_Img4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(PPUrl_Img4,String)
            End If
            If (PPUrl_Img3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(PPUrl_Img3,String)
            End If
            If (PPUrl_Img2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(PPUrl_Img2,String)
            End If
            If (PPUrl_Img1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(PPUrl_Img1,String)
            End If
            If (PPrintTicket.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(PPrintTicket.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (PPHorSincrono Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(PPHorSincrono,String)
            End If
            If (PPFecSincrono.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(PPFecSincrono.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (PPStaSincrono.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(PPStaSincrono.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (PPNotas Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(PPNotas,String)
            End If
            If (PPFecVence.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(PPFecVence.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PPUFecVenta.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(PPUFecVenta.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (PPUFecIngreso.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(PPUFecIngreso.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (PPFecCreado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(PPFecCreado.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (PPPrecWoocomer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(PPPrecWoocomer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (PPHabWoocomer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(PPHabWoocomer.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (PPImg4_Url Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(PPImg4_Url,String)
            End If
            If (PPImg3_Url Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(PPImg3_Url,String)
            End If
            If (PPImg2_Url Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(PPImg2_Url,String)
            End If
            If (PPImg1_Url Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(PPImg1_Url,String)
            End If
            If (PEmpMaster.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(PEmpMaster.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (PEmp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(PEmp.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (PPLeerPesoLabel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(PPLeerPesoLabel.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (PrecioMinimo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(PrecioMinimo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (PrecioV5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(PrecioV5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (PorU5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(PorU5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (PFactorD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(PFactorD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (PCosDolar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(PCosDolar.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (PrecioVC6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(PrecioVC6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (PrecioVC5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(PrecioVC5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (PrecioVC4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(PrecioVC4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (PrecioVC3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(PrecioVC3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (PrecioVC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(PrecioVC2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (PrecioVC1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(PrecioVC1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (PorUC6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(PorUC6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (PorUC5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(PorUC5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (PorUC4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(PorUC4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (PorUC3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(PorUC3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (PorUC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(PorUC2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (PorUC1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(PorUC1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (PrecioV6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(PrecioV6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (PorU6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(PorU6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (CodRefer2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(CodRefer2,String)
            End If
            If (CodRefer1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(CodRefer1,String)
            End If
            If (PValorComisIns.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(PValorComisIns.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_Codigo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo")
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Codigo,String)
            End If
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
                    ByVal Descripcion As String,  _
                    ByVal Estilo As String,  _
                    ByVal CodClas As Short,  _
                    ByVal CodSClas As Short,  _
                    ByVal CodProv As Decimal,  _
                    ByVal CostoTeorico As Decimal,  _
                    ByVal CostoCompra As Decimal,  _
                    ByVal UM As String,  _
                    ByVal PagaIsv As String,  _
                    ByVal PorIsv As Decimal,  _
                    ByVal ProImg() As Byte,  _
                    ByVal PrecioV1 As Decimal,  _
                    ByVal PrecioV2 As Decimal,  _
                    ByVal PrecioV3 As Decimal,  _
                    ByVal TipoProd As String,  _
                    ByVal PorU1 As Decimal,  _
                    ByVal PorU2 As Decimal,  _
                    ByVal PorU3 As Decimal,  _
                    ByVal ProdActivo As String,  _
                    ByVal PCuentaIng1 As Short,  _
                    ByVal PCuentaIng2 As Short,  _
                    ByVal PCuentaIng3 As Short,  _
                    ByVal PCuentaIng4 As Short,  _
                    ByVal PCuentaCos1 As Short,  _
                    ByVal PCuentaCos2 As Short,  _
                    ByVal PCuentaCos3 As Short,  _
                    ByVal PCuentaCos4 As Short,  _
                    ByVal PCuentaInv1 As Short,  _
                    ByVal PCuentaInv2 As Short,  _
                    ByVal PCuentaInv3 As Short,  _
                    ByVal PCuentaInv4 As Short,  _
                    ByVal PMinima As Decimal,  _
                    ByVal PBonificable As Global.System.Nullable(Of Boolean),  _
                    ByVal PAplicablemerma As String,  _
                    ByVal PEditarDesc As String,  _
                    ByVal PESolObs As String,  _
                    ByVal PEPorDsto As Global.System.Nullable(Of Decimal),  _
                    ByVal PPrinComanda As Global.System.Nullable(Of Boolean),  _
                    ByVal PPagIsconsumo As Global.System.Nullable(Of Boolean),  _
                    ByVal PPorIsConsumo As Global.System.Nullable(Of Decimal),  _
                    ByVal PPagPropina As Global.System.Nullable(Of Boolean),  _
                    ByVal PPrnComanda As String,  _
                    ByVal PProNivelP As Global.System.Nullable(Of Boolean),  _
                    ByVal PPPrecioMasIsv As Global.System.Nullable(Of Boolean),  _
                    ByVal PPromoPorDst As Global.System.Nullable(Of Decimal),  _
                    ByVal PPromoFecFin As Global.System.Nullable(Of Date),  _
                    ByVal PPromoFecIni As Global.System.Nullable(Of Date),  _
                    ByVal PPCodMarca As Global.System.Nullable(Of Short),  _
                    ByVal PrecioV4 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorU4 As Global.System.Nullable(Of Decimal),  _
                    ByVal PPDescriptivos As String,  _
                    ByVal PPrincipiosActivos As String,  _
                    ByVal PPNoUsarApps As Global.System.Nullable(Of Boolean),  _
                    ByVal PPNoUsarVenta As Global.System.Nullable(Of Boolean),  _
                    ByVal TipoPId As Global.System.Nullable(Of Short),  _
                    ByVal PCompleIde As Global.System.Nullable(Of Integer),  _
                    ByVal PHabComplementos As Global.System.Nullable(Of Boolean),  _
                    ByVal Codigo_woo As Global.System.Nullable(Of Decimal),  _
                    ByVal PPesoBalanza As Global.System.Nullable(Of Boolean),  _
                    ByVal PPUrl_Img4 As String,  _
                    ByVal PPUrl_Img3 As String,  _
                    ByVal PPUrl_Img2 As String,  _
                    ByVal PPUrl_Img1 As String,  _
                    ByVal PPrintTicket As Global.System.Nullable(Of Boolean),  _
                    ByVal PPHorSincrono As String,  _
                    ByVal PPFecSincrono As Global.System.Nullable(Of Date),  _
                    ByVal PPStaSincrono As Global.System.Nullable(Of Boolean),  _
                    ByVal PPNotas As String,  _
                    ByVal PPFecVence As Global.System.Nullable(Of Date),  _
                    ByVal PPUFecVenta As Global.System.Nullable(Of Date),  _
                    ByVal PPUFecIngreso As Global.System.Nullable(Of Date),  _
                    ByVal PPFecCreado As Global.System.Nullable(Of Date),  _
                    ByVal PPPrecWoocomer As Global.System.Nullable(Of Decimal),  _
                    ByVal PPHabWoocomer As Global.System.Nullable(Of Boolean),  _
                    ByVal PPImg4_Url As String,  _
                    ByVal PPImg3_Url As String,  _
                    ByVal PPImg2_Url As String,  _
                    ByVal PPImg1_Url As String,  _
                    ByVal PEmpMaster As Global.System.Nullable(Of Integer),  _
                    ByVal PEmp As Global.System.Nullable(Of Integer),  _
                    ByVal PPLeerPesoLabel As Global.System.Nullable(Of Boolean),  _
                    ByVal PrecioMinimo As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioV5 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorU5 As Global.System.Nullable(Of Decimal),  _
                    ByVal PFactorD As Global.System.Nullable(Of Decimal),  _
                    ByVal PCosDolar As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioVC6 As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioVC5 As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioVC4 As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioVC3 As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioVC2 As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioVC1 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorUC6 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorUC5 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorUC4 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorUC3 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorUC2 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorUC1 As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecioV6 As Global.System.Nullable(Of Decimal),  _
                    ByVal PorU6 As Global.System.Nullable(Of Decimal),  _
                    ByVal CodRefer2 As String,  _
                    ByVal CodRefer1 As String,  _
                    ByVal PValorComisIns As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Codigo As String) As Integer
            Return Me.Update(Original_Codigo, Descripcion, Estilo, CodClas, CodSClas, CodProv, CostoTeorico, CostoCompra, UM, PagaIsv, PorIsv, ProImg, PrecioV1, PrecioV2, PrecioV3, TipoProd, PorU1, PorU2, PorU3, ProdActivo, PCuentaIng1, PCuentaIng2, PCuentaIng3, PCuentaIng4, PCuentaCos1, PCuentaCos2, PCuentaCos3, PCuentaCos4, PCuentaInv1, PCuentaInv2, PCuentaInv3, PCuentaInv4, PMinima, PBonificable, PAplicablemerma, PEditarDesc, PESolObs, PEPorDsto, PPrinComanda, PPagIsconsumo, PPorIsConsumo, PPagPropina, PPrnComanda, PProNivelP, PPPrecioMasIsv, PPromoPorDst, PPromoFecFin, PPromoFecIni, PPCodMarca, PrecioV4, PorU4, PPDescriptivos, PPrincipiosActivos, PPNoUsarApps, PPNoUsarVenta, TipoPId, PCompleIde, PHabComplementos, Codigo_woo, PPesoBalanza, PPUrl_Img4, PPUrl_Img3, PPUrl_Img2, PPUrl_Img1, PPrintTicket, PPHorSincrono, PPFecSincrono, PPStaSincrono, PPNotas, PPFecVence, PPUFecVenta, PPUFecIngreso, PPFecCreado, PPPrecWoocomer, PPHabWoocomer, PPImg4_Url, PPImg3_Url, PPImg2_Url, PPImg1_Url, PEmpMaster, PEmp, PPLeerPesoLabel, PrecioMinimo, PrecioV5, PorU5, PFactorD, PCosDolar, PrecioVC6, PrecioVC5, PrecioVC4, PrecioVC3, PrecioVC2, PrecioVC1, PorUC6, PorUC5, PorUC4, PorUC3, PorUC2, PorUC1, PrecioV6, PorU6, CodRefer2, CodRefer1, PValorComisIns, Original_Codigo)
        End Function
    End Class
    
End Namespace
