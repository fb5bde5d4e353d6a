Partial Public Class calvator_databaseDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class print_checkinReadyDataTable
        Inherits Global.System.Data.TypedTableBase(Of print_checkinReadyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ticket_number_alias_qrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnticket_number_alias_qr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As print_checkinReadyRow
            Get
                Return CType(Me.Rows(index),print_checkinReadyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event print_checkinReadyRowChanging As print_checkinReadyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event print_checkinReadyRowChanged As print_checkinReadyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event print_checkinReadyRowDeleting As print_checkinReadyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event print_checkinReadyRowDeleted As print_checkinReadyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addprint_checkinReadyRow(ByVal row As print_checkinReadyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addprint_checkinReadyRow( _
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
                    ByVal NumUrut As String,  _
                    ByVal jenis_kelamim As String,  _
                    ByVal status As String,  _
                    ByVal PaxResume As String,  _
                    ByVal Depart_return As String,  _
                    ByVal Date_return As String,  _
                    ByVal Time_return As String,  _
                    ByVal remark_pickup As String,  _
                    ByVal remark_drop As String,  _
                    ByVal ticket_number_alias As String,  _
                    ByVal ticket_number_alias_qr() As Byte) As print_checkinReadyRow
            Dim rowprint_checkinReadyRow As print_checkinReadyRow = CType(Me.NewRow,print_checkinReadyRow)
            Dim columnValuesArray() As Object = New Object() {BookingDate, TicketNumber, TipeTrip, BookedBy, Agent, numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, Departure, DateDeparture, TimeDeparture, PinPointPickupDep, DriverPinPointDep, DropOffDep, DriverDropOffDep, status_return, status_cargo, PaymentType, ServerID, TotalHargaTIket, HargaPickupDepart, HargaPickupReturn, TotalHargaExtra, PaymentTypeExtra, GrandTotal, GrandTotalCargo, status_print, print_date, print_by, status_bayar, nominal_bayar_piutang, nominal_bayar_fee, TicketNumber_Count, PassangerName, Nationality, StatusCheckIn, AdditionalTypeExtra, AdditionalCharges, downpayment, sisabayar, jumlah_bayar, bank, handphone, remark, NumUrut, jenis_kelamim, status, PaxResume, Depart_return, Date_return, Time_return, remark_pickup, remark_drop, ticket_number_alias, ticket_number_alias_qr}
            rowprint_checkinReadyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowprint_checkinReadyRow)
            Return rowprint_checkinReadyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As print_checkinReadyDataTable = CType(MyBase.Clone,print_checkinReadyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New print_checkinReadyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBookingDate = MyBase.Columns("BookingDate")
            Me.columnTicketNumber = MyBase.Columns("TicketNumber")
            Me.columnTipeTrip = MyBase.Columns("TipeTrip")
            Me.columnBookedBy = MyBase.Columns("BookedBy")
            Me.columnAgent = MyBase.Columns("Agent")
            Me.columnnumWNA_Adult = MyBase.Columns("numWNA_Adult")
            Me.columnnumWNA_Child = MyBase.Columns("numWNA_Child")
            Me.columnnumWNI_Adult = MyBase.Columns("numWNI_Adult")
            Me.columnnumWNI_Child = MyBase.Columns("numWNI_Child")
            Me.columnnumFOC = MyBase.Columns("numFOC")
            Me.columnnumGuide = MyBase.Columns("numGuide")
            Me.columnNumBaby = MyBase.Columns("NumBaby")
            Me.columnDeparture = MyBase.Columns("Departure")
            Me.columnDateDeparture = MyBase.Columns("DateDeparture")
            Me.columnTimeDeparture = MyBase.Columns("TimeDeparture")
            Me.columnPinPointPickupDep = MyBase.Columns("PinPointPickupDep")
            Me.columnDriverPinPointDep = MyBase.Columns("DriverPinPointDep")
            Me.columnDropOffDep = MyBase.Columns("DropOffDep")
            Me.columnDriverDropOffDep = MyBase.Columns("DriverDropOffDep")
            Me.columnstatus_return = MyBase.Columns("status_return")
            Me.columnstatus_cargo = MyBase.Columns("status_cargo")
            Me.columnPaymentType = MyBase.Columns("PaymentType")
            Me.columnServerID = MyBase.Columns("ServerID")
            Me.columnTotalHargaTIket = MyBase.Columns("TotalHargaTIket")
            Me.columnHargaPickupDepart = MyBase.Columns("HargaPickupDepart")
            Me.columnHargaPickupReturn = MyBase.Columns("HargaPickupReturn")
            Me.columnTotalHargaExtra = MyBase.Columns("TotalHargaExtra")
            Me.columnPaymentTypeExtra = MyBase.Columns("PaymentTypeExtra")
            Me.columnGrandTotal = MyBase.Columns("GrandTotal")
            Me.columnGrandTotalCargo = MyBase.Columns("GrandTotalCargo")
            Me.columnstatus_print = MyBase.Columns("status_print")
            Me.columnprint_date = MyBase.Columns("print_date")
            Me.columnprint_by = MyBase.Columns("print_by")
            Me.columnstatus_bayar = MyBase.Columns("status_bayar")
            Me.columnnominal_bayar_piutang = MyBase.Columns("nominal_bayar_piutang")
            Me.columnnominal_bayar_fee = MyBase.Columns("nominal_bayar_fee")
            Me.columnTicketNumber_Count = MyBase.Columns("TicketNumber_Count")
            Me.columnPassangerName = MyBase.Columns("PassangerName")
            Me.columnNationality = MyBase.Columns("Nationality")
            Me.columnStatusCheckIn = MyBase.Columns("StatusCheckIn")
            Me.columnAdditionalTypeExtra = MyBase.Columns("AdditionalTypeExtra")
            Me.columnAdditionalCharges = MyBase.Columns("AdditionalCharges")
            Me.columndownpayment = MyBase.Columns("downpayment")
            Me.columnsisabayar = MyBase.Columns("sisabayar")
            Me.columnjumlah_bayar = MyBase.Columns("jumlah_bayar")
            Me.columnbank = MyBase.Columns("bank")
            Me.columnhandphone = MyBase.Columns("handphone")
            Me.columnremark = MyBase.Columns("remark")
            Me.columnNumUrut = MyBase.Columns("NumUrut")
            Me.columnjenis_kelamim = MyBase.Columns("jenis_kelamim")
            Me.columnstatus = MyBase.Columns("status")
            Me.columnPaxResume = MyBase.Columns("PaxResume")
            Me.columnDepart_return = MyBase.Columns("Depart_return")
            Me.columnDate_return = MyBase.Columns("Date_return")
            Me.columnTime_return = MyBase.Columns("Time_return")
            Me.columnremark_pickup = MyBase.Columns("remark_pickup")
            Me.columnremark_drop = MyBase.Columns("remark_drop")
            Me.columnticket_number_alias = MyBase.Columns("ticket_number_alias")
            Me.columnticket_number_alias_qr = MyBase.Columns("ticket_number_alias_qr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBookingDate = New Global.System.Data.DataColumn("BookingDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookingDate)
            Me.columnTicketNumber = New Global.System.Data.DataColumn("TicketNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketNumber)
            Me.columnTipeTrip = New Global.System.Data.DataColumn("TipeTrip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipeTrip)
            Me.columnBookedBy = New Global.System.Data.DataColumn("BookedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookedBy)
            Me.columnAgent = New Global.System.Data.DataColumn("Agent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgent)
            Me.columnnumWNA_Adult = New Global.System.Data.DataColumn("numWNA_Adult", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumWNA_Adult)
            Me.columnnumWNA_Child = New Global.System.Data.DataColumn("numWNA_Child", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumWNA_Child)
            Me.columnnumWNI_Adult = New Global.System.Data.DataColumn("numWNI_Adult", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumWNI_Adult)
            Me.columnnumWNI_Child = New Global.System.Data.DataColumn("numWNI_Child", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumWNI_Child)
            Me.columnnumFOC = New Global.System.Data.DataColumn("numFOC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumFOC)
            Me.columnnumGuide = New Global.System.Data.DataColumn("numGuide", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumGuide)
            Me.columnNumBaby = New Global.System.Data.DataColumn("NumBaby", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumBaby)
            Me.columnDeparture = New Global.System.Data.DataColumn("Departure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeparture)
            Me.columnDateDeparture = New Global.System.Data.DataColumn("DateDeparture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDeparture)
            Me.columnTimeDeparture = New Global.System.Data.DataColumn("TimeDeparture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeDeparture)
            Me.columnPinPointPickupDep = New Global.System.Data.DataColumn("PinPointPickupDep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPinPointPickupDep)
            Me.columnDriverPinPointDep = New Global.System.Data.DataColumn("DriverPinPointDep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriverPinPointDep)
            Me.columnDropOffDep = New Global.System.Data.DataColumn("DropOffDep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDropOffDep)
            Me.columnDriverDropOffDep = New Global.System.Data.DataColumn("DriverDropOffDep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriverDropOffDep)
            Me.columnstatus_return = New Global.System.Data.DataColumn("status_return", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus_return)
            Me.columnstatus_cargo = New Global.System.Data.DataColumn("status_cargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus_cargo)
            Me.columnPaymentType = New Global.System.Data.DataColumn("PaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentType)
            Me.columnServerID = New Global.System.Data.DataColumn("ServerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServerID)
            Me.columnTotalHargaTIket = New Global.System.Data.DataColumn("TotalHargaTIket", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalHargaTIket)
            Me.columnHargaPickupDepart = New Global.System.Data.DataColumn("HargaPickupDepart", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHargaPickupDepart)
            Me.columnHargaPickupReturn = New Global.System.Data.DataColumn("HargaPickupReturn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHargaPickupReturn)
            Me.columnTotalHargaExtra = New Global.System.Data.DataColumn("TotalHargaExtra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalHargaExtra)
            Me.columnPaymentTypeExtra = New Global.System.Data.DataColumn("PaymentTypeExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentTypeExtra)
            Me.columnGrandTotal = New Global.System.Data.DataColumn("GrandTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotal)
            Me.columnGrandTotalCargo = New Global.System.Data.DataColumn("GrandTotalCargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotalCargo)
            Me.columnstatus_print = New Global.System.Data.DataColumn("status_print", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus_print)
            Me.columnprint_date = New Global.System.Data.DataColumn("print_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprint_date)
            Me.columnprint_by = New Global.System.Data.DataColumn("print_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprint_by)
            Me.columnstatus_bayar = New Global.System.Data.DataColumn("status_bayar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus_bayar)
            Me.columnnominal_bayar_piutang = New Global.System.Data.DataColumn("nominal_bayar_piutang", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnominal_bayar_piutang)
            Me.columnnominal_bayar_fee = New Global.System.Data.DataColumn("nominal_bayar_fee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnominal_bayar_fee)
            Me.columnTicketNumber_Count = New Global.System.Data.DataColumn("TicketNumber_Count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketNumber_Count)
            Me.columnPassangerName = New Global.System.Data.DataColumn("PassangerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassangerName)
            Me.columnNationality = New Global.System.Data.DataColumn("Nationality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationality)
            Me.columnStatusCheckIn = New Global.System.Data.DataColumn("StatusCheckIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusCheckIn)
            Me.columnAdditionalTypeExtra = New Global.System.Data.DataColumn("AdditionalTypeExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalTypeExtra)
            Me.columnAdditionalCharges = New Global.System.Data.DataColumn("AdditionalCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalCharges)
            Me.columndownpayment = New Global.System.Data.DataColumn("downpayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndownpayment)
            Me.columnsisabayar = New Global.System.Data.DataColumn("sisabayar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsisabayar)
            Me.columnjumlah_bayar = New Global.System.Data.DataColumn("jumlah_bayar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjumlah_bayar)
            Me.columnbank = New Global.System.Data.DataColumn("bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank)
            Me.columnhandphone = New Global.System.Data.DataColumn("handphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhandphone)
            Me.columnremark = New Global.System.Data.DataColumn("remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremark)
            Me.columnNumUrut = New Global.System.Data.DataColumn("NumUrut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumUrut)
            Me.columnjenis_kelamim = New Global.System.Data.DataColumn("jenis_kelamim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjenis_kelamim)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columnPaxResume = New Global.System.Data.DataColumn("PaxResume", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaxResume)
            Me.columnDepart_return = New Global.System.Data.DataColumn("Depart_return", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepart_return)
            Me.columnDate_return = New Global.System.Data.DataColumn("Date_return", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_return)
            Me.columnTime_return = New Global.System.Data.DataColumn("Time_return", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime_return)
            Me.columnremark_pickup = New Global.System.Data.DataColumn("remark_pickup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremark_pickup)
            Me.columnremark_drop = New Global.System.Data.DataColumn("remark_drop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremark_drop)
            Me.columnticket_number_alias = New Global.System.Data.DataColumn("ticket_number_alias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnticket_number_alias)
            Me.columnticket_number_alias_qr = New Global.System.Data.DataColumn("ticket_number_alias_qr", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnticket_number_alias_qr)
            Me.columnBookingDate.AllowDBNull = false
            Me.columnBookingDate.MaxLength = 200
            Me.columnTicketNumber.AllowDBNull = false
            Me.columnTicketNumber.MaxLength = 200
            Me.columnTipeTrip.AllowDBNull = false
            Me.columnTipeTrip.MaxLength = 200
            Me.columnBookedBy.AllowDBNull = false
            Me.columnBookedBy.MaxLength = 200
            Me.columnAgent.AllowDBNull = false
            Me.columnAgent.MaxLength = 200
            Me.columnnumWNA_Adult.AllowDBNull = false
            Me.columnnumWNA_Child.AllowDBNull = false
            Me.columnnumWNI_Adult.AllowDBNull = false
            Me.columnnumWNI_Child.AllowDBNull = false
            Me.columnnumFOC.AllowDBNull = false
            Me.columnnumGuide.AllowDBNull = false
            Me.columnNumBaby.AllowDBNull = false
            Me.columnDeparture.AllowDBNull = false
            Me.columnDeparture.MaxLength = 200
            Me.columnDateDeparture.AllowDBNull = false
            Me.columnDateDeparture.MaxLength = 200
            Me.columnTimeDeparture.AllowDBNull = false
            Me.columnTimeDeparture.MaxLength = 200
            Me.columnPinPointPickupDep.AllowDBNull = false
            Me.columnPinPointPickupDep.MaxLength = 200
            Me.columnDriverPinPointDep.AllowDBNull = false
            Me.columnDriverPinPointDep.MaxLength = 200
            Me.columnDropOffDep.AllowDBNull = false
            Me.columnDropOffDep.MaxLength = 200
            Me.columnDriverDropOffDep.AllowDBNull = false
            Me.columnDriverDropOffDep.MaxLength = 200
            Me.columnstatus_return.AllowDBNull = false
            Me.columnstatus_return.MaxLength = 200
            Me.columnstatus_cargo.AllowDBNull = false
            Me.columnstatus_cargo.MaxLength = 200
            Me.columnPaymentType.AllowDBNull = false
            Me.columnPaymentType.MaxLength = 200
            Me.columnServerID.AllowDBNull = false
            Me.columnServerID.MaxLength = 200
            Me.columnTotalHargaTIket.AllowDBNull = false
            Me.columnHargaPickupDepart.AllowDBNull = false
            Me.columnHargaPickupReturn.AllowDBNull = false
            Me.columnTotalHargaExtra.AllowDBNull = false
            Me.columnPaymentTypeExtra.AllowDBNull = false
            Me.columnPaymentTypeExtra.MaxLength = 200
            Me.columnGrandTotal.AllowDBNull = false
            Me.columnGrandTotalCargo.AllowDBNull = false
            Me.columnstatus_print.AllowDBNull = false
            Me.columnstatus_print.MaxLength = 200
            Me.columnprint_date.AllowDBNull = false
            Me.columnprint_date.MaxLength = 200
            Me.columnprint_by.AllowDBNull = false
            Me.columnprint_by.MaxLength = 200
            Me.columnstatus_bayar.AllowDBNull = false
            Me.columnstatus_bayar.MaxLength = 200
            Me.columnnominal_bayar_piutang.AllowDBNull = false
            Me.columnnominal_bayar_fee.AllowDBNull = false
            Me.columnTicketNumber_Count.AllowDBNull = false
            Me.columnPassangerName.AllowDBNull = false
            Me.columnPassangerName.MaxLength = 200
            Me.columnNationality.AllowDBNull = false
            Me.columnNationality.MaxLength = 200
            Me.columnStatusCheckIn.AllowDBNull = false
            Me.columnStatusCheckIn.MaxLength = 200
            Me.columnAdditionalTypeExtra.AllowDBNull = false
            Me.columnAdditionalTypeExtra.MaxLength = 200
            Me.columnAdditionalCharges.AllowDBNull = false
            Me.columndownpayment.AllowDBNull = false
            Me.columnsisabayar.AllowDBNull = false
            Me.columnjumlah_bayar.AllowDBNull = false
            Me.columnbank.AllowDBNull = false
            Me.columnbank.MaxLength = 200
            Me.columnhandphone.AllowDBNull = false
            Me.columnhandphone.MaxLength = 200
            Me.columnremark.AllowDBNull = false
            Me.columnremark.MaxLength = 200
            Me.columnNumUrut.AllowDBNull = false
            Me.columnNumUrut.MaxLength = 50
            Me.columnjenis_kelamim.AllowDBNull = false
            Me.columnjenis_kelamim.MaxLength = 200
            Me.columnstatus.AllowDBNull = false
            Me.columnstatus.MaxLength = 200
            Me.columnPaxResume.AllowDBNull = false
            Me.columnPaxResume.MaxLength = 200
            Me.columnDepart_return.AllowDBNull = false
            Me.columnDepart_return.MaxLength = 200
            Me.columnDate_return.AllowDBNull = false
            Me.columnDate_return.MaxLength = 200
            Me.columnTime_return.AllowDBNull = false
            Me.columnTime_return.MaxLength = 200
            Me.columnremark_pickup.AllowDBNull = false
            Me.columnremark_pickup.MaxLength = 200
            Me.columnremark_drop.AllowDBNull = false
            Me.columnremark_drop.MaxLength = 200
            Me.columnticket_number_alias.AllowDBNull = false
            Me.columnticket_number_alias.MaxLength = 200
            Me.columnticket_number_alias_qr.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newprint_checkinReadyRow() As print_checkinReadyRow
            Return CType(Me.NewRow,print_checkinReadyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New print_checkinReadyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(print_checkinReadyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.print_checkinReadyRowChangedEvent) Is Nothing) Then
                RaiseEvent print_checkinReadyRowChanged(Me, New print_checkinReadyRowChangeEvent(CType(e.Row,print_checkinReadyRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
