Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductosRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnEstilo As Global.System.Data.DataColumn
        
        Private columnCodClas As Global.System.Data.DataColumn
        
        Private columnCodSClas As Global.System.Data.DataColumn
        
        Private columnCodProv As Global.System.Data.DataColumn
        
        Private columnCostoTeorico As Global.System.Data.DataColumn
        
        Private columnCostoCompra As Global.System.Data.DataColumn
        
        Private columnUM As Global.System.Data.DataColumn
        
        Private columnPagaIsv As Global.System.Data.DataColumn
        
        Private columnPorIsv As Global.System.Data.DataColumn
        
        Private columnProImg As Global.System.Data.DataColumn
        
        Private columnPrecioV1 As Global.System.Data.DataColumn
        
        Private columnPrecioV2 As Global.System.Data.DataColumn
        
        Private columnPrecioV3 As Global.System.Data.DataColumn
        
        Private columnTipoProd As Global.System.Data.DataColumn
        
        Private columnPorU1 As Global.System.Data.DataColumn
        
        Private columnPorU2 As Global.System.Data.DataColumn
        
        Private columnPorU3 As Global.System.Data.DataColumn
        
        Private columnProdActivo As Global.System.Data.DataColumn
        
        Private columnPCuentaIng1 As Global.System.Data.DataColumn
        
        Private columnPCuentaIng2 As Global.System.Data.DataColumn
        
        Private columnPCuentaIng3 As Global.System.Data.DataColumn
        
        Private columnPCuentaIng4 As Global.System.Data.DataColumn
        
        Private columnPCuentaCos1 As Global.System.Data.DataColumn
        
        Private columnPCuentaCos2 As Global.System.Data.DataColumn
        
        Private columnPCuentaCos3 As Global.System.Data.DataColumn
        
        Private columnPCuentaCos4 As Global.System.Data.DataColumn
        
        Private columnPCuentaInv1 As Global.System.Data.DataColumn
        
        Private columnPCuentaInv2 As Global.System.Data.DataColumn
        
        Private columnPCuentaInv3 As Global.System.Data.DataColumn
        
        Private columnPCuentaInv4 As Global.System.Data.DataColumn
        
        Private columnPMinima As Global.System.Data.DataColumn
        
        Private columnPBonificable As Global.System.Data.DataColumn
        
        Private columnPAplicablemerma As Global.System.Data.DataColumn
        
        Private columnPEditarDesc As Global.System.Data.DataColumn
        
        Private columnPESolObs As Global.System.Data.DataColumn
        
        Private columnPEPorDsto As Global.System.Data.DataColumn
        
        Private columnPPrinComanda As Global.System.Data.DataColumn
        
        Private columnPPagIsconsumo As Global.System.Data.DataColumn
        
        Private columnPPorIsConsumo As Global.System.Data.DataColumn
        
        Private columnPPagPropina As Global.System.Data.DataColumn
        
        Private columnPPrnComanda As Global.System.Data.DataColumn
        
        Private columnPProNivelP As Global.System.Data.DataColumn
        
        Private columnPPPrecioMasIsv As Global.System.Data.DataColumn
        
        Private columnPPromoPorDst As Global.System.Data.DataColumn
        
        Private columnPPromoFecFin As Global.System.Data.DataColumn
        
        Private columnPPromoFecIni As Global.System.Data.DataColumn
        
        Private columnPPCodMarca As Global.System.Data.DataColumn
        
        Private columnPrecioV4 As Global.System.Data.DataColumn
        
        Private columnPorU4 As Global.System.Data.DataColumn
        
        Private columnPPDescriptivos As Global.System.Data.DataColumn
        
        Private columnPPrincipiosActivos As Global.System.Data.DataColumn
        
        Private columnPPNoUsarApps As Global.System.Data.DataColumn
        
        Private columnPPNoUsarVenta As Global.System.Data.DataColumn
        
        Private columnTipoPId As Global.System.Data.DataColumn
        
        Private columnPCompleIde As Global.System.Data.DataColumn
        
        Private columnPHabComplementos As Global.System.Data.DataColumn
        
        Private columnCodigo_woo As Global.System.Data.DataColumn
        
        Private columnPPesoBalanza As Global.System.Data.DataColumn
        
        Private columnPPUrl_Img4 As Global.System.Data.DataColumn
        
        Private columnPPUrl_Img3 As Global.System.Data.DataColumn
        
        Private columnPPUrl_Img2 As Global.System.Data.DataColumn
        
        Private columnPPUrl_Img1 As Global.System.Data.DataColumn
        
        Private columnPPrintTicket As Global.System.Data.DataColumn
        
        Private columnPPHorSincrono As Global.System.Data.DataColumn
        
        Private columnPPFecSincrono As Global.System.Data.DataColumn
        
        Private columnPPStaSincrono As Global.System.Data.DataColumn
        
        Private columnPPNotas As Global.System.Data.DataColumn
        
        Private columnPPFecVence As Global.System.Data.DataColumn
        
        Private columnPPUFecVenta As Global.System.Data.DataColumn
        
        Private columnPPUFecIngreso As Global.System.Data.DataColumn
        
        Private columnPPFecCreado As Global.System.Data.DataColumn
        
        Private columnPPPrecWoocomer As Global.System.Data.DataColumn
        
        Private columnPPHabWoocomer As Global.System.Data.DataColumn
        
        Private columnPPImg4_Url As Global.System.Data.DataColumn
        
        Private columnPPImg3_Url As Global.System.Data.DataColumn
        
        Private columnPPImg2_Url As Global.System.Data.DataColumn
        
        Private columnPPImg1_Url As Global.System.Data.DataColumn
        
        Private columnPEmpMaster As Global.System.Data.DataColumn
        
        Private columnPEmp As Global.System.Data.DataColumn
        
        Private columnPPLeerPesoLabel As Global.System.Data.DataColumn
        
        Private columnPrecioMinimo As Global.System.Data.DataColumn
        
        Private columnPrecioV5 As Global.System.Data.DataColumn
        
        Private columnPorU5 As Global.System.Data.DataColumn
        
        Private columnPFactorD As Global.System.Data.DataColumn
        
        Private columnPCosDolar As Global.System.Data.DataColumn
        
        Private columnPrecioVC6 As Global.System.Data.DataColumn
        
        Private columnPrecioVC5 As Global.System.Data.DataColumn
        
        Private columnPrecioVC4 As Global.System.Data.DataColumn
        
        Private columnPrecioVC3 As Global.System.Data.DataColumn
        
        Private columnPrecioVC2 As Global.System.Data.DataColumn
        
        Private columnPrecioVC1 As Global.System.Data.DataColumn
        
        Private columnPorUC6 As Global.System.Data.DataColumn
        
        Private columnPorUC5 As Global.System.Data.DataColumn
        
        Private columnPorUC4 As Global.System.Data.DataColumn
        
        Private columnPorUC3 As Global.System.Data.DataColumn
        
        Private columnPorUC2 As Global.System.Data.DataColumn
        
        Private columnPorUC1 As Global.System.Data.DataColumn
        
        Private columnPrecioV6 As Global.System.Data.DataColumn
        
        Private columnPorU6 As Global.System.Data.DataColumn
        
        Private columnCodRefer2 As Global.System.Data.DataColumn
        
        Private columnCodRefer1 As Global.System.Data.DataColumn
        
        Private columnPValorComisIns As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Productos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EstiloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstilo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodClasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodClas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodSClasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSClas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodProv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostoTeoricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostoTeorico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostoCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostoCompra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PagaIsvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagaIsv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorIsvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorIsv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProImgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProImg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioV1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioV3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioV3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorU1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorU1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorU2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorU2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorU3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorU3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProdActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdActivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCuentaIng1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCuentaIng1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCuentaIng2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCuentaIng2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCuentaIng3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCuentaIng3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCuentaIng4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCuentaIng4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCuentaCos1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCuentaCos1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCuentaCos2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCuentaCos2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCuentaCos3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCuentaCos3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCuentaCos4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCuentaCos4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCuentaInv1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCuentaInv1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCuentaInv2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCuentaInv2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCuentaInv3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCuentaInv3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCuentaInv4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCuentaInv4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PMinimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMinima
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PBonificableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBonificable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAplicablemermaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAplicablemerma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEditarDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEditarDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PESolObsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESolObs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEPorDstoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEPorDsto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPrinComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrinComanda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPagIsconsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPagIsconsumo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPorIsConsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPorIsConsumo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPagPropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPagPropina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPrnComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrnComanda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PProNivelPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPProNivelP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPPrecioMasIsvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPPrecioMasIsv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPromoPorDstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPromoPorDst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPromoFecFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPromoFecFin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPromoFecIniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPromoFecIni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPCodMarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPCodMarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioV4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioV4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorU4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorU4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPDescriptivosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPDescriptivos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPrincipiosActivosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrincipiosActivos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPNoUsarAppsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPNoUsarApps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPNoUsarVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPNoUsarVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoPIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCompleIdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCompleIde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PHabComplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHabComplementos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Codigo_wooColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_woo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPesoBalanzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPesoBalanza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPUrl_Img4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPUrl_Img4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPUrl_Img3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPUrl_Img3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPUrl_Img2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPUrl_Img2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPUrl_Img1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPUrl_Img1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPrintTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrintTicket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPHorSincronoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPHorSincrono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPFecSincronoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPFecSincrono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPStaSincronoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPStaSincrono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPNotasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPNotas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPFecVenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPFecVence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPUFecVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPUFecVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPUFecIngresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPUFecIngreso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPFecCreadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPFecCreado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPPrecWoocomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPPrecWoocomer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPHabWoocomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPHabWoocomer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPImg4_UrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPImg4_Url
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPImg3_UrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPImg3_Url
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPImg2_UrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPImg2_Url
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPImg1_UrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPImg1_Url
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEmpMasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEmpMaster
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEmpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEmp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPLeerPesoLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPLeerPesoLabel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioMinimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioMinimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioV5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioV5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorU5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorU5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PFactorDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPFactorD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PCosDolarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCosDolar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioVC6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioVC6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioVC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioVC5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioVC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioVC4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioVC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioVC3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioVC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioVC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioVC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioVC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorUC6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorUC6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorUC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorUC5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorUC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorUC4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorUC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorUC3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorUC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorUC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorUC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorUC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioV6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioV6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorU6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorU6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodRefer2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodRefer2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodRefer1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodRefer1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PValorComisInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPValorComisIns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductosRow
            Get
                Return CType(Me.Rows(index),ProductosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProductosRowChanging As ProductosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProductosRowChanged As ProductosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProductosRowDeleting As ProductosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProductosRowDeleted As ProductosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddProductosRow(ByVal row As ProductosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddProductosRow( _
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
                    ByVal PBonificable As Boolean,  _
                    ByVal PAplicablemerma As String,  _
                    ByVal PEditarDesc As String,  _
                    ByVal PESolObs As String,  _
                    ByVal PEPorDsto As Decimal,  _
                    ByVal PPrinComanda As Boolean,  _
                    ByVal PPagIsconsumo As Boolean,  _
                    ByVal PPorIsConsumo As Decimal,  _
                    ByVal PPagPropina As Boolean,  _
                    ByVal PPrnComanda As String,  _
                    ByVal PProNivelP As Boolean,  _
                    ByVal PPPrecioMasIsv As Boolean,  _
                    ByVal PPromoPorDst As Decimal,  _
                    ByVal PPromoFecFin As Date,  _
                    ByVal PPromoFecIni As Date,  _
                    ByVal PPCodMarca As Short,  _
                    ByVal PrecioV4 As Decimal,  _
                    ByVal PorU4 As Decimal,  _
                    ByVal PPDescriptivos As String,  _
                    ByVal PPrincipiosActivos As String,  _
                    ByVal PPNoUsarApps As Boolean,  _
                    ByVal PPNoUsarVenta As Boolean,  _
                    ByVal TipoPId As Short,  _
                    ByVal PCompleIde As Integer,  _
                    ByVal PHabComplementos As Boolean,  _
                    ByVal Codigo_woo As Decimal,  _
                    ByVal PPesoBalanza As Boolean,  _
                    ByVal PPUrl_Img4 As String,  _
                    ByVal PPUrl_Img3 As String,  _
                    ByVal PPUrl_Img2 As String,  _
                    ByVal PPUrl_Img1 As String,  _
                    ByVal PPrintTicket As Boolean,  _
                    ByVal PPHorSincrono As String,  _
                    ByVal PPFecSincrono As Date,  _
                    ByVal PPStaSincrono As Boolean,  _
                    ByVal PPNotas As String,  _
                    ByVal PPFecVence As Date,  _
                    ByVal PPUFecVenta As Date,  _
                    ByVal PPUFecIngreso As Date,  _
                    ByVal PPFecCreado As Date,  _
                    ByVal PPPrecWoocomer As Decimal,  _
                    ByVal PPHabWoocomer As Boolean,  _
                    ByVal PPImg4_Url As String,  _
                    ByVal PPImg3_Url As String,  _
                    ByVal PPImg2_Url As String,  _
                    ByVal PPImg1_Url As String,  _
                    ByVal PEmpMaster As Integer,  _
                    ByVal PEmp As Integer,  _
                    ByVal PPLeerPesoLabel As Boolean,  _
                    ByVal PrecioMinimo As Decimal,  _
                    ByVal PrecioV5 As Decimal,  _
                    ByVal PorU5 As Decimal,  _
                    ByVal PFactorD As Decimal,  _
                    ByVal PCosDolar As Decimal,  _
                    ByVal PrecioVC6 As Decimal,  _
                    ByVal PrecioVC5 As Decimal,  _
                    ByVal PrecioVC4 As Decimal,  _
                    ByVal PrecioVC3 As Decimal,  _
                    ByVal PrecioVC2 As Decimal,  _
                    ByVal PrecioVC1 As Decimal,  _
                    ByVal PorUC6 As Decimal,  _
                    ByVal PorUC5 As Decimal,  _
                    ByVal PorUC4 As Decimal,  _
                    ByVal PorUC3 As Decimal,  _
                    ByVal PorUC2 As Decimal,  _
                    ByVal PorUC1 As Decimal,  _
                    ByVal PrecioV6 As Decimal,  _
                    ByVal PorU6 As Decimal,  _
                    ByVal CodRefer2 As String,  _
                    ByVal CodRefer1 As String,  _
                    ByVal PValorComisIns As Decimal) As ProductosRow
            Dim rowProductosRow As ProductosRow = CType(Me.NewRow,ProductosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Estilo, CodClas, CodSClas, CodProv, CostoTeorico, CostoCompra, UM, PagaIsv, PorIsv, ProImg, PrecioV1, PrecioV2, PrecioV3, TipoProd, PorU1, PorU2, PorU3, ProdActivo, PCuentaIng1, PCuentaIng2, PCuentaIng3, PCuentaIng4, PCuentaCos1, PCuentaCos2, PCuentaCos3, PCuentaCos4, PCuentaInv1, PCuentaInv2, PCuentaInv3, PCuentaInv4, PMinima, PBonificable, PAplicablemerma, PEditarDesc, PESolObs, PEPorDsto, PPrinComanda, PPagIsconsumo, PPorIsConsumo, PPagPropina, PPrnComanda, PProNivelP, PPPrecioMasIsv, PPromoPorDst, PPromoFecFin, PPromoFecIni, PPCodMarca, PrecioV4, PorU4, PPDescriptivos, PPrincipiosActivos, PPNoUsarApps, PPNoUsarVenta, TipoPId, PCompleIde, PHabComplementos, Codigo_woo, PPesoBalanza, PPUrl_Img4, PPUrl_Img3, PPUrl_Img2, PPUrl_Img1, PPrintTicket, PPHorSincrono, PPFecSincrono, PPStaSincrono, PPNotas, PPFecVence, PPUFecVenta, PPUFecIngreso, PPFecCreado, PPPrecWoocomer, PPHabWoocomer, PPImg4_Url, PPImg3_Url, PPImg2_Url, PPImg1_Url, PEmpMaster, PEmp, PPLeerPesoLabel, PrecioMinimo, PrecioV5, PorU5, PFactorD, PCosDolar, PrecioVC6, PrecioVC5, PrecioVC4, PrecioVC3, PrecioVC2, PrecioVC1, PorUC6, PorUC5, PorUC4, PorUC3, PorUC2, PorUC1, PrecioV6, PorU6, CodRefer2, CodRefer1, PValorComisIns}
            rowProductosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProductosRow)
            Return rowProductosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCodigo(ByVal Codigo As String) As ProductosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ProductosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProductosDataTable = CType(MyBase.Clone,ProductosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProductosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnEstilo = MyBase.Columns("Estilo")
            Me.columnCodClas = MyBase.Columns("CodClas")
            Me.columnCodSClas = MyBase.Columns("CodSClas")
            Me.columnCodProv = MyBase.Columns("CodProv")
            Me.columnCostoTeorico = MyBase.Columns("CostoTeorico")
            Me.columnCostoCompra = MyBase.Columns("CostoCompra")
            Me.columnUM = MyBase.Columns("UM")
            Me.columnPagaIsv = MyBase.Columns("PagaIsv")
            Me.columnPorIsv = MyBase.Columns("PorIsv")
            Me.columnProImg = MyBase.Columns("ProImg")
            Me.columnPrecioV1 = MyBase.Columns("PrecioV1")
            Me.columnPrecioV2 = MyBase.Columns("PrecioV2")
            Me.columnPrecioV3 = MyBase.Columns("PrecioV3")
            Me.columnTipoProd = MyBase.Columns("TipoProd")
            Me.columnPorU1 = MyBase.Columns("PorU1")
            Me.columnPorU2 = MyBase.Columns("PorU2")
            Me.columnPorU3 = MyBase.Columns("PorU3")
            Me.columnProdActivo = MyBase.Columns("ProdActivo")
            Me.columnPCuentaIng1 = MyBase.Columns("PCuentaIng1")
            Me.columnPCuentaIng2 = MyBase.Columns("PCuentaIng2")
            Me.columnPCuentaIng3 = MyBase.Columns("PCuentaIng3")
            Me.columnPCuentaIng4 = MyBase.Columns("PCuentaIng4")
            Me.columnPCuentaCos1 = MyBase.Columns("PCuentaCos1")
            Me.columnPCuentaCos2 = MyBase.Columns("PCuentaCos2")
            Me.columnPCuentaCos3 = MyBase.Columns("PCuentaCos3")
            Me.columnPCuentaCos4 = MyBase.Columns("PCuentaCos4")
            Me.columnPCuentaInv1 = MyBase.Columns("PCuentaInv1")
            Me.columnPCuentaInv2 = MyBase.Columns("PCuentaInv2")
            Me.columnPCuentaInv3 = MyBase.Columns("PCuentaInv3")
            Me.columnPCuentaInv4 = MyBase.Columns("PCuentaInv4")
            Me.columnPMinima = MyBase.Columns("PMinima")
            Me.columnPBonificable = MyBase.Columns("PBonificable")
            Me.columnPAplicablemerma = MyBase.Columns("PAplicablemerma")
            Me.columnPEditarDesc = MyBase.Columns("PEditarDesc")
            Me.columnPESolObs = MyBase.Columns("PESolObs")
            Me.columnPEPorDsto = MyBase.Columns("PEPorDsto")
            Me.columnPPrinComanda = MyBase.Columns("PPrinComanda")
            Me.columnPPagIsconsumo = MyBase.Columns("PPagIsconsumo")
            Me.columnPPorIsConsumo = MyBase.Columns("PPorIsConsumo")
            Me.columnPPagPropina = MyBase.Columns("PPagPropina")
            Me.columnPPrnComanda = MyBase.Columns("PPrnComanda")
            Me.columnPProNivelP = MyBase.Columns("PProNivelP")
            Me.columnPPPrecioMasIsv = MyBase.Columns("PPPrecioMasIsv")
            Me.columnPPromoPorDst = MyBase.Columns("PPromoPorDst")
            Me.columnPPromoFecFin = MyBase.Columns("PPromoFecFin")
            Me.columnPPromoFecIni = MyBase.Columns("PPromoFecIni")
            Me.columnPPCodMarca = MyBase.Columns("PPCodMarca")
            Me.columnPrecioV4 = MyBase.Columns("PrecioV4")
            Me.columnPorU4 = MyBase.Columns("PorU4")
            Me.columnPPDescriptivos = MyBase.Columns("PPDescriptivos")
            Me.columnPPrincipiosActivos = MyBase.Columns("PPrincipiosActivos")
            Me.columnPPNoUsarApps = MyBase.Columns("PPNoUsarApps")
            Me.columnPPNoUsarVenta = MyBase.Columns("PPNoUsarVenta")
            Me.columnTipoPId = MyBase.Columns("TipoPId")
            Me.columnPCompleIde = MyBase.Columns("PCompleIde")
            Me.columnPHabComplementos = MyBase.Columns("PHabComplementos")
            Me.columnCodigo_woo = MyBase.Columns("Codigo_woo")
            Me.columnPPesoBalanza = MyBase.Columns("PPesoBalanza")
            Me.columnPPUrl_Img4 = MyBase.Columns("PPUrl_Img4")
            Me.columnPPUrl_Img3 = MyBase.Columns("PPUrl_Img3")
            Me.columnPPUrl_Img2 = MyBase.Columns("PPUrl_Img2")
            Me.columnPPUrl_Img1 = MyBase.Columns("PPUrl_Img1")
            Me.columnPPrintTicket = MyBase.Columns("PPrintTicket")
            Me.columnPPHorSincrono = MyBase.Columns("PPHorSincrono")
            Me.columnPPFecSincrono = MyBase.Columns("PPFecSincrono")
            Me.columnPPStaSincrono = MyBase.Columns("PPStaSincrono")
            Me.columnPPNotas = MyBase.Columns("PPNotas")
            Me.columnPPFecVence = MyBase.Columns("PPFecVence")
            Me.columnPPUFecVenta = MyBase.Columns("PPUFecVenta")
            Me.columnPPUFecIngreso = MyBase.Columns("PPUFecIngreso")
            Me.columnPPFecCreado = MyBase.Columns("PPFecCreado")
            Me.columnPPPrecWoocomer = MyBase.Columns("PPPrecWoocomer")
            Me.columnPPHabWoocomer = MyBase.Columns("PPHabWoocomer")
            Me.columnPPImg4_Url = MyBase.Columns("PPImg4_Url")
            Me.columnPPImg3_Url = MyBase.Columns("PPImg3_Url")
            Me.columnPPImg2_Url = MyBase.Columns("PPImg2_Url")
            Me.columnPPImg1_Url = MyBase.Columns("PPImg1_Url")
            Me.columnPEmpMaster = MyBase.Columns("PEmpMaster")
            Me.columnPEmp = MyBase.Columns("PEmp")
            Me.columnPPLeerPesoLabel = MyBase.Columns("PPLeerPesoLabel")
            Me.columnPrecioMinimo = MyBase.Columns("PrecioMinimo")
            Me.columnPrecioV5 = MyBase.Columns("PrecioV5")
            Me.columnPorU5 = MyBase.Columns("PorU5")
            Me.columnPFactorD = MyBase.Columns("PFactorD")
            Me.columnPCosDolar = MyBase.Columns("PCosDolar")
            Me.columnPrecioVC6 = MyBase.Columns("PrecioVC6")
            Me.columnPrecioVC5 = MyBase.Columns("PrecioVC5")
            Me.columnPrecioVC4 = MyBase.Columns("PrecioVC4")
            Me.columnPrecioVC3 = MyBase.Columns("PrecioVC3")
            Me.columnPrecioVC2 = MyBase.Columns("PrecioVC2")
            Me.columnPrecioVC1 = MyBase.Columns("PrecioVC1")
            Me.columnPorUC6 = MyBase.Columns("PorUC6")
            Me.columnPorUC5 = MyBase.Columns("PorUC5")
            Me.columnPorUC4 = MyBase.Columns("PorUC4")
            Me.columnPorUC3 = MyBase.Columns("PorUC3")
            Me.columnPorUC2 = MyBase.Columns("PorUC2")
            Me.columnPorUC1 = MyBase.Columns("PorUC1")
            Me.columnPrecioV6 = MyBase.Columns("PrecioV6")
            Me.columnPorU6 = MyBase.Columns("PorU6")
            Me.columnCodRefer2 = MyBase.Columns("CodRefer2")
            Me.columnCodRefer1 = MyBase.Columns("CodRefer1")
            Me.columnPValorComisIns = MyBase.Columns("PValorComisIns")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnEstilo = New Global.System.Data.DataColumn("Estilo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstilo)
            Me.columnCodClas = New Global.System.Data.DataColumn("CodClas", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodClas)
            Me.columnCodSClas = New Global.System.Data.DataColumn("CodSClas", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSClas)
            Me.columnCodProv = New Global.System.Data.DataColumn("CodProv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodProv)
            Me.columnCostoTeorico = New Global.System.Data.DataColumn("CostoTeorico", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostoTeorico)
            Me.columnCostoCompra = New Global.System.Data.DataColumn("CostoCompra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostoCompra)
            Me.columnUM = New Global.System.Data.DataColumn("UM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM)
            Me.columnPagaIsv = New Global.System.Data.DataColumn("PagaIsv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagaIsv)
            Me.columnPorIsv = New Global.System.Data.DataColumn("PorIsv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorIsv)
            Me.columnProImg = New Global.System.Data.DataColumn("ProImg", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProImg)
            Me.columnPrecioV1 = New Global.System.Data.DataColumn("PrecioV1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioV1)
            Me.columnPrecioV2 = New Global.System.Data.DataColumn("PrecioV2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioV2)
            Me.columnPrecioV3 = New Global.System.Data.DataColumn("PrecioV3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioV3)
            Me.columnTipoProd = New Global.System.Data.DataColumn("TipoProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProd)
            Me.columnPorU1 = New Global.System.Data.DataColumn("PorU1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorU1)
            Me.columnPorU2 = New Global.System.Data.DataColumn("PorU2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorU2)
            Me.columnPorU3 = New Global.System.Data.DataColumn("PorU3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorU3)
            Me.columnProdActivo = New Global.System.Data.DataColumn("ProdActivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdActivo)
            Me.columnPCuentaIng1 = New Global.System.Data.DataColumn("PCuentaIng1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCuentaIng1)
            Me.columnPCuentaIng2 = New Global.System.Data.DataColumn("PCuentaIng2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCuentaIng2)
            Me.columnPCuentaIng3 = New Global.System.Data.DataColumn("PCuentaIng3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCuentaIng3)
            Me.columnPCuentaIng4 = New Global.System.Data.DataColumn("PCuentaIng4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCuentaIng4)
            Me.columnPCuentaCos1 = New Global.System.Data.DataColumn("PCuentaCos1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCuentaCos1)
            Me.columnPCuentaCos2 = New Global.System.Data.DataColumn("PCuentaCos2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCuentaCos2)
            Me.columnPCuentaCos3 = New Global.System.Data.DataColumn("PCuentaCos3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCuentaCos3)
            Me.columnPCuentaCos4 = New Global.System.Data.DataColumn("PCuentaCos4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCuentaCos4)
            Me.columnPCuentaInv1 = New Global.System.Data.DataColumn("PCuentaInv1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCuentaInv1)
            Me.columnPCuentaInv2 = New Global.System.Data.DataColumn("PCuentaInv2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCuentaInv2)
            Me.columnPCuentaInv3 = New Global.System.Data.DataColumn("PCuentaInv3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCuentaInv3)
            Me.columnPCuentaInv4 = New Global.System.Data.DataColumn("PCuentaInv4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCuentaInv4)
            Me.columnPMinima = New Global.System.Data.DataColumn("PMinima", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMinima)
            Me.columnPBonificable = New Global.System.Data.DataColumn("PBonificable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBonificable)
            Me.columnPAplicablemerma = New Global.System.Data.DataColumn("PAplicablemerma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAplicablemerma)
            Me.columnPEditarDesc = New Global.System.Data.DataColumn("PEditarDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEditarDesc)
            Me.columnPESolObs = New Global.System.Data.DataColumn("PESolObs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESolObs)
            Me.columnPEPorDsto = New Global.System.Data.DataColumn("PEPorDsto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEPorDsto)
            Me.columnPPrinComanda = New Global.System.Data.DataColumn("PPrinComanda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrinComanda)
            Me.columnPPagIsconsumo = New Global.System.Data.DataColumn("PPagIsconsumo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPagIsconsumo)
            Me.columnPPorIsConsumo = New Global.System.Data.DataColumn("PPorIsConsumo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPorIsConsumo)
            Me.columnPPagPropina = New Global.System.Data.DataColumn("PPagPropina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPagPropina)
            Me.columnPPrnComanda = New Global.System.Data.DataColumn("PPrnComanda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrnComanda)
            Me.columnPProNivelP = New Global.System.Data.DataColumn("PProNivelP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPProNivelP)
            Me.columnPPPrecioMasIsv = New Global.System.Data.DataColumn("PPPrecioMasIsv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPPrecioMasIsv)
            Me.columnPPromoPorDst = New Global.System.Data.DataColumn("PPromoPorDst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPromoPorDst)
            Me.columnPPromoFecFin = New Global.System.Data.DataColumn("PPromoFecFin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPromoFecFin)
            Me.columnPPromoFecIni = New Global.System.Data.DataColumn("PPromoFecIni", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPromoFecIni)
            Me.columnPPCodMarca = New Global.System.Data.DataColumn("PPCodMarca", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPCodMarca)
            Me.columnPrecioV4 = New Global.System.Data.DataColumn("PrecioV4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioV4)
            Me.columnPorU4 = New Global.System.Data.DataColumn("PorU4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorU4)
            Me.columnPPDescriptivos = New Global.System.Data.DataColumn("PPDescriptivos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPDescriptivos)
            Me.columnPPrincipiosActivos = New Global.System.Data.DataColumn("PPrincipiosActivos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrincipiosActivos)
            Me.columnPPNoUsarApps = New Global.System.Data.DataColumn("PPNoUsarApps", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPNoUsarApps)
            Me.columnPPNoUsarVenta = New Global.System.Data.DataColumn("PPNoUsarVenta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPNoUsarVenta)
            Me.columnTipoPId = New Global.System.Data.DataColumn("TipoPId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPId)
            Me.columnPCompleIde = New Global.System.Data.DataColumn("PCompleIde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCompleIde)
            Me.columnPHabComplementos = New Global.System.Data.DataColumn("PHabComplementos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHabComplementos)
            Me.columnCodigo_woo = New Global.System.Data.DataColumn("Codigo_woo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_woo)
            Me.columnPPesoBalanza = New Global.System.Data.DataColumn("PPesoBalanza", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPesoBalanza)
            Me.columnPPUrl_Img4 = New Global.System.Data.DataColumn("PPUrl_Img4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPUrl_Img4)
            Me.columnPPUrl_Img3 = New Global.System.Data.DataColumn("PPUrl_Img3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPUrl_Img3)
            Me.columnPPUrl_Img2 = New Global.System.Data.DataColumn("PPUrl_Img2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPUrl_Img2)
            Me.columnPPUrl_Img1 = New Global.System.Data.DataColumn("PPUrl_Img1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPUrl_Img1)
            Me.columnPPrintTicket = New Global.System.Data.DataColumn("PPrintTicket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrintTicket)
            Me.columnPPHorSincrono = New Global.System.Data.DataColumn("PPHorSincrono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPHorSincrono)
            Me.columnPPFecSincrono = New Global.System.Data.DataColumn("PPFecSincrono", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPFecSincrono)
            Me.columnPPStaSincrono = New Global.System.Data.DataColumn("PPStaSincrono", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPStaSincrono)
            Me.columnPPNotas = New Global.System.Data.DataColumn("PPNotas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPNotas)
            Me.columnPPFecVence = New Global.System.Data.DataColumn("PPFecVence", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPFecVence)
            Me.columnPPUFecVenta = New Global.System.Data.DataColumn("PPUFecVenta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPUFecVenta)
            Me.columnPPUFecIngreso = New Global.System.Data.DataColumn("PPUFecIngreso", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPUFecIngreso)
            Me.columnPPFecCreado = New Global.System.Data.DataColumn("PPFecCreado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPFecCreado)
            Me.columnPPPrecWoocomer = New Global.System.Data.DataColumn("PPPrecWoocomer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPPrecWoocomer)
            Me.columnPPHabWoocomer = New Global.System.Data.DataColumn("PPHabWoocomer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPHabWoocomer)
            Me.columnPPImg4_Url = New Global.System.Data.DataColumn("PPImg4_Url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPImg4_Url)
            Me.columnPPImg3_Url = New Global.System.Data.DataColumn("PPImg3_Url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPImg3_Url)
            Me.columnPPImg2_Url = New Global.System.Data.DataColumn("PPImg2_Url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPImg2_Url)
            Me.columnPPImg1_Url = New Global.System.Data.DataColumn("PPImg1_Url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPImg1_Url)
            Me.columnPEmpMaster = New Global.System.Data.DataColumn("PEmpMaster", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEmpMaster)
            Me.columnPEmp = New Global.System.Data.DataColumn("PEmp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEmp)
            Me.columnPPLeerPesoLabel = New Global.System.Data.DataColumn("PPLeerPesoLabel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPLeerPesoLabel)
            Me.columnPrecioMinimo = New Global.System.Data.DataColumn("PrecioMinimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioMinimo)
            Me.columnPrecioV5 = New Global.System.Data.DataColumn("PrecioV5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioV5)
            Me.columnPorU5 = New Global.System.Data.DataColumn("PorU5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorU5)
            Me.columnPFactorD = New Global.System.Data.DataColumn("PFactorD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFactorD)
            Me.columnPCosDolar = New Global.System.Data.DataColumn("PCosDolar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCosDolar)
            Me.columnPrecioVC6 = New Global.System.Data.DataColumn("PrecioVC6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioVC6)
            Me.columnPrecioVC5 = New Global.System.Data.DataColumn("PrecioVC5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioVC5)
            Me.columnPrecioVC4 = New Global.System.Data.DataColumn("PrecioVC4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioVC4)
            Me.columnPrecioVC3 = New Global.System.Data.DataColumn("PrecioVC3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioVC3)
            Me.columnPrecioVC2 = New Global.System.Data.DataColumn("PrecioVC2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioVC2)
            Me.columnPrecioVC1 = New Global.System.Data.DataColumn("PrecioVC1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioVC1)
            Me.columnPorUC6 = New Global.System.Data.DataColumn("PorUC6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorUC6)
            Me.columnPorUC5 = New Global.System.Data.DataColumn("PorUC5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorUC5)
            Me.columnPorUC4 = New Global.System.Data.DataColumn("PorUC4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorUC4)
            Me.columnPorUC3 = New Global.System.Data.DataColumn("PorUC3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorUC3)
            Me.columnPorUC2 = New Global.System.Data.DataColumn("PorUC2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorUC2)
            Me.columnPorUC1 = New Global.System.Data.DataColumn("PorUC1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorUC1)
            Me.columnPrecioV6 = New Global.System.Data.DataColumn("PrecioV6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioV6)
            Me.columnPorU6 = New Global.System.Data.DataColumn("PorU6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorU6)
            Me.columnCodRefer2 = New Global.System.Data.DataColumn("CodRefer2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodRefer2)
            Me.columnCodRefer1 = New Global.System.Data.DataColumn("CodRefer1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodRefer1)
            Me.columnPValorComisIns = New Global.System.Data.DataColumn("PValorComisIns", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPValorComisIns)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnCodigo.MaxLength = 15
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 200
            Me.columnEstilo.AllowDBNull = false
            Me.columnEstilo.MaxLength = 40
            Me.columnCodClas.AllowDBNull = false
            Me.columnCodSClas.AllowDBNull = false
            Me.columnCodProv.AllowDBNull = false
            Me.columnCostoTeorico.AllowDBNull = false
            Me.columnCostoCompra.AllowDBNull = false
            Me.columnUM.AllowDBNull = false
            Me.columnUM.MaxLength = 3
            Me.columnPagaIsv.AllowDBNull = false
            Me.columnPagaIsv.MaxLength = 1
            Me.columnPorIsv.AllowDBNull = false
            Me.columnPrecioV1.AllowDBNull = false
            Me.columnPrecioV2.AllowDBNull = false
            Me.columnPrecioV3.AllowDBNull = false
            Me.columnTipoProd.AllowDBNull = false
            Me.columnTipoProd.MaxLength = 1
            Me.columnPorU1.AllowDBNull = false
            Me.columnPorU2.AllowDBNull = false
            Me.columnPorU3.AllowDBNull = false
            Me.columnProdActivo.AllowDBNull = false
            Me.columnProdActivo.MaxLength = 1
            Me.columnPCuentaIng1.AllowDBNull = false
            Me.columnPCuentaIng2.AllowDBNull = false
            Me.columnPCuentaIng3.AllowDBNull = false
            Me.columnPCuentaIng4.AllowDBNull = false
            Me.columnPCuentaCos1.AllowDBNull = false
            Me.columnPCuentaCos2.AllowDBNull = false
            Me.columnPCuentaCos3.AllowDBNull = false
            Me.columnPCuentaCos4.AllowDBNull = false
            Me.columnPCuentaInv1.AllowDBNull = false
            Me.columnPCuentaInv2.AllowDBNull = false
            Me.columnPCuentaInv3.AllowDBNull = false
            Me.columnPCuentaInv4.AllowDBNull = false
            Me.columnPMinima.AllowDBNull = false
            Me.columnPAplicablemerma.MaxLength = 1
            Me.columnPEditarDesc.MaxLength = 1
            Me.columnPESolObs.MaxLength = 1
            Me.columnPPrnComanda.MaxLength = 1
            Me.columnPPDescriptivos.MaxLength = 2147483647
            Me.columnPPrincipiosActivos.MaxLength = 1200
            Me.columnPPUrl_Img4.MaxLength = 1000
            Me.columnPPUrl_Img3.MaxLength = 1000
            Me.columnPPUrl_Img2.MaxLength = 1000
            Me.columnPPUrl_Img1.MaxLength = 1000
            Me.columnPPHorSincrono.MaxLength = 8
            Me.columnPPNotas.MaxLength = 2147483647
            Me.columnPPImg4_Url.MaxLength = 1000
            Me.columnPPImg3_Url.MaxLength = 1000
            Me.columnPPImg2_Url.MaxLength = 1000
            Me.columnPPImg1_Url.MaxLength = 1000
            Me.columnCodRefer2.MaxLength = 40
            Me.columnCodRefer1.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewProductosRow() As ProductosRow
            Return CType(Me.NewRow,ProductosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProductosRowChangedEvent) Is Nothing) Then
                RaiseEvent ProductosRowChanged(Me, New ProductosRowChangeEvent(CType(e.Row,ProductosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProductosRowChangingEvent) Is Nothing) Then
                RaiseEvent ProductosRowChanging(Me, New ProductosRowChangeEvent(CType(e.Row,ProductosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProductosRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProductosRowDeleted(Me, New ProductosRowChangeEvent(CType(e.Row,ProductosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProductosRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProductosRowDeleting(Me, New ProductosRowChangeEvent(CType(e.Row,ProductosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveProductosRow(ByVal row As ProductosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet = New DataSet()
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
            attribute2.FixedValue = "ProductosDataTable"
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
