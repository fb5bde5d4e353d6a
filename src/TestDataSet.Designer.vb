'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TestDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class TestDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablesysoffice_prebooking As sysoffice_prebookingDataTable
    
    Private tablesysoffice_checkin As sysoffice_checkinDataTable
    
    Private tablesysoffice_print As sysoffice_printDataTable
    
    Private tablesysoffice_pendapatan As sysoffice_pendapatanDataTable
    
    Private tablesysoffice_pin As sysoffice_pinDataTable
    
    Private tablesysoffice_invoice As sysoffice_invoiceDataTable
    
    Private tablesysoffice_fee As sysoffice_feeDataTable
    
    Private tablesysoffice_cargo_receipt As sysoffice_cargo_receiptDataTable
    
    Private tablesysoffice_pendapatan_lunas As sysoffice_pendapatan_lunasDataTable
    
    Private tablemember As memberDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("sysoffice_prebooking")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_prebookingDataTable(ds.Tables("sysoffice_prebooking")))
            End If
            If (Not (ds.Tables("sysoffice_checkin")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_checkinDataTable(ds.Tables("sysoffice_checkin")))
            End If
            If (Not (ds.Tables("sysoffice_print")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_printDataTable(ds.Tables("sysoffice_print")))
            End If
            If (Not (ds.Tables("sysoffice_pendapatan")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_pendapatanDataTable(ds.Tables("sysoffice_pendapatan")))
            End If
            If (Not (ds.Tables("sysoffice_pin")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_pinDataTable(ds.Tables("sysoffice_pin")))
            End If
            If (Not (ds.Tables("sysoffice_invoice")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_invoiceDataTable(ds.Tables("sysoffice_invoice")))
            End If
            If (Not (ds.Tables("sysoffice_fee")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_feeDataTable(ds.Tables("sysoffice_fee")))
            End If
            If (Not (ds.Tables("sysoffice_cargo_receipt")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_cargo_receiptDataTable(ds.Tables("sysoffice_cargo_receipt")))
            End If
            If (Not (ds.Tables("sysoffice_pendapatan_lunas")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_pendapatan_lunasDataTable(ds.Tables("sysoffice_pendapatan_lunas")))
            End If
            If (Not (ds.Tables("member")) Is Nothing) Then
                MyBase.Tables.Add(New memberDataTable(ds.Tables("member")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sysoffice_prebooking() As sysoffice_prebookingDataTable
        Get
            Return Me.tablesysoffice_prebooking
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sysoffice_checkin() As sysoffice_checkinDataTable
        Get
            Return Me.tablesysoffice_checkin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sysoffice_print() As sysoffice_printDataTable
        Get
            Return Me.tablesysoffice_print
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sysoffice_pendapatan() As sysoffice_pendapatanDataTable
        Get
            Return Me.tablesysoffice_pendapatan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sysoffice_pin() As sysoffice_pinDataTable
        Get
            Return Me.tablesysoffice_pin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sysoffice_invoice() As sysoffice_invoiceDataTable
        Get
            Return Me.tablesysoffice_invoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sysoffice_fee() As sysoffice_feeDataTable
        Get
            Return Me.tablesysoffice_fee
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sysoffice_cargo_receipt() As sysoffice_cargo_receiptDataTable
        Get
            Return Me.tablesysoffice_cargo_receipt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sysoffice_pendapatan_lunas() As sysoffice_pendapatan_lunasDataTable
        Get
            Return Me.tablesysoffice_pendapatan_lunas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property member() As memberDataTable
        Get
            Return Me.tablemember
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TestDataSet = CType(MyBase.Clone,TestDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("sysoffice_prebooking")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_prebookingDataTable(ds.Tables("sysoffice_prebooking")))
            End If
            If (Not (ds.Tables("sysoffice_checkin")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_checkinDataTable(ds.Tables("sysoffice_checkin")))
            End If
            If (Not (ds.Tables("sysoffice_print")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_printDataTable(ds.Tables("sysoffice_print")))
            End If
            If (Not (ds.Tables("sysoffice_pendapatan")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_pendapatanDataTable(ds.Tables("sysoffice_pendapatan")))
            End If
            If (Not (ds.Tables("sysoffice_pin")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_pinDataTable(ds.Tables("sysoffice_pin")))
            End If
            If (Not (ds.Tables("sysoffice_invoice")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_invoiceDataTable(ds.Tables("sysoffice_invoice")))
            End If
            If (Not (ds.Tables("sysoffice_fee")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_feeDataTable(ds.Tables("sysoffice_fee")))
            End If
            If (Not (ds.Tables("sysoffice_cargo_receipt")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_cargo_receiptDataTable(ds.Tables("sysoffice_cargo_receipt")))
            End If
            If (Not (ds.Tables("sysoffice_pendapatan_lunas")) Is Nothing) Then
                MyBase.Tables.Add(New sysoffice_pendapatan_lunasDataTable(ds.Tables("sysoffice_pendapatan_lunas")))
            End If
            If (Not (ds.Tables("member")) Is Nothing) Then
                MyBase.Tables.Add(New memberDataTable(ds.Tables("member")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablesysoffice_prebooking = CType(MyBase.Tables("sysoffice_prebooking"),sysoffice_prebookingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesysoffice_prebooking) Is Nothing) Then
                Me.tablesysoffice_prebooking.InitVars
            End If
        End If
        Me.tablesysoffice_checkin = CType(MyBase.Tables("sysoffice_checkin"),sysoffice_checkinDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesysoffice_checkin) Is Nothing) Then
                Me.tablesysoffice_checkin.InitVars
            End If
        End If
        Me.tablesysoffice_print = CType(MyBase.Tables("sysoffice_print"),sysoffice_printDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesysoffice_print) Is Nothing) Then
                Me.tablesysoffice_print.InitVars
            End If
        End If
        Me.tablesysoffice_pendapatan = CType(MyBase.Tables("sysoffice_pendapatan"),sysoffice_pendapatanDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesysoffice_pendapatan) Is Nothing) Then
                Me.tablesysoffice_pendapatan.InitVars
            End If
        End If
        Me.tablesysoffice_pin = CType(MyBase.Tables("sysoffice_pin"),sysoffice_pinDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesysoffice_pin) Is Nothing) Then
                Me.tablesysoffice_pin.InitVars
            End If
        End If
        Me.tablesysoffice_invoice = CType(MyBase.Tables("sysoffice_invoice"),sysoffice_invoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesysoffice_invoice) Is Nothing) Then
                Me.tablesysoffice_invoice.InitVars
            End If
        End If
        Me.tablesysoffice_fee = CType(MyBase.Tables("sysoffice_fee"),sysoffice_feeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesysoffice_fee) Is Nothing) Then
                Me.tablesysoffice_fee.InitVars
            End If
        End If
        Me.tablesysoffice_cargo_receipt = CType(MyBase.Tables("sysoffice_cargo_receipt"),sysoffice_cargo_receiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesysoffice_cargo_receipt) Is Nothing) Then
                Me.tablesysoffice_cargo_receipt.InitVars
            End If
        End If
        Me.tablesysoffice_pendapatan_lunas = CType(MyBase.Tables("sysoffice_pendapatan_lunas"),sysoffice_pendapatan_lunasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesysoffice_pendapatan_lunas) Is Nothing) Then
                Me.tablesysoffice_pendapatan_lunas.InitVars
            End If
        End If
        Me.tablemember = CType(MyBase.Tables("member"),memberDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemember) Is Nothing) Then
                Me.tablemember.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "TestDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TestDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablesysoffice_prebooking = New sysoffice_prebookingDataTable()
        MyBase.Tables.Add(Me.tablesysoffice_prebooking)
        Me.tablesysoffice_checkin = New sysoffice_checkinDataTable()
        MyBase.Tables.Add(Me.tablesysoffice_checkin)
        Me.tablesysoffice_print = New sysoffice_printDataTable()
        MyBase.Tables.Add(Me.tablesysoffice_print)
        Me.tablesysoffice_pendapatan = New sysoffice_pendapatanDataTable()
        MyBase.Tables.Add(Me.tablesysoffice_pendapatan)
        Me.tablesysoffice_pin = New sysoffice_pinDataTable()
        MyBase.Tables.Add(Me.tablesysoffice_pin)
        Me.tablesysoffice_invoice = New sysoffice_invoiceDataTable()
        MyBase.Tables.Add(Me.tablesysoffice_invoice)
        Me.tablesysoffice_fee = New sysoffice_feeDataTable()
        MyBase.Tables.Add(Me.tablesysoffice_fee)
        Me.tablesysoffice_cargo_receipt = New sysoffice_cargo_receiptDataTable()
        MyBase.Tables.Add(Me.tablesysoffice_cargo_receipt)
        Me.tablesysoffice_pendapatan_lunas = New sysoffice_pendapatan_lunasDataTable()
        MyBase.Tables.Add(Me.tablesysoffice_pendapatan_lunas)
        Me.tablemember = New memberDataTable()
        MyBase.Tables.Add(Me.tablemember)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesysoffice_prebooking() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesysoffice_checkin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesysoffice_print() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesysoffice_pendapatan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesysoffice_pin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesysoffice_invoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesysoffice_fee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesysoffice_cargo_receipt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesysoffice_pendapatan_lunas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemember() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As TestDataSet = New TestDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
