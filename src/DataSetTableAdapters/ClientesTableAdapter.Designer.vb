Namespace DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ClientesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Clientes"
            tableMapping.ColumnMappings.Add("CodClie", "CodClie")
            tableMapping.ColumnMappings.Add("NamClie", "NamClie")
            tableMapping.ColumnMappings.Add("DireClie", "DireClie")
            tableMapping.ColumnMappings.Add("PhonClie", "PhonClie")
            tableMapping.ColumnMappings.Add("MailClie", "MailClie")
            tableMapping.ColumnMappings.Add("RtnClie", "RtnClie")
            tableMapping.ColumnMappings.Add("DiasCred", "DiasCred")
            tableMapping.ColumnMappings.Add("CarSalDoc", "CarSalDoc")
            tableMapping.ColumnMappings.Add("Foto", "Foto")
            tableMapping.ColumnMappings.Add("LimiteC", "LimiteC")
            tableMapping.ColumnMappings.Add("FaxClie", "FaxClie")
            tableMapping.ColumnMappings.Add("CelularClie", "CelularClie")
            tableMapping.ColumnMappings.Add("RepreClie", "RepreClie")
            tableMapping.ColumnMappings.Add("CntNivel4", "CntNivel4")
            tableMapping.ColumnMappings.Add("CntNivel3", "CntNivel3")
            tableMapping.ColumnMappings.Add("CntNivel2", "CntNivel2")
            tableMapping.ColumnMappings.Add("CntNivel1", "CntNivel1")
            tableMapping.ColumnMappings.Add("cntCodCia", "cntCodCia")
            tableMapping.ColumnMappings.Add("NivelPrecio", "NivelPrecio")
            tableMapping.ColumnMappings.Add("ClieMembresia", "ClieMembresia")
            tableMapping.ColumnMappings.Add("ClieCuota", "ClieCuota")
            tableMapping.ColumnMappings.Add("ClieVence", "ClieVence")
            tableMapping.ColumnMappings.Add("CliePlaca", "CliePlaca")
            tableMapping.ColumnMappings.Add("Zona_Id", "Zona_Id")
            tableMapping.ColumnMappings.Add("ClieCuota_3", "ClieCuota_3")
            tableMapping.ColumnMappings.Add("ClieCuota_2", "ClieCuota_2")
            tableMapping.ColumnMappings.Add("ClieMuniId", "ClieMuniId")
            tableMapping.ColumnMappings.Add("ClieCiudId", "ClieCiudId")
            tableMapping.ColumnMappings.Add("ClieSendMail", "ClieSendMail")
            tableMapping.ColumnMappings.Add("CliePorCliente", "CliePorCliente")
            tableMapping.ColumnMappings.Add("ClieComision", "ClieComision")
            tableMapping.ColumnMappings.Add("ClieLocationInfo", "ClieLocationInfo")
            tableMapping.ColumnMappings.Add("CliePOReqLoc", "CliePOReqLoc")
            tableMapping.ColumnMappings.Add("ClieHorSincrono", "ClieHorSincrono")
            tableMapping.ColumnMappings.Add("ClieFecSincrono", "ClieFecSincrono")
            tableMapping.ColumnMappings.Add("ClieStatSincrono", "ClieStatSincrono")
            tableMapping.ColumnMappings.Add("ClieBodAsignada", "ClieBodAsignada")
            tableMapping.ColumnMappings.Add("CliebodegaDescargo", "CliebodegaDescargo")
            tableMapping.ColumnMappings.Add("ClieVendId", "ClieVendId")
            tableMapping.ColumnMappings.Add("ClieFecNacimiento", "ClieFecNacimiento")
            tableMapping.ColumnMappings.Add("ClieFecRegistro", "ClieFecRegistro")
            tableMapping.ColumnMappings.Add("ClieActivo", "ClieActivo")
            tableMapping.ColumnMappings.Add("ClieDistancia", "ClieDistancia")
            tableMapping.ColumnMappings.Add("ClieSincro", "ClieSincro")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Clientes] WHERE (([CodClie] = @Original_CodClie))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodClie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 0, "CodClie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Clientes] ([CodClie], [NamClie], [DireClie], [PhonClie], [Mail"& _ 
                "Clie], [RtnClie], [DiasCred], [CarSalDoc], [Foto], [LimiteC], [FaxClie], [Celula"& _ 
                "rClie], [RepreClie], [CntNivel4], [CntNivel3], [CntNivel2], [CntNivel1], [cntCod"& _ 
                "Cia], [NivelPrecio], [ClieMembresia], [ClieCuota], [ClieVence], [CliePlaca], [Zo"& _ 
                "na_Id], [ClieCuota_3], [ClieCuota_2], [ClieMuniId], [ClieCiudId], [ClieSendMail]"& _ 
                ", [CliePorCliente], [ClieComision], [ClieLocationInfo], [CliePOReqLoc], [ClieHor"& _ 
                "Sincrono], [ClieFecSincrono], [ClieStatSincrono], [ClieBodAsignada], [CliebodegaD"& _ 
                "escargo], [ClieVendId], [ClieFecNacimiento], [ClieFecRegistro], [ClieActivo], [C"& _ 
                "lieDistancia], [ClieSincro]) VALUES (@CodClie, @NamClie, @DireClie, @PhonClie, @"& _ 
                "MailClie, @RtnClie, @DiasCred, @CarSalDoc, @Foto, @LimiteC, @FaxClie, @CelularCl"& _ 
                "ie, @RepreClie, @CntNivel4, @CntNivel3, @CntNivel2, @CntNivel1, @cntCodCia, @Niv"& _ 
                "elPrecio, @ClieMembresia, @ClieCuota, @ClieVence, @CliePlaca, @Zona_Id, @ClieCuo"& _ 
                "ta_3, @ClieCuota_2, @ClieMuniId, @ClieCiudId, @ClieSendMail, @CliePorCliente, @Cl"& _ 
                "ieComision, @ClieLocationInfo, @CliePOReqLoc, @ClieHorSincrono, @ClieFecSincrono"& _ 
                ", @ClieStatSincrono, @ClieBodAsignada, @CliebodegaDescargo, @ClieVendId, @ClieFec"& _ 
                "Nacimiento, @ClieFecRegistro, @ClieActivo, @ClieDistancia, @ClieSincro)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodClie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 0, "CodClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NamClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NamClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DireClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DireClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PhonClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PhonClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MailClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MailClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RtnClie", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RtnClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiasCred", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiasCred", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarSalDoc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarSalDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Foto", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Foto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LimiteC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LimiteC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FaxClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FaxClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CelularClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CelularClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RepreClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RepreClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CntNivel4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CntNivel4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CntNivel3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CntNivel3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CntNivel2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CntNivel2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CntNivel1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CntNivel1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cntCodCia", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cntCodCia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPrecio", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NivelPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieMembresia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieMembresia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieCuota", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieCuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieVence", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieVence", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CliePlaca", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CliePlaca", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Zona_Id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zona_Id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieCuota_3", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieCuota_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieCuota_2", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieCuota_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieMuniId", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieMuniId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieCiudId", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieCiudId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieSendMail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieSendMail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CliePorCliente", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CliePorCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieComision", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieComision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieLocationInfo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieLocationInfo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CliePOReqLoc", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CliePOReqLoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieHorSincrono", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieHorSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieFecSincrono", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieFecSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieStatSincrono", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieStatSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieBodAsignada", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieBodAsignada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CliebodegaDescargo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CliebodegaDescargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieVendId", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieVendId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieFecNacimiento", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieFecNacimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieFecRegistro", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieFecRegistro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieActivo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieActivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieDistancia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 17, 4, "ClieDistancia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieSincro", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieSincro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Clientes] SET [CodClie] = @CodClie, [NamClie] = @NamClie, [DireCli"& _ 
                "e] = @DireClie, [PhonClie] = @PhonClie, [MailClie] = @MailClie, [RtnClie] = @Rtn"& _ 
                "Clie, [DiasCred] = @DiasCred, [CarSalDoc] = @CarSalDoc, [Foto] = @Foto, [LimiteC]"& _ 
                " = @LimiteC, [FaxClie] = @FaxClie, [CelularClie] = @CelularClie, [RepreClie] = @R"& _ 
                "epreClie, [CntNivel4] = @CntNivel4, [CntNivel3] = @CntNivel3, [CntNivel2] = @CntN"& _ 
                "ivel2, [CntNivel1] = @CntNivel1, [cntCodCia] = @cntCodCia, [NivelPrecio] = @Nivel"& _ 
                "Precio, [ClieMembresia] = @ClieMembresia, [ClieCuota] = @ClieCuota, [ClieVence] "& _ 
                "= @ClieVence, [CliePlaca] = @CliePlaca, [Zona_Id] = @Zona_Id, [ClieCuota_3] = @C"& _ 
                "lieCuota_3, [ClieCuota_2] = @ClieCuota_2, [ClieMuniId] = @ClieMuniId, [ClieCiudId"& _ 
                "] = @ClieCiudId, [ClieSendMail] = @ClieSendMail, [CliePorCliente] = @CliePorClien"& _ 
                "te, [ClieComision] = @ClieComision, [ClieLocationInfo] = @ClieLocationInfo, [Cli"& _ 
                "ePOReqLoc] = @CliePOReqLoc, [ClieHorSincrono] = @ClieHorSincrono, [ClieFecSincro"& _ 
                "no] = @ClieFecSincrono, [ClieStatSincrono] = @ClieStatSincrono, [ClieBodAsignada"& _ 
                "] = @ClieBodAsignada, [CliebodegaDescargo] = @CliebodegaDescargo, [ClieVendId] ="& _ 
                " @ClieVendId, [ClieFecNacimiento] = @ClieFecNacimiento, [ClieFecRegistro] = @Clie"& _ 
                "FecRegistro, [ClieActivo] = @ClieActivo, [ClieDistancia] = @ClieDistancia, [Clie"& _ 
                "Sincro] = @ClieSincro WHERE (([CodClie] = @Original_CodClie))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodClie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 0, "CodClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NamClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NamClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DireClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DireClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PhonClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PhonClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MailClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MailClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RtnClie", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RtnClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiasCred", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiasCred", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarSalDoc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarSalDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Foto", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Foto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LimiteC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LimiteC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FaxClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FaxClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CelularClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CelularClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RepreClie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RepreClie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CntNivel4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CntNivel4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CntNivel3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CntNivel3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CntNivel2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CntNivel2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CntNivel1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CntNivel1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cntCodCia", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cntCodCia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPrecio", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NivelPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieMembresia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieMembresia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieCuota", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieCuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieVence", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieVence", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CliePlaca", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CliePlaca", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Zona_Id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zona_Id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieCuota_3", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieCuota_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieCuota_2", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieCuota_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieMuniId", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieMuniId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieCiudId", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieCiudId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieSendMail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieSendMail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CliePorCliente", Global.System.Data.SqlDbType.SmallMoney, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CliePorCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieComision", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieComision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieLocationInfo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieLocationInfo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CliePOReqLoc", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CliePOReqLoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieHorSincrono", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieHorSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieFecSincrono", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieFecSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieStatSincrono", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieStatSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieBodAsignada", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieBodAsignada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CliebodegaDescargo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CliebodegaDescargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieVendId", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieVendId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieFecNacimiento", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieFecNacimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieFecRegistro", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieFecRegistro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieActivo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieActivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieDistancia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 17, 4, "ClieDistancia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClieSincro", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClieSincro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodClie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 0, "CodClie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("PosDBConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT CodClie, NamClie, DireClie, PhonClie, MailClie, RtnClie, DiasCred, CarSalD"& _ 
                "oc, Foto, LimiteC, FaxClie, CelularClie, RepreClie, CntNivel4, CntNivel3, CntNive"& _ 
                "l2, CntNivel1, cntCodCia, NivelPrecio, ClieMembresia, ClieCuota, ClieVence, Clie"& _ 
                "Placa, Zona_Id, ClieCuota_3, ClieCuota_2, ClieMuniId, ClieCiudId, ClieSendMail, "& _ 
                "CliePorCliente, ClieComision, ClieLocationInfo, CliePOReqLoc, ClieHorSincrono, C"& _ 
                "lieFecSincrono, ClieStatSincrono, ClieBodAsignada, CliebodegaDescargo, ClieVendId"& _ 
                ", ClieFecNacimiento, ClieFecRegistro, ClieActivo, ClieDistancia, ClieSincro FROM"& _ 
                " dbo.Clientes"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet.ClientesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet.ClientesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet.ClientesDataTable = New DataSet.ClientesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet.ClientesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Clientes")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_CodClie As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CodClie,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CodClie As Decimal, ByVal NamClie As String, ByVal DireClie As String, ByVal PhonClie As String, ByVal MailClie As String, ByVal RtnClie As String, ByVal DiasCred As Global.System.Nullable(Of Short), ByVal CarSalDoc As Global.System.Nullable(Of Decimal), ByVal Foto() As Byte, ByVal LimiteC As Global.System.Nullable(Of Decimal), ByVal FaxClie As String, ByVal CelularClie As String, ByVal RepreClie As String, ByVal CntNivel4 As Global.System.Nullable(Of Short), ByVal CntNivel3 As Global.System.Nullable(Of Short), ByVal CntNivel2 As Global.System.Nullable(Of Short), ByVal CntNivel1 As Global.System.Nullable(Of Short), ByVal cntCodCia As Global.System.Nullable(Of Short), ByVal NivelPrecio As Global.System.Nullable(Of Short), ByVal ClieMembresia As Global.System.Nullable(Of Boolean), ByVal ClieCuota As Global.System.Nullable(Of Decimal), ByVal ClieVence As Global.System.Nullable(Of Date), ByVal CliePlaca As String, ByVal Zona_Id As Global.System.Nullable(Of Short), ByVal ClieCuota_3 As Global.System.Nullable(Of Decimal), ByVal ClieCuota_2 As Global.System.Nullable(Of Decimal), ByVal ClieMuniId As Global.System.Nullable(Of Short), ByVal ClieCiudId As Global.System.Nullable(Of Short), ByVal ClieSendMail As Global.System.Nullable(Of Boolean), ByVal CliePorCliente As Global.System.Nullable(Of Decimal), ByVal ClieComision As Global.System.Nullable(Of Boolean), ByVal ClieLocationInfo As String, ByVal CliePOReqLoc As String, ByVal ClieHorSincrono As String, ByVal ClieFecSincrono As Global.System.Nullable(Of Date), ByVal ClieStatSincrono As Global.System.Nullable(Of Boolean), ByVal ClieBodAsignada As Global.System.Nullable(Of Short), ByVal CliebodegaDescargo As Global.System.Nullable(Of Boolean), ByVal ClieVendId As Global.System.Nullable(Of Short), ByVal ClieFecNacimiento As Global.System.Nullable(Of Date), ByVal ClieFecRegistro As Global.System.Nullable(Of Date), ByVal ClieActivo As Global.System.Nullable(Of Boolean), ByVal ClieDistancia As Global.System.Nullable(Of Decimal), ByVal ClieSincro As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodClie,Decimal)
            If (NamClie Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(NamClie,String)
            End If
            If (DireClie Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DireClie,String)
            End If
            If (PhonClie Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PhonClie,String)
            End If
            If (MailClie Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MailClie,String)
            End If
            If (RtnClie Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(RtnClie,String)
            End If
            If (DiasCred.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DiasCred.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CarSalDoc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CarSalDoc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Foto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Foto,Byte())
            End If
            If (LimiteC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(LimiteC.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (FaxClie Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(FaxClie,String)
            End If
            If (CelularClie Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CelularClie,String)
            End If
            If (RepreClie Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(RepreClie,String)
            End If
            If (CntNivel4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CntNivel4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (CntNivel3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CntNivel3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (CntNivel2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CntNivel2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CntNivel1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CntNivel1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (cntCodCia.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(cntCodCia.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (NivelPrecio.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(NivelPrecio.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ClieMembresia.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ClieMembresia.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ClieCuota.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ClieCuota.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ClieVence.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ClieVence.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (CliePlaca Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CliePlaca,String)
            End If
            If (Zona_Id.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Zona_Id.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ClieCuota_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ClieCuota_3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ClieCuota_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ClieCuota_2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (ClieMuniId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(ClieMuniId.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ClieCiudId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ClieCiudId.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (ClieSendMail.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ClieSendMail.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (CliePorCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(CliePorCliente.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (ClieComision.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ClieComision.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ClieLocationInfo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ClieLocationInfo,String)
            End If
            If (CliePOReqLoc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(CliePOReqLoc,String)
            End If
            If (ClieHorSincrono Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ClieHorSincrono,String)
            End If
            If (ClieFecSincrono.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ClieFecSincrono.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ClieStatSincrono.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ClieStatSincrono.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ClieBodAsignada.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ClieBodAsignada.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CliebodegaDescargo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CliebodegaDescargo.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (ClieVendId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ClieVendId.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ClieFecNacimiento.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ClieFecNacimiento.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ClieFecRegistro.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ClieFecRegistro.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ClieActivo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ClieActivo.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ClieDistancia.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(ClieDistancia.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ClieSincro.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(ClieSincro.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CodClie As Decimal, ByVal NamClie As String, ByVal DireClie As String, ByVal PhonClie As String, ByVal MailClie As String, ByVal RtnClie As String, ByVal DiasCred As Global.System.Nullable(Of Short), ByVal CarSalDoc As Global.System.Nullable(Of Decimal), ByVal Foto() As Byte, ByVal LimiteC As Global.System.Nullable(Of Decimal), ByVal FaxClie As String, ByVal CelularClie As String, ByVal RepreClie As String, ByVal CntNivel4 As Global.System.Nullable(Of Short), ByVal CntNivel3 As Global.System.Nullable(Of Short), ByVal CntNivel2 As Global.System.Nullable(Of Short), ByVal CntNivel1 As Global.System.Nullable(Of Short), ByVal cntCodCia As Global.System.Nullable(Of Short), ByVal NivelPrecio As Global.System.Nullable(Of Short), ByVal ClieMembresia As Global.System.Nullable(Of Boolean), ByVal ClieCuota As Global.System.Nullable(Of Decimal), ByVal ClieVence As Global.System.Nullable(Of Date), ByVal CliePlaca As String, ByVal Zona_Id As Global.System.Nullable(Of Short), ByVal ClieCuota_3 As Global.System.Nullable(Of Decimal), ByVal ClieCuota_2 As Global.System.Nullable(Of Decimal), ByVal ClieMuniId As Global.System.Nullable(Of Short), ByVal ClieCiudId As Global.System.Nullable(Of Short), ByVal ClieSendMail As Global.System.Nullable(Of Boolean), ByVal CliePorCliente As Global.System.Nullable(Of Decimal), ByVal ClieComision As Global.System.Nullable(Of Boolean), ByVal ClieLocationInfo As String, ByVal CliePOReqLoc As String, ByVal ClieHorSincrono As String, ByVal ClieFecSincrono As Global.System.Nullable(Of Date), ByVal ClieStatSincrono As Global.System.Nullable(Of Boolean), ByVal ClieBodAsignada As Global.System.Nullable(Of Short), ByVal CliebodegaDescargo As Global.System.Nullable(Of Boolean), ByVal ClieVendId As Global.System.Nullable(Of Short), ByVal ClieFecNacimiento As Global.System.Nullable(Of Date), ByVal ClieFecRegistro As Global.System.Nullable(Of Date), ByVal ClieActivo As Global.System.Nullable(Of Boolean), ByVal ClieDistancia As Global.System.Nullable(Of Decimal), ByVal ClieSincro As Global.System.Nullable(Of Boolean), ByVal Original_CodClie As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CodClie,Decimal)
            If (NamClie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(NamClie,String)
            End If
            If (DireClie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DireClie,String)
            End If
            If (PhonClie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PhonClie,String)
            End If
            If (MailClie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MailClie,String)
            End If
            If (RtnClie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(RtnClie,String)
            End If
            If (DiasCred.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DiasCred.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CarSalDoc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CarSalDoc.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Foto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Foto,Byte())
            End If
            If (LimiteC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(LimiteC.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (FaxClie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(FaxClie,String)
            End If
            If (CelularClie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CelularClie,String)
            End If
            If (RepreClie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(RepreClie,String)
            End If
            If (CntNivel4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CntNivel4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (CntNivel3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CntNivel3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (CntNivel2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CntNivel2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CntNivel1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CntNivel1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (cntCodCia.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(cntCodCia.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (NivelPrecio.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(NivelPrecio.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ClieMembresia.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ClieMembresia.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ClieCuota.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ClieCuota.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ClieVence.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ClieVence.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (CliePlaca Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CliePlaca,String)
            End If
            If (Zona_Id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Zona_Id.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ClieCuota_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ClieCuota_3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ClieCuota_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ClieCuota_2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (ClieMuniId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(ClieMuniId.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ClieCiudId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(ClieCiudId.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (ClieSendMail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(ClieSendMail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (CliePorCliente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(CliePorCliente.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (ClieComision.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ClieComision.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ClieLocationInfo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(ClieLocationInfo,String)
            End If
            If (CliePOReqLoc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(CliePOReqLoc,String)
            End If
            If (ClieHorSincrono Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(ClieHorSincrono,String)
            End If
            If (ClieFecSincrono.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ClieFecSincrono.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ClieStatSincrono.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(ClieStatSincrono.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ClieBodAsignada.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(ClieBodAsignada.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CliebodegaDescargo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CliebodegaDescargo.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (ClieVendId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(ClieVendId.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ClieFecNacimiento.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ClieFecNacimiento.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ClieFecRegistro.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(ClieFecRegistro.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ClieActivo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(ClieActivo.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ClieDistancia.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(ClieDistancia.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ClieSincro.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ClieSincro.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_CodClie,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal NamClie As String, ByVal DireClie As String, ByVal PhonClie As String, ByVal MailClie As String, ByVal RtnClie As String, ByVal DiasCred As Global.System.Nullable(Of Short), ByVal CarSalDoc As Global.System.Nullable(Of Decimal), ByVal Foto() As Byte, ByVal LimiteC As Global.System.Nullable(Of Decimal), ByVal FaxClie As String, ByVal CelularClie As String, ByVal RepreClie As String, ByVal CntNivel4 As Global.System.Nullable(Of Short), ByVal CntNivel3 As Global.System.Nullable(Of Short), ByVal CntNivel2 As Global.System.Nullable(Of Short), ByVal CntNivel1 As Global.System.Nullable(Of Short), ByVal cntCodCia As Global.System.Nullable(Of Short), ByVal NivelPrecio As Global.System.Nullable(Of Short), ByVal ClieMembresia As Global.System.Nullable(Of Boolean), ByVal ClieCuota As Global.System.Nullable(Of Decimal), ByVal ClieVence As Global.System.Nullable(Of Date), ByVal CliePlaca As String, ByVal Zona_Id As Global.System.Nullable(Of Short), ByVal ClieCuota_3 As Global.System.Nullable(Of Decimal), ByVal ClieCuota_2 As Global.System.Nullable(Of Decimal), ByVal ClieMuniId As Global.System.Nullable(Of Short), ByVal ClieCiudId As Global.System.Nullable(Of Short), ByVal ClieSendMail As Global.System.Nullable(Of Boolean), ByVal CliePorCliente As Global.System.Nullable(Of Decimal), ByVal ClieComision As Global.System.Nullable(Of Boolean), ByVal ClieLocationInfo As String, ByVal CliePOReqLoc As String, ByVal ClieHorSincrono As String, ByVal ClieFecSincrono As Global.System.Nullable(Of Date), ByVal ClieStatSincrono As Global.System.Nullable(Of Boolean), ByVal ClieBodAsignada As Global.System.Nullable(Of Short), ByVal CliebodegaDescargo As Global.System.Nullable(Of Boolean), ByVal ClieVendId As Global.System.Nullable(Of Short), ByVal ClieFecNacimiento As Global.System.Nullable(Of Date), ByVal ClieFecRegistro As Global.System.Nullable(Of Date), ByVal ClieActivo As Global.System.Nullable(Of Boolean), ByVal ClieDistancia As Global.System.Nullable(Of Decimal), ByVal ClieSincro As Global.System.Nullable(Of Boolean), ByVal Original_CodClie As Decimal) As Integer
            Return Me.Update(Original_CodClie, NamClie, DireClie, PhonClie, MailClie, RtnClie, DiasCred, CarSalDoc, Foto, LimiteC, FaxClie, CelularClie, RepreClie, CntNivel4, CntNivel3, CntNivel2, CntNivel1, cntCodCia, NivelPrecio, ClieMembresia, ClieCuota, ClieVence, CliePlaca, Zona_Id, ClieCuota_3, ClieCuota_2, ClieMuniId, ClieCiudId, ClieSendMail, CliePorCliente, ClieComision, ClieLocationInfo, CliePOReqLoc, ClieHorSincrono, ClieFecSincrono, ClieStatSincrono, ClieBodAsignada, CliebodegaDescargo, ClieVendId, ClieFecNacimiento, ClieFecRegistro, ClieActivo, ClieDistancia, ClieSincro, Original_CodClie)
        End Function
    End Class
    
End Namespace
