Option Strict Off
Option Explicit On

Partial Public Class TestDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sysoffice_pendapatanRow
        Inherits Global.System.Data.DataRow
        
        Private tablesysoffice_pendapatan As sysoffice_pendapatanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isoffice_addressNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_pendapatan.office_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setoffice_addressNull()
            Me(Me.tablesysoffice_pendapatan.office_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isinvoice_noNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_pendapatan.invoice_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setinvoice_noNull()
            Me(Me.tablesysoffice_pendapatan.invoice_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsserverNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_pendapatan.serverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetserverNull()
            Me(Me.tablesysoffice_pendapatan.serverColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sysoffice_pinRow
        Inherits Global.System.Data.DataRow
        
        Private tablesysoffice_pin As sysoffice_pinDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesysoffice_pin = CType(Me.Table,sysoffice_pinDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_pin() As Integer
            Get
                Return CType(Me(Me.tablesysoffice_pin.id_pinColumn),Integer)
            End Get
            Set
                Me(Me.tablesysoffice_pin.id_pinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pin() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pin.pinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pin' in table 'sysoffice_pin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pin.pinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ticket_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pin.ticket_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_number' in table 'sysoffice_pin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pin.ticket_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property namaAgent() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pin.namaAgentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namaAgent' in table 'sysoffice_pin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pin.namaAgentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspinNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_pin.pinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpinNull()
            Me(Me.tablesysoffice_pin.pinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isticket_numberNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_pin.ticket_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setticket_numberNull()
            Me(Me.tablesysoffice_pin.ticket_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnamaAgentNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_pin.namaAgentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnamaAgentNull()
            Me(Me.tablesysoffice_pin.namaAgentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sysoffice_invoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tablesysoffice_invoice As sysoffice_invoiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesysoffice_invoice = CType(Me.Table,sysoffice_invoiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property depart_date() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.depart_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depart_date' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.depart_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property depart_from() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.depart_fromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depart_from' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.depart_fromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property depart_time() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.depart_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depart_time' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.depart_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ticket_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.ticket_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_number' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.ticket_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property guest_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.guest_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'guest_name' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.guest_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wna_adult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.wna_adultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wna_adult' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.wna_adultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wna_child() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.wna_childColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wna_child' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.wna_childColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wni_adult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.wni_adultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wni_adult' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.wni_adultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wni_child() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.wni_childColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wni_child' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.wni_childColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property foc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.focColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'foc' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.focColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property guide() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.guideColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'guide' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.guideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property infant() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.infantColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'infant' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.infantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cargo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.cargoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cargo' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.cargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property type_trip() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.type_tripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type_trip' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.type_tripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nationality() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.nationalityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nationality' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.nationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agent() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.agentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agent' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.agentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_cancellatin_fee() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.nominal_cancellatin_feeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_cancellatin_fee' in table 'sysoffice_invoice' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.nominal_cancellatin_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_total_price() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.nominal_total_priceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_total_price' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.nominal_total_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_collect_cash() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.nominal_collect_cashColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_collect_cash' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.nominal_collect_cashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_collect_BCA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.nominal_collect_BCAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_collect_BCA' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.nominal_collect_BCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_collect_BRI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.nominal_collect_BRIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_collect_BRI' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.nominal_collect_BRIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_account() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.nominal_accountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_account' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.nominal_accountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_fee() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.nominal_feeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_fee' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.nominal_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoicePrintDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.InvoicePrintDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoicePrintDate' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.InvoicePrintDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jumlah_bayar_account() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.jumlah_bayar_accountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jumlah_bayar_account' in table 'sysoffice_invoice' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.jumlah_bayar_accountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sisa_account() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.sisa_accountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sisa_account' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.sisa_accountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property contact_person() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.contact_personColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contact_person' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.contact_personColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property telp() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_invoice.telpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'telp' in table 'sysoffice_invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_invoice.telpColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
