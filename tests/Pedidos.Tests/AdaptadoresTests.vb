Imports System.Configuration
Imports System.Data.SqlClient
Imports Pedidos.DataSetTableAdapters
Imports Xunit

''' <summary>
''' xUnit runs test classes that share the "Database" collection one after another, so these tests
''' never run at the same time as another class in that collection that uses the same tables.
''' </summary>
<Collection("Database")>
Public Class AdaptadoresTests

    ''' <summary>
    ''' Inserts one product with fixed values and returns the adapter's row count; Productos reads
    ''' back 11.25, "S", 304S, True and the image from this list, so reordering its arguments breaks
    ''' those checks.
    ''' </summary>
    Private Shared Function InsertarProducto(adapter As ProductosTableAdapter, codigo As String, descripcion As String, imagen As Byte()) As Integer
        Return adapter.Insert(codigo, descripcion, "Normal", 1S, 2S, 30D, 10.5D, 11.25D, "UND", "S", 15D, imagen, 20D, 19.5D, 19D, "P", 10D, 9D, 8D, "A",
            101S, 102S, 103S, 104S, 201S, 202S, 203S, 204S, 301S, 302S, 303S, 304S, 1.5D, True, "N", "N", "N", Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Function

    ''' <summary>
    ''' Inserts an order on hold for client 201 without passing an id, so the database assigns it;
    ''' PedidosEnEspera relies on those ids rising in insertion order.
    ''' </summary>
    Private Shared Function InsertarPedido(adapter As PedidoenEsperaTableAdapter, cliente As String, total As Decimal) As Integer
        Return adapter.Insert(#2026-12-10#, 201D, cliente, total, "Sin cebolla", Nothing, Nothing, Nothing, Nothing, Nothing, 3S, 17D, 4S, "12:30", #2026-12-10#, "caja1", Nothing, Nothing, "Luis", Nothing, Nothing, False, "N")
    End Function

    ''' <summary>
    ''' Inserts line linea of order pedido, passing 20 and 20 times cantidad (60 for a quantity of
    ''' 3) as amounts; the pair pedido and linea is the key that FindByPedidoIdPedNoLin looks up.
    ''' </summary>
    Private Shared Function InsertarLinea(adapter As PedidoenEsperaDetTableAdapter, pedido As Decimal, linea As Integer, codigo As String, cantidad As Decimal, descripcion As String) As Integer
        Return adapter.Insert(pedido, linea, codigo, 1S, cantidad, 0D, 20D, 20D * cantidad, 0D, 0D, 0D, 0D, 20D * cantidad, "S", 15D, 0D, "Nota larga", "N", "N", descripcion, "N", Nothing, Nothing, False, Nothing, Nothing, "CON", Nothing, Nothing, 1S, False, Nothing, False, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Function

    <Fact>
    Public Sub Productos()
        Dim adapter As New ProductosTableAdapter()
        Assert.Equal(1, InsertarProducto(adapter, "P-100", "Café molido", {9, 8, 7}))
        ' This code differs from P-100 only in case and a trailing space, so under a collation
        ' that ignores both it is a duplicate key and the insert must fail.
        Assert.Throws(Of SqlException)(Function() InsertarProducto(adapter, "p-100 ", "Otro", Nothing))
        Dim producto = adapter.GetData().FindByCodigo("P-100")
        Assert.Equal("Café molido", producto.Descripcion)
        Assert.Equal(304S, producto.PCuentaInv4)
        Assert.Equal(11.25D, producto.CostoCompra)
        Assert.Equal("S", producto.PagaIsv)
        Assert.True(producto.PBonificable)
        Assert.Equal(New Byte() {9, 8, 7}, producto.ProImg)
        Assert.True(producto.IsPEPorDstoNull())

        ' Changes one field of a filled table; Update writes only the modified row, hence a count
        ' of 1.
        Dim tabla = adapter.GetData()
        tabla.FindByCodigo("P-100").PrecioV1 = 22.5D
        Assert.Equal(1, adapter.Update(tabla))
        Assert.Equal(22.5D, adapter.GetData().FindByCodigo("P-100").PrecioV1)

        ' The column-by-column Update takes the new values first and the code of the row to change
        ' last; passing Nothing for the image clears it, which IsProImgNull confirms below.
        Assert.Equal(1, adapter.Update("Café en grano", "Normal", 1S, 2S, 30D, 10.5D, 11.25D, "KG", "S", 15D, Nothing, 25D, 19.5D, 19D, "P", 10D, 9D, 8D, "A",
            101S, 102S, 103S, 104S, 201S, 202S, 203S, 204S, 301S, 302S, 303S, 304S, 1.5D, False, "N", "N", "N", Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "P-100"))
        producto = adapter.GetData().FindByCodigo("P-100")
        Assert.Equal("Café en grano", producto.Descripcion)
        Assert.Equal("KG", producto.UM)
        Assert.True(producto.IsProImgNull())
        Assert.Equal(1, adapter.Delete("P-100"))
        Assert.Null(adapter.GetData().FindByCodigo("P-100"))

        ' A null description is refused by the adapter itself with an ArgumentNullException naming
        ' Descripcion, and the lookup that follows shows that no row was written.
        Dim ex = Assert.Throws(Of ArgumentNullException)(Function() InsertarProducto(adapter, "P-101", Nothing, Nothing))
        Assert.Equal("Descripcion", ex.ParamName)
        Assert.Null(adapter.GetData().FindByCodigo("P-101"))
    End Sub

    <Fact>
    Public Sub PedidosEnEspera()
        Dim adapter As New PedidoenEsperaTableAdapter()
        Assert.Equal(1, InsertarPedido(adapter, "Pedido uno", 40D))
        Assert.Equal(1, InsertarPedido(adapter, "Pedido dos", 60D))
        ' Filtering on the "Pedido " prefix ignores any other orders already in the table.
        Dim pedidos = adapter.GetData().Where(Function(p) p.PedClienteNam.StartsWith("Pedido ")).OrderBy(Function(p) p.PedidoId).ToList()
        Assert.Equal({"Pedido uno", "Pedido dos"}, pedidos.Select(Function(p) p.PedClienteNam))
        Assert.True(pedidos(0).PedidoId > 0D)
        Assert.True(pedidos(1).PedidoId > pedidos(0).PedidoId)
        Assert.Equal(60D, pedidos(1).PedTotalNeto)

        Dim id = pedidos(0).PedidoId
        ' Updates the first order by its id, the last argument; the fifth argument is Nothing here
        ' where the insert passed "Sin cebolla", so PedClienteObs reads back null.
        Assert.Equal(1, adapter.Update(#2026-12-11#, 201D, "Pedido uno", 45D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 3S, 17D, 4S, "12:45", #2026-12-11#, "caja1", Nothing, Nothing, "Luis", Nothing, Nothing, True, "S", id))
        Dim cambiado = adapter.GetData().FindByPedidoId(id)
        Assert.Equal(45D, cambiado.PedTotalNeto)
        Assert.True(cambiado.PedSincronizo)
        Assert.True(cambiado.IsPedClienteObsNull())
        Assert.Equal(1, adapter.Delete(id))
        Assert.Null(adapter.GetData().FindByPedidoId(id))
        Assert.NotNull(adapter.GetData().FindByPedidoId(pedidos(1).PedidoId))
        Assert.Equal(1, adapter.Delete(pedidos(1).PedidoId))
        ' Both earlier orders are deleted by now, yet the new one must get a higher id than the
        ' last deleted one, so ids are not reused.
        InsertarPedido(adapter, "Pedido tres", 10D)
        Assert.True(adapter.GetData().Single(Function(p) p.PedClienteNam = "Pedido tres").PedidoId > pedidos(1).PedidoId)
    End Sub

    <Fact>
    Public Sub LineasDePedido()
        Dim adapter As New PedidoenEsperaDetTableAdapter()
        InsertarLinea(adapter, 9001D, 1, "L-1", 2D, "Uno")
        InsertarLinea(adapter, 9001D, 2, "L-2", 3D, "Dos")
        InsertarLinea(adapter, 9002D, 1, "L-1", 1D, "Uno")

        Dim lineas = adapter.GetData()
        Assert.Equal("Nota larga", lineas.FindByPedidoIdPedNoLin(9001D, 2).PedObs)
        lineas.FindByPedidoIdPedNoLin(9001D, 2).PedCantidad = 5D
        Assert.Equal(1, adapter.Update(lineas))
        Assert.Equal(5D, adapter.GetData().FindByPedidoIdPedNoLin(9001D, 2).PedCantidad)

        Assert.Equal(1, adapter.Delete(9001D, 1))
        lineas = adapter.GetData()
        Assert.Null(lineas.FindByPedidoIdPedNoLin(9001D, 1))
        Assert.NotNull(lineas.FindByPedidoIdPedNoLin(9001D, 2))
        Assert.NotNull(lineas.FindByPedidoIdPedNoLin(9002D, 1))
    End Sub

    <Fact>
    Public Sub Pruebas()
        Dim adapter As New PruebasTableAdapter()
        Assert.Equal(1, adapter.Insert("C1", "Niño", "5550001", 10.25D))
        ' An eleven-character code is expected to be rejected by the database with a SqlException.
        Assert.Throws(Of SqlException)(Function() adapter.Insert("C-012345678", "Largo", "5550003", 1D))
        Dim ds As New DataSet()
        ds.Pruebas.AddPruebasRow("C2", "Otra", "5550002", 3D)
        Assert.Equal(1, adapter.Update(ds.Pruebas))
        Dim leidas As New DataSet.PruebasDataTable()
        ' Fill returns the number of rows loaded, so the table must hold only the two rows added
        ' in this test.
        Assert.Equal(2, adapter.Fill(leidas))
        ' Trim lets the lookup match whether or not the stored code comes back padded with spaces.
        Assert.Equal("Niño", leidas.Single(Function(p) p.Codigo.Trim() = "C1").Nombre)
        Assert.Equal(3D, leidas.Single(Function(p) p.Codigo.Trim() = "C2").Saldo)
    End Sub

    <Fact>
    Public Sub ResumenDePedidos()
        InsertarProducto(New ProductosTableAdapter(), "R-1", "Té verde", {4, 5})
        Dim lineas As New PedidoenEsperaDetTableAdapter()
        InsertarLinea(lineas, 9101D, 1, "R-1", 2D, "Té verde")
        InsertarLinea(lineas, 9102D, 1, "R-1", 1.5D, "Té verde")
        InsertarLinea(lineas, 9101D, 2, "0-R", 2D, "Sin foto")
        InsertarLinea(lineas, 9102D, 2, "0-R", 4D, "Sin foto")

        Dim resumen As New DataSet.MaeViewResumenDataTable()
        Call New MaeViewResumenTableAdapter().Fill(resumen)
        ' R-1 appears on orders 9101 and 9102 with quantities 2 and 1.5, so its single summary row
        ' totals 3.5 and carries the product's image.
        Dim te = resumen.Single(Function(r) r.Codigo = "R-1")
        Assert.Equal(3.5D, te.PedCantidad)
        Assert.Equal("Té verde", te.PedDesProd)
        Assert.Equal(New Byte() {4, 5}, te.ProImg)
        ' No product 0-R is inserted, yet the code still gets one summary row, totalling 2 plus 4,
        ' with a null image.
        Dim otro = resumen.Single(Function(r) r.Codigo = "0-R")
        Assert.Equal(6D, otro.PedCantidad)
        Assert.True(otro.IsProImgNull())
    End Sub

    <Fact>
    Public Sub Transacciones()
        ' Writes the transaction directly with SqlCommand over the PosDBConnectionString2
        ' connection; TrDesProd is sent as DBNull.
        Using conexion As New SqlConnection(ConfigurationManager.ConnectionStrings("PosDBConnectionString2").ConnectionString)
            conexion.Open()
            Dim insertar As New SqlCommand("INSERT INTO dbo.Transacciones (TipDoc, Codigo, TrCant, TrPrecio, TrTotal, TrDesProd, TrFecDoc, CodClie, TrNamClie, NumeroDoc) VALUES (@TipDoc, @Codigo, @TrCant, @TrPrecio, @TrTotal, @TrDesProd, @TrFecDoc, @CodClie, @TrNamClie, @NumeroDoc)", conexion)
            Dim valores As New Dictionary(Of String, Object) From {{"@TipDoc", "FAC"}, {"@Codigo", "T-1"}, {"@TrCant", 2D}, {"@TrPrecio", 7.5D}, {"@TrTotal", 15D},
                {"@TrDesProd", DBNull.Value}, {"@TrFecDoc", #2026-12-12 09:30:00#}, {"@CodClie", 201D}, {"@TrNamClie", "Ana Peña"}, {"@NumeroDoc", 1234D}}
            For Each valor In valores
                insertar.Parameters.AddWithValue(valor.Key, valor.Value)
            Next
            Assert.Equal(1, insertar.ExecuteNonQuery())
        End Using

        Dim transacciones As New DataSet.MaeViewTransaccionesDataTable()
        ' Exactly one row is expected, so no other transactions may exist when this test runs.
        Assert.Equal(1, New MaeViewTransaccionesTableAdapter().Fill(transacciones))
        Dim t = transacciones(0)
        ' Factura joins TipDoc and NumeroDoc with a dash: FAC and 1234 give FAC-1234.
        Assert.Equal("FAC-1234", t.Factura)
        Assert.Equal(15D, t.TrTotal)
        Assert.Equal(#2026-12-12 09:30:00#, t.TrFecDoc)
        Assert.Equal("Ana Peña", t.TrNamClie)
        Assert.True(t.IsTrDesProdNull())
        ' No product T-1 was inserted, so the image column comes back null.
        Assert.True(t.IsProImgNull())
    End Sub

End Class
