Partial Public Class TestDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sysoffice_cargo_receiptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTimeNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.TimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTimeNull()
            Me(Me.tablesysoffice_cargo_receipt.TimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAgentNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.AgentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAgentNull()
            Me(Me.tablesysoffice_cargo_receipt.AgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbookedbyNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.bookedbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbookedbyNull()
            Me(Me.tablesysoffice_cargo_receipt.bookedbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IshandphoneNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.handphoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SethandphoneNull()
            Me(Me.tablesysoffice_cargo_receipt.handphoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPengirimNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.PengirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPengirimNull()
            Me(Me.tablesysoffice_cargo_receipt.PengirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPenerimaNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.PenerimaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPenerimaNull()
            Me(Me.tablesysoffice_cargo_receipt.PenerimaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJumlahItemNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.JumlahItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJumlahItemNull()
            Me(Me.tablesysoffice_cargo_receipt.JumlahItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPaymentTypeNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.PaymentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPaymentTypeNull()
            Me(Me.tablesysoffice_cargo_receipt.PaymentTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGrandTotalNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.GrandTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGrandTotalNull()
            Me(Me.tablesysoffice_cargo_receipt.GrandTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsremarkNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.remarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetremarkNull()
            Me(Me.tablesysoffice_cargo_receipt.remarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsserverNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.serverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetserverNull()
            Me(Me.tablesysoffice_cargo_receipt.serverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslastUpdateNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.lastUpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlastUpdateNull()
            Me(Me.tablesysoffice_cargo_receipt.lastUpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssrcServerNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.srcServerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsrcServerNull()
            Me(Me.tablesysoffice_cargo_receipt.srcServerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnamaItemNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.namaItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnamaItemNull()
            Me(Me.tablesysoffice_cargo_receipt.namaItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.QtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQtyNull()
            Me(Me.tablesysoffice_cargo_receipt.QtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_resumeNull() As Boolean
            Return Me.IsNull(Me.tablesysoffice_cargo_receipt.resumeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_resumeNull()
            Me(Me.tablesysoffice_cargo_receipt.resumeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sysoffice_pendapatan_lunasRow
        Inherits Global.System.Data.DataRow
        
        Private tablesysoffice_pendapatan_lunas As sysoffice_pendapatan_lunasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesysoffice_pendapatan_lunas = CType(Me.Table,sysoffice_pendapatan_lunasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property depart_date() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.depart_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depart_date' in table 'sysoffice_pendapatan_lunas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.depart_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property depart_from() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.depart_fromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depart_from' in table 'sysoffice_pendapatan_lunas' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.depart_fromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property depart_time() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.depart_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depart_time' in table 'sysoffice_pendapatan_lunas' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.depart_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ticket_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.ticket_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_number' in table 'sysoffice_pendapatan_lunas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.ticket_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property guest_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.guest_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'guest_name' in table 'sysoffice_pendapatan_lunas' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.guest_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wna_adult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.wna_adultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wna_adult' in table 'sysoffice_pendapatan_lunas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.wna_adultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wna_child() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.wna_childColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wna_child' in table 'sysoffice_pendapatan_lunas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.wna_childColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wni_adult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.wni_adultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wni_adult' in table 'sysoffice_pendapatan_lunas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.wni_adultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wni_child() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.wni_childColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wni_child' in table 'sysoffice_pendapatan_lunas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.wni_childColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property foc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.focColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'foc' in table 'sysoffice_pendapatan_lunas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.focColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property guide() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.guideColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'guide' in table 'sysoffice_pendapatan_lunas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.guideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property infant() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.infantColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'infant' in table 'sysoffice_pendapatan_lunas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.infantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cargo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.cargoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cargo' in table 'sysoffice_pendapatan_lunas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.cargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property type_trip() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.type_tripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type_trip' in table 'sysoffice_pendapatan_lunas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.type_tripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nationality() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.nationalityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nationality' in table 'sysoffice_pendapatan_lunas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.nationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agent() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.agentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agent' in table 'sysoffice_pendapatan_lunas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.agentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_cancellatin_fee() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.nominal_cancellatin_feeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_cancellatin_fee' in table 'sysoffice_pendapatan_luna"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.nominal_cancellatin_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_total_price() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.nominal_total_priceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_total_price' in table 'sysoffice_pendapatan_lunas' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.nominal_total_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_collect_cash() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.nominal_collect_cashColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_collect_cash' in table 'sysoffice_pendapatan_lunas'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.nominal_collect_cashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_collect_BCA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.nominal_collect_BCAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_collect_BCA' in table 'sysoffice_pendapatan_lunas' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.nominal_collect_BCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_collect_BRI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.nominal_collect_BRIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_collect_BRI' in table 'sysoffice_pendapatan_lunas' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.nominal_collect_BRIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominal_account() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_pendapatan_lunas.nominal_accountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominal_account' in table 'sysoffice_pendapatan_lunas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_pendapatan_lunas.nominal_accountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
