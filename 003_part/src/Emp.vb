' Holds thirteen named tables in one DataSet subclass and keeps one typed field per table that
' points at the matching entry in the base Tables collection. A new instance builds every table in
' InitClass, while the serialization constructor and ReadXmlSerializable rebuild tables from a
' stored or incoming schema and then call InitVars to re-point the fields by table name.
' SchemaChanged is hooked to the Tables and Relations collections so that removing a table re-runs
' InitVars and no field keeps a table the set no longer holds. GetTypedDataSetSchema supplies the
' XML schema for XML serialization and adds it to a schema set only once per identical schema. The
' nested tblMamoriatDataTable wraps one of these tables and exposes its columns and rows through
' typed members.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Emp"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Emp
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each of the thirteen table fields is set in InitClass, or looked up by name in InitVars, and
    ''' is Nothing after InitVars whenever the base Tables collection has no table with that name.
    ''' </summary>
    Private tabletblMamoriat As tblMamoriatDataTable
    
    Private tabletblLbaskar As tblLbaskarDataTable
    
    Private tabletblChrtSazman As tblChrtSazmanDataTable
    
    Private tabletblVamPerson1 As tblVamPerson1DataTable
    
    Private tabletblVamPerson2 As tblVamPerson2DataTable
    
    Private tabletblAmarP As tblAmarPDataTable
    
    Private tabletblFishVije As tblFishVijeDataTable
    
    Private tabletblHokm1 As tblHokm1DataTable
    
    Private tabletblHokm2 As tblHokm2DataTable
    
    Private tabletblSvbghKoli As tblSvbghKoliDataTable
    
    Private tabletblSvbghRiz As tblSvbghRizDataTable
    
    Private tabletblSvbghHdr As tblSvbghHdrDataTable
    
    Private tabletblSvbghITM As tblSvbghITMDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override; it starts as IncludeSchema,
    ''' InitClass sets it to IncludeSchema again, and Clone copies it to the copy.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass, so the thirteen adds above never reach
        ' SchemaChanged, and later removals from either collection make it refresh the typed
        ' fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' With binary serialization the base has already restored the tables, so InitVars(False)
        ' only re-points the fields and skips calling InitVars on each table.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the non-binary path the schema arrives as an XSD string stored under the "XmlSchema"
        ' key of the serialization info.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is read into a plain DataSet first, and every table found
        ' there is wrapped in its typed class so the typed fields can bind to it later.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table name absent from the stored schema is skipped, so its typed field and
            ' property stay Nothing after the InitVars call below.
            If (Not (ds.Tables("tblMamoriat")) Is Nothing) Then
                MyBase.Tables.Add(New tblMamoriatDataTable(ds.Tables("tblMamoriat")))
            End If
            If (Not (ds.Tables("tblLbaskar")) Is Nothing) Then
                MyBase.Tables.Add(New tblLbaskarDataTable(ds.Tables("tblLbaskar")))
            End If
            If (Not (ds.Tables("tblChrtSazman")) Is Nothing) Then
                MyBase.Tables.Add(New tblChrtSazmanDataTable(ds.Tables("tblChrtSazman")))
            End If
            If (Not (ds.Tables("tblVamPerson1")) Is Nothing) Then
                MyBase.Tables.Add(New tblVamPerson1DataTable(ds.Tables("tblVamPerson1")))
            End If
            If (Not (ds.Tables("tblVamPerson2")) Is Nothing) Then
                MyBase.Tables.Add(New tblVamPerson2DataTable(ds.Tables("tblVamPerson2")))
            End If
            If (Not (ds.Tables("tblAmarP")) Is Nothing) Then
                MyBase.Tables.Add(New tblAmarPDataTable(ds.Tables("tblAmarP")))
            End If
            If (Not (ds.Tables("tblFishVije")) Is Nothing) Then
                MyBase.Tables.Add(New tblFishVijeDataTable(ds.Tables("tblFishVije")))
            End If
            If (Not (ds.Tables("tblHokm1")) Is Nothing) Then
                MyBase.Tables.Add(New tblHokm1DataTable(ds.Tables("tblHokm1")))
            End If
            If (Not (ds.Tables("tblHokm2")) Is Nothing) Then
                MyBase.Tables.Add(New tblHokm2DataTable(ds.Tables("tblHokm2")))
            End If
            If (Not (ds.Tables("tblSvbghKoli")) Is Nothing) Then
                MyBase.Tables.Add(New tblSvbghKoliDataTable(ds.Tables("tblSvbghKoli")))
            End If
            If (Not (ds.Tables("tblSvbghRiz")) Is Nothing) Then
                MyBase.Tables.Add(New tblSvbghRizDataTable(ds.Tables("tblSvbghRiz")))
            End If
            If (Not (ds.Tables("tblSvbghHdr")) Is Nothing) Then
                MyBase.Tables.Add(New tblSvbghHdrDataTable(ds.Tables("tblSvbghHdr")))
            End If
            If (Not (ds.Tables("tblSvbghITM")) Is Nothing) Then
                MyBase.Tables.Add(New tblSvbghITMDataTable(ds.Tables("tblSvbghITM")))
            End If
            ' The DataSet-level settings are copied from the schema DataSet before Merge, so the
            ' merged tables take on the stored name, namespace, locale and case rule.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings in the columns, constraints and relations
            ' of the schema DataSet, which the typed table constructor does not copy; only schema
            ' is merged here, since rows come from GetSerializationData.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' With ExcludeSchema the XSD is read straight into this instance, which already holds
            ' its tables from InitClass.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data from the serialization info into the tables built above, so the
        ' schema steps must come first.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Each typed table property returns its field and can return Nothing after deserialization or
    ''' a table removal; Content visibility lets the designer write the table's contents rather than
    ''' the reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMamoriat() As tblMamoriatDataTable
        Get
            Return Me.tabletblMamoriat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLbaskar() As tblLbaskarDataTable
        Get
            Return Me.tabletblLbaskar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblChrtSazman() As tblChrtSazmanDataTable
        Get
            Return Me.tabletblChrtSazman
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblVamPerson1() As tblVamPerson1DataTable
        Get
            Return Me.tabletblVamPerson1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblVamPerson2() As tblVamPerson2DataTable
        Get
            Return Me.tabletblVamPerson2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAmarP() As tblAmarPDataTable
        Get
            Return Me.tabletblAmarP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblFishVije() As tblFishVijeDataTable
        Get
            Return Me.tabletblFishVije
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHokm1() As tblHokm1DataTable
        Get
            Return Me.tabletblHokm1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHokm2() As tblHokm2DataTable
        Get
            Return Me.tabletblHokm2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSvbghKoli() As tblSvbghKoliDataTable
        Get
            Return Me.tabletblSvbghKoli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSvbghRiz() As tblSvbghRizDataTable
        Get
            Return Me.tabletblSvbghRiz
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSvbghHdr() As tblSvbghHdrDataTable
        Get
            Return Me.tabletblSvbghHdr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSvbghITM() As tblSvbghITMDataTable
        Get
            Return Me.tabletblSvbghITM
        End Get
    End Property
    
    ''' <summary>
    ''' Reads and writes the private field rather than base state; Clone and InitClass rely on this
    ''' property to carry the mode.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadows the base property only to hide the collection from designer serialization; it
    ''' returns the same base collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Hidden from designer serialization for the same reason as Tables, returning the base
    ''' Relations collection unchanged.
    ''' </summary>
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
        Dim cln As Emp = CType(MyBase.Clone,Emp)
        cln.InitVars
        ' Without this line the copy would hold whatever mode its own initialization set instead
        ' of the source's current mode.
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
            ' Reset empties this instance so that the typed tables added below do not collide with
            ' tables of the same name already present.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Unlike the serialization constructor, this DataSet receives schema and rows
            ' together, so the Merge below copies the rows into the typed tables as well.
            ds.ReadXml(reader)
            ' Only the thirteen known names are wrapped in typed classes; any other table in the
            ' XML is added as a plain table by the Merge with MissingSchemaAction.Add.
            If (Not (ds.Tables("tblMamoriat")) Is Nothing) Then
                MyBase.Tables.Add(New tblMamoriatDataTable(ds.Tables("tblMamoriat")))
            End If
            If (Not (ds.Tables("tblLbaskar")) Is Nothing) Then
                MyBase.Tables.Add(New tblLbaskarDataTable(ds.Tables("tblLbaskar")))
            End If
            If (Not (ds.Tables("tblChrtSazman")) Is Nothing) Then
                MyBase.Tables.Add(New tblChrtSazmanDataTable(ds.Tables("tblChrtSazman")))
            End If
            If (Not (ds.Tables("tblVamPerson1")) Is Nothing) Then
                MyBase.Tables.Add(New tblVamPerson1DataTable(ds.Tables("tblVamPerson1")))
            End If
            If (Not (ds.Tables("tblVamPerson2")) Is Nothing) Then
                MyBase.Tables.Add(New tblVamPerson2DataTable(ds.Tables("tblVamPerson2")))
            End If
            If (Not (ds.Tables("tblAmarP")) Is Nothing) Then
                MyBase.Tables.Add(New tblAmarPDataTable(ds.Tables("tblAmarP")))
            End If
            If (Not (ds.Tables("tblFishVije")) Is Nothing) Then
                MyBase.Tables.Add(New tblFishVijeDataTable(ds.Tables("tblFishVije")))
            End If
            If (Not (ds.Tables("tblHokm1")) Is Nothing) Then
                MyBase.Tables.Add(New tblHokm1DataTable(ds.Tables("tblHokm1")))
            End If
            If (Not (ds.Tables("tblHokm2")) Is Nothing) Then
                MyBase.Tables.Add(New tblHokm2DataTable(ds.Tables("tblHokm2")))
            End If
            If (Not (ds.Tables("tblSvbghKoli")) Is Nothing) Then
                MyBase.Tables.Add(New tblSvbghKoliDataTable(ds.Tables("tblSvbghKoli")))
            End If
            If (Not (ds.Tables("tblSvbghRiz")) Is Nothing) Then
                MyBase.Tables.Add(New tblSvbghRizDataTable(ds.Tables("tblSvbghRiz")))
            End If
            If (Not (ds.Tables("tblSvbghHdr")) Is Nothing) Then
                MyBase.Tables.Add(New tblSvbghHdrDataTable(ds.Tables("tblSvbghHdr")))
            End If
            If (Not (ds.Tables("tblSvbghITM")) Is Nothing) Then
                MyBase.Tables.Add(New tblSvbghITMDataTable(ds.Tables("tblSvbghITM")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Re-points the fields and calls InitVars on each table that now exists; a name
            ' missing from the XML leaves its field Nothing.
            Me.InitVars
        Else
            ' Reads into the tables already present from InitClass; InitVars afterwards keeps the
            ' fields in step with any table the read added.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing; otherwise the reader would start at the end
        ' and find no schema to read.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblMamoriat = CType(MyBase.Tables("tblMamoriat"),tblMamoriatDataTable)
        ' When initTable is False the fields are re-pointed only, which the binary deserialization
        ' path uses.
        If (initTable = true) Then
            If (Not (Me.tabletblMamoriat) Is Nothing) Then
                Me.tabletblMamoriat.InitVars
            End If
        End If
        Me.tabletblLbaskar = CType(MyBase.Tables("tblLbaskar"),tblLbaskarDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLbaskar) Is Nothing) Then
                Me.tabletblLbaskar.InitVars
            End If
        End If
        Me.tabletblChrtSazman = CType(MyBase.Tables("tblChrtSazman"),tblChrtSazmanDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblChrtSazman) Is Nothing) Then
                Me.tabletblChrtSazman.InitVars
            End If
        End If
        Me.tabletblVamPerson1 = CType(MyBase.Tables("tblVamPerson1"),tblVamPerson1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVamPerson1) Is Nothing) Then
                Me.tabletblVamPerson1.InitVars
            End If
        End If
        Me.tabletblVamPerson2 = CType(MyBase.Tables("tblVamPerson2"),tblVamPerson2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVamPerson2) Is Nothing) Then
                Me.tabletblVamPerson2.InitVars
            End If
        End If
        Me.tabletblAmarP = CType(MyBase.Tables("tblAmarP"),tblAmarPDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAmarP) Is Nothing) Then
                Me.tabletblAmarP.InitVars
            End If
        End If
        Me.tabletblFishVije = CType(MyBase.Tables("tblFishVije"),tblFishVijeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblFishVije) Is Nothing) Then
                Me.tabletblFishVije.InitVars
            End If
        End If
        Me.tabletblHokm1 = CType(MyBase.Tables("tblHokm1"),tblHokm1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHokm1) Is Nothing) Then
                Me.tabletblHokm1.InitVars
            End If
        End If
        Me.tabletblHokm2 = CType(MyBase.Tables("tblHokm2"),tblHokm2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHokm2) Is Nothing) Then
                Me.tabletblHokm2.InitVars
            End If
        End If
        Me.tabletblSvbghKoli = CType(MyBase.Tables("tblSvbghKoli"),tblSvbghKoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSvbghKoli) Is Nothing) Then
                Me.tabletblSvbghKoli.InitVars
            End If
        End If
        Me.tabletblSvbghRiz = CType(MyBase.Tables("tblSvbghRiz"),tblSvbghRizDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSvbghRiz) Is Nothing) Then
                Me.tabletblSvbghRiz.InitVars
            End If
        End If
        Me.tabletblSvbghHdr = CType(MyBase.Tables("tblSvbghHdr"),tblSvbghHdrDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSvbghHdr) Is Nothing) Then
                Me.tabletblSvbghHdr.InitVars
            End If
        End If
        Me.tabletblSvbghITM = CType(MyBase.Tables("tblSvbghITM"),tblSvbghITMDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSvbghITM) Is Nothing) Then
                Me.tabletblSvbghITM.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Emp"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Emp.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblMamoriat = New tblMamoriatDataTable()
        MyBase.Tables.Add(Me.tabletblMamoriat)
        Me.tabletblLbaskar = New tblLbaskarDataTable()
        MyBase.Tables.Add(Me.tabletblLbaskar)
        Me.tabletblChrtSazman = New tblChrtSazmanDataTable()
        MyBase.Tables.Add(Me.tabletblChrtSazman)
        Me.tabletblVamPerson1 = New tblVamPerson1DataTable()
        MyBase.Tables.Add(Me.tabletblVamPerson1)
        Me.tabletblVamPerson2 = New tblVamPerson2DataTable()
        MyBase.Tables.Add(Me.tabletblVamPerson2)
        Me.tabletblAmarP = New tblAmarPDataTable()
        MyBase.Tables.Add(Me.tabletblAmarP)
        Me.tabletblFishVije = New tblFishVijeDataTable()
        MyBase.Tables.Add(Me.tabletblFishVije)
        Me.tabletblHokm1 = New tblHokm1DataTable()
        MyBase.Tables.Add(Me.tabletblHokm1)
        Me.tabletblHokm2 = New tblHokm2DataTable()
        MyBase.Tables.Add(Me.tabletblHokm2)
        Me.tabletblSvbghKoli = New tblSvbghKoliDataTable()
        MyBase.Tables.Add(Me.tabletblSvbghKoli)
        Me.tabletblSvbghRiz = New tblSvbghRizDataTable()
        MyBase.Tables.Add(Me.tabletblSvbghRiz)
        Me.tabletblSvbghHdr = New tblSvbghHdrDataTable()
        MyBase.Tables.Add(Me.tabletblSvbghHdr)
        Me.tabletblSvbghITM = New tblSvbghITMDataTable()
        MyBase.Tables.Add(Me.tabletblSvbghITM)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMamoriat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLbaskar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblChrtSazman() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblVamPerson1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblVamPerson2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblAmarP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblFishVije() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblHokm1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblHokm2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSvbghKoli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSvbghRiz() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSvbghHdr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSvbghITM() As Boolean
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
        Dim ds As Emp = New Emp()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The xs:any particle takes the namespace set in InitClass, since ds is a fresh instance
        ' built by the default constructor.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the set already holds schemas for this target namespace, each one is compared byte
        ' for byte with this schema so an identical schema is not added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) clears the buffer left by the previous schema, so s2 holds only
                    ' the schema written in this pass.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths cannot match, so the byte comparison runs only
                    ' when the lengths are equal.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte per test; for two 500-byte schemas that
                        ' differ at the 121st byte the loop stops with s1.Position at 121, not
                        ' 500, so no match is found.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched, so the existing schema
                        ' is kept and the type is returned without adding a copy.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed in Finally whether the search returns early, finds
                ' nothing or throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is absent from the set or none of its schemas matches byte
        ' for byte; Add then puts this schema into the set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblMamoriatDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' tblMamoriatDataTable wraps a table named tblMamoriat with typed column accessors and a
        ''' typed row indexer; this constructor sets the name before InitClass and wraps InitClass
        ''' in BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMamoriat"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' table's DataSet, so matching values stay inherited from whatever DataSet this table
            ' joins; a source table with no DataSet would make these reads throw
            ' NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names, so two CultureInfo objects for
            ' the same culture count as equal.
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
            ' The base restores the table and its columns from the stream, and InitVars then runs
            ' against the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property نوع_مأمریتColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnنوع_مأمریت
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property کد_پرسنلColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnکد_پرسنل
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property نام_خانوادگی_و_نامColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnنام_خانوادگی_و_نام
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property تاریخ_شروعColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnتاریخ_شروع
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property تاریخ_خاتمهColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnتاریخ_خاتمه
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property مدتColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnمدت
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property مبلغColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnمبلغ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property هزینهColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnهزینه
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property پرداختColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnپرداخت
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ma_KolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMa_Kol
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMamoriatRow
            Get
                Return CType(Me.Rows(index),tblMamoriatRow)
            End Get
        End Property
        
        Public Event tblMamoriatRowChanging As tblMamoriatRowChangeEventHandler
        
    End Class
    
End Class
