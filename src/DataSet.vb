Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    Partial Public Class ClientesRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code is
        ''' on. A StrongTypingException then appears to come from the caller's line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CntNivel2() As Short
            Get
                ' Every typed getter works the same way. The cell is read as Object and cast to
                ' the property type. A DBNull cell cannot be cast to Short, so the cast throws
                ' InvalidCastException. That exception is rethrown as StrongTypingException naming
                ' the column and table, and the original is kept as InnerException.
                Try
                    Return CType(Me(Me.tableClientes.CntNivel2Column),Short)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught and rewrapped. Other exceptions from the
                    ' read are not caught here and reach the caller unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CntNivel2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises ColumnChanging and ColumnChanged and moves an
                ' Unchanged row to Modified. The property is typed Short, so a caller cannot store
                ' DBNull through it.
                Me(Me.tableClientes.CntNivel2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CntNivel1() As Short
            Get
                Try
                    ' Reading a null level throws just as CntNivel2 does. This column and
                    ' CntNivel2 are read and written independently.
                    Return CType(Me(Me.tableClientes.CntNivel1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CntNivel1' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                ' Short holds -32768 to 32767, so any value passed in already fits the column's
                ' type.
                Me(Me.tableClientes.CntNivel1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cntCodCia() As Short
            Get
                Try
                    ' The name is used exactly as the column is declared. Its lowercase first
                    ' letter differs from the other columns, and accessor names must match it.
                    Return CType(Me(Me.tableClientes.cntCodCiaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cntCodCia' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.cntCodCiaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NivelPrecio() As Short
            Get
                Try
                    ' A missing value is not read as zero. It throws, so a default level has to be
                    ' chosen by the caller after checking the cell.
                    Return CType(Me(Me.tableClientes.NivelPrecioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NivelPrecio' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.NivelPrecioColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieMembresia() As Boolean
            Get
                Try
                    ' DBNull is not read as False. An unset flag throws, so callers that treat
                    ' missing as False must test the cell before reading.
                    Return CType(Me(Me.tableClientes.ClieMembresiaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieMembresia' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieMembresiaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieCuota() As Decimal
            Get
                Try
                    ' Decimal keeps amounts exact in base ten. For example, 0.1 + 0.2 gives
                    ' exactly 0.3 here, where Double would not.
                    Return CType(Me(Me.tableClientes.ClieCuotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieCuota' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write is not rounded or scaled here. Whatever scale the caller passes is
                ' what the row holds.
                Me(Me.tableClientes.ClieCuotaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieVence() As Date
            Get
                Try
                    ' Date is a value type, so this getter has no way to report an unset cell. It
                    ' throws rather than returning the default Date value.
                    Return CType(Me(Me.tableClientes.ClieVenceColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieVence' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                ' In VB, assigning Nothing to a Date gives the default Date value. That is stored
                ' as an ordinary value, not DBNull, so this setter cannot clear the cell.
                Me(Me.tableClientes.ClieVenceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CliePlaca() As String
            Get
                Try
                    ' A String result does not make DBNull safe to read. The cast still throws, so
                    ' the caller never gets Nothing or an empty string for a missing value.
                    Return CType(Me(Me.tableClientes.CliePlacaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CliePlaca' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.CliePlacaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Zona_Id() As Short
            Get
                Try
                    ' Only the number is held here. Nothing in this row checks that it matches an
                    ' existing zone row.
                    Return CType(Me(Me.tableClientes.Zona_IdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zona_Id' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Zona_IdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieCuota_3() As Decimal
            Get
                Try
                    ' This column, ClieCuota_2 and ClieCuota are separate cells. Writing one never
                    ' changes the others, and each can be DBNull on its own.
                    Return CType(Me(Me.tableClientes.ClieCuota_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieCuota_3' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieCuota_3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieCuota_2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableClientes.ClieCuota_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieCuota_2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieCuota_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieMuniId() As Short
            Get
                Try
                    ' ClieMuniId and ClieCiudId are set independently. This row does not keep them
                    ' consistent with each other.
                    Return CType(Me(Me.tableClientes.ClieMuniIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieMuniId' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieMuniIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieCiudId() As Short
            Get
                Try
                    Return CType(Me(Me.tableClientes.ClieCiudIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieCiudId' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieCiudIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieSendMail() As Boolean
            Get
                Try
                    ' A missing value throws here rather than reading as False.
                    Return CType(Me(Me.tableClientes.ClieSendMailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieSendMail' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieSendMailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CliePorCliente() As Decimal
            Get
                Try
                    ' Stored exactly as passed. No range check is made here, so a negative value
                    ' or a value over 100 is accepted if the column type allows it.
                    Return CType(Me(Me.tableClientes.CliePorClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CliePorCliente' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.CliePorClienteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieComision() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableClientes.ClieComisionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieComision' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieComisionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieLocationInfo() As String
            Get
                Try
                    ' The text is stored and returned as is. Nothing here parses or checks its
                    ' format.
                    Return CType(Me(Me.tableClientes.ClieLocationInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieLocationInfo' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieLocationInfoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CliePOReqLoc() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.CliePOReqLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CliePOReqLoc' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.CliePOReqLocColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieHorSincrono() As String
            Get
                Try
                    ' This time text, ClieFecSincrono and ClieStatSincrono are three separate
                    ' columns. Writing one leaves the other two as they were.
                    Return CType(Me(Me.tableClientes.ClieHorSincronoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieHorSincrono' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieHorSincronoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieFecSincrono() As Date
            Get
                Try
                    ' Unset sync dates throw on read like every other Date column here.
                    Return CType(Me(Me.tableClientes.ClieFecSincronoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieFecSincrono' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieFecSincronoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieStatSincrono() As Boolean
            Get
                Try
                    ' The sync status and ClieSincro are different columns. Setting one does not
                    ' set the other.
                    Return CType(Me(Me.tableClientes.ClieStatSincronoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieStatSincrono' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieStatSincronoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieBodAsignada() As Short
            Get
                Try
                    ' The assigned warehouse number is independent of CliebodegaDescargo. Neither
                    ' setter touches the other column.
                    Return CType(Me(Me.tableClientes.ClieBodAsignadaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieBodAsignada' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieBodAsignadaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CliebodegaDescargo() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableClientes.CliebodegaDescargoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CliebodegaDescargo' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.CliebodegaDescargoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieVendId() As Short
            Get
                Try
                    ' Only the number is kept. This row does not check that it refers to an
                    ' existing salesperson.
                    Return CType(Me(Me.tableClientes.ClieVendIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieVendId' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieVendIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieFecNacimiento() As Date
            Get
                Try
                    ' An unknown date cannot be represented through this property. It throws on
                    ' read, and the setter always stores a real Date.
                    Return CType(Me(Me.tableClientes.ClieFecNacimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieFecNacimiento' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieFecNacimientoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieFecRegistro() As Date
            Get
                Try
                    Return CType(Me(Me.tableClientes.ClieFecRegistroColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieFecRegistro' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieFecRegistroColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieActivo() As Boolean
            Get
                Try
                    ' A null active flag throws. Callers that filter on this value must decide
                    ' what a missing value means.
                    Return CType(Me(Me.tableClientes.ClieActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieActivo' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieActivoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieDistancia() As Decimal
            Get
                Try
                    ' Decimal keeps the stored distance exact. The unit is not fixed anywhere in
                    ' this row.
                    Return CType(Me(Me.tableClientes.ClieDistanciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieDistancia' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieDistanciaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClieSincro() As Boolean
            Get
                Try
                    ' A separate flag from ClieStatSincrono. Each must be read and written on its
                    ' own.
                    Return CType(Me(Me.tableClientes.ClieSincroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClieSincro' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClieSincroColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNamClieNull() As Boolean
            ' Returns True only for DBNull. An empty string is a stored value, so this returns
            ' False for it.
            Return Me.IsNull(Me.tableClientes.NamClieColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNamClieNull()
            ' Clearing writes DBNull through the indexer. This marks the row Modified, and the
            ' write fails with NoNullAllowedException if the column's AllowDBNull is False.
            Me(Me.tableClientes.NamClieColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDireClieNull() As Boolean
            Return Me.IsNull(Me.tableClientes.DireClieColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDireClieNull()
            Me(Me.tableClientes.DireClieColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPhonClieNull() As Boolean
            Return Me.IsNull(Me.tableClientes.PhonClieColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPhonClieNull()
            Me(Me.tableClientes.PhonClieColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMailClieNull() As Boolean
            Return Me.IsNull(Me.tableClientes.MailClieColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMailClieNull()
            Me(Me.tableClientes.MailClieColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRtnClieNull() As Boolean
            Return Me.IsNull(Me.tableClientes.RtnClieColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRtnClieNull()
            Me(Me.tableClientes.RtnClieColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDiasCredNull() As Boolean
            ' A stored 0 is a value, not null. Only DBNull makes this return True.
            Return Me.IsNull(Me.tableClientes.DiasCredColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDiasCredNull()
            ' Clearing is only allowed while the column accepts DBNull. Otherwise the indexer
            ' throws and the row keeps its old value.
            Me(Me.tableClientes.DiasCredColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCarSalDocNull() As Boolean
            Return Me.IsNull(Me.tableClientes.CarSalDocColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCarSalDocNull()
            Me(Me.tableClientes.CarSalDocColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFotoNull() As Boolean
            ' Any stored value, even an empty one, makes this return False.
            Return Me.IsNull(Me.tableClientes.FotoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFotoNull()
            Me(Me.tableClientes.FotoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLimiteCNull() As Boolean
            ' A limit of 0 counts as set. Callers that mean no limit must use DBNull, not 0.
            Return Me.IsNull(Me.tableClientes.LimiteCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLimiteCNull()
            Me(Me.tableClientes.LimiteCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFaxClieNull() As Boolean
            Return Me.IsNull(Me.tableClientes.FaxClieColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFaxClieNull()
            Me(Me.tableClientes.FaxClieColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCelularClieNull() As Boolean
            ' Checks only this column. FaxClie and PhonClie are tested on their own.
            Return Me.IsNull(Me.tableClientes.CelularClieColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCelularClieNull()
            Me(Me.tableClientes.CelularClieColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRepreClieNull() As Boolean
            ' Test this before reading the value, since only DBNull returns True.
            Return Me.IsNull(Me.tableClientes.RepreClieColumn)
        End Function

    End Class

End Class
