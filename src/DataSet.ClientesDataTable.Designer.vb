Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ClientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientesRow)
        
        Private columnCodClie As Global.System.Data.DataColumn
        
        Private columnNamClie As Global.System.Data.DataColumn
        
        Private columnDireClie As Global.System.Data.DataColumn
        
        Private columnPhonClie As Global.System.Data.DataColumn
        
        Private columnMailClie As Global.System.Data.DataColumn
        
        Private columnRtnClie As Global.System.Data.DataColumn
        
        Private columnDiasCred As Global.System.Data.DataColumn
        
        Private columnCarSalDoc As Global.System.Data.DataColumn
        
        Private columnFoto As Global.System.Data.DataColumn
        
        Private columnLimiteC As Global.System.Data.DataColumn
        
        Private columnFaxClie As Global.System.Data.DataColumn
        
        Private columnCelularClie As Global.System.Data.DataColumn
        
        Private columnRepreClie As Global.System.Data.DataColumn
        
        Private columnCntNivel4 As Global.System.Data.DataColumn
        
        Private columnCntNivel3 As Global.System.Data.DataColumn
        
        Private columnCntNivel2 As Global.System.Data.DataColumn
        
        Private columnCntNivel1 As Global.System.Data.DataColumn
        
        Private columncntCodCia As Global.System.Data.DataColumn
        
        Private columnNivelPrecio As Global.System.Data.DataColumn
        
        Private columnClieMembresia As Global.System.Data.DataColumn
        
        Private columnClieCuota As Global.System.Data.DataColumn
        
        Private columnClieVence As Global.System.Data.DataColumn
        
        Private columnCliePlaca As Global.System.Data.DataColumn
        
        Private columnZona_Id As Global.System.Data.DataColumn
        
        Private columnClieCuota_3 As Global.System.Data.DataColumn
        
        Private columnClieCuota_2 As Global.System.Data.DataColumn
        
        Private columnClieMuniId As Global.System.Data.DataColumn
        
        Private columnClieCiudId As Global.System.Data.DataColumn
        
        Private columnClieSendMail As Global.System.Data.DataColumn
        
        Private columnCliePorCliente As Global.System.Data.DataColumn
        
        Private columnClieComision As Global.System.Data.DataColumn
        
        Private columnClieLocationInfo As Global.System.Data.DataColumn
        
        Private columnCliePOReqLoc As Global.System.Data.DataColumn
        
        Private columnClieHorSincrono As Global.System.Data.DataColumn
        
        Private columnClieFecSincrono As Global.System.Data.DataColumn
        
        Private columnClieStatSincrono As Global.System.Data.DataColumn
        
        Private columnClieBodAsignada As Global.System.Data.DataColumn
        
        Private columnCliebodegaDescargo As Global.System.Data.DataColumn
        
        Private columnClieVendId As Global.System.Data.DataColumn
        
        Private columnClieFecNacimiento As Global.System.Data.DataColumn
        
        Private columnClieFecRegistro As Global.System.Data.DataColumn
        
        Private columnClieActivo As Global.System.Data.DataColumn
        
        Private columnClieDistancia As Global.System.Data.DataColumn
        
        Private columnClieSincro As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Clientes"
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
        Public ReadOnly Property CodClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodClie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NamClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNamClie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DireClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireClie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PhonClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhonClie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailClie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RtnClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRtnClie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiasCredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasCred
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarSalDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarSalDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimiteCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimiteC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaxClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxClie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CelularClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelularClie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RepreClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepreClie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CntNivel4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCntNivel4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CntNivel3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCntNivel3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CntNivel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCntNivel2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CntNivel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCntNivel1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cntCodCiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncntCodCia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NivelPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivelPrecio
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ClientesRowChanging As ClientesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ClientesRowChanged As ClientesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ClientesRowDeleting As ClientesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ClientesRowDeleted As ClientesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieMembresiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieMembresia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieCuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieCuota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieVenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieVence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CliePlacaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliePlaca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Zona_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZona_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieCuota_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieCuota_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieCuota_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieCuota_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieMuniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieMuniId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieCiudIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieCiudId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieSendMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieSendMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CliePorClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliePorCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieComision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieLocationInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieLocationInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CliePOReqLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliePOReqLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieHorSincronoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieHorSincrono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieFecSincronoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieFecSincrono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieStatSincronoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieStatSincrono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieBodAsignadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieBodAsignada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CliebodegaDescargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliebodegaDescargo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieVendIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieVendId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieFecNacimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieFecNacimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieFecRegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieFecRegistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieActivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieDistanciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieDistancia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClieSincroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClieSincro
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientesRow
            Get
                Return CType(Me.Rows(index),ClientesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddClientesRow(ByVal row As ClientesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddClientesRow( _
                    ByVal CodClie As Decimal,  _
                    ByVal NamClie As String,  _
                    ByVal DireClie As String,  _
                    ByVal PhonClie As String,  _
                    ByVal MailClie As String,  _
                    ByVal RtnClie As String,  _
                    ByVal DiasCred As Short,  _
                    ByVal CarSalDoc As Decimal,  _
                    ByVal Foto() As Byte,  _
                    ByVal LimiteC As Decimal,  _
                    ByVal FaxClie As String,  _
                    ByVal CelularClie As String,  _
                    ByVal RepreClie As String,  _
                    ByVal CntNivel4 As Short,  _
                    ByVal CntNivel3 As Short,  _
                    ByVal CntNivel2 As Short,  _
                    ByVal CntNivel1 As Short,  _
                    ByVal cntCodCia As Short,  _
                    ByVal NivelPrecio As Short,  _
                    ByVal ClieMembresia As Boolean,  _
                    ByVal ClieCuota As Decimal,  _
                    ByVal ClieVence As Date,  _
                    ByVal CliePlaca As String,  _
                    ByVal Zona_Id As Short,  _
                    ByVal ClieCuota_3 As Decimal,  _
                    ByVal ClieCuota_2 As Decimal,  _
                    ByVal ClieMuniId As Short,  _
                    ByVal ClieCiudId As Short,  _
                    ByVal ClieSendMail As Boolean,  _
                    ByVal CliePorCliente As Decimal,  _
                    ByVal ClieComision As Boolean,  _
                    ByVal ClieLocationInfo As String,  _
                    ByVal CliePOReqLoc As String,  _
                    ByVal ClieHorSincrono As String,  _
                    ByVal ClieFecSincrono As Date,  _
                    ByVal ClieStatSincrono As Boolean,  _
                    ByVal ClieBodAsignada As Short,  _
                    ByVal CliebodegaDescargo As Boolean,  _
                    ByVal ClieVendId As Short,  _
                    ByVal ClieFecNacimiento As Date,  _
                    ByVal ClieFecRegistro As Date,  _
                    ByVal ClieActivo As Boolean,  _
                    ByVal ClieDistancia As Decimal,  _
                    ByVal ClieSincro As Boolean) As ClientesRow
            Dim rowClientesRow As ClientesRow = CType(Me.NewRow,ClientesRow)
            Dim columnValuesArray() As Object = New Object() {CodClie, NamClie, DireClie, PhonClie, MailClie, RtnClie, DiasCred, CarSalDoc, Foto, LimiteC, FaxClie, CelularClie, RepreClie, CntNivel4, CntNivel3, CntNivel2, CntNivel1, cntCodCia, NivelPrecio, ClieMembresia, ClieCuota, ClieVence, CliePlaca, Zona_Id, ClieCuota_3, ClieCuota_2, ClieMuniId, ClieCiudId, ClieSendMail, CliePorCliente, ClieComision, ClieLocationInfo, CliePOReqLoc, ClieHorSincrono, ClieFecSincrono, ClieStatSincrono, ClieBodAsignada, CliebodegaDescargo, ClieVendId, ClieFecNacimiento, ClieFecRegistro, ClieActivo, ClieDistancia, ClieSincro}
            rowClientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientesRow)
            Return rowClientesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCodClie(ByVal CodClie As Decimal) As ClientesRow
            Return CType(Me.Rows.Find(New Object() {CodClie}),ClientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientesDataTable = CType(MyBase.Clone,ClientesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodClie = MyBase.Columns("CodClie")
            Me.columnNamClie = MyBase.Columns("NamClie")
            Me.columnDireClie = MyBase.Columns("DireClie")
            Me.columnPhonClie = MyBase.Columns("PhonClie")
            Me.columnMailClie = MyBase.Columns("MailClie")
            Me.columnRtnClie = MyBase.Columns("RtnClie")
            Me.columnDiasCred = MyBase.Columns("DiasCred")
            Me.columnCarSalDoc = MyBase.Columns("CarSalDoc")
            Me.columnFoto = MyBase.Columns("Foto")
            Me.columnLimiteC = MyBase.Columns("LimiteC")
            Me.columnFaxClie = MyBase.Columns("FaxClie")
            Me.columnCelularClie = MyBase.Columns("CelularClie")
            Me.columnRepreClie = MyBase.Columns("RepreClie")
            Me.columnCntNivel4 = MyBase.Columns("CntNivel4")
            Me.columnCntNivel3 = MyBase.Columns("CntNivel3")
            Me.columnCntNivel2 = MyBase.Columns("CntNivel2")
            Me.columnCntNivel1 = MyBase.Columns("CntNivel1")
            Me.columncntCodCia = MyBase.Columns("cntCodCia")
            Me.columnNivelPrecio = MyBase.Columns("NivelPrecio")
            Me.columnClieMembresia = MyBase.Columns("ClieMembresia")
            Me.columnClieCuota = MyBase.Columns("ClieCuota")
            Me.columnClieVence = MyBase.Columns("ClieVence")
            Me.columnCliePlaca = MyBase.Columns("CliePlaca")
            Me.columnZona_Id = MyBase.Columns("Zona_Id")
            Me.columnClieCuota_3 = MyBase.Columns("ClieCuota_3")
            Me.columnClieCuota_2 = MyBase.Columns("ClieCuota_2")
            Me.columnClieMuniId = MyBase.Columns("ClieMuniId")
            Me.columnClieCiudId = MyBase.Columns("ClieCiudId")
            Me.columnClieSendMail = MyBase.Columns("ClieSendMail")
            Me.columnCliePorCliente = MyBase.Columns("CliePorCliente")
            Me.columnClieComision = MyBase.Columns("ClieComision")
            Me.columnClieLocationInfo = MyBase.Columns("ClieLocationInfo")
            Me.columnCliePOReqLoc = MyBase.Columns("CliePOReqLoc")
            Me.columnClieHorSincrono = MyBase.Columns("ClieHorSincrono")
            Me.columnClieFecSincrono = MyBase.Columns("ClieFecSincrono")
            Me.columnClieStatSincrono = MyBase.Columns("ClieStatSincrono")
            Me.columnClieBodAsignada = MyBase.Columns("ClieBodAsignada")
            Me.columnCliebodegaDescargo = MyBase.Columns("CliebodegaDescargo")
            Me.columnClieVendId = MyBase.Columns("ClieVendId")
            Me.columnClieFecNacimiento = MyBase.Columns("ClieFecNacimiento")
            Me.columnClieFecRegistro = MyBase.Columns("ClieFecRegistro")
            Me.columnClieActivo = MyBase.Columns("ClieActivo")
            Me.columnClieDistancia = MyBase.Columns("ClieDistancia")
            Me.columnClieSincro = MyBase.Columns("ClieSincro")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodClie = New Global.System.Data.DataColumn("CodClie", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodClie)
            Me.columnNamClie = New Global.System.Data.DataColumn("NamClie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamClie)
            Me.columnDireClie = New Global.System.Data.DataColumn("DireClie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireClie)
            Me.columnPhonClie = New Global.System.Data.DataColumn("PhonClie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhonClie)
            Me.columnMailClie = New Global.System.Data.DataColumn("MailClie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailClie)
            Me.columnRtnClie = New Global.System.Data.DataColumn("RtnClie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRtnClie)
            Me.columnDiasCred = New Global.System.Data.DataColumn("DiasCred", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasCred)
            Me.columnCarSalDoc = New Global.System.Data.DataColumn("CarSalDoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarSalDoc)
            Me.columnFoto = New Global.System.Data.DataColumn("Foto", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoto)
            Me.columnLimiteC = New Global.System.Data.DataColumn("LimiteC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimiteC)
            Me.columnFaxClie = New Global.System.Data.DataColumn("FaxClie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxClie)
            Me.columnCelularClie = New Global.System.Data.DataColumn("CelularClie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelularClie)
            Me.columnRepreClie = New Global.System.Data.DataColumn("RepreClie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepreClie)
            Me.columnCntNivel4 = New Global.System.Data.DataColumn("CntNivel4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCntNivel4)
            Me.columnCntNivel3 = New Global.System.Data.DataColumn("CntNivel3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCntNivel3)
            Me.columnCntNivel2 = New Global.System.Data.DataColumn("CntNivel2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCntNivel2)
            Me.columnCntNivel1 = New Global.System.Data.DataColumn("CntNivel1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCntNivel1)
            Me.columncntCodCia = New Global.System.Data.DataColumn("cntCodCia", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncntCodCia)
            Me.columnNivelPrecio = New Global.System.Data.DataColumn("NivelPrecio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivelPrecio)
            Me.columnClieMembresia = New Global.System.Data.DataColumn("ClieMembresia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieMembresia)
            Me.columnClieCuota = New Global.System.Data.DataColumn("ClieCuota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieCuota)
            Me.columnClieVence = New Global.System.Data.DataColumn("ClieVence", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieVence)
            Me.columnCliePlaca = New Global.System.Data.DataColumn("CliePlaca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliePlaca)
            Me.columnZona_Id = New Global.System.Data.DataColumn("Zona_Id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZona_Id)
            Me.columnClieCuota_3 = New Global.System.Data.DataColumn("ClieCuota_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieCuota_3)
            Me.columnClieCuota_2 = New Global.System.Data.DataColumn("ClieCuota_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieCuota_2)
            Me.columnClieMuniId = New Global.System.Data.DataColumn("ClieMuniId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieMuniId)
            Me.columnClieCiudId = New Global.System.Data.DataColumn("ClieCiudId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieCiudId)
            Me.columnClieSendMail = New Global.System.Data.DataColumn("ClieSendMail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieSendMail)
            Me.columnCliePorCliente = New Global.System.Data.DataColumn("CliePorCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliePorCliente)
            Me.columnClieComision = New Global.System.Data.DataColumn("ClieComision", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieComision)
            Me.columnClieLocationInfo = New Global.System.Data.DataColumn("ClieLocationInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieLocationInfo)
            Me.columnCliePOReqLoc = New Global.System.Data.DataColumn("CliePOReqLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliePOReqLoc)
            Me.columnClieHorSincrono = New Global.System.Data.DataColumn("ClieHorSincrono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieHorSincrono)
            Me.columnClieFecSincrono = New Global.System.Data.DataColumn("ClieFecSincrono", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieFecSincrono)
            Me.columnClieStatSincrono = New Global.System.Data.DataColumn("ClieStatSincrono", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieStatSincrono)
            Me.columnClieBodAsignada = New Global.System.Data.DataColumn("ClieBodAsignada", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieBodAsignada)
            Me.columnCliebodegaDescargo = New Global.System.Data.DataColumn("CliebodegaDescargo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliebodegaDescargo)
            Me.columnClieVendId = New Global.System.Data.DataColumn("ClieVendId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieVendId)
            Me.columnClieFecNacimiento = New Global.System.Data.DataColumn("ClieFecNacimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieFecNacimiento)
            Me.columnClieFecRegistro = New Global.System.Data.DataColumn("ClieFecRegistro", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieFecRegistro)
            Me.columnClieActivo = New Global.System.Data.DataColumn("ClieActivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieActivo)
            Me.columnClieDistancia = New Global.System.Data.DataColumn("ClieDistancia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieDistancia)
            Me.columnClieSincro = New Global.System.Data.DataColumn("ClieSincro", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClieSincro)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodClie}, true))
            Me.columnCodClie.AllowDBNull = false
            Me.columnCodClie.Unique = true
            Me.columnNamClie.MaxLength = 200
            Me.columnDireClie.MaxLength = 400
            Me.columnPhonClie.MaxLength = 40
            Me.columnMailClie.MaxLength = 400
            Me.columnRtnClie.MaxLength = 20
            Me.columnFaxClie.MaxLength = 40
            Me.columnCelularClie.MaxLength = 40
            Me.columnRepreClie.MaxLength = 400
            Me.columnCliePlaca.MaxLength = 40
            Me.columnClieLocationInfo.MaxLength = 1024
            Me.columnCliePOReqLoc.MaxLength = 50
            Me.columnClieHorSincrono.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewClientesRow() As ClientesRow
            Return CType(Me.NewRow,ClientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClientesRowChangedEvent) Is Nothing) Then
                RaiseEvent ClientesRowChanged(Me, New ClientesRowChangeEvent(CType(e.Row,ClientesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClientesRowChangingEvent) Is Nothing) Then
                RaiseEvent ClientesRowChanging(Me, New ClientesRowChangeEvent(CType(e.Row,ClientesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClientesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClientesRowDeleted(Me, New ClientesRowChangeEvent(CType(e.Row,ClientesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClientesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClientesRowDeleting(Me, New ClientesRowChangeEvent(CType(e.Row,ClientesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveClientesRow(ByVal row As ClientesRow)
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
            attribute2.FixedValue = "ClientesDataTable"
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
