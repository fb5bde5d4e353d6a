Partial Public Class TestDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sysoffice_prebookingDataTable
        Inherits Global.System.Data.TypedTableBase(Of sysoffice_prebookingRow)
        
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
            Me.columnTicketNumber_Count = New Global.System.Data.DataColumn("TicketNumber_Count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketNumber_Count)
            Me.columnPassangerName = New Global.System.Data.DataColumn("PassangerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassangerName)
            Me.columnNationality = New Global.System.Data.DataColumn("Nationality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationality)
            Me.columnAdditionalTypeExtra = New Global.System.Data.DataColumn("AdditionalTypeExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalTypeExtra)
            Me.columnAdditionalCharges = New Global.System.Data.DataColumn("AdditionalCharges", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalCharges)
            Me.columndownpayment = New Global.System.Data.DataColumn("downpayment", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndownpayment)
            Me.columnsisabayar = New Global.System.Data.DataColumn("sisabayar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsisabayar)
            Me.columnbank = New Global.System.Data.DataColumn("bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank)
            Me.columnhandphone = New Global.System.Data.DataColumn("handphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhandphone)
            Me.columnremark = New Global.System.Data.DataColumn("remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremark)
            Me.columnResumePax = New Global.System.Data.DataColumn("ResumePax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResumePax)
            Me.columnremark_pickup = New Global.System.Data.DataColumn("remark_pickup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremark_pickup)
            Me.columnremark_drop = New Global.System.Data.DataColumn("remark_drop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremark_drop)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_prebooking}, true))
            Me.columnid_prebooking.AutoIncrement = true
            Me.columnid_prebooking.AutoIncrementSeed = -1
            Me.columnid_prebooking.AutoIncrementStep = -1
            Me.columnid_prebooking.AllowDBNull = false
            Me.columnid_prebooking.Unique = true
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
            Me.columnPassangerName.MaxLength = 255
            Me.columnNationality.MaxLength = 255
            Me.columnAdditionalTypeExtra.MaxLength = 255
            Me.columnbank.MaxLength = 255
            Me.columnhandphone.MaxLength = 255
            Me.columnremark.MaxLength = 255
            Me.columnResumePax.MaxLength = 255
            Me.columnremark_pickup.MaxLength = 255
            Me.columnremark_drop.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newsysoffice_prebookingRow() As sysoffice_prebookingRow
            Return CType(Me.NewRow,sysoffice_prebookingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sysoffice_prebookingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sysoffice_prebookingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sysoffice_prebookingRowChanged(Me, New sysoffice_prebookingRowChangeEvent(CType(e.Row,sysoffice_prebookingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sysoffice_prebookingRowChanging(Me, New sysoffice_prebookingRowChangeEvent(CType(e.Row,sysoffice_prebookingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sysoffice_prebookingRowDeleted(Me, New sysoffice_prebookingRowChangeEvent(CType(e.Row,sysoffice_prebookingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sysoffice_prebookingRowDeleting(Me, New sysoffice_prebookingRowChangeEvent(CType(e.Row,sysoffice_prebookingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removesysoffice_prebookingRow(ByVal row As sysoffice_prebookingRow)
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
            attribute2.FixedValue = "sysoffice_prebookingDataTable"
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
    Partial Public Class sysoffice_checkinDataTable
        Inherits Global.System.Data.TypedTableBase(Of sysoffice_checkinRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sysoffice_checkin"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sysoffice_checkinRowChanging As sysoffice_checkinRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sysoffice_checkinRowChanged As sysoffice_checkinRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sysoffice_checkinRowDeleting As sysoffice_checkinRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sysoffice_checkinRowDeleted As sysoffice_checkinRowChangeEventHandler
        
    End Class
    
End Class
