Imports System.Data
Imports System.Data.SqlClient
Imports Pedidos.DataSetTableAdapters
Imports Xunit

''' <summary>
''' Joining the "Database" collection gives these tests the DatabaseFixture server and database,
''' shared by every class in that collection, and xUnit runs those classes one at a time rather than
''' in parallel.
''' </summary>
<Collection("Database")>
Public Class ClientesTests

    ''' <summary>
    ''' Passes the key, name and optional photo by position to the generated Insert and fills every
    ''' other column with a fixed value or Nothing, returning the affected-row count. The arguments
    ''' must keep the column order of Insert's signature, or values land in the wrong columns or
    ''' fail conversion.
    ''' </summary>
    Private Shared Function Insertar(adapter As ClientesTableAdapter, codigo As Decimal, nombre As String, Optional foto As Byte() = Nothing) As Integer
        Return adapter.Insert(codigo, nombre, "Calle 1", Nothing, "ana@example.com", Nothing, 30S, 1500.25D, foto, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 2S, True, Nothing, #2027-05-06 07:08:09#, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, 0.5D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 12.3456D, Nothing)
    End Function

    <Fact>
    Public Sub GuardaYLeeClientes()
        Dim adapter As New ClientesTableAdapter()
        ' Each test uses its own key range (201–202, 211, 221), so rows left behind in the shared
        ' database by another test never collide.
        Assert.Equal(1, Insertar(adapter, 201D, "Ana Peña", {1, 2, 3, 255}))
        Assert.Equal(1, Insertar(adapter, 202D, "Luis"))

        Dim leidos = adapter.GetData()
        Dim ana = leidos.FindByCodClie(201D)
        Assert.Equal("Ana Peña", ana.NamClie)
        Assert.Equal(1500.25D, ana.CarSalDoc)
        Assert.Equal(12.3456D, ana.ClieDistancia)
        Assert.Equal(30S, ana.DiasCred)
        Assert.Equal(#2027-05-06 07:08:09#, ana.ClieVence)
        Assert.True(ana.ClieMembresia)
        Assert.False(ana.ClieSendMail)
        Assert.Equal(New Byte() {1, 2, 3, 255}, ana.Foto)
        ' Columns given Nothing are stored as null, so the test checks them with IsPhonClieNull,
        ' because reading the typed property would throw.
        Assert.True(ana.IsPhonClieNull())
        Assert.True(leidos.FindByCodClie(202D).IsFotoNull())

        Dim ds As New DataSet()
        ' Fill returns the number of rows loaded, so it matches the row count GetData returned a
        ' moment earlier.
        Assert.Equal(leidos.Count, adapter.Fill(ds.Clientes))
        ds.Clientes.FindByCodClie(201D).NamClie = "Ana María"
        ds.Clientes.FindByCodClie(202D).Delete()
        ' One modified row and one deleted row give two commands, so Update reports 2.
        Assert.Equal(2, adapter.Update(ds.Clientes))
        leidos = adapter.GetData()
        Assert.Equal("Ana María", leidos.FindByCodClie(201D).NamClie)
        Assert.Null(leidos.FindByCodClie(202D))

        ' Every column except name and phone is written as Nothing, and the key 201 comes last, so
        ' the stored photo becomes null.
        Assert.Equal(1, adapter.Update("Ana M.", Nothing, "555-1234", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 201D))
        Dim cambiada = adapter.GetData().FindByCodClie(201D)
        Assert.Equal("555-1234", cambiada.PhonClie)
        Assert.True(cambiada.IsFotoNull())
        Assert.Equal(1, adapter.Delete(201D))
        ' Deleting a key that is already gone affects zero rows and does not throw.
        Assert.Equal(0, adapter.Delete(201D))
        Assert.Null(adapter.GetData().FindByCodClie(201D))
    End Sub

    <Fact>
    Public Sub ClienteRepetidoFalla()
        Dim adapter As New ClientesTableAdapter()
        Insertar(adapter, 211D, "Primero")
        ' The server rejects the repeated key with a SqlException, and the first row stays as it
        ' was.
        Assert.Throws(Of SqlException)(Function() Insertar(adapter, 211D, "Segundo"))
        Assert.Equal("Primero", adapter.GetData().FindByCodClie(211D).NamClie)
    End Sub

    <Fact>
    Public Sub CambioDeClienteBorradoFalla()
        Dim adapter As New ClientesTableAdapter()
        Insertar(adapter, 221D, "Borrado")
        Dim leidos = adapter.GetData()
        ' The row is deleted in the database after being read. Updating the cached copy then
        ' affects no rows, so Update throws DBConcurrencyException.
        adapter.Delete(221D)
        leidos.FindByCodClie(221D).NamClie = "Cambiado"
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(leidos))
        Assert.Null(adapter.GetData().FindByCodClie(221D))
    End Sub

End Class
