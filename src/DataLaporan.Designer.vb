Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataLaporan"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataLaporan
    Inherits Global.System.Data.DataSet
    
    Private tableTb_MutasiItem As Tb_MutasiItemDataTable
    
    Private tableTb_ListItem As Tb_ListItemDataTable
    
    Private tableTb_Pembelian As Tb_PembelianDataTable
    
    Private tableTb_Penjualan As Tb_PenjualanDataTable
    
    Private tableTb_PurchaseOrder As Tb_PurchaseOrderDataTable
    
    Private tableTb_Profil As Tb_ProfilDataTable
    
    Private tableTb_Supplier As Tb_SupplierDataTable
    
    Private tableTb_StockOpname As Tb_StockOpnameDataTable
    
    Private tableTb_Customer As Tb_CustomerDataTable
    
    Private tableTb_ReturKonsinyasi As Tb_ReturKonsinyasiDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            If (Not (ds.Tables("Tb_MutasiItem")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_MutasiItemDataTable(ds.Tables("Tb_MutasiItem")))
            End If
            If (Not (ds.Tables("Tb_ListItem")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_ListItemDataTable(ds.Tables("Tb_ListItem")))
            End If
            If (Not (ds.Tables("Tb_Pembelian")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_PembelianDataTable(ds.Tables("Tb_Pembelian")))
            End If
            If (Not (ds.Tables("Tb_Penjualan")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_PenjualanDataTable(ds.Tables("Tb_Penjualan")))
            End If
            If (Not (ds.Tables("Tb_PurchaseOrder")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_PurchaseOrderDataTable(ds.Tables("Tb_PurchaseOrder")))
            End If
            If (Not (ds.Tables("Tb_Profil")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_ProfilDataTable(ds.Tables("Tb_Profil")))
            End If
            If (Not (ds.Tables("Tb_Supplier")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_SupplierDataTable(ds.Tables("Tb_Supplier")))
            End If
            If (Not (ds.Tables("Tb_StockOpname")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_StockOpnameDataTable(ds.Tables("Tb_StockOpname")))
            End If
            If (Not (ds.Tables("Tb_Customer")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_CustomerDataTable(ds.Tables("Tb_Customer")))
            End If
            If (Not (ds.Tables("Tb_ReturKonsinyasi")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_ReturKonsinyasiDataTable(ds.Tables("Tb_ReturKonsinyasi")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tb_MutasiItem() As Tb_MutasiItemDataTable
        Get
            Return Me.tableTb_MutasiItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tb_ListItem() As Tb_ListItemDataTable
        Get
            Return Me.tableTb_ListItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tb_Pembelian() As Tb_PembelianDataTable
        Get
            Return Me.tableTb_Pembelian
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tb_Penjualan() As Tb_PenjualanDataTable
        Get
            Return Me.tableTb_Penjualan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tb_PurchaseOrder() As Tb_PurchaseOrderDataTable
        Get
            Return Me.tableTb_PurchaseOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tb_Profil() As Tb_ProfilDataTable
        Get
            Return Me.tableTb_Profil
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tb_Supplier() As Tb_SupplierDataTable
        Get
            Return Me.tableTb_Supplier
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tb_StockOpname() As Tb_StockOpnameDataTable
        Get
            Return Me.tableTb_StockOpname
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tb_Customer() As Tb_CustomerDataTable
        Get
            Return Me.tableTb_Customer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tb_ReturKonsinyasi() As Tb_ReturKonsinyasiDataTable
        Get
            Return Me.tableTb_ReturKonsinyasi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataLaporan = CType(MyBase.Clone,DataLaporan)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Tb_MutasiItem")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_MutasiItemDataTable(ds.Tables("Tb_MutasiItem")))
            End If
            If (Not (ds.Tables("Tb_ListItem")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_ListItemDataTable(ds.Tables("Tb_ListItem")))
            End If
            If (Not (ds.Tables("Tb_Pembelian")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_PembelianDataTable(ds.Tables("Tb_Pembelian")))
            End If
            If (Not (ds.Tables("Tb_Penjualan")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_PenjualanDataTable(ds.Tables("Tb_Penjualan")))
            End If
            If (Not (ds.Tables("Tb_PurchaseOrder")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_PurchaseOrderDataTable(ds.Tables("Tb_PurchaseOrder")))
            End If
            If (Not (ds.Tables("Tb_Profil")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_ProfilDataTable(ds.Tables("Tb_Profil")))
            End If
            If (Not (ds.Tables("Tb_Supplier")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_SupplierDataTable(ds.Tables("Tb_Supplier")))
            End If
            If (Not (ds.Tables("Tb_StockOpname")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_StockOpnameDataTable(ds.Tables("Tb_StockOpname")))
            End If
            If (Not (ds.Tables("Tb_Customer")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_CustomerDataTable(ds.Tables("Tb_Customer")))
            End If
            If (Not (ds.Tables("Tb_ReturKonsinyasi")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_ReturKonsinyasiDataTable(ds.Tables("Tb_ReturKonsinyasi")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTb_MutasiItem = CType(MyBase.Tables("Tb_MutasiItem"),Tb_MutasiItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTb_MutasiItem) Is Nothing) Then
                Me.tableTb_MutasiItem.InitVars
            End If
        End If
        Me.tableTb_ListItem = CType(MyBase.Tables("Tb_ListItem"),Tb_ListItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTb_ListItem) Is Nothing) Then
                Me.tableTb_ListItem.InitVars
            End If
        End If
        Me.tableTb_Pembelian = CType(MyBase.Tables("Tb_Pembelian"),Tb_PembelianDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTb_Pembelian) Is Nothing) Then
                Me.tableTb_Pembelian.InitVars
            End If
        End If
        Me.tableTb_Penjualan = CType(MyBase.Tables("Tb_Penjualan"),Tb_PenjualanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTb_Penjualan) Is Nothing) Then
                Me.tableTb_Penjualan.InitVars
            End If
        End If
        Me.tableTb_PurchaseOrder = CType(MyBase.Tables("Tb_PurchaseOrder"),Tb_PurchaseOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTb_PurchaseOrder) Is Nothing) Then
                Me.tableTb_PurchaseOrder.InitVars
            End If
        End If
        Me.tableTb_Profil = CType(MyBase.Tables("Tb_Profil"),Tb_ProfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTb_Profil) Is Nothing) Then
                Me.tableTb_Profil.InitVars
            End If
        End If
        Me.tableTb_Supplier = CType(MyBase.Tables("Tb_Supplier"),Tb_SupplierDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTb_Supplier) Is Nothing) Then
                Me.tableTb_Supplier.InitVars
            End If
        End If
        Me.tableTb_StockOpname = CType(MyBase.Tables("Tb_StockOpname"),Tb_StockOpnameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTb_StockOpname) Is Nothing) Then
                Me.tableTb_StockOpname.InitVars
            End If
        End If
        Me.tableTb_Customer = CType(MyBase.Tables("Tb_Customer"),Tb_CustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTb_Customer) Is Nothing) Then
                Me.tableTb_Customer.InitVars
            End If
        End If
        Me.tableTb_ReturKonsinyasi = CType(MyBase.Tables("Tb_ReturKonsinyasi"),Tb_ReturKonsinyasiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTb_ReturKonsinyasi) Is Nothing) Then
                Me.tableTb_ReturKonsinyasi.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataLaporan"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataLaporan.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTb_MutasiItem = New Tb_MutasiItemDataTable()
        MyBase.Tables.Add(Me.tableTb_MutasiItem)
        Me.tableTb_ListItem = New Tb_ListItemDataTable()
        MyBase.Tables.Add(Me.tableTb_ListItem)
        Me.tableTb_Pembelian = New Tb_PembelianDataTable()
        MyBase.Tables.Add(Me.tableTb_Pembelian)
        Me.tableTb_Penjualan = New Tb_PenjualanDataTable()
        MyBase.Tables.Add(Me.tableTb_Penjualan)
        Me.tableTb_PurchaseOrder = New Tb_PurchaseOrderDataTable()
        MyBase.Tables.Add(Me.tableTb_PurchaseOrder)
        Me.tableTb_Profil = New Tb_ProfilDataTable()
        MyBase.Tables.Add(Me.tableTb_Profil)
        Me.tableTb_Supplier = New Tb_SupplierDataTable()
        MyBase.Tables.Add(Me.tableTb_Supplier)
        Me.tableTb_StockOpname = New Tb_StockOpnameDataTable()
        MyBase.Tables.Add(Me.tableTb_StockOpname)
        Me.tableTb_Customer = New Tb_CustomerDataTable()
        MyBase.Tables.Add(Me.tableTb_Customer)
        Me.tableTb_ReturKonsinyasi = New Tb_ReturKonsinyasiDataTable()
        MyBase.Tables.Add(Me.tableTb_ReturKonsinyasi)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTb_MutasiItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTb_ListItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTb_Pembelian() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTb_Penjualan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTb_PurchaseOrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTb_Profil() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTb_Supplier() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTb_StockOpname() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTb_Customer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTb_ReturKonsinyasi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataLaporan = New DataLaporan()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Tb_MutasiItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tb_MutasiItemRow)
        
        Private columnTanggal As Global.System.Data.DataColumn
        
        Private columnKodeItem As Global.System.Data.DataColumn
        
        Private columnNamaItem As Global.System.Data.DataColumn
        
        Private columnSupplier As Global.System.Data.DataColumn
        
        Private columnJenis As Global.System.Data.DataColumn
        
        Private columnSatuan As Global.System.Data.DataColumn
        
        Private columnStokAwal As Global.System.Data.DataColumn
        
        Private columnStokMasuk As Global.System.Data.DataColumn
        
        Private columnStokKeluar As Global.System.Data.DataColumn
        
        Private columnIdTransaksi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tb_MutasiItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TanggalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanggal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KodeItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodeItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NamaItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNamaItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StokMasukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokMasuk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StokKeluarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokKeluar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdTransaksiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdTransaksi
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tb_MutasiItemRowChanging As Tb_MutasiItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tb_MutasiItemRowChanged As Tb_MutasiItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tb_MutasiItemRowDeleting As Tb_MutasiItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tb_MutasiItemRowDeleted As Tb_MutasiItemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTanggal = MyBase.Columns("Tanggal")
            Me.columnKodeItem = MyBase.Columns("KodeItem")
            Me.columnNamaItem = MyBase.Columns("NamaItem")
            Me.columnSupplier = MyBase.Columns("Supplier")
            Me.columnJenis = MyBase.Columns("Jenis")
            Me.columnSatuan = MyBase.Columns("Satuan")
            Me.columnStokAwal = MyBase.Columns("StokAwal")
            Me.columnStokMasuk = MyBase.Columns("StokMasuk")
            Me.columnStokKeluar = MyBase.Columns("StokKeluar")
            Me.columnIdTransaksi = MyBase.Columns("IdTransaksi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTanggal = New Global.System.Data.DataColumn("Tanggal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanggal)
            Me.columnKodeItem = New Global.System.Data.DataColumn("KodeItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodeItem)
            Me.columnNamaItem = New Global.System.Data.DataColumn("NamaItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamaItem)
            Me.columnSupplier = New Global.System.Data.DataColumn("Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplier)
            Me.columnJenis = New Global.System.Data.DataColumn("Jenis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJenis)
            Me.columnSatuan = New Global.System.Data.DataColumn("Satuan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatuan)
            Me.columnStokAwal = New Global.System.Data.DataColumn("StokAwal", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokAwal)
            Me.columnStokMasuk = New Global.System.Data.DataColumn("StokMasuk", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokMasuk)
            Me.columnStokKeluar = New Global.System.Data.DataColumn("StokKeluar", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokKeluar)
            Me.columnIdTransaksi = New Global.System.Data.DataColumn("IdTransaksi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdTransaksi)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tb_MutasiItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tb_MutasiItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tb_MutasiItemRowChangedEvent) Is Nothing) Then
                RaiseEvent Tb_MutasiItemRowChanged(Me, New Tb_MutasiItemRowChangeEvent(CType(e.Row,Tb_MutasiItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tb_MutasiItemRowChangingEvent) Is Nothing) Then
                RaiseEvent Tb_MutasiItemRowChanging(Me, New Tb_MutasiItemRowChangeEvent(CType(e.Row,Tb_MutasiItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tb_MutasiItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tb_MutasiItemRowDeleted(Me, New Tb_MutasiItemRowChangeEvent(CType(e.Row,Tb_MutasiItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tb_MutasiItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tb_MutasiItemRowDeleting(Me, New Tb_MutasiItemRowChangeEvent(CType(e.Row,Tb_MutasiItemRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
