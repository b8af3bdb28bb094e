Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaeViewTransaccionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaeViewTransaccionesRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MaeViewTransaccionesRowDeleting As MaeViewTransaccionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MaeViewTransaccionesRowDeleted As MaeViewTransaccionesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddMaeViewTransaccionesRow(ByVal row As MaeViewTransaccionesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddMaeViewTransaccionesRow(ByVal TipDoc As String, ByVal Codigo As String, ByVal TrCant As Decimal, ByVal TrPrecio As Decimal, ByVal TrTotal As Decimal, ByVal TrDesProd As String, ByVal TrFecDoc As Date, ByVal CodClie As Decimal, ByVal TrNamClie As String, ByVal NumeroDoc As Decimal, ByVal ProImg() As Byte, ByVal Factura As String) As MaeViewTransaccionesRow
            Dim rowMaeViewTransaccionesRow As MaeViewTransaccionesRow = CType(Me.NewRow,MaeViewTransaccionesRow)
            Dim columnValuesArray() As Object = New Object() {TipDoc, Codigo, TrCant, TrPrecio, TrTotal, TrDesProd, TrFecDoc, CodClie, TrNamClie, NumeroDoc, ProImg, Factura}
            rowMaeViewTransaccionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMaeViewTransaccionesRow)
            Return rowMaeViewTransaccionesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MaeViewTransaccionesDataTable = CType(MyBase.Clone,MaeViewTransaccionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MaeViewTransaccionesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTipDoc = MyBase.Columns("TipDoc")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTrCant = MyBase.Columns("TrCant")
            Me.columnTrPrecio = MyBase.Columns("TrPrecio")
            Me.columnTrTotal = MyBase.Columns("TrTotal")
            Me.columnTrDesProd = MyBase.Columns("TrDesProd")
            Me.columnTrFecDoc = MyBase.Columns("TrFecDoc")
            Me.columnCodClie = MyBase.Columns("CodClie")
            Me.columnTrNamClie = MyBase.Columns("TrNamClie")
            Me.columnNumeroDoc = MyBase.Columns("NumeroDoc")
            Me.columnProImg = MyBase.Columns("ProImg")
            Me.columnFactura = MyBase.Columns("Factura")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTipDoc = New Global.System.Data.DataColumn("TipDoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipDoc)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTrCant = New Global.System.Data.DataColumn("TrCant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrCant)
            Me.columnTrPrecio = New Global.System.Data.DataColumn("TrPrecio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrPrecio)
            Me.columnTrTotal = New Global.System.Data.DataColumn("TrTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrTotal)
            Me.columnTrDesProd = New Global.System.Data.DataColumn("TrDesProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrDesProd)
            Me.columnTrFecDoc = New Global.System.Data.DataColumn("TrFecDoc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrFecDoc)
            Me.columnCodClie = New Global.System.Data.DataColumn("CodClie", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodClie)
            Me.columnTrNamClie = New Global.System.Data.DataColumn("TrNamClie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrNamClie)
            Me.columnNumeroDoc = New Global.System.Data.DataColumn("NumeroDoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDoc)
            Me.columnProImg = New Global.System.Data.DataColumn("ProImg", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProImg)
            Me.columnFactura = New Global.System.Data.DataColumn("Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura)
            Me.columnTipDoc.AllowDBNull = false
            Me.columnTipDoc.MaxLength = 3
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.MaxLength = 15
            Me.columnTrPrecio.AllowDBNull = false
            Me.columnTrTotal.AllowDBNull = false
            Me.columnTrDesProd.MaxLength = 200
            Me.columnTrFecDoc.AllowDBNull = false
            Me.columnCodClie.AllowDBNull = false
            Me.columnTrNamClie.AllowDBNull = false
            Me.columnTrNamClie.MaxLength = 200
            Me.columnNumeroDoc.AllowDBNull = false
            Me.columnFactura.ReadOnly = true
            Me.columnFactura.MaxLength = 70
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewMaeViewTransaccionesRow() As MaeViewTransaccionesRow
            Return CType(Me.NewRow,MaeViewTransaccionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MaeViewTransaccionesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaeViewTransaccionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MaeViewTransaccionesRowChanged(Me, New MaeViewTransaccionesRowChangeEvent(CType(e.Row,MaeViewTransaccionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MaeViewTransaccionesRowChanging(Me, New MaeViewTransaccionesRowChangeEvent(CType(e.Row,MaeViewTransaccionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MaeViewTransaccionesRowDeleted(Me, New MaeViewTransaccionesRowChangeEvent(CType(e.Row,MaeViewTransaccionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MaeViewTransaccionesRowDeleting(Me, New MaeViewTransaccionesRowChangeEvent(CType(e.Row,MaeViewTransaccionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveMaeViewTransaccionesRow(ByVal row As MaeViewTransaccionesRow)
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
            attribute2.FixedValue = "MaeViewTransaccionesDataTable"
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
        
    End Class
    
End Class
