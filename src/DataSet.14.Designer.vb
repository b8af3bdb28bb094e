Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PedidoenEsperaDetRow
        Inherits Global.System.Data.DataRow
        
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
        
    End Class
    
End Class
