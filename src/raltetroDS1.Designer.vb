Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("raltetroDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class raltetroDS
    Inherits Global.System.Data.DataSet
    
    Private tablemasterbrg As masterbrgDataTable
    
    Private tablePembelian As PembelianDataTable
    
    Private _tableMasterBrg As _MasterBrgDataTable
    
    Private tableStok2 As Stok2DataTable
    
    Private tableStok3 As Stok3DataTable
    
    Private tableStok1 As Stok1DataTable
    
    Private tableMutasi As MutasiDataTable
    
    Private tableKartuStok As KartuStokDataTable
    
    Private tablePeriodeKasir As PeriodeKasirDataTable
    
    Private tableStokMinus As StokMinusDataTable
    
    Private tableOmzetCustomer As OmzetCustomerDataTable
    
    Private tablekartustok1 As kartustok1DataTable
    
    Private tablekartustok2 As kartustok2DataTable
    
    Private tablekartustok3 As kartustok3DataTable
    
    Private tableBarcode As BarcodeDataTable
    
    Private tablekartustok4 As kartustok4DataTable
    
    Private tableStok4 As Stok4DataTable
    
    Private tableNotaJual As NotaJualDataTable
    
    Private tableselisih As selisihDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            If (Not (ds.Tables("masterbrg")) Is Nothing) Then
                MyBase.Tables.Add(New masterbrgDataTable(ds.Tables("masterbrg")))
            End If
            If (Not (ds.Tables("Pembelian")) Is Nothing) Then
                MyBase.Tables.Add(New PembelianDataTable(ds.Tables("Pembelian")))
            End If
            If (Not (ds.Tables("MasterBrg")) Is Nothing) Then
                MyBase.Tables.Add(New _MasterBrgDataTable(ds.Tables("MasterBrg")))
            End If
            If (Not (ds.Tables("Stok2")) Is Nothing) Then
                MyBase.Tables.Add(New Stok2DataTable(ds.Tables("Stok2")))
            End If
            If (Not (ds.Tables("Stok3")) Is Nothing) Then
                MyBase.Tables.Add(New Stok3DataTable(ds.Tables("Stok3")))
            End If
            If (Not (ds.Tables("Stok1")) Is Nothing) Then
                MyBase.Tables.Add(New Stok1DataTable(ds.Tables("Stok1")))
            End If
            If (Not (ds.Tables("Mutasi")) Is Nothing) Then
                MyBase.Tables.Add(New MutasiDataTable(ds.Tables("Mutasi")))
            End If
            If (Not (ds.Tables("KartuStok")) Is Nothing) Then
                MyBase.Tables.Add(New KartuStokDataTable(ds.Tables("KartuStok")))
            End If
            If (Not (ds.Tables("PeriodeKasir")) Is Nothing) Then
                MyBase.Tables.Add(New PeriodeKasirDataTable(ds.Tables("PeriodeKasir")))
            End If
            If (Not (ds.Tables("StokMinus")) Is Nothing) Then
                MyBase.Tables.Add(New StokMinusDataTable(ds.Tables("StokMinus")))
            End If
            If (Not (ds.Tables("OmzetCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New OmzetCustomerDataTable(ds.Tables("OmzetCustomer")))
            End If
            If (Not (ds.Tables("kartustok1")) Is Nothing) Then
                MyBase.Tables.Add(New kartustok1DataTable(ds.Tables("kartustok1")))
            End If
            If (Not (ds.Tables("kartustok2")) Is Nothing) Then
                MyBase.Tables.Add(New kartustok2DataTable(ds.Tables("kartustok2")))
            End If
            If (Not (ds.Tables("kartustok3")) Is Nothing) Then
                MyBase.Tables.Add(New kartustok3DataTable(ds.Tables("kartustok3")))
            End If
            If (Not (ds.Tables("Barcode")) Is Nothing) Then
                MyBase.Tables.Add(New BarcodeDataTable(ds.Tables("Barcode")))
            End If
            If (Not (ds.Tables("kartustok4")) Is Nothing) Then
                MyBase.Tables.Add(New kartustok4DataTable(ds.Tables("kartustok4")))
            End If
            If (Not (ds.Tables("Stok4")) Is Nothing) Then
                MyBase.Tables.Add(New Stok4DataTable(ds.Tables("Stok4")))
            End If
            If (Not (ds.Tables("NotaJual")) Is Nothing) Then
                MyBase.Tables.Add(New NotaJualDataTable(ds.Tables("NotaJual")))
            End If
            If (Not (ds.Tables("selisih")) Is Nothing) Then
                MyBase.Tables.Add(New selisihDataTable(ds.Tables("selisih")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property masterbrg() As masterbrgDataTable
        Get
            Return Me.tablemasterbrg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pembelian() As PembelianDataTable
        Get
            Return Me.tablePembelian
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _MasterBrg() As _MasterBrgDataTable
        Get
            Return Me._tableMasterBrg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stok2() As Stok2DataTable
        Get
            Return Me.tableStok2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stok3() As Stok3DataTable
        Get
            Return Me.tableStok3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stok1() As Stok1DataTable
        Get
            Return Me.tableStok1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mutasi() As MutasiDataTable
        Get
            Return Me.tableMutasi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KartuStok() As KartuStokDataTable
        Get
            Return Me.tableKartuStok
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PeriodeKasir() As PeriodeKasirDataTable
        Get
            Return Me.tablePeriodeKasir
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StokMinus() As StokMinusDataTable
        Get
            Return Me.tableStokMinus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OmzetCustomer() As OmzetCustomerDataTable
        Get
            Return Me.tableOmzetCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kartustok1() As kartustok1DataTable
        Get
            Return Me.tablekartustok1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kartustok2() As kartustok2DataTable
        Get
            Return Me.tablekartustok2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kartustok3() As kartustok3DataTable
        Get
            Return Me.tablekartustok3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Barcode() As BarcodeDataTable
        Get
            Return Me.tableBarcode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kartustok4() As kartustok4DataTable
        Get
            Return Me.tablekartustok4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stok4() As Stok4DataTable
        Get
            Return Me.tableStok4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NotaJual() As NotaJualDataTable
        Get
            Return Me.tableNotaJual
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property selisih() As selisihDataTable
        Get
            Return Me.tableselisih
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As raltetroDS = CType(MyBase.Clone,raltetroDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("masterbrg")) Is Nothing) Then
                MyBase.Tables.Add(New masterbrgDataTable(ds.Tables("masterbrg")))
            End If
            If (Not (ds.Tables("Pembelian")) Is Nothing) Then
                MyBase.Tables.Add(New PembelianDataTable(ds.Tables("Pembelian")))
            End If
            If (Not (ds.Tables("MasterBrg")) Is Nothing) Then
                MyBase.Tables.Add(New _MasterBrgDataTable(ds.Tables("MasterBrg")))
            End If
            If (Not (ds.Tables("Stok2")) Is Nothing) Then
                MyBase.Tables.Add(New Stok2DataTable(ds.Tables("Stok2")))
            End If
            If (Not (ds.Tables("Stok3")) Is Nothing) Then
                MyBase.Tables.Add(New Stok3DataTable(ds.Tables("Stok3")))
            End If
            If (Not (ds.Tables("Stok1")) Is Nothing) Then
                MyBase.Tables.Add(New Stok1DataTable(ds.Tables("Stok1")))
            End If
            If (Not (ds.Tables("Mutasi")) Is Nothing) Then
                MyBase.Tables.Add(New MutasiDataTable(ds.Tables("Mutasi")))
            End If
            If (Not (ds.Tables("KartuStok")) Is Nothing) Then
                MyBase.Tables.Add(New KartuStokDataTable(ds.Tables("KartuStok")))
            End If
            If (Not (ds.Tables("PeriodeKasir")) Is Nothing) Then
                MyBase.Tables.Add(New PeriodeKasirDataTable(ds.Tables("PeriodeKasir")))
            End If
            If (Not (ds.Tables("StokMinus")) Is Nothing) Then
                MyBase.Tables.Add(New StokMinusDataTable(ds.Tables("StokMinus")))
            End If
            If (Not (ds.Tables("OmzetCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New OmzetCustomerDataTable(ds.Tables("OmzetCustomer")))
            End If
            If (Not (ds.Tables("kartustok1")) Is Nothing) Then
                MyBase.Tables.Add(New kartustok1DataTable(ds.Tables("kartustok1")))
            End If
            If (Not (ds.Tables("kartustok2")) Is Nothing) Then
                MyBase.Tables.Add(New kartustok2DataTable(ds.Tables("kartustok2")))
            End If
            If (Not (ds.Tables("kartustok3")) Is Nothing) Then
                MyBase.Tables.Add(New kartustok3DataTable(ds.Tables("kartustok3")))
            End If
            If (Not (ds.Tables("Barcode")) Is Nothing) Then
                MyBase.Tables.Add(New BarcodeDataTable(ds.Tables("Barcode")))
            End If
            If (Not (ds.Tables("kartustok4")) Is Nothing) Then
                MyBase.Tables.Add(New kartustok4DataTable(ds.Tables("kartustok4")))
            End If
            If (Not (ds.Tables("Stok4")) Is Nothing) Then
                MyBase.Tables.Add(New Stok4DataTable(ds.Tables("Stok4")))
            End If
            If (Not (ds.Tables("NotaJual")) Is Nothing) Then
                MyBase.Tables.Add(New NotaJualDataTable(ds.Tables("NotaJual")))
            End If
            If (Not (ds.Tables("selisih")) Is Nothing) Then
                MyBase.Tables.Add(New selisihDataTable(ds.Tables("selisih")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablemasterbrg = CType(MyBase.Tables("masterbrg"),masterbrgDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemasterbrg) Is Nothing) Then
                Me.tablemasterbrg.InitVars
            End If
        End If
        Me.tablePembelian = CType(MyBase.Tables("Pembelian"),PembelianDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePembelian) Is Nothing) Then
                Me.tablePembelian.InitVars
            End If
        End If
        Me._tableMasterBrg = CType(MyBase.Tables("MasterBrg"),_MasterBrgDataTable)
        If (initTable = true) Then
            If (Not (Me._tableMasterBrg) Is Nothing) Then
                Me._tableMasterBrg.InitVars
            End If
        End If
        Me.tableStok2 = CType(MyBase.Tables("Stok2"),Stok2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableStok2) Is Nothing) Then
                Me.tableStok2.InitVars
            End If
        End If
        Me.tableStok3 = CType(MyBase.Tables("Stok3"),Stok3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableStok3) Is Nothing) Then
                Me.tableStok3.InitVars
            End If
        End If
        Me.tableStok1 = CType(MyBase.Tables("Stok1"),Stok1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableStok1) Is Nothing) Then
                Me.tableStok1.InitVars
            End If
        End If
        Me.tableMutasi = CType(MyBase.Tables("Mutasi"),MutasiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMutasi) Is Nothing) Then
                Me.tableMutasi.InitVars
            End If
        End If
        Me.tableKartuStok = CType(MyBase.Tables("KartuStok"),KartuStokDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKartuStok) Is Nothing) Then
                Me.tableKartuStok.InitVars
            End If
        End If
        Me.tablePeriodeKasir = CType(MyBase.Tables("PeriodeKasir"),PeriodeKasirDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePeriodeKasir) Is Nothing) Then
                Me.tablePeriodeKasir.InitVars
            End If
        End If
        Me.tableStokMinus = CType(MyBase.Tables("StokMinus"),StokMinusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStokMinus) Is Nothing) Then
                Me.tableStokMinus.InitVars
            End If
        End If
        Me.tableOmzetCustomer = CType(MyBase.Tables("OmzetCustomer"),OmzetCustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOmzetCustomer) Is Nothing) Then
                Me.tableOmzetCustomer.InitVars
            End If
        End If
        Me.tablekartustok1 = CType(MyBase.Tables("kartustok1"),kartustok1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablekartustok1) Is Nothing) Then
                Me.tablekartustok1.InitVars
            End If
        End If
        Me.tablekartustok2 = CType(MyBase.Tables("kartustok2"),kartustok2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablekartustok2) Is Nothing) Then
                Me.tablekartustok2.InitVars
            End If
        End If
        Me.tablekartustok3 = CType(MyBase.Tables("kartustok3"),kartustok3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablekartustok3) Is Nothing) Then
                Me.tablekartustok3.InitVars
            End If
        End If
        Me.tableBarcode = CType(MyBase.Tables("Barcode"),BarcodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBarcode) Is Nothing) Then
                Me.tableBarcode.InitVars
            End If
        End If
        Me.tablekartustok4 = CType(MyBase.Tables("kartustok4"),kartustok4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablekartustok4) Is Nothing) Then
                Me.tablekartustok4.InitVars
            End If
        End If
        Me.tableStok4 = CType(MyBase.Tables("Stok4"),Stok4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableStok4) Is Nothing) Then
                Me.tableStok4.InitVars
            End If
        End If
        Me.tableNotaJual = CType(MyBase.Tables("NotaJual"),NotaJualDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNotaJual) Is Nothing) Then
                Me.tableNotaJual.InitVars
            End If
        End If
        Me.tableselisih = CType(MyBase.Tables("selisih"),selisihDataTable)
        If (initTable = true) Then
            If (Not (Me.tableselisih) Is Nothing) Then
                Me.tableselisih.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "raltetroDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/raltetroDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablemasterbrg = New masterbrgDataTable()
        MyBase.Tables.Add(Me.tablemasterbrg)
        Me.tablePembelian = New PembelianDataTable()
        MyBase.Tables.Add(Me.tablePembelian)
        Me._tableMasterBrg = New _MasterBrgDataTable()
        MyBase.Tables.Add(Me._tableMasterBrg)
        Me.tableStok2 = New Stok2DataTable()
        MyBase.Tables.Add(Me.tableStok2)
        Me.tableStok3 = New Stok3DataTable()
        MyBase.Tables.Add(Me.tableStok3)
        Me.tableStok1 = New Stok1DataTable()
        MyBase.Tables.Add(Me.tableStok1)
        Me.tableMutasi = New MutasiDataTable()
        MyBase.Tables.Add(Me.tableMutasi)
        Me.tableKartuStok = New KartuStokDataTable()
        MyBase.Tables.Add(Me.tableKartuStok)
        Me.tablePeriodeKasir = New PeriodeKasirDataTable()
        MyBase.Tables.Add(Me.tablePeriodeKasir)
        Me.tableStokMinus = New StokMinusDataTable()
        MyBase.Tables.Add(Me.tableStokMinus)
        Me.tableOmzetCustomer = New OmzetCustomerDataTable()
        MyBase.Tables.Add(Me.tableOmzetCustomer)
        Me.tablekartustok1 = New kartustok1DataTable()
        MyBase.Tables.Add(Me.tablekartustok1)
        Me.tablekartustok2 = New kartustok2DataTable()
        MyBase.Tables.Add(Me.tablekartustok2)
        Me.tablekartustok3 = New kartustok3DataTable()
        MyBase.Tables.Add(Me.tablekartustok3)
        Me.tableBarcode = New BarcodeDataTable()
        MyBase.Tables.Add(Me.tableBarcode)
        Me.tablekartustok4 = New kartustok4DataTable()
        MyBase.Tables.Add(Me.tablekartustok4)
        Me.tableStok4 = New Stok4DataTable()
        MyBase.Tables.Add(Me.tableStok4)
        Me.tableNotaJual = New NotaJualDataTable()
        MyBase.Tables.Add(Me.tableNotaJual)
        Me.tableselisih = New selisihDataTable()
        MyBase.Tables.Add(Me.tableselisih)
    End Sub
    
End Class
