Option Strict Off
Option Explicit On

Partial Public Class calvator_databaseDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class print_checkinDataTable
        Inherits Global.System.Data.TypedTableBase(Of print_checkinRow)
        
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
            Me.columnnumWNA_Adult1 = MyBase.Columns("numWNA_Adult1")
            Me.columnnumWNA_Child1 = MyBase.Columns("numWNA_Child1")
            Me.columnnumWNI_Adult1 = MyBase.Columns("numWNI_Adult1")
            Me.columnnumWNI_Child1 = MyBase.Columns("numWNI_Child1")
            Me.columnnumFOC1 = MyBase.Columns("numFOC1")
            Me.columnnumGuide1 = MyBase.Columns("numGuide1")
            Me.columnNumBaby1 = MyBase.Columns("NumBaby1")
            Me.columnTotalHargaTIket1 = MyBase.Columns("TotalHargaTIket1")
            Me.columnHargaPickupDepart1 = MyBase.Columns("HargaPickupDepart1")
            Me.columnHargaPickupReturn1 = MyBase.Columns("HargaPickupReturn1")
            Me.columnTotalHargaExtra1 = MyBase.Columns("TotalHargaExtra1")
            Me.columnGrandTotal1 = MyBase.Columns("GrandTotal1")
            Me.columnGrandTotalCargo1 = MyBase.Columns("GrandTotalCargo1")
            Me.columnnominal_bayar_piutang1 = MyBase.Columns("nominal_bayar_piutang1")
            Me.columnnominal_bayar_fee1 = MyBase.Columns("nominal_bayar_fee1")
            Me.columnTicketNumber_Count1 = MyBase.Columns("TicketNumber_Count1")
            Me.columnAdditionalCharges1 = MyBase.Columns("AdditionalCharges1")
            Me.columndownpayment1 = MyBase.Columns("downpayment1")
            Me.columnsisabayar1 = MyBase.Columns("sisabayar1")
            Me.columnjumlah_bayar1 = MyBase.Columns("jumlah_bayar1")
            Me.columnNumUrut1 = MyBase.Columns("NumUrut1")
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
            Me.columnnumWNA_Adult = New Global.System.Data.DataColumn("numWNA_Adult", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumWNA_Adult)
            Me.columnnumWNA_Child = New Global.System.Data.DataColumn("numWNA_Child", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumWNA_Child)
            Me.columnnumWNI_Adult = New Global.System.Data.DataColumn("numWNI_Adult", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumWNI_Adult)
            Me.columnnumWNI_Child = New Global.System.Data.DataColumn("numWNI_Child", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumWNI_Child)
            Me.columnnumFOC = New Global.System.Data.DataColumn("numFOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumFOC)
            Me.columnnumGuide = New Global.System.Data.DataColumn("numGuide", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumGuide)
            Me.columnNumBaby = New Global.System.Data.DataColumn("NumBaby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnTotalHargaTIket = New Global.System.Data.DataColumn("TotalHargaTIket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalHargaTIket)
            Me.columnHargaPickupDepart = New Global.System.Data.DataColumn("HargaPickupDepart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHargaPickupDepart)
            Me.columnHargaPickupReturn = New Global.System.Data.DataColumn("HargaPickupReturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHargaPickupReturn)
            Me.columnTotalHargaExtra = New Global.System.Data.DataColumn("TotalHargaExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalHargaExtra)
            Me.columnPaymentTypeExtra = New Global.System.Data.DataColumn("PaymentTypeExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentTypeExtra)
            Me.columnGrandTotal = New Global.System.Data.DataColumn("GrandTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotal)
            Me.columnGrandTotalCargo = New Global.System.Data.DataColumn("GrandTotalCargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotalCargo)
            Me.columnstatus_print = New Global.System.Data.DataColumn("status_print", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus_print)
            Me.columnprint_date = New Global.System.Data.DataColumn("print_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprint_date)
            Me.columnprint_by = New Global.System.Data.DataColumn("print_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprint_by)
            Me.columnstatus_bayar = New Global.System.Data.DataColumn("status_bayar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus_bayar)
            Me.columnnominal_bayar_piutang = New Global.System.Data.DataColumn("nominal_bayar_piutang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnominal_bayar_piutang)
            Me.columnnominal_bayar_fee = New Global.System.Data.DataColumn("nominal_bayar_fee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnominal_bayar_fee)
            Me.columnTicketNumber_Count = New Global.System.Data.DataColumn("TicketNumber_Count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketNumber_Count)
            Me.columnPassangerName = New Global.System.Data.DataColumn("PassangerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassangerName)
            Me.columnNationality = New Global.System.Data.DataColumn("Nationality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationality)
            Me.columnStatusCheckIn = New Global.System.Data.DataColumn("StatusCheckIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusCheckIn)
            Me.columnAdditionalTypeExtra = New Global.System.Data.DataColumn("AdditionalTypeExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalTypeExtra)
            Me.columnAdditionalCharges = New Global.System.Data.DataColumn("AdditionalCharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalCharges)
            Me.columndownpayment = New Global.System.Data.DataColumn("downpayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndownpayment)
            Me.columnsisabayar = New Global.System.Data.DataColumn("sisabayar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsisabayar)
            Me.columnjumlah_bayar = New Global.System.Data.DataColumn("jumlah_bayar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnnumWNA_Adult1 = New Global.System.Data.DataColumn("numWNA_Adult1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumWNA_Adult1)
            Me.columnnumWNA_Child1 = New Global.System.Data.DataColumn("numWNA_Child1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumWNA_Child1)
            Me.columnnumWNI_Adult1 = New Global.System.Data.DataColumn("numWNI_Adult1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumWNI_Adult1)
            Me.columnnumWNI_Child1 = New Global.System.Data.DataColumn("numWNI_Child1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumWNI_Child1)
            Me.columnnumFOC1 = New Global.System.Data.DataColumn("numFOC1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumFOC1)
            Me.columnnumGuide1 = New Global.System.Data.DataColumn("numGuide1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumGuide1)
            Me.columnNumBaby1 = New Global.System.Data.DataColumn("NumBaby1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumBaby1)
            Me.columnTotalHargaTIket1 = New Global.System.Data.DataColumn("TotalHargaTIket1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalHargaTIket1)
            Me.columnHargaPickupDepart1 = New Global.System.Data.DataColumn("HargaPickupDepart1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHargaPickupDepart1)
            Me.columnHargaPickupReturn1 = New Global.System.Data.DataColumn("HargaPickupReturn1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHargaPickupReturn1)
            Me.columnTotalHargaExtra1 = New Global.System.Data.DataColumn("TotalHargaExtra1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalHargaExtra1)
            Me.columnGrandTotal1 = New Global.System.Data.DataColumn("GrandTotal1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotal1)
            Me.columnGrandTotalCargo1 = New Global.System.Data.DataColumn("GrandTotalCargo1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotalCargo1)
            Me.columnnominal_bayar_piutang1 = New Global.System.Data.DataColumn("nominal_bayar_piutang1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnominal_bayar_piutang1)
            Me.columnnominal_bayar_fee1 = New Global.System.Data.DataColumn("nominal_bayar_fee1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnominal_bayar_fee1)
            Me.columnTicketNumber_Count1 = New Global.System.Data.DataColumn("TicketNumber_Count1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketNumber_Count1)
            Me.columnAdditionalCharges1 = New Global.System.Data.DataColumn("AdditionalCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalCharges1)
            Me.columndownpayment1 = New Global.System.Data.DataColumn("downpayment1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndownpayment1)
            Me.columnsisabayar1 = New Global.System.Data.DataColumn("sisabayar1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsisabayar1)
            Me.columnjumlah_bayar1 = New Global.System.Data.DataColumn("jumlah_bayar1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjumlah_bayar1)
            Me.columnNumUrut1 = New Global.System.Data.DataColumn("NumUrut1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumUrut1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("print_checkinKey1", New Global.System.Data.DataColumn() {Me.columnticket_number_alias}, false))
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
            Me.columnnumWNA_Adult.MaxLength = 200
            Me.columnnumWNA_Child.AllowDBNull = false
            Me.columnnumWNA_Child.MaxLength = 200
            Me.columnnumWNI_Adult.AllowDBNull = false
            Me.columnnumWNI_Adult.MaxLength = 200
            Me.columnnumWNI_Child.AllowDBNull = false
            Me.columnnumWNI_Child.MaxLength = 200
            Me.columnnumFOC.AllowDBNull = false
            Me.columnnumFOC.MaxLength = 200
            Me.columnnumGuide.AllowDBNull = false
            Me.columnnumGuide.MaxLength = 200
            Me.columnNumBaby.AllowDBNull = false
            Me.columnNumBaby.MaxLength = 200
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
            Me.columnTotalHargaTIket.MaxLength = 200
            Me.columnHargaPickupDepart.AllowDBNull = false
            Me.columnHargaPickupDepart.MaxLength = 200
            Me.columnHargaPickupReturn.AllowDBNull = false
            Me.columnHargaPickupReturn.MaxLength = 200
            Me.columnTotalHargaExtra.AllowDBNull = false
            Me.columnTotalHargaExtra.MaxLength = 200
            Me.columnPaymentTypeExtra.AllowDBNull = false
            Me.columnPaymentTypeExtra.MaxLength = 200
            Me.columnGrandTotal.AllowDBNull = false
            Me.columnGrandTotal.MaxLength = 200
            Me.columnGrandTotalCargo.AllowDBNull = false
            Me.columnGrandTotalCargo.MaxLength = 200
            Me.columnstatus_print.AllowDBNull = false
            Me.columnstatus_print.MaxLength = 200
            Me.columnprint_date.AllowDBNull = false
            Me.columnprint_date.MaxLength = 200
            Me.columnprint_by.AllowDBNull = false
            Me.columnprint_by.MaxLength = 200
            Me.columnstatus_bayar.AllowDBNull = false
            Me.columnstatus_bayar.MaxLength = 200
            Me.columnnominal_bayar_piutang.AllowDBNull = false
            Me.columnnominal_bayar_piutang.MaxLength = 200
            Me.columnnominal_bayar_fee.AllowDBNull = false
            Me.columnnominal_bayar_fee.MaxLength = 200
            Me.columnTicketNumber_Count.AllowDBNull = false
            Me.columnTicketNumber_Count.MaxLength = 200
            Me.columnPassangerName.AllowDBNull = false
            Me.columnPassangerName.MaxLength = 200
            Me.columnNationality.AllowDBNull = false
            Me.columnNationality.MaxLength = 200
            Me.columnStatusCheckIn.AllowDBNull = false
            Me.columnStatusCheckIn.MaxLength = 200
            Me.columnAdditionalTypeExtra.AllowDBNull = false
            Me.columnAdditionalTypeExtra.MaxLength = 200
            Me.columnAdditionalCharges.AllowDBNull = false
            Me.columnAdditionalCharges.MaxLength = 200
            Me.columndownpayment.AllowDBNull = false
            Me.columndownpayment.MaxLength = 200
            Me.columnsisabayar.AllowDBNull = false
            Me.columnsisabayar.MaxLength = 200
            Me.columnjumlah_bayar.AllowDBNull = false
            Me.columnjumlah_bayar.MaxLength = 200
            Me.columnbank.AllowDBNull = false
            Me.columnbank.MaxLength = 200
            Me.columnhandphone.AllowDBNull = false
            Me.columnhandphone.MaxLength = 200
            Me.columnremark.AllowDBNull = false
            Me.columnremark.MaxLength = 200
            Me.columnNumUrut.AllowDBNull = false
            Me.columnNumUrut.MaxLength = 200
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
            Me.columnticket_number_alias.Unique = true
            Me.columnticket_number_alias.MaxLength = 200
            Me.columnticket_number_alias_qr.AllowDBNull = false
            Me.columnnumWNA_Adult1.AllowDBNull = false
            Me.columnnumWNA_Adult1.Caption = "numWNA_Adult"
            Me.columnnumWNA_Child1.AllowDBNull = false
            Me.columnnumWNA_Child1.Caption = "numWNA_Child"
            Me.columnnumWNI_Adult1.AllowDBNull = false
            Me.columnnumWNI_Adult1.Caption = "numWNI_Adult"
            Me.columnnumWNI_Child1.AllowDBNull = false
            Me.columnnumWNI_Child1.Caption = "numWNI_Child"
            Me.columnnumFOC1.AllowDBNull = false
            Me.columnnumFOC1.Caption = "numFOC"
            Me.columnnumGuide1.AllowDBNull = false
            Me.columnnumGuide1.Caption = "numGuide"
            Me.columnNumBaby1.AllowDBNull = false
            Me.columnNumBaby1.Caption = "NumBaby"
            Me.columnTotalHargaTIket1.AllowDBNull = false
            Me.columnTotalHargaTIket1.Caption = "TotalHargaTIket"
            Me.columnHargaPickupDepart1.AllowDBNull = false
            Me.columnHargaPickupDepart1.Caption = "HargaPickupDepart"
            Me.columnHargaPickupReturn1.AllowDBNull = false
            Me.columnHargaPickupReturn1.Caption = "HargaPickupReturn"
            Me.columnTotalHargaExtra1.AllowDBNull = false
            Me.columnTotalHargaExtra1.Caption = "TotalHargaExtra"
            Me.columnGrandTotal1.AllowDBNull = false
            Me.columnGrandTotal1.Caption = "GrandTotal"
            Me.columnGrandTotalCargo1.AllowDBNull = false
            Me.columnGrandTotalCargo1.Caption = "GrandTotalCargo"
            Me.columnnominal_bayar_piutang1.AllowDBNull = false
            Me.columnnominal_bayar_piutang1.Caption = "nominal_bayar_piutang"
            Me.columnnominal_bayar_fee1.AllowDBNull = false
            Me.columnnominal_bayar_fee1.Caption = "nominal_bayar_fee"
            Me.columnTicketNumber_Count1.AllowDBNull = false
            Me.columnTicketNumber_Count1.Caption = "TicketNumber_Count"
            Me.columnAdditionalCharges1.AllowDBNull = false
            Me.columnAdditionalCharges1.Caption = "AdditionalCharges"
            Me.columndownpayment1.AllowDBNull = false
            Me.columndownpayment1.Caption = "downpayment"
            Me.columnsisabayar1.AllowDBNull = false
            Me.columnsisabayar1.Caption = "sisabayar"
            Me.columnjumlah_bayar1.AllowDBNull = false
            Me.columnjumlah_bayar1.Caption = "jumlah_bayar"
            Me.columnNumUrut1.AllowDBNull = false
            Me.columnNumUrut1.Caption = "NumUrut"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newprint_checkinRow() As print_checkinRow
            Return CType(Me.NewRow,print_checkinRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New print_checkinRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(print_checkinRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent print_checkinRowChanged(Me, New print_checkinRowChangeEvent(CType(e.Row,print_checkinRow), e.Action))
        End Sub
        
    End Class
    
End Class
