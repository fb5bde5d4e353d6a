Option Strict Off
Option Explicit On

Partial Public Class calvator_databaseDataSet2
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub print_checkinRowChangeEventHandler(ByVal sender As Object, ByVal e As print_checkinRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub print_checkinReadyRowChangeEventHandler(ByVal sender As Object, ByVal e As print_checkinReadyRowChangeEvent)
    
    Partial Public Class print_checkinDataTable
        Inherits Global.System.Data.TypedTableBase(Of print_checkinRow)
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ticket_number_aliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnticket_number_alias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ticket_number_alias_qrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnticket_number_alias_qr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numWNA_Adult1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumWNA_Adult1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numWNA_Child1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumWNA_Child1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numWNI_Adult1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumWNI_Adult1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numWNI_Child1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumWNI_Child1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numFOC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumFOC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numGuide1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumGuide1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumBaby1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumBaby1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalHargaTIket1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalHargaTIket1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HargaPickupDepart1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHargaPickupDepart1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HargaPickupReturn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHargaPickupReturn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalHargaExtra1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalHargaExtra1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GrandTotal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrandTotal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GrandTotalCargo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrandTotalCargo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nominal_bayar_piutang1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnominal_bayar_piutang1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nominal_bayar_fee1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnominal_bayar_fee1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TicketNumber_Count1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketNumber_Count1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdditionalCharges1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdditionalCharges1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property downpayment1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndownpayment1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sisabayar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsisabayar1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jumlah_bayar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjumlah_bayar1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumUrut1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumUrut1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As print_checkinRow
            Get
                Return CType(Me.Rows(index),print_checkinRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addprint_checkinRow(ByVal row As print_checkinRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addprint_checkinRow( _
                    ByVal BookingDate As String,  _
                    ByVal TicketNumber As String,  _
                    ByVal TipeTrip As String,  _
                    ByVal BookedBy As String,  _
                    ByVal Agent As String,  _
                    ByVal numWNA_Adult As String,  _
                    ByVal numWNA_Child As String,  _
                    ByVal numWNI_Adult As String,  _
                    ByVal numWNI_Child As String,  _
                    ByVal numFOC As String,  _
                    ByVal numGuide As String,  _
                    ByVal NumBaby As String,  _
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
                    ByVal TotalHargaTIket As String,  _
                    ByVal HargaPickupDepart As String,  _
                    ByVal HargaPickupReturn As String,  _
                    ByVal TotalHargaExtra As String,  _
                    ByVal PaymentTypeExtra As String,  _
                    ByVal GrandTotal As String,  _
                    ByVal GrandTotalCargo As String,  _
                    ByVal status_print As String,  _
                    ByVal print_date As String,  _
                    ByVal print_by As String,  _
                    ByVal status_bayar As String,  _
                    ByVal nominal_bayar_piutang As String,  _
                    ByVal nominal_bayar_fee As String,  _
                    ByVal TicketNumber_Count As String,  _
                    ByVal PassangerName As String,  _
                    ByVal Nationality As String,  _
                    ByVal StatusCheckIn As String,  _
                    ByVal AdditionalTypeExtra As String,  _
                    ByVal AdditionalCharges As String,  _
                    ByVal downpayment As String,  _
                    ByVal sisabayar As String,  _
                    ByVal jumlah_bayar As String,  _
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
                    ByVal ticket_number_alias_qr() As Byte,  _
                    ByVal numWNA_Adult1 As Integer,  _
                    ByVal numWNA_Child1 As Integer,  _
                    ByVal numWNI_Adult1 As Integer,  _
                    ByVal numWNI_Child1 As Integer,  _
                    ByVal numFOC1 As Integer,  _
                    ByVal numGuide1 As Integer,  _
                    ByVal NumBaby1 As Integer,  _
                    ByVal TotalHargaTIket1 As Decimal,  _
                    ByVal HargaPickupDepart1 As Decimal,  _
                    ByVal HargaPickupReturn1 As Decimal,  _
                    ByVal TotalHargaExtra1 As Decimal,  _
                    ByVal GrandTotal1 As Decimal,  _
                    ByVal GrandTotalCargo1 As Decimal,  _
                    ByVal nominal_bayar_piutang1 As Decimal,  _
                    ByVal nominal_bayar_fee1 As Decimal,  _
                    ByVal TicketNumber_Count1 As Integer,  _
                    ByVal AdditionalCharges1 As Decimal,  _
                    ByVal downpayment1 As Decimal,  _
                    ByVal sisabayar1 As Decimal,  _
                    ByVal jumlah_bayar1 As Decimal,  _
                    ByVal NumUrut1 As Integer) As print_checkinRow
            Dim rowprint_checkinRow As print_checkinRow = CType(Me.NewRow,print_checkinRow)
            Dim columnValuesArray() As Object = New Object() {BookingDate, TicketNumber, TipeTrip, BookedBy, Agent, numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, Departure, DateDeparture, TimeDeparture, PinPointPickupDep, DriverPinPointDep, DropOffDep, DriverDropOffDep, status_return, status_cargo, PaymentType, ServerID, TotalHargaTIket, HargaPickupDepart, HargaPickupReturn, TotalHargaExtra, PaymentTypeExtra, GrandTotal, GrandTotalCargo, status_print, print_date, print_by, status_bayar, nominal_bayar_piutang, nominal_bayar_fee, TicketNumber_Count, PassangerName, Nationality, StatusCheckIn, AdditionalTypeExtra, AdditionalCharges, downpayment, sisabayar, jumlah_bayar, bank, handphone, remark, NumUrut, jenis_kelamim, status, PaxResume, Depart_return, Date_return, Time_return, remark_pickup, remark_drop, ticket_number_alias, ticket_number_alias_qr, numWNA_Adult1, numWNA_Child1, numWNI_Adult1, numWNI_Child1, numFOC1, numGuide1, NumBaby1, TotalHargaTIket1, HargaPickupDepart1, HargaPickupReturn1, TotalHargaExtra1, GrandTotal1, GrandTotalCargo1, nominal_bayar_piutang1, nominal_bayar_fee1, TicketNumber_Count1, AdditionalCharges1, downpayment1, sisabayar1, jumlah_bayar1, NumUrut1}
            rowprint_checkinRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowprint_checkinRow)
            Return rowprint_checkinRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As print_checkinDataTable = CType(MyBase.Clone,print_checkinDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New print_checkinDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent print_checkinRowChanging(Me, New print_checkinRowChangeEvent(CType(e.Row,print_checkinRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent print_checkinRowDeleted(Me, New print_checkinRowChangeEvent(CType(e.Row,print_checkinRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent print_checkinRowDeleting(Me, New print_checkinRowChangeEvent(CType(e.Row,print_checkinRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeprint_checkinRow(ByVal row As print_checkinRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As calvator_databaseDataSet2 = New calvator_databaseDataSet2()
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
            attribute2.FixedValue = "print_checkinDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class print_checkinReadyDataTable
        Inherits Global.System.Data.TypedTableBase(Of print_checkinReadyRow)
        
        Private columnBookingDate As Global.System.Data.DataColumn
        
        Private columnTicketNumber As Global.System.Data.DataColumn
        
        Private columnTipeTrip As Global.System.Data.DataColumn
        
        Private columnBookedBy As Global.System.Data.DataColumn
        
        Private columnAgent As Global.System.Data.DataColumn
        
        Private columnnumWNA_Adult As Global.System.Data.DataColumn
        
        Private columnnumWNA_Child As Global.System.Data.DataColumn
        
        Private columnnumWNI_Adult As Global.System.Data.DataColumn
        
        Private columnnumWNI_Child As Global.System.Data.DataColumn
        
        Private columnnumFOC As Global.System.Data.DataColumn
        
        Private columnnumGuide As Global.System.Data.DataColumn
        
        Private columnNumBaby As Global.System.Data.DataColumn
        
        Private columnDeparture As Global.System.Data.DataColumn
        
        Private columnDateDeparture As Global.System.Data.DataColumn
        
        Private columnTimeDeparture As Global.System.Data.DataColumn
        
        Private columnPinPointPickupDep As Global.System.Data.DataColumn
        
        Private columnDriverPinPointDep As Global.System.Data.DataColumn
        
        Private columnDropOffDep As Global.System.Data.DataColumn
        
        Private columnDriverDropOffDep As Global.System.Data.DataColumn
        
        Private columnstatus_return As Global.System.Data.DataColumn
        
        Private columnstatus_cargo As Global.System.Data.DataColumn
        
        Private columnPaymentType As Global.System.Data.DataColumn
        
        Private columnServerID As Global.System.Data.DataColumn
        
        Private columnTotalHargaTIket As Global.System.Data.DataColumn
        
        Private columnHargaPickupDepart As Global.System.Data.DataColumn
        
        Private columnHargaPickupReturn As Global.System.Data.DataColumn
        
        Private columnTotalHargaExtra As Global.System.Data.DataColumn
        
        Private columnPaymentTypeExtra As Global.System.Data.DataColumn
        
        Private columnGrandTotal As Global.System.Data.DataColumn
        
        Private columnGrandTotalCargo As Global.System.Data.DataColumn
        
        Private columnstatus_print As Global.System.Data.DataColumn
        
        Private columnprint_date As Global.System.Data.DataColumn
        
        Private columnprint_by As Global.System.Data.DataColumn
        
        Private columnstatus_bayar As Global.System.Data.DataColumn
        
        Private columnnominal_bayar_piutang As Global.System.Data.DataColumn
        
        Private columnnominal_bayar_fee As Global.System.Data.DataColumn
        
        Private columnTicketNumber_Count As Global.System.Data.DataColumn
        
        Private columnPassangerName As Global.System.Data.DataColumn
        
        Private columnNationality As Global.System.Data.DataColumn
        
        Private columnStatusCheckIn As Global.System.Data.DataColumn
        
        Private columnAdditionalTypeExtra As Global.System.Data.DataColumn
        
        Private columnAdditionalCharges As Global.System.Data.DataColumn
        
        Private columndownpayment As Global.System.Data.DataColumn
        
        Private columnsisabayar As Global.System.Data.DataColumn
        
        Private columnjumlah_bayar As Global.System.Data.DataColumn
        
        Private columnbank As Global.System.Data.DataColumn
        
        Private columnhandphone As Global.System.Data.DataColumn
        
        Private columnremark As Global.System.Data.DataColumn
        
        Private columnNumUrut As Global.System.Data.DataColumn
        
        Private columnjenis_kelamim As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columnPaxResume As Global.System.Data.DataColumn
        
        Private columnDepart_return As Global.System.Data.DataColumn
        
        Private columnDate_return As Global.System.Data.DataColumn
        
        Private columnTime_return As Global.System.Data.DataColumn
        
        Private columnremark_pickup As Global.System.Data.DataColumn
        
        Private columnremark_drop As Global.System.Data.DataColumn
        
        Private columnticket_number_alias As Global.System.Data.DataColumn
        
        Private columnticket_number_alias_qr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "print_checkinReady"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TicketNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipeTripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipeTrip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BookedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numWNA_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumWNA_Adult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numWNA_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumWNA_Child
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numWNI_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumWNI_Adult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numWNI_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumWNI_Child
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numFOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumFOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numGuideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumGuide
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumBabyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumBaby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeparture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateDepartureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateDeparture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeDepartureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeDeparture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PinPointPickupDepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPinPointPickupDep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DriverPinPointDepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriverPinPointDep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DropOffDepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDropOffDep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DriverDropOffDepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriverDropOffDep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property status_returnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus_return
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property status_cargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus_cargo
            End Get
        End Property
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ticket_number_aliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnticket_number_alias
            End Get
        End Property
    End Class
    
    Partial Public Class print_checkinRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Depart_return() As String
            Get
                Return CType(Me(Me.tableprint_checkin.Depart_returnColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.Depart_returnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date_return() As String
            Get
                Return CType(Me(Me.tableprint_checkin.Date_returnColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.Date_returnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Time_return() As String
            Get
                Return CType(Me(Me.tableprint_checkin.Time_returnColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.Time_returnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property remark_pickup() As String
            Get
                Return CType(Me(Me.tableprint_checkin.remark_pickupColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.remark_pickupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property remark_drop() As String
            Get
                Return CType(Me(Me.tableprint_checkin.remark_dropColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.remark_dropColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ticket_number_alias() As String
            Get
                Return CType(Me(Me.tableprint_checkin.ticket_number_aliasColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.ticket_number_aliasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ticket_number_alias_qr() As Byte()
            Get
                Return CType(Me(Me.tableprint_checkin.ticket_number_alias_qrColumn),Byte())
            End Get
            Set
                Me(Me.tableprint_checkin.ticket_number_alias_qrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNA_Adult1() As Integer
            Get
                Return CType(Me(Me.tableprint_checkin.numWNA_Adult1Column),Integer)
            End Get
            Set
                Me(Me.tableprint_checkin.numWNA_Adult1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNA_Child1() As Integer
            Get
                Return CType(Me(Me.tableprint_checkin.numWNA_Child1Column),Integer)
            End Get
            Set
                Me(Me.tableprint_checkin.numWNA_Child1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNI_Adult1() As Integer
            Get
                Return CType(Me(Me.tableprint_checkin.numWNI_Adult1Column),Integer)
            End Get
            Set
                Me(Me.tableprint_checkin.numWNI_Adult1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNI_Child1() As Integer
            Get
                Return CType(Me(Me.tableprint_checkin.numWNI_Child1Column),Integer)
            End Get
            Set
                Me(Me.tableprint_checkin.numWNI_Child1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numFOC1() As Integer
            Get
                Return CType(Me(Me.tableprint_checkin.numFOC1Column),Integer)
            End Get
            Set
                Me(Me.tableprint_checkin.numFOC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numGuide1() As Integer
            Get
                Return CType(Me(Me.tableprint_checkin.numGuide1Column),Integer)
            End Get
            Set
                Me(Me.tableprint_checkin.numGuide1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumBaby1() As Integer
            Get
                Return CType(Me(Me.tableprint_checkin.NumBaby1Column),Integer)
            End Get
            Set
                Me(Me.tableprint_checkin.NumBaby1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalHargaTIket1() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkin.TotalHargaTIket1Column),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkin.TotalHargaTIket1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HargaPickupDepart1() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkin.HargaPickupDepart1Column),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkin.HargaPickupDepart1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HargaPickupReturn1() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkin.HargaPickupReturn1Column),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkin.HargaPickupReturn1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalHargaExtra1() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkin.TotalHargaExtra1Column),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkin.TotalHargaExtra1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrandTotal1() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkin.GrandTotal1Column),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkin.GrandTotal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrandTotalCargo1() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkin.GrandTotalCargo1Column),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkin.GrandTotalCargo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_bayar_piutang1() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkin.nominal_bayar_piutang1Column),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkin.nominal_bayar_piutang1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_bayar_fee1() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkin.nominal_bayar_fee1Column),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkin.nominal_bayar_fee1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketNumber_Count1() As Integer
            Get
                Return CType(Me(Me.tableprint_checkin.TicketNumber_Count1Column),Integer)
            End Get
            Set
                Me(Me.tableprint_checkin.TicketNumber_Count1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalCharges1() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkin.AdditionalCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkin.AdditionalCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property downpayment1() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkin.downpayment1Column),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkin.downpayment1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sisabayar1() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkin.sisabayar1Column),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkin.sisabayar1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jumlah_bayar1() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkin.jumlah_bayar1Column),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkin.jumlah_bayar1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumUrut1() As Integer
            Get
                Return CType(Me(Me.tableprint_checkin.NumUrut1Column),Integer)
            End Get
            Set
                Me(Me.tableprint_checkin.NumUrut1Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class print_checkinReadyRow
        Inherits Global.System.Data.DataRow
        
        Private tableprint_checkinReady As print_checkinReadyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprint_checkinReady = CType(Me.Table,print_checkinReadyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BookingDate() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.BookingDateColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.BookingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketNumber() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.TicketNumberColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.TicketNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipeTrip() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.TipeTripColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.TipeTripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BookedBy() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.BookedByColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.BookedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Agent() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.AgentColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.AgentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNA_Adult() As Integer
            Get
                Return CType(Me(Me.tableprint_checkinReady.numWNA_AdultColumn),Integer)
            End Get
            Set
                Me(Me.tableprint_checkinReady.numWNA_AdultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNA_Child() As Integer
            Get
                Return CType(Me(Me.tableprint_checkinReady.numWNA_ChildColumn),Integer)
            End Get
            Set
                Me(Me.tableprint_checkinReady.numWNA_ChildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNI_Adult() As Integer
            Get
                Return CType(Me(Me.tableprint_checkinReady.numWNI_AdultColumn),Integer)
            End Get
            Set
                Me(Me.tableprint_checkinReady.numWNI_AdultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNI_Child() As Integer
            Get
                Return CType(Me(Me.tableprint_checkinReady.numWNI_ChildColumn),Integer)
            End Get
            Set
                Me(Me.tableprint_checkinReady.numWNI_ChildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numFOC() As Integer
            Get
                Return CType(Me(Me.tableprint_checkinReady.numFOCColumn),Integer)
            End Get
            Set
                Me(Me.tableprint_checkinReady.numFOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numGuide() As Integer
            Get
                Return CType(Me(Me.tableprint_checkinReady.numGuideColumn),Integer)
            End Get
            Set
                Me(Me.tableprint_checkinReady.numGuideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumBaby() As Integer
            Get
                Return CType(Me(Me.tableprint_checkinReady.NumBabyColumn),Integer)
            End Get
            Set
                Me(Me.tableprint_checkinReady.NumBabyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Departure() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.DepartureColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.DepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateDeparture() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.DateDepartureColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.DateDepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeDeparture() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.TimeDepartureColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.TimeDepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PinPointPickupDep() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.PinPointPickupDepColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.PinPointPickupDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DriverPinPointDep() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.DriverPinPointDepColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.DriverPinPointDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DropOffDep() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.DropOffDepColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.DropOffDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DriverDropOffDep() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.DriverDropOffDepColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.DriverDropOffDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_return() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.status_returnColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.status_returnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_cargo() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.status_cargoColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.status_cargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentType() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.PaymentTypeColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.PaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ServerID() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.ServerIDColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.ServerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalHargaTIket() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkinReady.TotalHargaTIketColumn),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkinReady.TotalHargaTIketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HargaPickupDepart() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkinReady.HargaPickupDepartColumn),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkinReady.HargaPickupDepartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HargaPickupReturn() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkinReady.HargaPickupReturnColumn),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkinReady.HargaPickupReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalHargaExtra() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkinReady.TotalHargaExtraColumn),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkinReady.TotalHargaExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentTypeExtra() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.PaymentTypeExtraColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.PaymentTypeExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrandTotal() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkinReady.GrandTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkinReady.GrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrandTotalCargo() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkinReady.GrandTotalCargoColumn),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkinReady.GrandTotalCargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_print() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.status_printColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.status_printColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property print_date() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.print_dateColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.print_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property print_by() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.print_byColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.print_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_bayar() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.status_bayarColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.status_bayarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_bayar_piutang() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkinReady.nominal_bayar_piutangColumn),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkinReady.nominal_bayar_piutangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_bayar_fee() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkinReady.nominal_bayar_feeColumn),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkinReady.nominal_bayar_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketNumber_Count() As Integer
            Get
                Return CType(Me(Me.tableprint_checkinReady.TicketNumber_CountColumn),Integer)
            End Get
            Set
                Me(Me.tableprint_checkinReady.TicketNumber_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PassangerName() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.PassangerNameColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.PassangerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nationality() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.NationalityColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.NationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatusCheckIn() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.StatusCheckInColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.StatusCheckInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalTypeExtra() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.AdditionalTypeExtraColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.AdditionalTypeExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalCharges() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkinReady.AdditionalChargesColumn),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkinReady.AdditionalChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property downpayment() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkinReady.downpaymentColumn),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkinReady.downpaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sisabayar() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkinReady.sisabayarColumn),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkinReady.sisabayarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jumlah_bayar() As Decimal
            Get
                Return CType(Me(Me.tableprint_checkinReady.jumlah_bayarColumn),Decimal)
            End Get
            Set
                Me(Me.tableprint_checkinReady.jumlah_bayarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bank() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.bankColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.bankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handphone() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.handphoneColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.handphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property remark() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.remarkColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.remarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumUrut() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.NumUrutColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.NumUrutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jenis_kelamim() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.jenis_kelamimColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.jenis_kelamimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.statusColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaxResume() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.PaxResumeColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.PaxResumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Depart_return() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.Depart_returnColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.Depart_returnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date_return() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.Date_returnColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.Date_returnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Time_return() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.Time_returnColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.Time_returnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property remark_pickup() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.remark_pickupColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.remark_pickupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property remark_drop() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.remark_dropColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.remark_dropColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ticket_number_alias() As String
            Get
                Return CType(Me(Me.tableprint_checkinReady.ticket_number_aliasColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkinReady.ticket_number_aliasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ticket_number_alias_qr() As Byte()
            Get
                Return CType(Me(Me.tableprint_checkinReady.ticket_number_alias_qrColumn),Byte())
            End Get
            Set
                Me(Me.tableprint_checkinReady.ticket_number_alias_qrColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class print_checkinRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As print_checkinRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As print_checkinRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As print_checkinRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class print_checkinReadyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As print_checkinReadyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As print_checkinReadyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As print_checkinReadyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
