Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PedidoenEsperaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidoenEsperaRow)
        
        Private columnPedidoId As Global.System.Data.DataColumn
        
        Private columnPedFecha As Global.System.Data.DataColumn
        
        Private columnPedCliente As Global.System.Data.DataColumn
        
        Private columnPedClienteNam As Global.System.Data.DataColumn
        
        Private columnPedTotalNeto As Global.System.Data.DataColumn
        
        Private columnPedClienteObs As Global.System.Data.DataColumn
        
        Private columnPedClienteRtn As Global.System.Data.DataColumn
        
        Private columnPedClienteDire As Global.System.Data.DataColumn
        
        Private columnPedClienteEmpresa As Global.System.Data.DataColumn
        
        Private columnPedClienteEmail As Global.System.Data.DataColumn
        
        Private columnPedClientePhone As Global.System.Data.DataColumn
        
        Private columnPedVendId As Global.System.Data.DataColumn
        
        Private columnPedNoComanda As Global.System.Data.DataColumn
        
        Private columnPedMesaId As Global.System.Data.DataColumn
        
        Private columnPedHoraDigito As Global.System.Data.DataColumn
        
        Private columnPedFecDigito As Global.System.Data.DataColumn
        
        Private columnPedUsuario As Global.System.Data.DataColumn
        
        Private columnPedZona As Global.System.Data.DataColumn
        
        Private columnPedFecEntrega As Global.System.Data.DataColumn
        
        Private columnPedNamVend As Global.System.Data.DataColumn
        
        Private columnPedVehiPlaca As Global.System.Data.DataColumn
        
        Private columnPedSinIdNo As Global.System.Data.DataColumn
        
        Private columnPedSincronizo As Global.System.Data.DataColumn
        
        Private columnPedImpreso As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PedidoenEspera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedidoIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedFechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedClienteNamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedClienteNam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedTotalNetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedTotalNeto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedClienteObsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedClienteObs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedClienteRtnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedClienteRtn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedClienteDireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedClienteDire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedClienteEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedClienteEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedClienteEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedClienteEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedClientePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedClientePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedVendIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedVendId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedNoComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedNoComanda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedMesaIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedMesaId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedHoraDigitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedHoraDigito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedFecDigitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedFecDigito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedZona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedFecEntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedFecEntrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedNamVendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedNamVend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedVehiPlacaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedVehiPlaca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedSinIdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedSinIdNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedSincronizoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedSincronizo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedImpresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedImpreso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PedidoenEsperaRow
            Get
                Return CType(Me.Rows(index),PedidoenEsperaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PedidoenEsperaRowChanging As PedidoenEsperaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PedidoenEsperaRowChanged As PedidoenEsperaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PedidoenEsperaRowDeleting As PedidoenEsperaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PedidoenEsperaRowDeleted As PedidoenEsperaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPedidoenEsperaRow(ByVal row As PedidoenEsperaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPedidoenEsperaRow( _
                    ByVal PedFecha As Date,  _
                    ByVal PedCliente As Decimal,  _
                    ByVal PedClienteNam As String,  _
                    ByVal PedTotalNeto As Decimal,  _
                    ByVal PedClienteObs As String,  _
                    ByVal PedClienteRtn As String,  _
                    ByVal PedClienteDire As String,  _
                    ByVal PedClienteEmpresa As String,  _
                    ByVal PedClienteEmail As String,  _
                    ByVal PedClientePhone As String,  _
                    ByVal PedVendId As Short,  _
                    ByVal PedNoComanda As Decimal,  _
                    ByVal PedMesaId As Short,  _
                    ByVal PedHoraDigito As String,  _
                    ByVal PedFecDigito As Date,  _
                    ByVal PedUsuario As String,  _
                    ByVal PedZona As String,  _
                    ByVal PedFecEntrega As Date,  _
                    ByVal PedNamVend As String,  _
                    ByVal PedVehiPlaca As String,  _
                    ByVal PedSinIdNo As Decimal,  _
                    ByVal PedSincronizo As Boolean,  _
                    ByVal PedImpreso As String) As PedidoenEsperaRow
            Dim rowPedidoenEsperaRow As PedidoenEsperaRow = CType(Me.NewRow,PedidoenEsperaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PedFecha, PedCliente, PedClienteNam, PedTotalNeto, PedClienteObs, PedClienteRtn, PedClienteDire, PedClienteEmpresa, PedClienteEmail, PedClientePhone, PedVendId, PedNoComanda, PedMesaId, PedHoraDigito, PedFecDigito, PedUsuario, PedZona, PedFecEntrega, PedNamVend, PedVehiPlaca, PedSinIdNo, PedSincronizo, PedImpreso}
            rowPedidoenEsperaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPedidoenEsperaRow)
            Return rowPedidoenEsperaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPedidoId(ByVal PedidoId As Decimal) As PedidoenEsperaRow
            Return CType(Me.Rows.Find(New Object() {PedidoId}),PedidoenEsperaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PedidoenEsperaDataTable = CType(MyBase.Clone,PedidoenEsperaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PedidoenEsperaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPedidoId = MyBase.Columns("PedidoId")
            Me.columnPedFecha = MyBase.Columns("PedFecha")
            Me.columnPedCliente = MyBase.Columns("PedCliente")
            Me.columnPedClienteNam = MyBase.Columns("PedClienteNam")
            Me.columnPedTotalNeto = MyBase.Columns("PedTotalNeto")
            Me.columnPedClienteObs = MyBase.Columns("PedClienteObs")
            Me.columnPedClienteRtn = MyBase.Columns("PedClienteRtn")
            Me.columnPedClienteDire = MyBase.Columns("PedClienteDire")
            Me.columnPedClienteEmpresa = MyBase.Columns("PedClienteEmpresa")
            Me.columnPedClienteEmail = MyBase.Columns("PedClienteEmail")
            Me.columnPedClientePhone = MyBase.Columns("PedClientePhone")
            Me.columnPedVendId = MyBase.Columns("PedVendId")
            Me.columnPedNoComanda = MyBase.Columns("PedNoComanda")
            Me.columnPedMesaId = MyBase.Columns("PedMesaId")
            Me.columnPedHoraDigito = MyBase.Columns("PedHoraDigito")
            Me.columnPedFecDigito = MyBase.Columns("PedFecDigito")
            Me.columnPedUsuario = MyBase.Columns("PedUsuario")
            Me.columnPedZona = MyBase.Columns("PedZona")
            Me.columnPedFecEntrega = MyBase.Columns("PedFecEntrega")
            Me.columnPedNamVend = MyBase.Columns("PedNamVend")
            Me.columnPedVehiPlaca = MyBase.Columns("PedVehiPlaca")
            Me.columnPedSinIdNo = MyBase.Columns("PedSinIdNo")
            Me.columnPedSincronizo = MyBase.Columns("PedSincronizo")
            Me.columnPedImpreso = MyBase.Columns("PedImpreso")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPedidoId = New Global.System.Data.DataColumn("PedidoId", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoId)
            Me.columnPedFecha = New Global.System.Data.DataColumn("PedFecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedFecha)
            Me.columnPedCliente = New Global.System.Data.DataColumn("PedCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedCliente)
            Me.columnPedClienteNam = New Global.System.Data.DataColumn("PedClienteNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedClienteNam)
            Me.columnPedTotalNeto = New Global.System.Data.DataColumn("PedTotalNeto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedTotalNeto)
            Me.columnPedClienteObs = New Global.System.Data.DataColumn("PedClienteObs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedClienteObs)
            Me.columnPedClienteRtn = New Global.System.Data.DataColumn("PedClienteRtn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedClienteRtn)
            Me.columnPedClienteDire = New Global.System.Data.DataColumn("PedClienteDire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedClienteDire)
            Me.columnPedClienteEmpresa = New Global.System.Data.DataColumn("PedClienteEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedClienteEmpresa)
            Me.columnPedClienteEmail = New Global.System.Data.DataColumn("PedClienteEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedClienteEmail)
            Me.columnPedClientePhone = New Global.System.Data.DataColumn("PedClientePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedClientePhone)
            Me.columnPedVendId = New Global.System.Data.DataColumn("PedVendId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedVendId)
            Me.columnPedNoComanda = New Global.System.Data.DataColumn("PedNoComanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedNoComanda)
            Me.columnPedMesaId = New Global.System.Data.DataColumn("PedMesaId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedMesaId)
            Me.columnPedHoraDigito = New Global.System.Data.DataColumn("PedHoraDigito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedHoraDigito)
            Me.columnPedFecDigito = New Global.System.Data.DataColumn("PedFecDigito", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedFecDigito)
            Me.columnPedUsuario = New Global.System.Data.DataColumn("PedUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedUsuario)
            Me.columnPedZona = New Global.System.Data.DataColumn("PedZona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedZona)
            Me.columnPedFecEntrega = New Global.System.Data.DataColumn("PedFecEntrega", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedFecEntrega)
            Me.columnPedNamVend = New Global.System.Data.DataColumn("PedNamVend", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedNamVend)
            Me.columnPedVehiPlaca = New Global.System.Data.DataColumn("PedVehiPlaca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedVehiPlaca)
            Me.columnPedSinIdNo = New Global.System.Data.DataColumn("PedSinIdNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedSinIdNo)
            Me.columnPedSincronizo = New Global.System.Data.DataColumn("PedSincronizo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedSincronizo)
            Me.columnPedImpreso = New Global.System.Data.DataColumn("PedImpreso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedImpreso)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPedidoId}, true))
            Me.columnPedidoId.AutoIncrement = true
            Me.columnPedidoId.AutoIncrementSeed = -1
            Me.columnPedidoId.AutoIncrementStep = -1
            Me.columnPedidoId.AllowDBNull = false
            Me.columnPedidoId.ReadOnly = true
            Me.columnPedidoId.Unique = true
            Me.columnPedClienteNam.MaxLength = 200
            Me.columnPedClienteObs.MaxLength = 2147483647
            Me.columnPedClienteRtn.MaxLength = 40
            Me.columnPedClienteDire.MaxLength = 100
            Me.columnPedClienteEmpresa.MaxLength = 100
            Me.columnPedClienteEmail.MaxLength = 100
            Me.columnPedClientePhone.MaxLength = 20
            Me.columnPedHoraDigito.MaxLength = 10
            Me.columnPedUsuario.MaxLength = 40
            Me.columnPedZona.MaxLength = 40
            Me.columnPedNamVend.MaxLength = 40
            Me.columnPedVehiPlaca.MaxLength = 40
            Me.columnPedImpreso.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPedidoenEsperaRow() As PedidoenEsperaRow
            Return CType(Me.NewRow,PedidoenEsperaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PedidoenEsperaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PedidoenEsperaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PedidoenEsperaRowChangedEvent) Is Nothing) Then
                RaiseEvent PedidoenEsperaRowChanged(Me, New PedidoenEsperaRowChangeEvent(CType(e.Row,PedidoenEsperaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PedidoenEsperaRowChangingEvent) Is Nothing) Then
                RaiseEvent PedidoenEsperaRowChanging(Me, New PedidoenEsperaRowChangeEvent(CType(e.Row,PedidoenEsperaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PedidoenEsperaRowDeletedEvent) Is Nothing) Then
                RaiseEvent PedidoenEsperaRowDeleted(Me, New PedidoenEsperaRowChangeEvent(CType(e.Row,PedidoenEsperaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PedidoenEsperaRowDeletingEvent) Is Nothing) Then
                RaiseEvent PedidoenEsperaRowDeleting(Me, New PedidoenEsperaRowChangeEvent(CType(e.Row,PedidoenEsperaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePedidoenEsperaRow(ByVal row As PedidoenEsperaRow)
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
            attribute2.FixedValue = "PedidoenEsperaDataTable"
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
    
End Class
