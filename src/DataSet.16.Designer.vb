Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaeViewTransaccionesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaeViewTransacciones = CType(Me.Table,MaeViewTransaccionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipDoc() As String
            Get
                Return CType(Me(Me.tableMaeViewTransacciones.TipDocColumn),String)
            End Get
            Set
                Me(Me.tableMaeViewTransacciones.TipDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableMaeViewTransacciones.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableMaeViewTransacciones.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrCant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaeViewTransacciones.TrCantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrCant' in table 'MaeViewTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaeViewTransacciones.TrCantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrPrecio() As Decimal
            Get
                Return CType(Me(Me.tableMaeViewTransacciones.TrPrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableMaeViewTransacciones.TrPrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrTotal() As Decimal
            Get
                Return CType(Me(Me.tableMaeViewTransacciones.TrTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableMaeViewTransacciones.TrTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrDesProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaeViewTransacciones.TrDesProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrDesProd' in table 'MaeViewTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaeViewTransacciones.TrDesProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrFecDoc() As Date
            Get
                Return CType(Me(Me.tableMaeViewTransacciones.TrFecDocColumn),Date)
            End Get
            Set
                Me(Me.tableMaeViewTransacciones.TrFecDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodClie() As Decimal
            Get
                Return CType(Me(Me.tableMaeViewTransacciones.CodClieColumn),Decimal)
            End Get
            Set
                Me(Me.tableMaeViewTransacciones.CodClieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrNamClie() As String
            Get
                Return CType(Me(Me.tableMaeViewTransacciones.TrNamClieColumn),String)
            End Get
            Set
                Me(Me.tableMaeViewTransacciones.TrNamClieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroDoc() As Decimal
            Get
                Return CType(Me(Me.tableMaeViewTransacciones.NumeroDocColumn),Decimal)
            End Get
            Set
                Me(Me.tableMaeViewTransacciones.NumeroDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProImg() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableMaeViewTransacciones.ProImgColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProImg' in table 'MaeViewTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaeViewTransacciones.ProImgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Factura() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaeViewTransacciones.FacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura' in table 'MaeViewTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaeViewTransacciones.FacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrCantNull() As Boolean
            Return Me.IsNull(Me.tableMaeViewTransacciones.TrCantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrCantNull()
            Me(Me.tableMaeViewTransacciones.TrCantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrDesProdNull() As Boolean
            Return Me.IsNull(Me.tableMaeViewTransacciones.TrDesProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrDesProdNull()
            Me(Me.tableMaeViewTransacciones.TrDesProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProImgNull() As Boolean
            Return Me.IsNull(Me.tableMaeViewTransacciones.ProImgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProImgNull()
            Me(Me.tableMaeViewTransacciones.ProImgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFacturaNull() As Boolean
            Return Me.IsNull(Me.tableMaeViewTransacciones.FacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFacturaNull()
            Me(Me.tableMaeViewTransacciones.FacturaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ProductosRow
        Inherits Global.System.Data.DataRow
        
        Private tableProductos As ProductosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProductos = CType(Me.Table,ProductosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableProductos.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableProductos.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableProductos.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableProductos.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Estilo() As String
            Get
                Return CType(Me(Me.tableProductos.EstiloColumn),String)
            End Get
            Set
                Me(Me.tableProductos.EstiloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodClas() As Short
            Get
                Return CType(Me(Me.tableProductos.CodClasColumn),Short)
            End Get
            Set
                Me(Me.tableProductos.CodClasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodSClas() As Short
            Get
                Return CType(Me(Me.tableProductos.CodSClasColumn),Short)
            End Get
            Set
                Me(Me.tableProductos.CodSClasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodProv() As Decimal
            Get
                Return CType(Me(Me.tableProductos.CodProvColumn),Decimal)
            End Get
            Set
                Me(Me.tableProductos.CodProvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostoTeorico() As Decimal
            Get
                Return CType(Me(Me.tableProductos.CostoTeoricoColumn),Decimal)
            End Get
            Set
                Me(Me.tableProductos.CostoTeoricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostoCompra() As Decimal
            Get
                Return CType(Me(Me.tableProductos.CostoCompraColumn),Decimal)
            End Get
            Set
                Me(Me.tableProductos.CostoCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UM() As String
            Get
                Return CType(Me(Me.tableProductos.UMColumn),String)
            End Get
            Set
                Me(Me.tableProductos.UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PagaIsv() As String
            Get
                Return CType(Me(Me.tableProductos.PagaIsvColumn),String)
            End Get
            Set
                Me(Me.tableProductos.PagaIsvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PorIsv() As Decimal
            Get
                Return CType(Me(Me.tableProductos.PorIsvColumn),Decimal)
            End Get
            Set
                Me(Me.tableProductos.PorIsvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProImg() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ProImgColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProImg' in table 'Productos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ProImgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrecioV1() As Decimal
            Get
                Return CType(Me(Me.tableProductos.PrecioV1Column),Decimal)
            End Get
            Set
                Me(Me.tableProductos.PrecioV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrecioV2() As Decimal
            Get
                Return CType(Me(Me.tableProductos.PrecioV2Column),Decimal)
            End Get
            Set
                Me(Me.tableProductos.PrecioV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrecioV3() As Decimal
            Get
                Return CType(Me(Me.tableProductos.PrecioV3Column),Decimal)
            End Get
            Set
                Me(Me.tableProductos.PrecioV3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoProd() As String
            Get
                Return CType(Me(Me.tableProductos.TipoProdColumn),String)
            End Get
            Set
                Me(Me.tableProductos.TipoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PorU1() As Decimal
            Get
                Return CType(Me(Me.tableProductos.PorU1Column),Decimal)
            End Get
            Set
                Me(Me.tableProductos.PorU1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PorU2() As Decimal
            Get
                Return CType(Me(Me.tableProductos.PorU2Column),Decimal)
            End Get
            Set
                Me(Me.tableProductos.PorU2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PorU3() As Decimal
            Get
                Return CType(Me(Me.tableProductos.PorU3Column),Decimal)
            End Get
            Set
                Me(Me.tableProductos.PorU3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProdActivo() As String
            Get
                Return CType(Me(Me.tableProductos.ProdActivoColumn),String)
            End Get
            Set
                Me(Me.tableProductos.ProdActivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCuentaIng1() As Short
            Get
                Return CType(Me(Me.tableProductos.PCuentaIng1Column),Short)
            End Get
            Set
                Me(Me.tableProductos.PCuentaIng1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCuentaIng2() As Short
            Get
                Return CType(Me(Me.tableProductos.PCuentaIng2Column),Short)
            End Get
            Set
                Me(Me.tableProductos.PCuentaIng2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCuentaIng3() As Short
            Get
                Return CType(Me(Me.tableProductos.PCuentaIng3Column),Short)
            End Get
            Set
                Me(Me.tableProductos.PCuentaIng3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCuentaIng4() As Short
            Get
                Return CType(Me(Me.tableProductos.PCuentaIng4Column),Short)
            End Get
            Set
                Me(Me.tableProductos.PCuentaIng4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCuentaCos1() As Short
            Get
                Return CType(Me(Me.tableProductos.PCuentaCos1Column),Short)
            End Get
            Set
                Me(Me.tableProductos.PCuentaCos1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCuentaCos2() As Short
            Get
                Return CType(Me(Me.tableProductos.PCuentaCos2Column),Short)
            End Get
            Set
                Me(Me.tableProductos.PCuentaCos2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCuentaCos3() As Short
            Get
                Return CType(Me(Me.tableProductos.PCuentaCos3Column),Short)
            End Get
            Set
                Me(Me.tableProductos.PCuentaCos3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCuentaCos4() As Short
            Get
                Return CType(Me(Me.tableProductos.PCuentaCos4Column),Short)
            End Get
            Set
                Me(Me.tableProductos.PCuentaCos4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCuentaInv1() As Short
            Get
                Return CType(Me(Me.tableProductos.PCuentaInv1Column),Short)
            End Get
            Set
                Me(Me.tableProductos.PCuentaInv1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCuentaInv2() As Short
            Get
                Return CType(Me(Me.tableProductos.PCuentaInv2Column),Short)
            End Get
            Set
                Me(Me.tableProductos.PCuentaInv2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCuentaInv3() As Short
            Get
                Return CType(Me(Me.tableProductos.PCuentaInv3Column),Short)
            End Get
            Set
                Me(Me.tableProductos.PCuentaInv3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCuentaInv4() As Short
            Get
                Return CType(Me(Me.tableProductos.PCuentaInv4Column),Short)
            End Get
            Set
                Me(Me.tableProductos.PCuentaInv4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PMinima() As Decimal
            Get
                Return CType(Me(Me.tableProductos.PMinimaColumn),Decimal)
            End Get
            Set
                Me(Me.tableProductos.PMinimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PBonificable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProductos.PBonificableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBonificable' in table 'Productos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.PBonificableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAplicablemerma() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.PAplicablemermaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAplicablemerma' in table 'Productos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.PAplicablemermaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEditarDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.PEditarDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEditarDesc' in table 'Productos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.PEditarDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESolObs() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.PESolObsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PESolObs' in table 'Productos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.PESolObsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEPorDsto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProductos.PEPorDstoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEPorDsto' in table 'Productos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.PEPorDstoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PPrinComanda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProductos.PPrinComandaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PPrinComanda' in table 'Productos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.PPrinComandaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
