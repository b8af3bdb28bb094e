Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PedidoenEsperaDetRow
        Inherits Global.System.Data.DataRow
        
        Private tablePedidoenEsperaDet As PedidoenEsperaDetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidoenEsperaDet = CType(Me.Table,PedidoenEsperaDetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedidoId() As Decimal
            Get
                Return CType(Me(Me.tablePedidoenEsperaDet.PedidoIdColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedidoIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedNoLin() As Integer
            Get
                Return CType(Me(Me.tablePedidoenEsperaDet.PedNoLinColumn),Integer)
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedNoLinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BodCod() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.BodCodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BodCod' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.BodCodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedCantidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedCantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedCantidad' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedBonificado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedBonificadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedBonificado' in table 'PedidoenEsperaDet' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedBonificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedPrecio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedPrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedPrecio' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedPrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedSubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedSubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedSubTotal' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedSubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedDstTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedDstTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedDstTotal' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedDstTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedIsvTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedIsvTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedIsvTotal' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedIsvTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedGravTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedGravTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedGravTotal' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedGravTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedExenTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedExenTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedExenTotal' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedExenTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedNeto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedNetoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedNeto' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedNetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedPagIsv() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedPagIsvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedPagIsv' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedPagIsvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedPorIsv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedPorIsvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedPorIsv' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedPorIsvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedPorDsto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedPorDstoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedPorDsto' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedPorDstoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedObs() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedObsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedObs' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedObsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedExonerado() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedExoneradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedExonerado' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedExoneradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedYaImpreso() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedYaImpresoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedYaImpreso' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedYaImpresoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedDesProd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedDesProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedDesProd' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedDesProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedPagIC() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedPagICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedPagIC' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedPagICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedPorIC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedPorICColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedPorIC' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedPorICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedImptC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedImptCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedImptC' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedImptCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedPagPropina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedPagPropinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedPagPropina' in table 'PedidoenEsperaDet' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedPagPropinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedPorPropina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedPorPropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedPorPropina' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedPorPropinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedTotPropina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedTotPropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedTotPropina' in table 'PedidoenEsperaDet' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedTotPropinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedTipoVenta() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedTipoVentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedTipoVenta' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedTipoVentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedPrecioSin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedPrecioSinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedPrecioSin' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedPrecioSinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodigoCIde() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.CodigoCIdeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoCIde' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.CodigoCIdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedLinR() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedLinRColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedLinR' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedLinRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedCheckC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedCheckCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedCheckC' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedCheckCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedHoraEntregado() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedHoraEntregadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedHoraEntregado' in table 'PedidoenEsperaDet' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedHoraEntregadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedEntregado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedEntregadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedEntregado' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedEntregadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedValCuarta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedValCuartaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedValCuarta' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedValCuartaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedValTercera() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedValTerceraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedValTercera' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedValTerceraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedPorCuarta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedPorCuartaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedPorCuarta' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedPorCuartaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedPorTercera() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedPorTerceraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedPorTercera' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedPorTerceraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedCantPedir() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidoenEsperaDet.PedCantPedirColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedCantPedir' in table 'PedidoenEsperaDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoenEsperaDet.PedCantPedirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodigoNull()
            Me(Me.tablePedidoenEsperaDet.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBodCodNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.BodCodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBodCodNull()
            Me(Me.tablePedidoenEsperaDet.BodCodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedCantidadNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedCantidadNull()
            Me(Me.tablePedidoenEsperaDet.PedCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedBonificadoNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedBonificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedBonificadoNull()
            Me(Me.tablePedidoenEsperaDet.PedBonificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedPrecioNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedPrecioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedPrecioNull()
            Me(Me.tablePedidoenEsperaDet.PedPrecioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedSubTotalNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedSubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedSubTotalNull()
            Me(Me.tablePedidoenEsperaDet.PedSubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedDstTotalNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedDstTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedDstTotalNull()
            Me(Me.tablePedidoenEsperaDet.PedDstTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedIsvTotalNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedIsvTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedIsvTotalNull()
            Me(Me.tablePedidoenEsperaDet.PedIsvTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedGravTotalNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedGravTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedGravTotalNull()
            Me(Me.tablePedidoenEsperaDet.PedGravTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedExenTotalNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedExenTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedExenTotalNull()
            Me(Me.tablePedidoenEsperaDet.PedExenTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedNetoNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedNetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedNetoNull()
            Me(Me.tablePedidoenEsperaDet.PedNetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedPagIsvNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedPagIsvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedPagIsvNull()
            Me(Me.tablePedidoenEsperaDet.PedPagIsvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedPorIsvNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedPorIsvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedPorIsvNull()
            Me(Me.tablePedidoenEsperaDet.PedPorIsvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedPorDstoNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedPorDstoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedPorDstoNull()
            Me(Me.tablePedidoenEsperaDet.PedPorDstoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedObsNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedObsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedObsNull()
            Me(Me.tablePedidoenEsperaDet.PedObsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedExoneradoNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedExoneradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedExoneradoNull()
            Me(Me.tablePedidoenEsperaDet.PedExoneradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedYaImpresoNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedYaImpresoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedYaImpresoNull()
            Me(Me.tablePedidoenEsperaDet.PedYaImpresoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedDesProdNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedDesProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedDesProdNull()
            Me(Me.tablePedidoenEsperaDet.PedDesProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedPagICNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedPagICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedPagICNull()
            Me(Me.tablePedidoenEsperaDet.PedPagICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedPorICNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedPorICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedPorICNull()
            Me(Me.tablePedidoenEsperaDet.PedPorICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedImptCNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedImptCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedImptCNull()
            Me(Me.tablePedidoenEsperaDet.PedImptCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedPagPropinaNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedPagPropinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedPagPropinaNull()
            Me(Me.tablePedidoenEsperaDet.PedPagPropinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedPorPropinaNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedPorPropinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedPorPropinaNull()
            Me(Me.tablePedidoenEsperaDet.PedPorPropinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedTotPropinaNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedTotPropinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedTotPropinaNull()
            Me(Me.tablePedidoenEsperaDet.PedTotPropinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedTipoVentaNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedTipoVentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedTipoVentaNull()
            Me(Me.tablePedidoenEsperaDet.PedTipoVentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedPrecioSinNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedPrecioSinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedPrecioSinNull()
            Me(Me.tablePedidoenEsperaDet.PedPrecioSinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodigoCIdeNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.CodigoCIdeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodigoCIdeNull()
            Me(Me.tablePedidoenEsperaDet.CodigoCIdeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedLinRNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedLinRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedLinRNull()
            Me(Me.tablePedidoenEsperaDet.PedLinRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedCheckCNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedCheckCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedCheckCNull()
            Me(Me.tablePedidoenEsperaDet.PedCheckCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedHoraEntregadoNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedHoraEntregadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedHoraEntregadoNull()
            Me(Me.tablePedidoenEsperaDet.PedHoraEntregadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedEntregadoNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedEntregadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedEntregadoNull()
            Me(Me.tablePedidoenEsperaDet.PedEntregadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedValCuartaNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedValCuartaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedValCuartaNull()
            Me(Me.tablePedidoenEsperaDet.PedValCuartaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedValTerceraNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedValTerceraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedValTerceraNull()
            Me(Me.tablePedidoenEsperaDet.PedValTerceraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedPorCuartaNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedPorCuartaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedPorCuartaNull()
            Me(Me.tablePedidoenEsperaDet.PedPorCuartaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedPorTerceraNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedPorTerceraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedPorTerceraNull()
            Me(Me.tablePedidoenEsperaDet.PedPorTerceraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPedCantPedirNull() As Boolean
            Return Me.IsNull(Me.tablePedidoenEsperaDet.PedCantPedirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPedCantPedirNull()
            Me(Me.tablePedidoenEsperaDet.PedCantPedirColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
