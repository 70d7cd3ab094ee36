Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("WelvibexDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class WelvibexDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableINVOICE As INVOICEDataTable
    
    Private tableREPORT As REPORTDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("INVOICE")) Is Nothing) Then
                MyBase.Tables.Add(New INVOICEDataTable(ds.Tables("INVOICE")))
            End If
            If (Not (ds.Tables("REPORT")) Is Nothing) Then
                MyBase.Tables.Add(New REPORTDataTable(ds.Tables("REPORT")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property INVOICE() As INVOICEDataTable
        Get
            Return Me.tableINVOICE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property REPORT() As REPORTDataTable
        Get
            Return Me.tableREPORT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As WelvibexDataSet = CType(MyBase.Clone,WelvibexDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("INVOICE")) Is Nothing) Then
                MyBase.Tables.Add(New INVOICEDataTable(ds.Tables("INVOICE")))
            End If
            If (Not (ds.Tables("REPORT")) Is Nothing) Then
                MyBase.Tables.Add(New REPORTDataTable(ds.Tables("REPORT")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableINVOICE = CType(MyBase.Tables("INVOICE"),INVOICEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableINVOICE) Is Nothing) Then
                Me.tableINVOICE.InitVars
            End If
        End If
        Me.tableREPORT = CType(MyBase.Tables("REPORT"),REPORTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableREPORT) Is Nothing) Then
                Me.tableREPORT.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "WelvibexDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/WelvibexDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableINVOICE = New INVOICEDataTable()
        MyBase.Tables.Add(Me.tableINVOICE)
        Me.tableREPORT = New REPORTDataTable()
        MyBase.Tables.Add(Me.tableREPORT)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeINVOICE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeREPORT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As WelvibexDataSet = New WelvibexDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub INVOICERowChangeEventHandler(ByVal sender As Object, ByVal e As INVOICERowChangeEvent)
    
    Public Delegate Sub REPORTRowChangeEventHandler(ByVal sender As Object, ByVal e As REPORTRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class INVOICEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnOrderno As Global.System.Data.DataColumn
        
        Private columnAccown As Global.System.Data.DataColumn
        
        Private columnAccname As Global.System.Data.DataColumn
        
        Private columnAcccode As Global.System.Data.DataColumn
        
        Private columnOrderda As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnIndustry As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnMob As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnWebsite As Global.System.Data.DataColumn
        
        Private columnBilladd As Global.System.Data.DataColumn
        
        Private columnBillzip As Global.System.Data.DataColumn
        
        Private columnShipadd As Global.System.Data.DataColumn
        
        Private columnShipzip As Global.System.Data.DataColumn
        
        Private columnSemail As Global.System.Data.DataColumn
        
        Private columnSphone As Global.System.Data.DataColumn
        
        Private columnSCity As Global.System.Data.DataColumn
        
        Private columnSState As Global.System.Data.DataColumn
        
        Private columnSCountry As Global.System.Data.DataColumn
        
        Private columnItem As Global.System.Data.DataColumn
        
        Private columnUnitprice As Global.System.Data.DataColumn
        
        Private columnQty As Global.System.Data.DataColumn
        
        Private columnTaxrate As Global.System.Data.DataColumn
        
        Private columnSubtotal As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnShippingcost As Global.System.Data.DataColumn
        
        Private columnTotalcharge As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "INVOICE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrdernoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcccodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcccode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndustryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndustry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BilladdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilladd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillzipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillzip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipaddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipadd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipzipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipzip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SemailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitpriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitprice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShippingcostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShippingcost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalchargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalcharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As INVOICERow
            Get
                Return CType(Me.Rows(index),INVOICERow)
            End Get
        End Property
        
        Public Event INVOICERowChanging As INVOICERowChangeEventHandler
        
        Public Event INVOICERowChanged As INVOICERowChangeEventHandler
        
        Public Event INVOICERowDeleting As INVOICERowChangeEventHandler
        
        Public Event INVOICERowDeleted As INVOICERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddINVOICERow(ByVal row As INVOICERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddINVOICERow( _
                    ByVal Orderno As String,  _
                    ByVal Accown As String,  _
                    ByVal Accname As String,  _
                    ByVal Acccode As String,  _
                    ByVal Orderda As String,  _
                    ByVal Status As String,  _
                    ByVal Industry As String,  _
                    ByVal Phone As String,  _
                    ByVal Mob As String,  _
                    ByVal Fax As String,  _
                    ByVal Email As String,  _
                    ByVal Website As String,  _
                    ByVal Billadd As String,  _
                    ByVal Billzip As String,  _
                    ByVal Shipadd As String,  _
                    ByVal Shipzip As String,  _
                    ByVal Semail As String,  _
                    ByVal Sphone As String,  _
                    ByVal SCity As String,  _
                    ByVal SState As String,  _
                    ByVal SCountry As String,  _
                    ByVal Item As String,  _
                    ByVal Unitprice As String,  _
                    ByVal Qty As String,  _
                    ByVal Taxrate As String,  _
                    ByVal Subtotal As String,  _
                    ByVal Discount As String,  _
                    ByVal Shippingcost As String,  _
                    ByVal Totalcharge As String) As INVOICERow
            Dim rowINVOICERow As INVOICERow = CType(Me.NewRow,INVOICERow)
            Dim columnValuesArray() As Object = New Object() {Orderno, Accown, Accname, Acccode, Orderda, Status, Industry, Phone, Mob, Fax, Email, Website, Billadd, Billzip, Shipadd, Shipzip, Semail, Sphone, SCity, SState, SCountry, Item, Unitprice, Qty, Taxrate, Subtotal, Discount, Shippingcost, Totalcharge}
            rowINVOICERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowINVOICERow)
            Return rowINVOICERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As INVOICEDataTable = CType(MyBase.Clone,INVOICEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New INVOICEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOrderno = MyBase.Columns("Orderno")
            Me.columnAccown = MyBase.Columns("Accown")
            Me.columnAccname = MyBase.Columns("Accname")
            Me.columnAcccode = MyBase.Columns("Acccode")
            Me.columnOrderda = MyBase.Columns("Orderda")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnIndustry = MyBase.Columns("Industry")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnMob = MyBase.Columns("Mob")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnBilladd = MyBase.Columns("Billadd")
            Me.columnBillzip = MyBase.Columns("Billzip")
            Me.columnShipadd = MyBase.Columns("Shipadd")
            Me.columnShipzip = MyBase.Columns("Shipzip")
            Me.columnSemail = MyBase.Columns("Semail")
            Me.columnSphone = MyBase.Columns("Sphone")
            Me.columnSCity = MyBase.Columns("SCity")
            Me.columnSState = MyBase.Columns("SState")
            Me.columnSCountry = MyBase.Columns("SCountry")
            Me.columnItem = MyBase.Columns("Item")
            Me.columnUnitprice = MyBase.Columns("Unitprice")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnTaxrate = MyBase.Columns("Taxrate")
            Me.columnSubtotal = MyBase.Columns("Subtotal")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnShippingcost = MyBase.Columns("Shippingcost")
            Me.columnTotalcharge = MyBase.Columns("Totalcharge")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOrderno = New Global.System.Data.DataColumn("Orderno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderno)
            Me.columnAccown = New Global.System.Data.DataColumn("Accown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccown)
            Me.columnAccname = New Global.System.Data.DataColumn("Accname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccname)
            Me.columnAcccode = New Global.System.Data.DataColumn("Acccode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcccode)
            Me.columnOrderda = New Global.System.Data.DataColumn("Orderda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderda)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnIndustry = New Global.System.Data.DataColumn("Industry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndustry)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnMob = New Global.System.Data.DataColumn("Mob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMob)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebsite)
            Me.columnBilladd = New Global.System.Data.DataColumn("Billadd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilladd)
            Me.columnBillzip = New Global.System.Data.DataColumn("Billzip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillzip)
            Me.columnShipadd = New Global.System.Data.DataColumn("Shipadd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipadd)
            Me.columnShipzip = New Global.System.Data.DataColumn("Shipzip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipzip)
            Me.columnSemail = New Global.System.Data.DataColumn("Semail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSemail)
            Me.columnSphone = New Global.System.Data.DataColumn("Sphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSphone)
            Me.columnSCity = New Global.System.Data.DataColumn("SCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCity)
            Me.columnSState = New Global.System.Data.DataColumn("SState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSState)
            Me.columnSCountry = New Global.System.Data.DataColumn("SCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCountry)
            Me.columnItem = New Global.System.Data.DataColumn("Item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem)
            Me.columnUnitprice = New Global.System.Data.DataColumn("Unitprice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitprice)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnTaxrate = New Global.System.Data.DataColumn("Taxrate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxrate)
            Me.columnSubtotal = New Global.System.Data.DataColumn("Subtotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtotal)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnShippingcost = New Global.System.Data.DataColumn("Shippingcost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingcost)
            Me.columnTotalcharge = New Global.System.Data.DataColumn("Totalcharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalcharge)
            Me.columnOrderno.MaxLength = 50
            Me.columnAccown.MaxLength = 50
            Me.columnAccname.MaxLength = 50
            Me.columnAcccode.MaxLength = 50
            Me.columnOrderda.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnIndustry.MaxLength = 50
            Me.columnPhone.MaxLength = 50
            Me.columnMob.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnWebsite.MaxLength = 50
            Me.columnBilladd.MaxLength = 50
            Me.columnBillzip.MaxLength = 50
            Me.columnShipadd.MaxLength = 50
            Me.columnShipzip.MaxLength = 50
            Me.columnSemail.MaxLength = 50
            Me.columnSphone.MaxLength = 50
            Me.columnSCity.MaxLength = 50
            Me.columnSState.MaxLength = 50
            Me.columnSCountry.MaxLength = 50
            Me.columnItem.MaxLength = 50
            Me.columnUnitprice.MaxLength = 50
            Me.columnQty.MaxLength = 50
            Me.columnTaxrate.MaxLength = 50
            Me.columnSubtotal.MaxLength = 50
            Me.columnDiscount.MaxLength = 50
            Me.columnShippingcost.MaxLength = 50
            Me.columnTotalcharge.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewINVOICERow() As INVOICERow
            Return CType(Me.NewRow,INVOICERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New INVOICERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(INVOICERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent INVOICERowChanged(Me, New INVOICERowChangeEvent(CType(e.Row,INVOICERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent INVOICERowChanging(Me, New INVOICERowChangeEvent(CType(e.Row,INVOICERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent INVOICERowDeleted(Me, New INVOICERowChangeEvent(CType(e.Row,INVOICERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent INVOICERowDeleting(Me, New INVOICERowChangeEvent(CType(e.Row,INVOICERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveINVOICERow(ByVal row As INVOICERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As WelvibexDataSet = New WelvibexDataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "INVOICEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class REPORTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnItemDescription As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnUnitprice As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnPretaxtotalprice As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnShippingcost As Global.System.Data.DataColumn
        
        Private columnTotalcharges As Global.System.Data.DataColumn
        
        Private columnOrderno As Global.System.Data.DataColumn
        
        Private columnAccown As Global.System.Data.DataColumn
        
        Private columnAccname As Global.System.Data.DataColumn
        
        Private columnAcccode As Global.System.Data.DataColumn
        
        Private columnOrderda As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnIndustry As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnMob As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnWebsite As Global.System.Data.DataColumn
        
        Private columnBilladd As Global.System.Data.DataColumn
        
        Private columnBillzip As Global.System.Data.DataColumn
        
        Private columnShipadd As Global.System.Data.DataColumn
        
        Private columnShipzip As Global.System.Data.DataColumn
        
        Private columnSemail As Global.System.Data.DataColumn
        
        Private columnSphone As Global.System.Data.DataColumn
        
        Private columnSCity As Global.System.Data.DataColumn
        
        Private columnSState As Global.System.Data.DataColumn
        
        Private columnSCountry As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "REPORT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitpriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitprice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PretaxtotalpriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPretaxtotalprice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShippingcostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShippingcost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalchargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalcharges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrdernoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcccodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcccode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndustryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndustry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BilladdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilladd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillzipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillzip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipaddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipadd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipzipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipzip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SemailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As REPORTRow
            Get
                Return CType(Me.Rows(index),REPORTRow)
            End Get
        End Property
        
        Public Event REPORTRowChanging As REPORTRowChangeEventHandler
        
        Public Event REPORTRowChanged As REPORTRowChangeEventHandler
        
        Public Event REPORTRowDeleting As REPORTRowChangeEventHandler
        
        Public Event REPORTRowDeleted As REPORTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddREPORTRow(ByVal row As REPORTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddREPORTRow( _
                    ByVal ItemDescription As String,  _
                    ByVal Quantity As String,  _
                    ByVal Unitprice As String,  _
                    ByVal Discount As String,  _
                    ByVal Pretaxtotalprice As String,  _
                    ByVal TaxRate As String,  _
                    ByVal Shippingcost As String,  _
                    ByVal Totalcharges As String,  _
                    ByVal Orderno As String,  _
                    ByVal Accown As String,  _
                    ByVal Accname As String,  _
                    ByVal Acccode As String,  _
                    ByVal Orderda As String,  _
                    ByVal Status As String,  _
                    ByVal Industry As String,  _
                    ByVal Phone As String,  _
                    ByVal Mob As String,  _
                    ByVal Fax As String,  _
                    ByVal Email As String,  _
                    ByVal Website As String,  _
                    ByVal Billadd As String,  _
                    ByVal Billzip As String,  _
                    ByVal Shipadd As String,  _
                    ByVal Shipzip As String,  _
                    ByVal Semail As String,  _
                    ByVal Sphone As String,  _
                    ByVal SCity As String,  _
                    ByVal SState As String,  _
                    ByVal SCountry As String) As REPORTRow
            Dim rowREPORTRow As REPORTRow = CType(Me.NewRow,REPORTRow)
            Dim columnValuesArray() As Object = New Object() {ItemDescription, Quantity, Unitprice, Discount, Pretaxtotalprice, TaxRate, Shippingcost, Totalcharges, Orderno, Accown, Accname, Acccode, Orderda, Status, Industry, Phone, Mob, Fax, Email, Website, Billadd, Billzip, Shipadd, Shipzip, Semail, Sphone, SCity, SState, SCountry}
            rowREPORTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowREPORTRow)
            Return rowREPORTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As REPORTDataTable = CType(MyBase.Clone,REPORTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New REPORTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnItemDescription = MyBase.Columns("ItemDescription")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnUnitprice = MyBase.Columns("Unitprice")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnPretaxtotalprice = MyBase.Columns("Pretaxtotalprice")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnShippingcost = MyBase.Columns("Shippingcost")
            Me.columnTotalcharges = MyBase.Columns("Totalcharges")
            Me.columnOrderno = MyBase.Columns("Orderno")
            Me.columnAccown = MyBase.Columns("Accown")
            Me.columnAccname = MyBase.Columns("Accname")
            Me.columnAcccode = MyBase.Columns("Acccode")
            Me.columnOrderda = MyBase.Columns("Orderda")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnIndustry = MyBase.Columns("Industry")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnMob = MyBase.Columns("Mob")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnBilladd = MyBase.Columns("Billadd")
            Me.columnBillzip = MyBase.Columns("Billzip")
            Me.columnShipadd = MyBase.Columns("Shipadd")
            Me.columnShipzip = MyBase.Columns("Shipzip")
            Me.columnSemail = MyBase.Columns("Semail")
            Me.columnSphone = MyBase.Columns("Sphone")
            Me.columnSCity = MyBase.Columns("SCity")
            Me.columnSState = MyBase.Columns("SState")
            Me.columnSCountry = MyBase.Columns("SCountry")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnItemDescription = New Global.System.Data.DataColumn("ItemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDescription)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnUnitprice = New Global.System.Data.DataColumn("Unitprice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitprice)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnPretaxtotalprice = New Global.System.Data.DataColumn("Pretaxtotalprice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPretaxtotalprice)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnShippingcost = New Global.System.Data.DataColumn("Shippingcost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingcost)
            Me.columnTotalcharges = New Global.System.Data.DataColumn("Totalcharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalcharges)
            Me.columnOrderno = New Global.System.Data.DataColumn("Orderno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderno)
            Me.columnAccown = New Global.System.Data.DataColumn("Accown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccown)
            Me.columnAccname = New Global.System.Data.DataColumn("Accname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccname)
            Me.columnAcccode = New Global.System.Data.DataColumn("Acccode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcccode)
            Me.columnOrderda = New Global.System.Data.DataColumn("Orderda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderda)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnIndustry = New Global.System.Data.DataColumn("Industry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndustry)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnMob = New Global.System.Data.DataColumn("Mob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMob)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebsite)
            Me.columnBilladd = New Global.System.Data.DataColumn("Billadd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilladd)
            Me.columnBillzip = New Global.System.Data.DataColumn("Billzip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillzip)
            Me.columnShipadd = New Global.System.Data.DataColumn("Shipadd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipadd)
            Me.columnShipzip = New Global.System.Data.DataColumn("Shipzip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipzip)
            Me.columnSemail = New Global.System.Data.DataColumn("Semail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSemail)
            Me.columnSphone = New Global.System.Data.DataColumn("Sphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSphone)
            Me.columnSCity = New Global.System.Data.DataColumn("SCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCity)
            Me.columnSState = New Global.System.Data.DataColumn("SState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSState)
            Me.columnSCountry = New Global.System.Data.DataColumn("SCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCountry)
            Me.columnItemDescription.MaxLength = 50
            Me.columnQuantity.MaxLength = 50
            Me.columnUnitprice.MaxLength = 50
            Me.columnDiscount.MaxLength = 50
            Me.columnPretaxtotalprice.MaxLength = 50
            Me.columnTaxRate.MaxLength = 50
            Me.columnShippingcost.MaxLength = 50
            Me.columnTotalcharges.MaxLength = 50
            Me.columnOrderno.MaxLength = 50
            Me.columnAccown.MaxLength = 50
            Me.columnAccname.MaxLength = 50
            Me.columnAcccode.MaxLength = 50
            Me.columnOrderda.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnIndustry.MaxLength = 50
            Me.columnPhone.MaxLength = 50
            Me.columnMob.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnWebsite.MaxLength = 50
            Me.columnBilladd.MaxLength = 50
            Me.columnBillzip.MaxLength = 50
            Me.columnShipadd.MaxLength = 50
            Me.columnShipzip.MaxLength = 50
            Me.columnSemail.MaxLength = 50
            Me.columnSphone.MaxLength = 50
            Me.columnSCity.MaxLength = 50
            Me.columnSState.MaxLength = 50
            Me.columnSCountry.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewREPORTRow() As REPORTRow
            Return CType(Me.NewRow,REPORTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New REPORTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(REPORTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent REPORTRowChanged(Me, New REPORTRowChangeEvent(CType(e.Row,REPORTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent REPORTRowChanging(Me, New REPORTRowChangeEvent(CType(e.Row,REPORTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent REPORTRowDeleted(Me, New REPORTRowChangeEvent(CType(e.Row,REPORTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent REPORTRowDeleting(Me, New REPORTRowChangeEvent(CType(e.Row,REPORTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveREPORTRow(ByVal row As REPORTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As WelvibexDataSet = New WelvibexDataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "REPORTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INVOICERow
        Inherits Global.System.Data.DataRow
        
        Private tableINVOICE As INVOICEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINVOICE = CType(Me.Table,INVOICEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Orderno() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.OrdernoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orderno' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.OrdernoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Accown() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.AccownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accown' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.AccownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Accname() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.AccnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accname' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.AccnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acccode() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.AcccodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acccode' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.AcccodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Orderda() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.OrderdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orderda' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.OrderdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Industry() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.IndustryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Industry' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.IndustryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mob() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.MobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mob' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.MobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Website() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.WebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Website' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.WebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Billadd() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.BilladdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Billadd' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.BilladdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Billzip() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.BillzipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Billzip' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.BillzipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shipadd() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.ShipaddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shipadd' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.ShipaddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shipzip() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.ShipzipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shipzip' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.ShipzipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Semail() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.SemailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Semail' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.SemailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sphone() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.SphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sphone' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.SphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.SCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCity' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.SCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SState() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.SStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SState' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.SStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.SCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCountry' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.SCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Item() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.ItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.ItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unitprice() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.UnitpriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unitprice' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.UnitpriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qty() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.QtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taxrate() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.TaxrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taxrate' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.TaxrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subtotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.SubtotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subtotal' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.SubtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.DiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shippingcost() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.ShippingcostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shippingcost' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.ShippingcostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Totalcharge() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVOICE.TotalchargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Totalcharge' in table 'INVOICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVOICE.TotalchargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdernoNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.OrdernoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdernoNull()
            Me(Me.tableINVOICE.OrdernoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccownNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.AccownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccownNull()
            Me(Me.tableINVOICE.AccownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccnameNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.AccnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccnameNull()
            Me(Me.tableINVOICE.AccnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcccodeNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.AcccodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcccodeNull()
            Me(Me.tableINVOICE.AcccodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderdaNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.OrderdaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderdaNull()
            Me(Me.tableINVOICE.OrderdaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableINVOICE.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndustryNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.IndustryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndustryNull()
            Me(Me.tableINVOICE.IndustryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableINVOICE.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.MobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobNull()
            Me(Me.tableINVOICE.MobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableINVOICE.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableINVOICE.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebsiteNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.WebsiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebsiteNull()
            Me(Me.tableINVOICE.WebsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBilladdNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.BilladdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBilladdNull()
            Me(Me.tableINVOICE.BilladdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillzipNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.BillzipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillzipNull()
            Me(Me.tableINVOICE.BillzipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipaddNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.ShipaddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipaddNull()
            Me(Me.tableINVOICE.ShipaddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipzipNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.ShipzipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipzipNull()
            Me(Me.tableINVOICE.ShipzipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSemailNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.SemailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSemailNull()
            Me(Me.tableINVOICE.SemailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSphoneNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.SphoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSphoneNull()
            Me(Me.tableINVOICE.SphoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSCityNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.SCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSCityNull()
            Me(Me.tableINVOICE.SCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSStateNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.SStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSStateNull()
            Me(Me.tableINVOICE.SStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSCountryNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.SCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSCountryNull()
            Me(Me.tableINVOICE.SCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.ItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNull()
            Me(Me.tableINVOICE.ItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitpriceNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.UnitpriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitpriceNull()
            Me(Me.tableINVOICE.UnitpriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.QtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyNull()
            Me(Me.tableINVOICE.QtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxrateNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.TaxrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxrateNull()
            Me(Me.tableINVOICE.TaxrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubtotalNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.SubtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubtotalNull()
            Me(Me.tableINVOICE.SubtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountNull()
            Me(Me.tableINVOICE.DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShippingcostNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.ShippingcostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShippingcostNull()
            Me(Me.tableINVOICE.ShippingcostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalchargeNull() As Boolean
            Return Me.IsNull(Me.tableINVOICE.TotalchargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalchargeNull()
            Me(Me.tableINVOICE.TotalchargeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class REPORTRow
        Inherits Global.System.Data.DataRow
        
        Private tableREPORT As REPORTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableREPORT = CType(Me.Table,REPORTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.ItemDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDescription' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.ItemDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.QuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unitprice() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.UnitpriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unitprice' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.UnitpriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.DiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pretaxtotalprice() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.PretaxtotalpriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pretaxtotalprice' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.PretaxtotalpriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.TaxRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shippingcost() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.ShippingcostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shippingcost' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.ShippingcostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Totalcharges() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.TotalchargesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Totalcharges' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.TotalchargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Orderno() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.OrdernoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orderno' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.OrdernoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Accown() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.AccownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accown' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.AccownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Accname() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.AccnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accname' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.AccnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acccode() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.AcccodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acccode' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.AcccodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Orderda() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.OrderdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orderda' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.OrderdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Industry() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.IndustryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Industry' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.IndustryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mob() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.MobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mob' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.MobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Website() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.WebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Website' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.WebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Billadd() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.BilladdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Billadd' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.BilladdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Billzip() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.BillzipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Billzip' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.BillzipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shipadd() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.ShipaddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shipadd' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.ShipaddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shipzip() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.ShipzipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shipzip' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.ShipzipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Semail() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.SemailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Semail' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.SemailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sphone() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.SphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sphone' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.SphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.SCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCity' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.SCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SState() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.SStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SState' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.SStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORT.SCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCountry' in table 'REPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORT.SCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.ItemDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemDescriptionNull()
            Me(Me.tableREPORT.ItemDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableREPORT.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitpriceNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.UnitpriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitpriceNull()
            Me(Me.tableREPORT.UnitpriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountNull()
            Me(Me.tableREPORT.DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPretaxtotalpriceNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.PretaxtotalpriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPretaxtotalpriceNull()
            Me(Me.tableREPORT.PretaxtotalpriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxRateNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.TaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxRateNull()
            Me(Me.tableREPORT.TaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShippingcostNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.ShippingcostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShippingcostNull()
            Me(Me.tableREPORT.ShippingcostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalchargesNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.TotalchargesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalchargesNull()
            Me(Me.tableREPORT.TotalchargesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdernoNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.OrdernoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdernoNull()
            Me(Me.tableREPORT.OrdernoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccownNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.AccownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccownNull()
            Me(Me.tableREPORT.AccownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccnameNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.AccnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccnameNull()
            Me(Me.tableREPORT.AccnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcccodeNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.AcccodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcccodeNull()
            Me(Me.tableREPORT.AcccodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderdaNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.OrderdaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderdaNull()
            Me(Me.tableREPORT.OrderdaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableREPORT.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndustryNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.IndustryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndustryNull()
            Me(Me.tableREPORT.IndustryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableREPORT.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.MobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobNull()
            Me(Me.tableREPORT.MobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableREPORT.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableREPORT.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebsiteNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.WebsiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebsiteNull()
            Me(Me.tableREPORT.WebsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBilladdNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.BilladdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBilladdNull()
            Me(Me.tableREPORT.BilladdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillzipNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.BillzipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillzipNull()
            Me(Me.tableREPORT.BillzipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipaddNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.ShipaddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipaddNull()
            Me(Me.tableREPORT.ShipaddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipzipNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.ShipzipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipzipNull()
            Me(Me.tableREPORT.ShipzipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSemailNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.SemailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSemailNull()
            Me(Me.tableREPORT.SemailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSphoneNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.SphoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSphoneNull()
            Me(Me.tableREPORT.SphoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSCityNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.SCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSCityNull()
            Me(Me.tableREPORT.SCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSStateNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.SStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSStateNull()
            Me(Me.tableREPORT.SStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSCountryNull() As Boolean
            Return Me.IsNull(Me.tableREPORT.SCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSCountryNull()
            Me(Me.tableREPORT.SCountryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INVOICERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As INVOICERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As INVOICERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As INVOICERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class REPORTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As REPORTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As REPORTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As REPORTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
