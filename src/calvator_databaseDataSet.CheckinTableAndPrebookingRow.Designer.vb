Partial Public Class calvator_databaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sysoffice_checkinDataTable
        Inherits Global.System.Data.TypedTableBase(Of sysoffice_checkinRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addsysoffice_checkinRow( _
                    ByVal BookingDate As Date,  _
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
                    ByVal PaymentTypeExtra As Decimal,  _
                    ByVal GrandTotal As Decimal,  _
                    ByVal GrandTotalCargo As Decimal,  _
                    ByVal status_print As String,  _
                    ByVal print_date As Date,  _
                    ByVal print_by As String,  _
                    ByVal status_bayar As String,  _
                    ByVal nominal_bayar_piutang As Decimal,  _
                    ByVal nominal_bayar_fee As Decimal,  _
                    ByVal TicketNumber_Count As Integer,  _
                    ByVal PassangerName As String,  _
                    ByVal Nationality As String,  _
                    ByVal StatusCheckIn As Integer,  _
                    ByVal AdditionalTypeExtra As String,  _
                    ByVal AdditionalCharges As Decimal,  _
                    ByVal downpayment As Decimal,  _
                    ByVal sisabayar As Decimal,  _
                    ByVal jumlah_bayar As Decimal,  _
                    ByVal bank As String,  _
                    ByVal handphone As String,  _
                    ByVal remark As String,  _
                    ByVal BookingDate1 As String,  _
                    ByVal PaymentTypeExtra1 As String,  _
                    ByVal print_date1 As String) As sysoffice_checkinRow
            Dim rowsysoffice_checkinRow As sysoffice_checkinRow = CType(Me.NewRow,sysoffice_checkinRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, BookingDate, TicketNumber, TipeTrip, BookedBy, Agent, numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, Departure, DateDeparture, TimeDeparture, PinPointPickupDep, DriverPinPointDep, DropOffDep, DriverDropOffDep, status_return, status_cargo, PaymentType, ServerID, TotalHargaTIket, HargaPickupDepart, HargaPickupReturn, TotalHargaExtra, PaymentTypeExtra, GrandTotal, GrandTotalCargo, status_print, print_date, print_by, status_bayar, nominal_bayar_piutang, nominal_bayar_fee, TicketNumber_Count, PassangerName, Nationality, StatusCheckIn, AdditionalTypeExtra, AdditionalCharges, downpayment, sisabayar, jumlah_bayar, bank, handphone, remark, BookingDate1, PaymentTypeExtra1, print_date1}
            rowsysoffice_checkinRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsysoffice_checkinRow)
            Return rowsysoffice_checkinRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sysoffice_checkinDataTable = CType(MyBase.Clone,sysoffice_checkinDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sysoffice_checkinDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_prebooking = MyBase.Columns("id_prebooking")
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
            Me.columnBookingDate1 = MyBase.Columns("BookingDate1")
            Me.columnPaymentTypeExtra1 = MyBase.Columns("PaymentTypeExtra1")
            Me.columnprint_date1 = MyBase.Columns("print_date1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_prebooking = New Global.System.Data.DataColumn("id_prebooking", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_prebooking)
            Me.columnBookingDate = New Global.System.Data.DataColumn("BookingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnPaymentTypeExtra = New Global.System.Data.DataColumn("PaymentTypeExtra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentTypeExtra)
            Me.columnGrandTotal = New Global.System.Data.DataColumn("GrandTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotal)
            Me.columnGrandTotalCargo = New Global.System.Data.DataColumn("GrandTotalCargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotalCargo)
            Me.columnstatus_print = New Global.System.Data.DataColumn("status_print", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus_print)
            Me.columnprint_date = New Global.System.Data.DataColumn("print_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnStatusCheckIn = New Global.System.Data.DataColumn("StatusCheckIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnBookingDate1 = New Global.System.Data.DataColumn("BookingDate1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookingDate1)
            Me.columnPaymentTypeExtra1 = New Global.System.Data.DataColumn("PaymentTypeExtra1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentTypeExtra1)
            Me.columnprint_date1 = New Global.System.Data.DataColumn("print_date1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprint_date1)
            Me.columnid_prebooking.AutoIncrement = true
            Me.columnid_prebooking.AutoIncrementSeed = -1
            Me.columnid_prebooking.AutoIncrementStep = -1
            Me.columnid_prebooking.AllowDBNull = false
            Me.columnid_prebooking.ReadOnly = true
            Me.columnTicketNumber.MaxLength = 100
            Me.columnTipeTrip.MaxLength = 100
            Me.columnBookedBy.MaxLength = 100
            Me.columnAgent.MaxLength = 100
            Me.columnDeparture.MaxLength = 100
            Me.columnDateDeparture.MaxLength = 100
            Me.columnTimeDeparture.MaxLength = 100
            Me.columnPinPointPickupDep.MaxLength = 100
            Me.columnDriverPinPointDep.MaxLength = 100
            Me.columnDropOffDep.MaxLength = 100
            Me.columnDriverDropOffDep.MaxLength = 100
            Me.columnstatus_return.MaxLength = 100
            Me.columnstatus_cargo.MaxLength = 100
            Me.columnPaymentType.MaxLength = 100
            Me.columnServerID.MaxLength = 100
            Me.columnstatus_print.MaxLength = 50
            Me.columnprint_by.MaxLength = 100
            Me.columnstatus_bayar.MaxLength = 100
            Me.columnPassangerName.MaxLength = 100
            Me.columnNationality.MaxLength = 100
            Me.columnAdditionalTypeExtra.MaxLength = 50
            Me.columnbank.MaxLength = 100
            Me.columnhandphone.MaxLength = 100
            Me.columnremark.MaxLength = 100
            Me.columnBookingDate1.Caption = "BookingDate"
            Me.columnBookingDate1.MaxLength = 50
            Me.columnPaymentTypeExtra1.Caption = "PaymentTypeExtra"
            Me.columnPaymentTypeExtra1.MaxLength = 50
            Me.columnprint_date1.Caption = "print_date"
            Me.columnprint_date1.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newsysoffice_checkinRow() As sysoffice_checkinRow
            Return CType(Me.NewRow,sysoffice_checkinRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sysoffice_checkinRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sysoffice_checkinRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sysoffice_checkinRowChanged(Me, New sysoffice_checkinRowChangeEvent(CType(e.Row,sysoffice_checkinRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sysoffice_checkinRowChanging(Me, New sysoffice_checkinRowChangeEvent(CType(e.Row,sysoffice_checkinRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sysoffice_checkinRowDeleted(Me, New sysoffice_checkinRowChangeEvent(CType(e.Row,sysoffice_checkinRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sysoffice_checkinRowDeleting(Me, New sysoffice_checkinRowChangeEvent(CType(e.Row,sysoffice_checkinRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removesysoffice_checkinRow(ByVal row As sysoffice_checkinRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As calvator_databaseDataSet = New calvator_databaseDataSet()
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
            attribute2.FixedValue = "sysoffice_checkinDataTable"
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sysoffice_prebookingRow
        Inherits Global.System.Data.DataRow
        
        Private tablesysoffice_prebooking As sysoffice_prebookingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesysoffice_prebooking = CType(Me.Table,sysoffice_prebookingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_prebooking() As Integer
            Get
                Return CType(Me(Me.tablesysoffice_prebooking.id_prebookingColumn),Integer)
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.id_prebookingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BookingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.BookingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookingDate' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.BookingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.TicketNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketNumber' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.TicketNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipeTrip() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.TipeTripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipeTrip' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.TipeTripColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
