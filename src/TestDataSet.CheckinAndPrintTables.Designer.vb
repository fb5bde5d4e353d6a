Option Strict Off
Option Explicit On

Partial Public Class TestDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sysoffice_checkinDataTable
        Inherits Global.System.Data.TypedTableBase(Of sysoffice_checkinRow)
        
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
            Me.columnTotalHargaTIket = New Global.System.Data.DataColumn("TotalHargaTIket", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalHargaTIket)
            Me.columnHargaPickupDepart = New Global.System.Data.DataColumn("HargaPickupDepart", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHargaPickupDepart)
            Me.columnHargaPickupReturn = New Global.System.Data.DataColumn("HargaPickupReturn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHargaPickupReturn)
            Me.columnTotalHargaExtra = New Global.System.Data.DataColumn("TotalHargaExtra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalHargaExtra)
            Me.columnPaymentTypeExtra = New Global.System.Data.DataColumn("PaymentTypeExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentTypeExtra)
            Me.columnGrandTotal = New Global.System.Data.DataColumn("GrandTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotal)
            Me.columnGrandTotalCargo = New Global.System.Data.DataColumn("GrandTotalCargo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotalCargo)
            Me.columnstatus_print = New Global.System.Data.DataColumn("status_print", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus_print)
            Me.columnprint_date = New Global.System.Data.DataColumn("print_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprint_date)
            Me.columnprint_by = New Global.System.Data.DataColumn("print_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprint_by)
            Me.columnstatus_bayar = New Global.System.Data.DataColumn("status_bayar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus_bayar)
            Me.columnnominal_bayar_piutang = New Global.System.Data.DataColumn("nominal_bayar_piutang", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnominal_bayar_piutang)
            Me.columnnominal_bayar_fee = New Global.System.Data.DataColumn("nominal_bayar_fee", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnAdditionalCharges = New Global.System.Data.DataColumn("AdditionalCharges", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalCharges)
            Me.columndownpayment = New Global.System.Data.DataColumn("downpayment", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndownpayment)
            Me.columnsisabayar = New Global.System.Data.DataColumn("sisabayar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsisabayar)
            Me.columnjumlah_bayar = New Global.System.Data.DataColumn("jumlah_bayar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjumlah_bayar)
            Me.columnbank = New Global.System.Data.DataColumn("bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank)
            Me.columnhandphone = New Global.System.Data.DataColumn("handphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhandphone)
            Me.columnremark = New Global.System.Data.DataColumn("remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremark)
            Me.columnNumUrut = New Global.System.Data.DataColumn("NumUrut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnBookingDate.MaxLength = 255
            Me.columnTicketNumber.MaxLength = 255
            Me.columnTipeTrip.MaxLength = 255
            Me.columnBookedBy.MaxLength = 255
            Me.columnAgent.MaxLength = 255
            Me.columnDeparture.MaxLength = 255
            Me.columnDateDeparture.MaxLength = 255
            Me.columnTimeDeparture.MaxLength = 255
            Me.columnPinPointPickupDep.MaxLength = 255
            Me.columnDriverPinPointDep.MaxLength = 255
            Me.columnDropOffDep.MaxLength = 255
            Me.columnDriverDropOffDep.MaxLength = 255
            Me.columnstatus_return.MaxLength = 255
            Me.columnstatus_cargo.MaxLength = 255
            Me.columnPaymentType.MaxLength = 255
            Me.columnServerID.MaxLength = 255
            Me.columnPaymentTypeExtra.MaxLength = 255
            Me.columnstatus_print.MaxLength = 255
            Me.columnprint_date.MaxLength = 255
            Me.columnprint_by.MaxLength = 255
            Me.columnstatus_bayar.MaxLength = 255
            Me.columnPassangerName.MaxLength = 255
            Me.columnNationality.MaxLength = 255
            Me.columnAdditionalTypeExtra.MaxLength = 255
            Me.columnbank.MaxLength = 255
            Me.columnhandphone.MaxLength = 255
            Me.columnremark.MaxLength = 255
            Me.columnjenis_kelamim.MaxLength = 255
            Me.columnstatus.MaxLength = 255
            Me.columnPaxResume.MaxLength = 255
            Me.columnDepart_return.MaxLength = 255
            Me.columnDate_return.MaxLength = 255
            Me.columnTime_return.MaxLength = 255
            Me.columnremark_pickup.MaxLength = 255
            Me.columnremark_drop.MaxLength = 255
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
            Dim ds As TestDataSet = New TestDataSet()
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sysoffice_printDataTable
        Inherits Global.System.Data.TypedTableBase(Of sysoffice_printRow)
        
        Private columnnoUrut As Global.System.Data.DataColumn
        
        Private columnnamaPass As Global.System.Data.DataColumn
        
        Private columnNationality As Global.System.Data.DataColumn
        
        Private columndatedepart As Global.System.Data.DataColumn
        
        Private columntimeDepar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sysoffice_print"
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
        Public ReadOnly Property noUrutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnoUrut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property namaPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnamaPass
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
        Public ReadOnly Property datedepartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatedepart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property timeDeparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimeDepar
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sysoffice_printRow
            Get
                Return CType(Me.Rows(index),sysoffice_printRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sysoffice_printRowChanging As sysoffice_printRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sysoffice_printRowChanged As sysoffice_printRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sysoffice_printRowDeleting As sysoffice_printRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sysoffice_printRowDeleted As sysoffice_printRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addsysoffice_printRow(ByVal row As sysoffice_printRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addsysoffice_printRow(ByVal noUrut As Integer, ByVal namaPass As String, ByVal Nationality As String, ByVal datedepart As String, ByVal timeDepar As String) As sysoffice_printRow
            Dim rowsysoffice_printRow As sysoffice_printRow = CType(Me.NewRow,sysoffice_printRow)
            Dim columnValuesArray() As Object = New Object() {noUrut, namaPass, Nationality, datedepart, timeDepar}
            rowsysoffice_printRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsysoffice_printRow)
            Return rowsysoffice_printRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynoUrut(ByVal noUrut As Integer) As sysoffice_printRow
            Return CType(Me.Rows.Find(New Object() {noUrut}),sysoffice_printRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sysoffice_printDataTable = CType(MyBase.Clone,sysoffice_printDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
