Option Strict Off
Option Explicit On

Partial Public Class calvator_databaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sysoffice_checkinRow
        Inherits Global.System.Data.DataRow
        
        Private tablesysoffice_checkin As sysoffice_checkinDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BookingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.BookingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookingDate' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.BookingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.TicketNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketNumber' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.TicketNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipeTrip() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.TipeTripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipeTrip' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.TipeTripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BookedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.BookedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookedBy' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.BookedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Agent() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.AgentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agent' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.AgentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNA_Adult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.numWNA_AdultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numWNA_Adult' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.numWNA_AdultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNA_Child() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.numWNA_ChildColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numWNA_Child' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.numWNA_ChildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNI_Adult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.numWNI_AdultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numWNI_Adult' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.numWNI_AdultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNI_Child() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.numWNI_ChildColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numWNI_Child' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.numWNI_ChildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numFOC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.numFOCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numFOC' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.numFOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numGuide() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.numGuideColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numGuide' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.numGuideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumBaby() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.NumBabyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumBaby' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.NumBabyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Departure() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.DepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departure' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.DepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateDeparture() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.DateDepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDeparture' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.DateDepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeDeparture() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.TimeDepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeDeparture' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.TimeDepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PinPointPickupDep() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.PinPointPickupDepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PinPointPickupDep' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.PinPointPickupDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DriverPinPointDep() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.DriverPinPointDepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DriverPinPointDep' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.DriverPinPointDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DropOffDep() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.DropOffDepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DropOffDep' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.DropOffDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DriverDropOffDep() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.DriverDropOffDepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DriverDropOffDep' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.DriverDropOffDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_return() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.status_returnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status_return' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.status_returnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_cargo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.status_cargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status_cargo' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.status_cargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.PaymentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentType' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.PaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ServerID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.ServerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerID' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.ServerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalHargaTIket() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.TotalHargaTIketColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalHargaTIket' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.TotalHargaTIketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HargaPickupDepart() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.HargaPickupDepartColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HargaPickupDepart' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.HargaPickupDepartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HargaPickupReturn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.HargaPickupReturnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HargaPickupReturn' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.HargaPickupReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalHargaExtra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.TotalHargaExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalHargaExtra' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.TotalHargaExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentTypeExtra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.PaymentTypeExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentTypeExtra' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.PaymentTypeExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrandTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.GrandTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrandTotal' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.GrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrandTotalCargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.GrandTotalCargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrandTotalCargo' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.GrandTotalCargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_print() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.status_printColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status_print' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.status_printColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property print_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.print_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'print_date' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.print_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property print_by() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.print_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'print_by' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.print_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_bayar() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.status_bayarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status_bayar' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.status_bayarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_bayar_piutang() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.nominal_bayar_piutangColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_bayar_piutang' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.nominal_bayar_piutangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_bayar_fee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.nominal_bayar_feeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_bayar_fee' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.nominal_bayar_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketNumber_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.TicketNumber_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketNumber_Count' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.TicketNumber_CountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
