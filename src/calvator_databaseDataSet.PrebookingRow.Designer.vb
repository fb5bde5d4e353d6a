Partial Public Class calvator_databaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sysoffice_prebookingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BookedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.BookedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookedBy' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.BookedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Agent() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.AgentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agent' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.AgentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNA_Adult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.numWNA_AdultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numWNA_Adult' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.numWNA_AdultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNA_Child() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.numWNA_ChildColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numWNA_Child' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.numWNA_ChildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNI_Adult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.numWNI_AdultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numWNI_Adult' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.numWNI_AdultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numWNI_Child() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.numWNI_ChildColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numWNI_Child' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.numWNI_ChildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numFOC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.numFOCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numFOC' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.numFOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numGuide() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.numGuideColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numGuide' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.numGuideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumBaby() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.NumBabyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumBaby' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.NumBabyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Departure() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.DepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departure' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.DepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateDeparture() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.DateDepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDeparture' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.DateDepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeDeparture() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.TimeDepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeDeparture' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.TimeDepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PinPointPickupDep() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.PinPointPickupDepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PinPointPickupDep' in table 'sysoffice_prebooking' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.PinPointPickupDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DriverPinPointDep() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.DriverPinPointDepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DriverPinPointDep' in table 'sysoffice_prebooking' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.DriverPinPointDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DropOffDep() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.DropOffDepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DropOffDep' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.DropOffDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DriverDropOffDep() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.DriverDropOffDepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DriverDropOffDep' in table 'sysoffice_prebooking' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.DriverDropOffDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_return() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.status_returnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status_return' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.status_returnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status_cargo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.status_cargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status_cargo' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.status_cargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.PaymentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentType' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.PaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ServerID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.ServerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerID' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.ServerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalHargaTIket() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.TotalHargaTIketColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalHargaTIket' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.TotalHargaTIketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HargaPickupDepart() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.HargaPickupDepartColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HargaPickupDepart' in table 'sysoffice_prebooking' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.HargaPickupDepartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HargaPickupReturn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.HargaPickupReturnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HargaPickupReturn' in table 'sysoffice_prebooking' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.HargaPickupReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalHargaExtra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.TotalHargaExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalHargaExtra' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.TotalHargaExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentTypeExtra() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.PaymentTypeExtraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentTypeExtra' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.PaymentTypeExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrandTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.GrandTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrandTotal' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.GrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrandTotalCargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.GrandTotalCargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrandTotalCargo' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.GrandTotalCargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketNumber_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.TicketNumber_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketNumber_Count' in table 'sysoffice_prebooking' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.TicketNumber_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PassangerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.PassangerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassangerName' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.PassangerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nationality() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.NationalityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nationality' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.NationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalTypeExtra() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.AdditionalTypeExtraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalTypeExtra' in table 'sysoffice_prebooking' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.AdditionalTypeExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.AdditionalChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalCharges' in table 'sysoffice_prebooking' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.AdditionalChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property downpayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.downpaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'downpayment' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.downpaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sisabayar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.sisabayarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sisabayar' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.sisabayarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bank() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.bankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.bankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handphone() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysoffice_prebooking.handphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'handphone' in table 'sysoffice_prebooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysoffice_prebooking.handphoneColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
