'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsPrintFactor"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsPrintFactor
    Inherits Global.System.Data.DataSet
    
    Private tabletblFactor1 As tblFactor1DataTable
    
    Private tabletblFactor2 As tblFactor2DataTable
    
    Private _tableوارده_صادره_کالا As _وارده_صادره_کالاDataTable
    
    Private tabletblSefaresh As tblSefareshDataTable
    
    Private tabletblForoshMonth As tblForoshMonthDataTable
    
    Private tabledtHagholamalKari As dtHagholamalKariDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblFactor1")) Is Nothing) Then
                MyBase.Tables.Add(New tblFactor1DataTable(ds.Tables("tblFactor1")))
            End If
            If (Not (ds.Tables("tblFactor2")) Is Nothing) Then
                MyBase.Tables.Add(New tblFactor2DataTable(ds.Tables("tblFactor2")))
            End If
            If (Not (ds.Tables("وارده/صادره کالا")) Is Nothing) Then
                MyBase.Tables.Add(New _وارده_صادره_کالاDataTable(ds.Tables("وارده/صادره کالا")))
            End If
            If (Not (ds.Tables("tblSefaresh")) Is Nothing) Then
                MyBase.Tables.Add(New tblSefareshDataTable(ds.Tables("tblSefaresh")))
            End If
            If (Not (ds.Tables("tblForoshMonth")) Is Nothing) Then
                MyBase.Tables.Add(New tblForoshMonthDataTable(ds.Tables("tblForoshMonth")))
            End If
            If (Not (ds.Tables("dtHagholamalKari")) Is Nothing) Then
                MyBase.Tables.Add(New dtHagholamalKariDataTable(ds.Tables("dtHagholamalKari")))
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
    Public ReadOnly Property tblFactor1() As tblFactor1DataTable
        Get
            Return Me.tabletblFactor1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblFactor2() As tblFactor2DataTable
        Get
            Return Me.tabletblFactor2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _وارده_صادره_کالا() As _وارده_صادره_کالاDataTable
        Get
            Return Me._tableوارده_صادره_کالا
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSefaresh() As tblSefareshDataTable
        Get
            Return Me.tabletblSefaresh
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblForoshMonth() As tblForoshMonthDataTable
        Get
            Return Me.tabletblForoshMonth
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtHagholamalKari() As dtHagholamalKariDataTable
        Get
            Return Me.tabledtHagholamalKari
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
        Dim cln As dsPrintFactor = CType(MyBase.Clone,dsPrintFactor)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblFactor1")) Is Nothing) Then
                MyBase.Tables.Add(New tblFactor1DataTable(ds.Tables("tblFactor1")))
            End If
            If (Not (ds.Tables("tblFactor2")) Is Nothing) Then
                MyBase.Tables.Add(New tblFactor2DataTable(ds.Tables("tblFactor2")))
            End If
            If (Not (ds.Tables("وارده/صادره کالا")) Is Nothing) Then
                MyBase.Tables.Add(New _وارده_صادره_کالاDataTable(ds.Tables("وارده/صادره کالا")))
            End If
            If (Not (ds.Tables("tblSefaresh")) Is Nothing) Then
                MyBase.Tables.Add(New tblSefareshDataTable(ds.Tables("tblSefaresh")))
            End If
            If (Not (ds.Tables("tblForoshMonth")) Is Nothing) Then
                MyBase.Tables.Add(New tblForoshMonthDataTable(ds.Tables("tblForoshMonth")))
            End If
            If (Not (ds.Tables("dtHagholamalKari")) Is Nothing) Then
                MyBase.Tables.Add(New dtHagholamalKariDataTable(ds.Tables("dtHagholamalKari")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tabletblFactor1 = CType(MyBase.Tables("tblFactor1"),tblFactor1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblFactor1) Is Nothing) Then
                Me.tabletblFactor1.InitVars
            End If
        End If
        Me.tabletblFactor2 = CType(MyBase.Tables("tblFactor2"),tblFactor2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblFactor2) Is Nothing) Then
                Me.tabletblFactor2.InitVars
            End If
        End If
        Me._tableوارده_صادره_کالا = CType(MyBase.Tables("وارده/صادره کالا"),_وارده_صادره_کالاDataTable)
        If (initTable = true) Then
            If (Not (Me._tableوارده_صادره_کالا) Is Nothing) Then
                Me._tableوارده_صادره_کالا.InitVars
            End If
        End If
        Me.tabletblSefaresh = CType(MyBase.Tables("tblSefaresh"),tblSefareshDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSefaresh) Is Nothing) Then
                Me.tabletblSefaresh.InitVars
            End If
        End If
        Me.tabletblForoshMonth = CType(MyBase.Tables("tblForoshMonth"),tblForoshMonthDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblForoshMonth) Is Nothing) Then
                Me.tabletblForoshMonth.InitVars
            End If
        End If
        Me.tabledtHagholamalKari = CType(MyBase.Tables("dtHagholamalKari"),dtHagholamalKariDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtHagholamalKari) Is Nothing) Then
                Me.tabledtHagholamalKari.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsPrintFactor"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsPrintFactor.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblFactor1 = New tblFactor1DataTable
        MyBase.Tables.Add(Me.tabletblFactor1)
        Me.tabletblFactor2 = New tblFactor2DataTable
        MyBase.Tables.Add(Me.tabletblFactor2)
        Me._tableوارده_صادره_کالا = New _وارده_صادره_کالاDataTable
        MyBase.Tables.Add(Me._tableوارده_صادره_کالا)
        Me.tabletblSefaresh = New tblSefareshDataTable
        MyBase.Tables.Add(Me.tabletblSefaresh)
        Me.tabletblForoshMonth = New tblForoshMonthDataTable
        MyBase.Tables.Add(Me.tabletblForoshMonth)
        Me.tabledtHagholamalKari = New dtHagholamalKariDataTable
        MyBase.Tables.Add(Me.tabledtHagholamalKari)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblFactor1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblFactor2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_وارده_صادره_کالا() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSefaresh() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblForoshMonth() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtHagholamalKari() As Boolean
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
        Dim ds As dsPrintFactor = New dsPrintFactor
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblFactor1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnF_No As Global.System.Data.DataColumn
        
        Private columnF_KindName As Global.System.Data.DataColumn
        
        Private columnF_Serial As Global.System.Data.DataColumn
        
        Private columnZ_Name As Global.System.Data.DataColumn
        
        Private columnF_Date As Global.System.Data.DataColumn
        
        Private columnA_Name As Global.System.Data.DataColumn
        
        Private columnF_Kind As Global.System.Data.DataColumn
        
        Private columnAccCode2 As Global.System.Data.DataColumn
        
        Private columnAccName2 As Global.System.Data.DataColumn
        
        Private columnF_NoPay As Global.System.Data.DataColumn
        
        Private columnF_KindPay As Global.System.Data.DataColumn
        
        Private columnM_Tel1 As Global.System.Data.DataColumn
        
        Private columnM_Tel2 As Global.System.Data.DataColumn
        
        Private columnM_Mobil As Global.System.Data.DataColumn
        
        Private columnM_Address As Global.System.Data.DataColumn
        
        Private columnF_Kosor As Global.System.Data.DataColumn
        
        Private columnF_Ezafat As Global.System.Data.DataColumn
        
        Private columnP1_Sum As Global.System.Data.DataColumn
        
        Private columnMandeHesab As Global.System.Data.DataColumn
        
        Private columnM_Acc As Global.System.Data.DataColumn
        
        Private columnKosorat As Global.System.Data.DataColumn
        
        Private columnEzafat As Global.System.Data.DataColumn
        
        Private columnF_Porsant As Global.System.Data.DataColumn
        
        Private columnPorsantName As Global.System.Data.DataColumn
        
        Private columnU_Name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblFactor1"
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
        Public ReadOnly Property F_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_KindNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_KindName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_SerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_Serial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Z_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZ_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_KindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_Kind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccCode2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccCode2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_NoPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_NoPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_KindPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_KindPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M_Tel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_Tel1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M_Tel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_Tel2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M_MobilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_Mobil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_KosorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_Kosor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_EzafatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_Ezafat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MandeHesabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMandeHesab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_Acc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KosoratColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKosorat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EzafatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEzafat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_PorsantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_Porsant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorsantNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorsantName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblFactor1Row
            Get
                Return CType(Me.Rows(index),tblFactor1Row)
            End Get
        End Property
        
        Public Event tblFactor1RowChanging As tblFactor1RowChangeEventHandler
        
        Public Event tblFactor1RowChanged As tblFactor1RowChangeEventHandler
        
        Public Event tblFactor1RowDeleting As tblFactor1RowChangeEventHandler
        
        Public Event tblFactor1RowDeleted As tblFactor1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblFactor1Row(ByVal row As tblFactor1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblFactor1Row( _
                    ByVal F_No As Integer,  _
                    ByVal F_KindName As String,  _
                    ByVal F_Serial As Integer,  _
                    ByVal Z_Name As String,  _
                    ByVal F_Date As String,  _
                    ByVal A_Name As String,  _
                    ByVal F_Kind As Integer,  _
                    ByVal AccCode2 As String,  _
                    ByVal AccName2 As String,  _
                    ByVal F_NoPay As Long,  _
                    ByVal F_KindPay As Integer,  _
                    ByVal M_Tel1 As String,  _
                    ByVal M_Tel2 As String,  _
                    ByVal M_Mobil As String,  _
                    ByVal M_Address As String,  _
                    ByVal F_Kosor As Double,  _
                    ByVal F_Ezafat As Double,  _
                    ByVal P1_Sum As Double,  _
                    ByVal MandeHesab As Double,  _
                    ByVal M_Acc As String,  _
                    ByVal Kosorat As String,  _
                    ByVal Ezafat As String,  _
                    ByVal F_Porsant As Long,  _
                    ByVal PorsantName As String,  _
                    ByVal U_Name As String) As tblFactor1Row
            Dim rowtblFactor1Row As tblFactor1Row = CType(Me.NewRow,tblFactor1Row)
            Dim columnValuesArray() As Object = New Object() {F_No, F_KindName, F_Serial, Z_Name, F_Date, A_Name, F_Kind, AccCode2, AccName2, F_NoPay, F_KindPay, M_Tel1, M_Tel2, M_Mobil, M_Address, F_Kosor, F_Ezafat, P1_Sum, MandeHesab, M_Acc, Kosorat, Ezafat, F_Porsant, PorsantName, U_Name}
            rowtblFactor1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblFactor1Row)
            Return rowtblFactor1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblFactor1DataTable = CType(MyBase.Clone,tblFactor1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblFactor1DataTable
        End Function
        
    End Class
    
End Class
