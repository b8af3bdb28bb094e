Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MaeViewTransaccionesRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaeViewTransacciones As MaeViewTransaccionesDataTable
        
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
    
End Class
