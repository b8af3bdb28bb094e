Imports System.Data
Imports System.IO
Imports Xunit

''' <summary>
''' Exercises the typed DataSet purely in memory, with no database connection, so this class does
''' not join the "Database" collection.
''' </summary>
Public Class DataSetTests

    <Fact>
    Public Sub OrdersInMemory()
        Dim ds As New DataSet()
        Dim changed As New List(Of DataSet.PedidoenEsperaDetRow)
        Dim deleted As New List(Of DataSet.ClientesRow)
        ' The lists record rows from the typed events. Values set on a row before it is added
        ' raise no RowChanged, which is why only the two detail adds are recorded.
        AddHandler ds.PedidoenEsperaDet.PedidoenEsperaDetRowChanged, Sub(s, e) changed.Add(e.Row)
        AddHandler ds.Clientes.ClientesRowDeleted, Sub(s, e) deleted.Add(e.Row)

        Dim cliente = ds.Clientes.NewClientesRow()
        cliente.CodClie = 101D
        cliente.NamClie = "Ana Peña"
        cliente.LimiteC = 2500.5D
        cliente.ClieActivo = True
        ds.Clientes.AddClientesRow(cliente)

        Dim producto = ds.Productos.NewProductosRow()
        ' Puts "S" in every non-nullable string column and 0 converted to the column type
        ' elsewhere (a Decimal column gets 0D), so AddProductosRow is not refused for nulls. The
        ' real values are assigned afterwards.
        For Each columna As DataColumn In ds.Productos.Columns
            If Not columna.AllowDBNull Then producto(columna) = If(columna.DataType Is GetType(String), "S", Convert.ChangeType(0, columna.DataType))
        Next
        producto.Codigo = "P-01"
        producto.Descripcion = "Café"
        producto.PrecioV1 = 12.75D
        ds.Productos.AddProductosRow(producto)

        ' PedidoId is not passed because the table generates it. The assertion below shows the
        ' first generated key is -1.
        Dim pedido = ds.PedidoenEspera.AddPedidoenEsperaRow(#2026-12-01#, 101D, "Ana Peña", 38.25D, "", "", "", "", "", "", 1S, 7D, 2S, "10:00", #2026-12-01#, "caja", "N", #2026-12-02#, "Luis", "", 0D, False, "N")
        Dim linea1 = ds.PedidoenEsperaDet.NewPedidoenEsperaDetRow()
        ' Each detail line takes its parent's generated key. Together with PedNoLin it forms the
        ' line's two-part key.
        linea1.PedidoId = pedido.PedidoId
        linea1.PedNoLin = 1
        linea1.Codigo = "P-01"
        linea1.PedCantidad = 2D
        ds.PedidoenEsperaDet.AddPedidoenEsperaDetRow(linea1)
        Dim linea2 = ds.PedidoenEsperaDet.NewPedidoenEsperaDetRow()
        linea2.PedidoId = pedido.PedidoId
        linea2.PedNoLin = 2
        linea2.Codigo = "P-01"
        linea2.PedCantidad = 1D
        ds.PedidoenEsperaDet.AddPedidoenEsperaDetRow(linea2)

        Assert.Equal(-1D, pedido.PedidoId)
        Assert.Equal("Ana Peña", pedido.PedClienteNam)
        Assert.Equal(#2026-12-02#, pedido.PedFecEntrega)
        Assert.Same(cliente, ds.Clientes.FindByCodClie(101D))
        Assert.Equal(2500.5D, ds.Clientes.FindByCodClie(101D).LimiteC)
        Assert.Same(producto, ds.Productos.FindByCodigo("P-01"))
        Assert.Same(pedido, ds.PedidoenEspera.FindByPedidoId(-1D))
        Assert.Equal(1D, ds.PedidoenEsperaDet.FindByPedidoIdPedNoLin(-1D, 2).PedCantidad)
        ' A key pair with no row returns Nothing instead of throwing.
        Assert.Null(ds.PedidoenEsperaDet.FindByPedidoIdPedNoLin(-1D, 3))
        Assert.Equal({linea1, linea2}, changed)

        Assert.False(cliente.IsNamClieNull())
        Assert.True(cliente.IsDireClieNull())
        cliente.SetNamClieNull()
        Assert.True(cliente.IsNamClieNull())
        ' Reading a null column through its typed property throws StrongTypingException, and the
        ' message names both the column and the table.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() cliente.NamClie)
        Assert.Contains("'NamClie' in table 'Clientes'", ex.Message)
        Dim repetido = ds.Clientes.NewClientesRow()
        repetido.CodClie = 101D
        ' A second row with key 101 breaks the primary key, so the add throws ConstraintException
        ' and the row is not added.
        Assert.Throws(Of ConstraintException)(Sub() ds.Clientes.AddClientesRow(repetido))

        ' After AcceptChanges the client row counts as unchanged, so Delete marks it deleted
        ' instead of discarding a row that was only ever added.
        ds.Clientes.AcceptChanges()
        cliente.Delete()
        Assert.Equal({cliente}, deleted)
        ' Remove takes the row out of the table outright, with no deleted state, leaving just the
        ' second line.
        ds.PedidoenEsperaDet.RemovePedidoenEsperaDetRow(linea1)
        Assert.Null(ds.PedidoenEsperaDet.FindByPedidoIdPedNoLin(-1D, 1))
        Assert.Single(ds.PedidoenEsperaDet)
    End Sub

    <Fact>
    Public Sub SaveAndLoad()
        Dim ds As New DataSet()
        Dim cliente = ds.Clientes.NewClientesRow()
        cliente.CodClie = 7D
        cliente.NamClie = "Ñandú S.A."
        cliente.CarSalDoc = 1234.5678D
        cliente.ClieVence = #2027-03-04 10:20:30#
        cliente.ClieMembresia = True
        cliente.Foto = {1, 2, 3, 255}
        ds.Clientes.AddClientesRow(cliente)
        ds.Pruebas.AddPruebasRow("A1", "Prueba", "555", 10.5D)

        Dim xml As New StringWriter()
        ' WriteSchema embeds the schema, so ReadXml into a fresh DataSet restores column types
        ' such as Decimal, DateTime and the byte array.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim leido As New DataSet()
        leido.ReadXml(New StringReader(xml.ToString()))

        Dim copia = leido.Clientes.FindByCodClie(7D)
        Assert.Equal("Ñandú S.A.", copia.NamClie)
        Assert.Equal(1234.5678D, copia.CarSalDoc)
        Assert.Equal(#2027-03-04 10:20:30#, copia.ClieVence)
        Assert.True(copia.ClieMembresia)
        Assert.Equal(New Byte() {1, 2, 3, 255}, copia.Foto)
        Assert.True(copia.IsPhonClieNull())
        Assert.Equal(10.5D, leido.Pruebas(0).Saldo)

        ' Clone copies the schema only, while Copy copies schema and rows. Both are cast back to
        ' DataSet, and the typed table property survives that cast.
        Dim vacio = CType(ds.Clone(), DataSet)
        Assert.IsType(Of DataSet.ClientesDataTable)(vacio.Clientes)
        Assert.Empty(vacio.Clientes)
        Assert.Equal(ds.Productos.Columns.Count, vacio.Productos.Columns.Count)
        Dim lleno = CType(ds.Copy(), DataSet)
        Assert.Equal("Ñandú S.A.", lleno.Clientes.FindByCodClie(7D).NamClie)
        Assert.Equal("Prueba", lleno.Pruebas(0).Nombre)
    End Sub

End Class
