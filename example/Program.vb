' The library's example: saves a client and an order on hold for it, then prints what it reads back.
'   dotnet run --project example -- <client code> <client name>
Imports Pedidos.DataSetTableAdapters

Module Program
    Sub Main(args As String())
        Dim codigo = Decimal.Parse(args(0))
        Dim nombre = args(1)

        Dim clientes As New ClientesTableAdapter()
        clientes.Insert(codigo, nombre, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, Nothing)
        Dim pedidos As New PedidoenEsperaTableAdapter()
        pedidos.Insert(Date.Today, codigo, nombre, 0D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, "N")

        For Each cliente In clientes.GetData()
            Console.WriteLine($"Cliente {cliente.CodClie}: {cliente.NamClie}")
        Next
        For Each pedido In pedidos.GetData()
            Console.WriteLine($"Pedido en espera {pedido.PedidoId}: cliente {pedido.PedCliente} {pedido.PedClienteNam}, {pedido.PedFecha:yyyy-MM-dd}")
        Next
    End Sub
End Module
