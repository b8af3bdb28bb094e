Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductosRow)
        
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PruebasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PruebasRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnSaldo As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PruebasRowChanging As PruebasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PruebasRowChanged As PruebasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PruebasRowDeleting As PruebasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PruebasRowDeleted As PruebasRowChangeEventHandler
        
    End Class
    
End Class
