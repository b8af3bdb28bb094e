Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PedidoenEsperaDetDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidoenEsperaDetRow)
        
        Private columnPedidoId As Global.System.Data.DataColumn
        
        Private columnPedNoLin As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnBodCod As Global.System.Data.DataColumn
        
        Private columnPedCantidad As Global.System.Data.DataColumn
        
        Private columnPedBonificado As Global.System.Data.DataColumn
        
        Private columnPedPrecio As Global.System.Data.DataColumn
        
        Private columnPedSubTotal As Global.System.Data.DataColumn
        
        Private columnPedDstTotal As Global.System.Data.DataColumn
        
        Private columnPedIsvTotal As Global.System.Data.DataColumn
        
        Private columnPedGravTotal As Global.System.Data.DataColumn
        
        Private columnPedExenTotal As Global.System.Data.DataColumn
        
        Private columnPedNeto As Global.System.Data.DataColumn
        
        Private columnPedPagIsv As Global.System.Data.DataColumn
        
        Private columnPedPorIsv As Global.System.Data.DataColumn
        
        Private columnPedPorDsto As Global.System.Data.DataColumn
        
        Private columnPedObs As Global.System.Data.DataColumn
        
        Private columnPedExonerado As Global.System.Data.DataColumn
        
        Private columnPedYaImpreso As Global.System.Data.DataColumn
        
        Private columnPedDesProd As Global.System.Data.DataColumn
        
        Private columnPedPagIC As Global.System.Data.DataColumn
        
        Private columnPedPorIC As Global.System.Data.DataColumn
        
        Private columnPedImptC As Global.System.Data.DataColumn
        
        Private columnPedPagPropina As Global.System.Data.DataColumn
        
        Private columnPedPorPropina As Global.System.Data.DataColumn
        
        Private columnPedTotPropina As Global.System.Data.DataColumn
        
        Private columnPedTipoVenta As Global.System.Data.DataColumn
        
        Private columnPedPrecioSin As Global.System.Data.DataColumn
        
        Private columnCodigoCIde As Global.System.Data.DataColumn
        
        Private columnPedLinR As Global.System.Data.DataColumn
        
        Private columnPedCheckC As Global.System.Data.DataColumn
        
        Private columnPedHoraEntregado As Global.System.Data.DataColumn
        
        Private columnPedEntregado As Global.System.Data.DataColumn
        
        Private columnPedValCuarta As Global.System.Data.DataColumn
        
        Private columnPedValTercera As Global.System.Data.DataColumn
        
        Private columnPedPorCuarta As Global.System.Data.DataColumn
        
        Private columnPedPorTercera As Global.System.Data.DataColumn
        
        Private columnPedCantPedir As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PedidoenEsperaDet"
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
        Public ReadOnly Property PedidoIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedNoLinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedNoLin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BodCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBodCod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedBonificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedBonificado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedSubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedDstTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedDstTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedIsvTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedIsvTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedGravTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedGravTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedExenTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedExenTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedNetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedNeto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedPagIsvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedPagIsv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedPorIsvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedPorIsv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedPorDstoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedPorDsto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedObsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedObs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedExoneradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedExonerado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedYaImpresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedYaImpreso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedDesProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedDesProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedPagICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedPagIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedPorICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedPorIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedImptCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedImptC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedPagPropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedPagPropina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedPorPropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedPorPropina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedTotPropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedTotPropina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedTipoVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedTipoVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedPrecioSinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedPrecioSin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoCIdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCIde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedLinRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedLinR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedCheckCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedCheckC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedHoraEntregadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedHoraEntregado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedEntregadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedEntregado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedValCuartaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedValCuarta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedValTerceraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedValTercera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedPorCuartaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedPorCuarta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedPorTerceraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedPorTercera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedCantPedirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedCantPedir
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As PedidoenEsperaDetRow
            Get
                Return CType(Me.Rows(index),PedidoenEsperaDetRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PedidoenEsperaDetRowChanging As PedidoenEsperaDetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PedidoenEsperaDetRowChanged As PedidoenEsperaDetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PedidoenEsperaDetRowDeleting As PedidoenEsperaDetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PedidoenEsperaDetRowDeleted As PedidoenEsperaDetRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPedidoenEsperaDetRow(ByVal row As PedidoenEsperaDetRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPedidoenEsperaDetRow( _
                    ByVal PedidoId As Decimal,  _
                    ByVal PedNoLin As Integer,  _
                    ByVal Codigo As String,  _
                    ByVal BodCod As Short,  _
                    ByVal PedCantidad As Decimal,  _
                    ByVal PedBonificado As Decimal,  _
                    ByVal PedPrecio As Decimal,  _
                    ByVal PedSubTotal As Decimal,  _
                    ByVal PedDstTotal As Decimal,  _
                    ByVal PedIsvTotal As Decimal,  _
                    ByVal PedGravTotal As Decimal,  _
                    ByVal PedExenTotal As Decimal,  _
                    ByVal PedNeto As Decimal,  _
                    ByVal PedPagIsv As String,  _
                    ByVal PedPorIsv As Decimal,  _
                    ByVal PedPorDsto As Decimal,  _
                    ByVal PedObs As String,  _
                    ByVal PedExonerado As String,  _
                    ByVal PedYaImpreso As String,  _
                    ByVal PedDesProd As String,  _
                    ByVal PedPagIC As String,  _
                    ByVal PedPorIC As Decimal,  _
                    ByVal PedImptC As Decimal,  _
                    ByVal PedPagPropina As Boolean,  _
                    ByVal PedPorPropina As Decimal,  _
                    ByVal PedTotPropina As Decimal,  _
                    ByVal PedTipoVenta As String,  _
                    ByVal PedPrecioSin As Decimal,  _
                    ByVal CodigoCIde As String,  _
                    ByVal PedLinR As Short,  _
                    ByVal PedCheckC As Boolean,  _
                    ByVal PedHoraEntregado As String,  _
                    ByVal PedEntregado As Boolean,  _
                    ByVal PedValCuarta As Decimal,  _
                    ByVal PedValTercera As Decimal,  _
                    ByVal PedPorCuarta As Decimal,  _
                    ByVal PedPorTercera As Decimal,  _
                    ByVal PedCantPedir As Decimal) As PedidoenEsperaDetRow
            Dim rowPedidoenEsperaDetRow As PedidoenEsperaDetRow = CType(Me.NewRow,PedidoenEsperaDetRow)
            Dim columnValuesArray() As Object = New Object() {PedidoId, PedNoLin, Codigo, BodCod, PedCantidad, PedBonificado, PedPrecio, PedSubTotal, PedDstTotal, PedIsvTotal, PedGravTotal, PedExenTotal, PedNeto, PedPagIsv, PedPorIsv, PedPorDsto, PedObs, PedExonerado, PedYaImpreso, PedDesProd, PedPagIC, PedPorIC, PedImptC, PedPagPropina, PedPorPropina, PedTotPropina, PedTipoVenta, PedPrecioSin, CodigoCIde, PedLinR, PedCheckC, PedHoraEntregado, PedEntregado, PedValCuarta, PedValTercera, PedPorCuarta, PedPorTercera, PedCantPedir}
            rowPedidoenEsperaDetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPedidoenEsperaDetRow)
            Return rowPedidoenEsperaDetRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPedidoIdPedNoLin(ByVal PedidoId As Decimal, ByVal PedNoLin As Integer) As PedidoenEsperaDetRow
            Return CType(Me.Rows.Find(New Object() {PedidoId, PedNoLin}),PedidoenEsperaDetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PedidoenEsperaDetDataTable = CType(MyBase.Clone,PedidoenEsperaDetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PedidoenEsperaDetDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPedidoId = MyBase.Columns("PedidoId")
            Me.columnPedNoLin = MyBase.Columns("PedNoLin")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnBodCod = MyBase.Columns("BodCod")
            Me.columnPedCantidad = MyBase.Columns("PedCantidad")
            Me.columnPedBonificado = MyBase.Columns("PedBonificado")
            Me.columnPedPrecio = MyBase.Columns("PedPrecio")
            Me.columnPedSubTotal = MyBase.Columns("PedSubTotal")
            Me.columnPedDstTotal = MyBase.Columns("PedDstTotal")
            Me.columnPedIsvTotal = MyBase.Columns("PedIsvTotal")
            Me.columnPedGravTotal = MyBase.Columns("PedGravTotal")
            Me.columnPedExenTotal = MyBase.Columns("PedExenTotal")
            Me.columnPedNeto = MyBase.Columns("PedNeto")
            Me.columnPedPagIsv = MyBase.Columns("PedPagIsv")
            Me.columnPedPorIsv = MyBase.Columns("PedPorIsv")
            Me.columnPedPorDsto = MyBase.Columns("PedPorDsto")
            Me.columnPedObs = MyBase.Columns("PedObs")
            Me.columnPedExonerado = MyBase.Columns("PedExonerado")
            Me.columnPedYaImpreso = MyBase.Columns("PedYaImpreso")
            Me.columnPedDesProd = MyBase.Columns("PedDesProd")
            Me.columnPedPagIC = MyBase.Columns("PedPagIC")
            Me.columnPedPorIC = MyBase.Columns("PedPorIC")
            Me.columnPedImptC = MyBase.Columns("PedImptC")
            Me.columnPedPagPropina = MyBase.Columns("PedPagPropina")
            Me.columnPedPorPropina = MyBase.Columns("PedPorPropina")
            Me.columnPedTotPropina = MyBase.Columns("PedTotPropina")
            Me.columnPedTipoVenta = MyBase.Columns("PedTipoVenta")
            Me.columnPedPrecioSin = MyBase.Columns("PedPrecioSin")
            Me.columnCodigoCIde = MyBase.Columns("CodigoCIde")
            Me.columnPedLinR = MyBase.Columns("PedLinR")
            Me.columnPedCheckC = MyBase.Columns("PedCheckC")
            Me.columnPedHoraEntregado = MyBase.Columns("PedHoraEntregado")
            Me.columnPedEntregado = MyBase.Columns("PedEntregado")
            Me.columnPedValCuarta = MyBase.Columns("PedValCuarta")
            Me.columnPedValTercera = MyBase.Columns("PedValTercera")
            Me.columnPedPorCuarta = MyBase.Columns("PedPorCuarta")
            Me.columnPedPorTercera = MyBase.Columns("PedPorTercera")
            Me.columnPedCantPedir = MyBase.Columns("PedCantPedir")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPedidoId = New Global.System.Data.DataColumn("PedidoId", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoId)
            Me.columnPedNoLin = New Global.System.Data.DataColumn("PedNoLin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedNoLin)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnBodCod = New Global.System.Data.DataColumn("BodCod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBodCod)
            Me.columnPedCantidad = New Global.System.Data.DataColumn("PedCantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedCantidad)
            Me.columnPedBonificado = New Global.System.Data.DataColumn("PedBonificado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedBonificado)
            Me.columnPedPrecio = New Global.System.Data.DataColumn("PedPrecio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedPrecio)
            Me.columnPedSubTotal = New Global.System.Data.DataColumn("PedSubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedSubTotal)
            Me.columnPedDstTotal = New Global.System.Data.DataColumn("PedDstTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedDstTotal)
            Me.columnPedIsvTotal = New Global.System.Data.DataColumn("PedIsvTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedIsvTotal)
            Me.columnPedGravTotal = New Global.System.Data.DataColumn("PedGravTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedGravTotal)
            Me.columnPedExenTotal = New Global.System.Data.DataColumn("PedExenTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedExenTotal)
            Me.columnPedNeto = New Global.System.Data.DataColumn("PedNeto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedNeto)
            Me.columnPedPagIsv = New Global.System.Data.DataColumn("PedPagIsv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedPagIsv)
            Me.columnPedPorIsv = New Global.System.Data.DataColumn("PedPorIsv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedPorIsv)
            Me.columnPedPorDsto = New Global.System.Data.DataColumn("PedPorDsto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedPorDsto)
            Me.columnPedObs = New Global.System.Data.DataColumn("PedObs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedObs)
            Me.columnPedExonerado = New Global.System.Data.DataColumn("PedExonerado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedExonerado)
            Me.columnPedYaImpreso = New Global.System.Data.DataColumn("PedYaImpreso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedYaImpreso)
            Me.columnPedDesProd = New Global.System.Data.DataColumn("PedDesProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedDesProd)
            Me.columnPedPagIC = New Global.System.Data.DataColumn("PedPagIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedPagIC)
            Me.columnPedPorIC = New Global.System.Data.DataColumn("PedPorIC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedPorIC)
            Me.columnPedImptC = New Global.System.Data.DataColumn("PedImptC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedImptC)
            Me.columnPedPagPropina = New Global.System.Data.DataColumn("PedPagPropina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedPagPropina)
            Me.columnPedPorPropina = New Global.System.Data.DataColumn("PedPorPropina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedPorPropina)
            Me.columnPedTotPropina = New Global.System.Data.DataColumn("PedTotPropina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedTotPropina)
            Me.columnPedTipoVenta = New Global.System.Data.DataColumn("PedTipoVenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedTipoVenta)
            Me.columnPedPrecioSin = New Global.System.Data.DataColumn("PedPrecioSin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedPrecioSin)
            Me.columnCodigoCIde = New Global.System.Data.DataColumn("CodigoCIde", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCIde)
            Me.columnPedLinR = New Global.System.Data.DataColumn("PedLinR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedLinR)
            Me.columnPedCheckC = New Global.System.Data.DataColumn("PedCheckC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedCheckC)
            Me.columnPedHoraEntregado = New Global.System.Data.DataColumn("PedHoraEntregado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedHoraEntregado)
            Me.columnPedEntregado = New Global.System.Data.DataColumn("PedEntregado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedEntregado)
            Me.columnPedValCuarta = New Global.System.Data.DataColumn("PedValCuarta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedValCuarta)
            Me.columnPedValTercera = New Global.System.Data.DataColumn("PedValTercera", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedValTercera)
            Me.columnPedPorCuarta = New Global.System.Data.DataColumn("PedPorCuarta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedPorCuarta)
            Me.columnPedPorTercera = New Global.System.Data.DataColumn("PedPorTercera", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedPorTercera)
            Me.columnPedCantPedir = New Global.System.Data.DataColumn("PedCantPedir", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedCantPedir)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPedidoId, Me.columnPedNoLin}, true))
            Me.columnPedidoId.AllowDBNull = false
            Me.columnPedNoLin.AllowDBNull = false
            Me.columnCodigo.MaxLength = 15
            Me.columnPedPagIsv.MaxLength = 1
            Me.columnPedObs.MaxLength = 2147483647
            Me.columnPedExonerado.MaxLength = 1
            Me.columnPedYaImpreso.MaxLength = 1
            Me.columnPedDesProd.MaxLength = 200
            Me.columnPedPagIC.MaxLength = 1
            Me.columnPedTipoVenta.MaxLength = 3
            Me.columnCodigoCIde.MaxLength = 15
            Me.columnPedHoraEntregado.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPedidoenEsperaDetRow() As PedidoenEsperaDetRow
            Return CType(Me.NewRow,PedidoenEsperaDetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PedidoenEsperaDetRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PedidoenEsperaDetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PedidoenEsperaDetRowChangedEvent) Is Nothing) Then
                RaiseEvent PedidoenEsperaDetRowChanged(Me, New PedidoenEsperaDetRowChangeEvent(CType(e.Row,PedidoenEsperaDetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PedidoenEsperaDetRowChangingEvent) Is Nothing) Then
                RaiseEvent PedidoenEsperaDetRowChanging(Me, New PedidoenEsperaDetRowChangeEvent(CType(e.Row,PedidoenEsperaDetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PedidoenEsperaDetRowDeletedEvent) Is Nothing) Then
                RaiseEvent PedidoenEsperaDetRowDeleted(Me, New PedidoenEsperaDetRowChangeEvent(CType(e.Row,PedidoenEsperaDetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PedidoenEsperaDetRowDeletingEvent) Is Nothing) Then
                RaiseEvent PedidoenEsperaDetRowDeleting(Me, New PedidoenEsperaDetRowChangeEvent(CType(e.Row,PedidoenEsperaDetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePedidoenEsperaDetRow(ByVal row As PedidoenEsperaDetRow)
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
            attribute2.FixedValue = "PedidoenEsperaDetDataTable"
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
