Namespace calvator_databaseDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class print_checkinTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "print_checkin"
            tableMapping.ColumnMappings.Add("BookingDate", "BookingDate")
            tableMapping.ColumnMappings.Add("TicketNumber", "TicketNumber")
            tableMapping.ColumnMappings.Add("TipeTrip", "TipeTrip")
            tableMapping.ColumnMappings.Add("BookedBy", "BookedBy")
            tableMapping.ColumnMappings.Add("Agent", "Agent")
            tableMapping.ColumnMappings.Add("Departure", "Departure")
            tableMapping.ColumnMappings.Add("DateDeparture", "DateDeparture")
            tableMapping.ColumnMappings.Add("TimeDeparture", "TimeDeparture")
            tableMapping.ColumnMappings.Add("PinPointPickupDep", "PinPointPickupDep")
            tableMapping.ColumnMappings.Add("DriverPinPointDep", "DriverPinPointDep")
            tableMapping.ColumnMappings.Add("DropOffDep", "DropOffDep")
            tableMapping.ColumnMappings.Add("DriverDropOffDep", "DriverDropOffDep")
            tableMapping.ColumnMappings.Add("status_return", "status_return")
            tableMapping.ColumnMappings.Add("status_cargo", "status_cargo")
            tableMapping.ColumnMappings.Add("PaymentType", "PaymentType")
            tableMapping.ColumnMappings.Add("ServerID", "ServerID")
            tableMapping.ColumnMappings.Add("PaymentTypeExtra", "PaymentTypeExtra")
            tableMapping.ColumnMappings.Add("status_print", "status_print")
            tableMapping.ColumnMappings.Add("print_date", "print_date")
            tableMapping.ColumnMappings.Add("print_by", "print_by")
            tableMapping.ColumnMappings.Add("status_bayar", "status_bayar")
            tableMapping.ColumnMappings.Add("PassangerName", "PassangerName")
            tableMapping.ColumnMappings.Add("Nationality", "Nationality")
            tableMapping.ColumnMappings.Add("StatusCheckIn", "StatusCheckIn")
            tableMapping.ColumnMappings.Add("AdditionalTypeExtra", "AdditionalTypeExtra")
            tableMapping.ColumnMappings.Add("bank", "bank")
            tableMapping.ColumnMappings.Add("handphone", "handphone")
            tableMapping.ColumnMappings.Add("remark", "remark")
            tableMapping.ColumnMappings.Add("jenis_kelamim", "jenis_kelamim")
            tableMapping.ColumnMappings.Add("status", "status")
            tableMapping.ColumnMappings.Add("PaxResume", "PaxResume")
            tableMapping.ColumnMappings.Add("Depart_return", "Depart_return")
            tableMapping.ColumnMappings.Add("Date_return", "Date_return")
            tableMapping.ColumnMappings.Add("Time_return", "Time_return")
            tableMapping.ColumnMappings.Add("remark_pickup", "remark_pickup")
            tableMapping.ColumnMappings.Add("remark_drop", "remark_drop")
            tableMapping.ColumnMappings.Add("ticket_number_alias", "ticket_number_alias")
            tableMapping.ColumnMappings.Add("ticket_number_alias_qr", "ticket_number_alias_qr")
            tableMapping.ColumnMappings.Add("numWNA_Adult", "numWNA_Adult1")
            tableMapping.ColumnMappings.Add("numWNA_Child", "numWNA_Child1")
            tableMapping.ColumnMappings.Add("numWNI_Adult", "numWNI_Adult1")
            tableMapping.ColumnMappings.Add("numWNI_Child", "numWNI_Child1")
            tableMapping.ColumnMappings.Add("numFOC", "numFOC1")
            tableMapping.ColumnMappings.Add("numGuide", "numGuide1")
            tableMapping.ColumnMappings.Add("NumBaby", "NumBaby1")
            tableMapping.ColumnMappings.Add("TotalHargaTIket", "TotalHargaTIket1")
            tableMapping.ColumnMappings.Add("HargaPickupDepart", "HargaPickupDepart1")
            tableMapping.ColumnMappings.Add("HargaPickupReturn", "HargaPickupReturn1")
            tableMapping.ColumnMappings.Add("TotalHargaExtra", "TotalHargaExtra1")
            tableMapping.ColumnMappings.Add("GrandTotal", "GrandTotal1")
            tableMapping.ColumnMappings.Add("GrandTotalCargo", "GrandTotalCargo1")
            tableMapping.ColumnMappings.Add("nominal_bayar_piutang", "nominal_bayar_piutang1")
            tableMapping.ColumnMappings.Add("nominal_bayar_fee", "nominal_bayar_fee1")
            tableMapping.ColumnMappings.Add("TicketNumber_Count", "TicketNumber_Count1")
            tableMapping.ColumnMappings.Add("AdditionalCharges", "AdditionalCharges1")
            tableMapping.ColumnMappings.Add("downpayment", "downpayment1")
            tableMapping.ColumnMappings.Add("sisabayar", "sisabayar1")
            tableMapping.ColumnMappings.Add("jumlah_bayar", "jumlah_bayar1")
            tableMapping.ColumnMappings.Add("NumUrut", "NumUrut1")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [print_checkin] ([BookingDate], [TicketNumber], [TipeTrip], [BookedB"& _ 
                "y], [Agent], [numWNA_Adult], [numWNA_Child], [numWNI_Adult], [numWNI_Child], [nu"& _ 
                "mFOC], [numGuide], [NumBaby], [Departure], [DateDeparture], [TimeDeparture], [Pi"& _ 
                "nPointPickupDep], [DriverPinPointDep], [DropOffDep], [DriverDropOffDep], [status"& _ 
                "_return], [status_cargo], [PaymentType], [ServerID], [TotalHargaTIket], [HargaPi"& _ 
                "ckupDepart], [HargaPickupReturn], [TotalHargaExtra], [PaymentTypeExtra], [GrandT"& _ 
                "otal], [GrandTotalCargo], [status_print], [print_date], [print_by], [status_baya"& _ 
                "r], [nominal_bayar_piutang], [nominal_bayar_fee], [TicketNumber_Count], [Passang"& _ 
                "erName], [Nationality], [StatusCheckIn], [AdditionalTypeExtra], [AdditionalCharg"& _ 
                "es], [downpayment], [sisabayar], [jumlah_bayar], [bank], [handphone], [remark], "& _ 
                "[NumUrut], [jenis_kelamim], [status], [PaxResume], [Depart_return], [Date_return"& _ 
                "], [Time_return], [remark_pickup], [remark_drop], [ticket_number_alias], [ticket"& _ 
                "_number_alias_qr]) VALUES (@BookingDate, @TicketNumber, @TipeTrip, @BookedBy, @A"& _ 
                "gent, @numWNA_Adult, @numWNA_Child, @numWNI_Adult, @numWNI_Child, @numFOC, @numG"& _ 
                "uide, @NumBaby, @Departure, @DateDeparture, @TimeDeparture, @PinPointPickupDep, "& _ 
                "@DriverPinPointDep, @DropOffDep, @DriverDropOffDep, @status_return, @status_carg"& _ 
                "o, @PaymentType, @ServerID, @TotalHargaTIket, @HargaPickupDepart, @HargaPickupRe"& _ 
                "turn, @TotalHargaExtra, @PaymentTypeExtra, @GrandTotal, @GrandTotalCargo, @statu"& _ 
                "s_print, @print_date, @print_by, @status_bayar, @nominal_bayar_piutang, @nominal"& _ 
                "_bayar_fee, @TicketNumber_Count, @PassangerName, @Nationality, @StatusCheckIn, @"& _ 
                "AdditionalTypeExtra, @AdditionalCharges, @downpayment, @sisabayar, @jumlah_bayar"& _ 
                ", @bank, @handphone, @remark, @NumUrut, @jenis_kelamim, @status, @PaxResume, @De"& _ 
                "part_return, @Date_return, @Time_return, @remark_pickup, @remark_drop, @ticket_n"& _ 
                "umber_alias, @ticket_number_alias_qr)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BookingDate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BookingDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TicketNumber", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TicketNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipeTrip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipeTrip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BookedBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BookedBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agent", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@numWNA_Adult", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "numWNA_Adult", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@numWNA_Child", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "numWNA_Child", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@numWNI_Adult", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "numWNI_Adult", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@numWNI_Child", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "numWNI_Child", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@numFOC", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "numFOC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@numGuide", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "numGuide", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumBaby", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumBaby", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departure", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departure", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateDeparture", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateDeparture", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeDeparture", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeDeparture", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PinPointPickupDep", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PinPointPickupDep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DriverPinPointDep", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DriverPinPointDep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DropOffDep", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DropOffDep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DriverDropOffDep", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DriverDropOffDep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@status_return", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "status_return", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@status_cargo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "status_cargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaymentType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaymentType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServerID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalHargaTIket", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "TotalHargaTIket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HargaPickupDepart", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "HargaPickupDepart", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HargaPickupReturn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "HargaPickupReturn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalHargaExtra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "TotalHargaExtra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaymentTypeExtra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaymentTypeExtra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GrandTotal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "GrandTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GrandTotalCargo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "GrandTotalCargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@status_print", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "status_print", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@print_date", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "print_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@print_by", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "print_by", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@status_bayar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "status_bayar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nominal_bayar_piutang", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "nominal_bayar_piutang", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nominal_bayar_fee", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "nominal_bayar_fee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TicketNumber_Count", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TicketNumber_Count", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassangerName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassangerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nationality", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nationality", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatusCheckIn", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatusCheckIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AdditionalTypeExtra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AdditionalTypeExtra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AdditionalCharges", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "AdditionalCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@downpayment", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "downpayment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sisabayar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "sisabayar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@jumlah_bayar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "jumlah_bayar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@bank", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "bank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@handphone", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "handphone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@remark", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "remark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumUrut", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumUrut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@jenis_kelamim", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jenis_kelamim", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@status", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaxResume", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaxResume", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Depart_return", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Depart_return", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date_return", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Date_return", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Time_return", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Time_return", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@remark_pickup", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "remark_pickup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@remark_drop", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "remark_drop", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ticket_number_alias", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ticket_number_alias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ticket_number_alias_qr", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ticket_number_alias_qr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.ZenneRix.My.MySettings.Default.calvator_databaseConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT *"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     print_checkin"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (Ticke"& _ 
                "tNumber = @param)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@param", Global.System.Data.SqlDbType.VarChar, 200, Global.System.Data.ParameterDirection.Input, 0, 0, "TicketNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As calvator_databaseDataSet2.print_checkinDataTable, ByVal param As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (param Is Nothing) Then
                Throw New Global.System.ArgumentNullException("param")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(param,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal param As String) As calvator_databaseDataSet2.print_checkinDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (param Is Nothing) Then
                Throw New Global.System.ArgumentNullException("param")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(param,String)
            End If
            Dim dataTable As calvator_databaseDataSet2.print_checkinDataTable = New calvator_databaseDataSet2.print_checkinDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As calvator_databaseDataSet2.print_checkinDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As calvator_databaseDataSet2) As Integer
            Return Me.Adapter.Update(dataSet, "print_checkin")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal BookingDate As String,  _
                    ByVal TicketNumber As String,  _
                    ByVal TipeTrip As String,  _
                    ByVal BookedBy As String,  _
                    ByVal Agent As String,  _
                    ByVal numWNA_Adult As Integer,  _
                    ByVal numWNA_Child As Integer,  _
                    ByVal numWNI_Adult As Integer,  _
                    ByVal numWNI_Child As Integer,  _
                    ByVal numFOC As Integer,  _
                    ByVal numGuide As Integer,  _
                    ByVal NumBaby As Integer,  _
                    ByVal Departure As String,  _
                    ByVal DateDeparture As String,  _
                    ByVal TimeDeparture As String,  _
                    ByVal PinPointPickupDep As String,  _
                    ByVal DriverPinPointDep As String,  _
                    ByVal DropOffDep As String,  _
                    ByVal DriverDropOffDep As String,  _
                    ByVal status_return As String,  _
                    ByVal status_cargo As String,  _
                    ByVal PaymentType As String,  _
                    ByVal ServerID As String,  _
                    ByVal TotalHargaTIket As Decimal,  _
                    ByVal HargaPickupDepart As Decimal,  _
                    ByVal HargaPickupReturn As Decimal,  _
                    ByVal TotalHargaExtra As Decimal,  _
                    ByVal PaymentTypeExtra As String,  _
                    ByVal GrandTotal As Decimal,  _
                    ByVal GrandTotalCargo As Decimal,  _
                    ByVal status_print As String,  _
                    ByVal print_date As String,  _
                    ByVal print_by As String,  _
                    ByVal status_bayar As String,  _
                    ByVal nominal_bayar_piutang As Decimal,  _
                    ByVal nominal_bayar_fee As Decimal,  _
                    ByVal TicketNumber_Count As Integer,  _
                    ByVal PassangerName As String,  _
                    ByVal Nationality As String,  _
                    ByVal StatusCheckIn As String,  _
                    ByVal AdditionalTypeExtra As String,  _
                    ByVal AdditionalCharges As Decimal,  _
                    ByVal downpayment As Decimal,  _
                    ByVal sisabayar As Decimal,  _
                    ByVal jumlah_bayar As Decimal,  _
                    ByVal bank As String,  _
                    ByVal handphone As String,  _
                    ByVal remark As String,  _
                    ByVal NumUrut As Integer,  _
                    ByVal jenis_kelamim As String,  _
                    ByVal status As String,  _
                    ByVal PaxResume As String,  _
                    ByVal Depart_return As String,  _
                    ByVal Date_return As String,  _
                    ByVal Time_return As String,  _
                    ByVal remark_pickup As String,  _
                    ByVal remark_drop As String,  _
                    ByVal ticket_number_alias As String,  _
                    ByVal ticket_number_alias_qr() As Byte) As Integer
            If (BookingDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BookingDate")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(BookingDate,String)
            End If
            If (TicketNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TicketNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(TicketNumber,String)
            End If
            If (TipeTrip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TipeTrip")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(TipeTrip,String)
            End If
            If (BookedBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BookedBy")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(BookedBy,String)
            End If
            If (Agent Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Agent")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Agent,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(numWNA_Adult,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(numWNA_Child,Integer)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(numWNI_Adult,Integer)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(numWNI_Child,Integer)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(numFOC,Integer)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(numGuide,Integer)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(NumBaby,Integer)
            If (Departure Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Departure")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Departure,String)
            End If
            If (DateDeparture Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DateDeparture")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DateDeparture,String)
            End If
            If (TimeDeparture Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TimeDeparture")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(TimeDeparture,String)
            End If
            If (PinPointPickupDep Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PinPointPickupDep")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(PinPointPickupDep,String)
            End If
            If (DriverPinPointDep Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DriverPinPointDep")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DriverPinPointDep,String)
            End If
            If (DropOffDep Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DropOffDep")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DropOffDep,String)
            End If
            If (DriverDropOffDep Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DriverDropOffDep")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DriverDropOffDep,String)
            End If
            If (status_return Is Nothing) Then
                Throw New Global.System.ArgumentNullException("status_return")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(status_return,String)
            End If
            If (status_cargo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("status_cargo")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(status_cargo,String)
            End If
            If (PaymentType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentType")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PaymentType,String)
            End If
            If (ServerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServerID")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ServerID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(TotalHargaTIket,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(HargaPickupDepart,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(HargaPickupReturn,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(TotalHargaExtra,Decimal)
            If (PaymentTypeExtra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentTypeExtra")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(PaymentTypeExtra,String)
            End If
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(GrandTotal,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(GrandTotalCargo,Decimal)
            If (status_print Is Nothing) Then
                Throw New Global.System.ArgumentNullException("status_print")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(status_print,String)
            End If
            If (print_date Is Nothing) Then
                Throw New Global.System.ArgumentNullException("print_date")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(print_date,String)
            End If
            If (print_by Is Nothing) Then
                Throw New Global.System.ArgumentNullException("print_by")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(print_by,String)
            End If
            If (status_bayar Is Nothing) Then
                Throw New Global.System.ArgumentNullException("status_bayar")
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(status_bayar,String)
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(nominal_bayar_piutang,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(nominal_bayar_fee,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(TicketNumber_Count,Integer)
            If (PassangerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PassangerName")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(PassangerName,String)
            End If
            If (Nationality Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nationality")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Nationality,String)
            End If
            If (StatusCheckIn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StatusCheckIn")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(StatusCheckIn,String)
            End If
            If (AdditionalTypeExtra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AdditionalTypeExtra")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(AdditionalTypeExtra,String)
            End If
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(AdditionalCharges,Decimal)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(downpayment,Decimal)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(sisabayar,Decimal)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(jumlah_bayar,Decimal)
            If (bank Is Nothing) Then
                Throw New Global.System.ArgumentNullException("bank")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(bank,String)
            End If
            If (handphone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("handphone")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(handphone,String)
            End If
            If (remark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("remark")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(remark,String)
            End If
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(NumUrut,Integer)
            If (jenis_kelamim Is Nothing) Then
                Throw New Global.System.ArgumentNullException("jenis_kelamim")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(jenis_kelamim,String)
            End If
            If (status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("status")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(status,String)
            End If
            If (PaxResume Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaxResume")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PaxResume,String)
            End If
            If (Depart_return Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Depart_return")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Depart_return,String)
            End If
            If (Date_return Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Date_return")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Date_return,String)
            End If
            If (Time_return Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Time_return")
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Time_return,String)
            End If
            If (remark_pickup Is Nothing) Then
                Throw New Global.System.ArgumentNullException("remark_pickup")
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(remark_pickup,String)
            End If
            If (remark_drop Is Nothing) Then
                Throw New Global.System.ArgumentNullException("remark_drop")
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(remark_drop,String)
            End If
            If (ticket_number_alias Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ticket_number_alias")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ticket_number_alias,String)
            End If
            If (ticket_number_alias_qr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ticket_number_alias_qr")
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(ticket_number_alias_qr,Byte())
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
    End Class
    
End Namespace
