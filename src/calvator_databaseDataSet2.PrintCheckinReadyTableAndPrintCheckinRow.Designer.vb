Option Strict Off
Option Explicit On

Partial Public Class calvator_databaseDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class print_checkinReadyDataTable
        Inherits Global.System.Data.TypedTableBase(Of print_checkinReadyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent print_checkinReadyRowChanging(Me, New print_checkinReadyRowChangeEvent(CType(e.Row,print_checkinReadyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent print_checkinReadyRowDeleted(Me, New print_checkinReadyRowChangeEvent(CType(e.Row,print_checkinReadyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent print_checkinReadyRowDeleting(Me, New print_checkinReadyRowChangeEvent(CType(e.Row,print_checkinReadyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeprint_checkinReadyRow(ByVal row As print_checkinReadyRow)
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
            attribute2.FixedValue = "print_checkinReadyDataTable"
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
    Partial Public Class print_checkinRow
        Inherits Global.System.Data.DataRow
        
        Private tableprint_checkin As print_checkinDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprint_checkin = CType(Me.Table,print_checkinDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BookingDate() As String
            Get
                Return CType(Me(Me.tableprint_checkin.BookingDateColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.BookingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketNumber() As String
            Get
                Return CType(Me(Me.tableprint_checkin.TicketNumberColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.TicketNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipeTrip() As String
            Get
                Return CType(Me(Me.tableprint_checkin.TipeTripColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.TipeTripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BookedBy() As String
            Get
                Return CType(Me(Me.tableprint_checkin.BookedByColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.BookedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Agent() As String
            Get
                Return CType(Me(Me.tableprint_checkin.AgentColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.AgentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNA_Adult() As String
            Get
                Return CType(Me(Me.tableprint_checkin.numWNA_AdultColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.numWNA_AdultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNA_Child() As String
            Get
                Return CType(Me(Me.tableprint_checkin.numWNA_ChildColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.numWNA_ChildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNI_Adult() As String
            Get
                Return CType(Me(Me.tableprint_checkin.numWNI_AdultColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.numWNI_AdultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNI_Child() As String
            Get
                Return CType(Me(Me.tableprint_checkin.numWNI_ChildColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.numWNI_ChildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numFOC() As String
            Get
                Return CType(Me(Me.tableprint_checkin.numFOCColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.numFOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numGuide() As String
            Get
                Return CType(Me(Me.tableprint_checkin.numGuideColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.numGuideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumBaby() As String
            Get
                Return CType(Me(Me.tableprint_checkin.NumBabyColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.NumBabyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Departure() As String
            Get
                Return CType(Me(Me.tableprint_checkin.DepartureColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.DepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateDeparture() As String
            Get
                Return CType(Me(Me.tableprint_checkin.DateDepartureColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.DateDepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeDeparture() As String
            Get
                Return CType(Me(Me.tableprint_checkin.TimeDepartureColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.TimeDepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PinPointPickupDep() As String
            Get
                Return CType(Me(Me.tableprint_checkin.PinPointPickupDepColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.PinPointPickupDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DriverPinPointDep() As String
            Get
                Return CType(Me(Me.tableprint_checkin.DriverPinPointDepColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.DriverPinPointDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DropOffDep() As String
            Get
                Return CType(Me(Me.tableprint_checkin.DropOffDepColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.DropOffDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DriverDropOffDep() As String
            Get
                Return CType(Me(Me.tableprint_checkin.DriverDropOffDepColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.DriverDropOffDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_return() As String
            Get
                Return CType(Me(Me.tableprint_checkin.status_returnColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.status_returnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_cargo() As String
            Get
                Return CType(Me(Me.tableprint_checkin.status_cargoColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.status_cargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentType() As String
            Get
                Return CType(Me(Me.tableprint_checkin.PaymentTypeColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.PaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ServerID() As String
            Get
                Return CType(Me(Me.tableprint_checkin.ServerIDColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.ServerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalHargaTIket() As String
            Get
                Return CType(Me(Me.tableprint_checkin.TotalHargaTIketColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.TotalHargaTIketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HargaPickupDepart() As String
            Get
                Return CType(Me(Me.tableprint_checkin.HargaPickupDepartColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.HargaPickupDepartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HargaPickupReturn() As String
            Get
                Return CType(Me(Me.tableprint_checkin.HargaPickupReturnColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.HargaPickupReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalHargaExtra() As String
            Get
                Return CType(Me(Me.tableprint_checkin.TotalHargaExtraColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.TotalHargaExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentTypeExtra() As String
            Get
                Return CType(Me(Me.tableprint_checkin.PaymentTypeExtraColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.PaymentTypeExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrandTotal() As String
            Get
                Return CType(Me(Me.tableprint_checkin.GrandTotalColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.GrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrandTotalCargo() As String
            Get
                Return CType(Me(Me.tableprint_checkin.GrandTotalCargoColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.GrandTotalCargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_print() As String
            Get
                Return CType(Me(Me.tableprint_checkin.status_printColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.status_printColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property print_date() As String
            Get
                Return CType(Me(Me.tableprint_checkin.print_dateColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.print_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property print_by() As String
            Get
                Return CType(Me(Me.tableprint_checkin.print_byColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.print_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_bayar() As String
            Get
                Return CType(Me(Me.tableprint_checkin.status_bayarColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.status_bayarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_bayar_piutang() As String
            Get
                Return CType(Me(Me.tableprint_checkin.nominal_bayar_piutangColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.nominal_bayar_piutangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_bayar_fee() As String
            Get
                Return CType(Me(Me.tableprint_checkin.nominal_bayar_feeColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.nominal_bayar_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketNumber_Count() As String
            Get
                Return CType(Me(Me.tableprint_checkin.TicketNumber_CountColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.TicketNumber_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PassangerName() As String
            Get
                Return CType(Me(Me.tableprint_checkin.PassangerNameColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.PassangerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nationality() As String
            Get
                Return CType(Me(Me.tableprint_checkin.NationalityColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.NationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatusCheckIn() As String
            Get
                Return CType(Me(Me.tableprint_checkin.StatusCheckInColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.StatusCheckInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalTypeExtra() As String
            Get
                Return CType(Me(Me.tableprint_checkin.AdditionalTypeExtraColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.AdditionalTypeExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalCharges() As String
            Get
                Return CType(Me(Me.tableprint_checkin.AdditionalChargesColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.AdditionalChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property downpayment() As String
            Get
                Return CType(Me(Me.tableprint_checkin.downpaymentColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.downpaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sisabayar() As String
            Get
                Return CType(Me(Me.tableprint_checkin.sisabayarColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.sisabayarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jumlah_bayar() As String
            Get
                Return CType(Me(Me.tableprint_checkin.jumlah_bayarColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.jumlah_bayarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bank() As String
            Get
                Return CType(Me(Me.tableprint_checkin.bankColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.bankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handphone() As String
            Get
                Return CType(Me(Me.tableprint_checkin.handphoneColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.handphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property remark() As String
            Get
                Return CType(Me(Me.tableprint_checkin.remarkColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.remarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumUrut() As String
            Get
                Return CType(Me(Me.tableprint_checkin.NumUrutColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.NumUrutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jenis_kelamim() As String
            Get
                Return CType(Me(Me.tableprint_checkin.jenis_kelamimColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.jenis_kelamimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status() As String
            Get
                Return CType(Me(Me.tableprint_checkin.statusColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaxResume() As String
            Get
                Return CType(Me(Me.tableprint_checkin.PaxResumeColumn),String)
            End Get
            Set
                Me(Me.tableprint_checkin.PaxResumeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
