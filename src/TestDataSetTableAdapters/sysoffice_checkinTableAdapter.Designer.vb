Namespace TestDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class sysoffice_checkinTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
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
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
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
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "sysoffice_checkin"
            tableMapping.ColumnMappings.Add("BookingDate", "BookingDate")
            tableMapping.ColumnMappings.Add("TicketNumber", "TicketNumber")
            tableMapping.ColumnMappings.Add("TipeTrip", "TipeTrip")
            tableMapping.ColumnMappings.Add("BookedBy", "BookedBy")
            tableMapping.ColumnMappings.Add("Agent", "Agent")
            tableMapping.ColumnMappings.Add("numWNA_Adult", "numWNA_Adult")
            tableMapping.ColumnMappings.Add("numWNA_Child", "numWNA_Child")
            tableMapping.ColumnMappings.Add("numWNI_Adult", "numWNI_Adult")
            tableMapping.ColumnMappings.Add("numWNI_Child", "numWNI_Child")
            tableMapping.ColumnMappings.Add("numFOC", "numFOC")
            tableMapping.ColumnMappings.Add("numGuide", "numGuide")
            tableMapping.ColumnMappings.Add("NumBaby", "NumBaby")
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
            tableMapping.ColumnMappings.Add("TotalHargaTIket", "TotalHargaTIket")
            tableMapping.ColumnMappings.Add("HargaPickupDepart", "HargaPickupDepart")
            tableMapping.ColumnMappings.Add("HargaPickupReturn", "HargaPickupReturn")
            tableMapping.ColumnMappings.Add("TotalHargaExtra", "TotalHargaExtra")
            tableMapping.ColumnMappings.Add("PaymentTypeExtra", "PaymentTypeExtra")
            tableMapping.ColumnMappings.Add("GrandTotal", "GrandTotal")
            tableMapping.ColumnMappings.Add("GrandTotalCargo", "GrandTotalCargo")
            tableMapping.ColumnMappings.Add("status_print", "status_print")
            tableMapping.ColumnMappings.Add("print_date", "print_date")
            tableMapping.ColumnMappings.Add("print_by", "print_by")
            tableMapping.ColumnMappings.Add("status_bayar", "status_bayar")
            tableMapping.ColumnMappings.Add("nominal_bayar_piutang", "nominal_bayar_piutang")
            tableMapping.ColumnMappings.Add("nominal_bayar_fee", "nominal_bayar_fee")
            tableMapping.ColumnMappings.Add("TicketNumber_Count", "TicketNumber_Count")
            tableMapping.ColumnMappings.Add("PassangerName", "PassangerName")
            tableMapping.ColumnMappings.Add("Nationality", "Nationality")
            tableMapping.ColumnMappings.Add("StatusCheckIn", "StatusCheckIn")
            tableMapping.ColumnMappings.Add("AdditionalTypeExtra", "AdditionalTypeExtra")
            tableMapping.ColumnMappings.Add("AdditionalCharges", "AdditionalCharges")
            tableMapping.ColumnMappings.Add("downpayment", "downpayment")
            tableMapping.ColumnMappings.Add("sisabayar", "sisabayar")
            tableMapping.ColumnMappings.Add("jumlah_bayar", "jumlah_bayar")
            tableMapping.ColumnMappings.Add("bank", "bank")
            tableMapping.ColumnMappings.Add("handphone", "handphone")
            tableMapping.ColumnMappings.Add("remark", "remark")
            tableMapping.ColumnMappings.Add("NumUrut", "NumUrut")
            tableMapping.ColumnMappings.Add("jenis_kelamim", "jenis_kelamim")
            tableMapping.ColumnMappings.Add("status", "status")
            tableMapping.ColumnMappings.Add("PaxResume", "PaxResume")
            tableMapping.ColumnMappings.Add("Depart_return", "Depart_return")
            tableMapping.ColumnMappings.Add("Date_return", "Date_return")
            tableMapping.ColumnMappings.Add("Time_return", "Time_return")
            tableMapping.ColumnMappings.Add("remark_pickup", "remark_pickup")
            tableMapping.ColumnMappings.Add("remark_drop", "remark_drop")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.ZenneRix.My.MySettings.Default.TestConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT BookingDate, TicketNumber, TipeTrip, BookedBy, Agent, numWNA_Adult, numWN"& _ 
                "A_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, Departure, DateD"& _ 
                "eparture, TimeDeparture, PinPointPickupDep, DriverPinPointDep, DropOffDep, Drive"& _ 
                "rDropOffDep, status_return, status_cargo, PaymentType, ServerID, TotalHargaTIket"& _ 
                ", HargaPickupDepart, HargaPickupReturn, TotalHargaExtra, PaymentTypeExtra, Grand"& _ 
                "Total, GrandTotalCargo, status_print, print_date, print_by, status_bayar, nomina"& _ 
                "l_bayar_piutang, nominal_bayar_fee, TicketNumber_Count, PassangerName, Nationali"& _ 
                "ty, StatusCheckIn, AdditionalTypeExtra, AdditionalCharges, downpayment, sisabaya"& _ 
                "r, jumlah_bayar, bank, handphone, remark, NumUrut, jenis_kelamim, status, PaxRes"& _ 
                "ume, Depart_return, Date_return, Time_return, remark_pickup, remark_drop FROM sy"& _ 
                "soffice_checkin"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TestDataSet.sysoffice_checkinDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
        Public Overloads Overridable Function GetData() As TestDataSet.sysoffice_checkinDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TestDataSet.sysoffice_checkinDataTable = New TestDataSet.sysoffice_checkinDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
