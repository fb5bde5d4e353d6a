Option Strict Off
Option Explicit On

Partial Public Class TestDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sysoffice_checkinRow
        Inherits Global.System.Data.DataRow
        
        Private tablesysoffice_checkin As sysoffice_checkinDataTable
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DriverDropOffDep' in table 'sysoffice_checkin' is DBNull.",  _
                            e)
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
        Public Property TotalHargaTIket() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.TotalHargaTIketColumn),Integer)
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
        Public Property HargaPickupDepart() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.HargaPickupDepartColumn),Integer)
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
        Public Property HargaPickupReturn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.HargaPickupReturnColumn),Integer)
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
        Public Property TotalHargaExtra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.TotalHargaExtraColumn),Integer)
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
        Public Property PaymentTypeExtra() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.PaymentTypeExtraColumn),String)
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
        Public Property GrandTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.GrandTotalColumn),Integer)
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
        Public Property GrandTotalCargo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.GrandTotalCargoColumn),Integer)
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
        Public Property print_date() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.print_dateColumn),String)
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
        Public Property nominal_bayar_piutang() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.nominal_bayar_piutangColumn),Integer)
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
        Public Property nominal_bayar_fee() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.nominal_bayar_feeColumn),Integer)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PassangerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.PassangerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassangerName' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.PassangerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nationality() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.NationalityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nationality' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.NationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatusCheckIn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.StatusCheckInColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusCheckIn' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.StatusCheckInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalTypeExtra() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.AdditionalTypeExtraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalTypeExtra' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.AdditionalTypeExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalCharges() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.AdditionalChargesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalCharges' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.AdditionalChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property downpayment() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.downpaymentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'downpayment' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.downpaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sisabayar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.sisabayarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sisabayar' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.sisabayarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jumlah_bayar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.jumlah_bayarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jumlah_bayar' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.jumlah_bayarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bank() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.bankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.bankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handphone() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.handphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'handphone' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.handphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property remark() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.remarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'remark' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.remarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumUrut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.NumUrutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumUrut' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.NumUrutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jenis_kelamim() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.jenis_kelamimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jenis_kelamim' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.jenis_kelamimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaxResume() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.PaxResumeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaxResume' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.PaxResumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Depart_return() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.Depart_returnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Depart_return' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.Depart_returnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date_return() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_checkin.Date_returnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_return' in table 'sysoffice_checkin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_checkin.Date_returnColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
