Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductosRow)
        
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
        
    End Class
    
End Class
