Partial Public Class TestDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sysoffice_checkinDataTable
        Inherits Global.System.Data.TypedTableBase(Of sysoffice_checkinRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaymentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ServerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalHargaTIketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalHargaTIket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HargaPickupDepartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHargaPickupDepart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HargaPickupReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHargaPickupReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalHargaExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalHargaExtra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaymentTypeExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentTypeExtra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrandTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GrandTotalCargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrandTotalCargo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property status_printColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus_print
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property print_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprint_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property print_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprint_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property status_bayarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus_bayar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nominal_bayar_piutangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnominal_bayar_piutang
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nominal_bayar_feeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnominal_bayar_fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TicketNumber_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketNumber_Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PassangerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassangerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NationalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationality
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusCheckInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusCheckIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdditionalTypeExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdditionalTypeExtra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdditionalChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdditionalCharges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property downpaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndownpayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sisabayarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsisabayar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jumlah_bayarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjumlah_bayar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property handphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhandphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property remarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnremark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumUrutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumUrut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jenis_kelamimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjenis_kelamim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaxResumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaxResume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Depart_returnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepart_return
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date_returnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_return
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Time_returnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTime_return
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property remark_pickupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnremark_pickup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property remark_dropColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnremark_drop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sysoffice_checkinRow
            Get
                Return CType(Me.Rows(index),sysoffice_checkinRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addsysoffice_checkinRow(ByVal row As sysoffice_checkinRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addsysoffice_checkinRow( _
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
                    ByVal TotalHargaTIket As Integer,  _
                    ByVal HargaPickupDepart As Integer,  _
                    ByVal HargaPickupReturn As Integer,  _
                    ByVal TotalHargaExtra As Integer,  _
                    ByVal PaymentTypeExtra As String,  _
                    ByVal GrandTotal As Integer,  _
                    ByVal GrandTotalCargo As Integer,  _
                    ByVal status_print As String,  _
                    ByVal print_date As String,  _
                    ByVal print_by As String,  _
                    ByVal status_bayar As String,  _
                    ByVal nominal_bayar_piutang As Integer,  _
                    ByVal nominal_bayar_fee As Integer,  _
                    ByVal TicketNumber_Count As Integer,  _
                    ByVal PassangerName As String,  _
                    ByVal Nationality As String,  _
                    ByVal StatusCheckIn As Integer,  _
                    ByVal AdditionalTypeExtra As String,  _
                    ByVal AdditionalCharges As Integer,  _
                    ByVal downpayment As Integer,  _
                    ByVal sisabayar As Integer,  _
                    ByVal jumlah_bayar As Integer,  _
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
                    ByVal remark_drop As String) As sysoffice_checkinRow
            Dim rowsysoffice_checkinRow As sysoffice_checkinRow = CType(Me.NewRow,sysoffice_checkinRow)
            Dim columnValuesArray() As Object = New Object() {BookingDate, TicketNumber, TipeTrip, BookedBy, Agent, numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, Departure, DateDeparture, TimeDeparture, PinPointPickupDep, DriverPinPointDep, DropOffDep, DriverDropOffDep, status_return, status_cargo, PaymentType, ServerID, TotalHargaTIket, HargaPickupDepart, HargaPickupReturn, TotalHargaExtra, PaymentTypeExtra, GrandTotal, GrandTotalCargo, status_print, print_date, print_by, status_bayar, nominal_bayar_piutang, nominal_bayar_fee, TicketNumber_Count, PassangerName, Nationality, StatusCheckIn, AdditionalTypeExtra, AdditionalCharges, downpayment, sisabayar, jumlah_bayar, bank, handphone, remark, NumUrut, jenis_kelamim, status, PaxResume, Depart_return, Date_return, Time_return, remark_pickup, remark_drop}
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
        End Sub
        
    End Class
    
End Class
