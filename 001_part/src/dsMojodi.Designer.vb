Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsMojodi"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsMojodi
    Inherits Global.System.Data.DataSet
    
    Private tableMojodi As MojodiDataTable
    
    Private tableMojodiAnbar As MojodiAnbarDataTable
    
    Private tableMojodi1 As Mojodi1DataTable
    
    Private tableMojodiVahed As MojodiVahedDataTable
    
    Private tableKhasKala As KhasKalaDataTable
    
    Private tableSoodoZian As SoodoZianDataTable
    
    Private tableKardeX As KardeXDataTable
    
    Private tablePriodKala As PriodKalaDataTable
    
    Private tableRakedKala As RakedKalaDataTable
    
    Private tablePorsant As PorsantDataTable
    
    Private tableMojodiFirst2Vahed As MojodiFirst2VahedDataTable
    
    Private tableAsnadAnbar As AsnadAnbarDataTable
    
    Private tableKardXPrsn As KardXPrsnDataTable
    
    Private tabletblMISHsbPrsn As tblMISHsbPrsnDataTable
    
    Private tabletblForoshKala As tblForoshKalaDataTable
    
    Private tabletblForoshMoshtari As tblForoshMoshtariDataTable
    
    Private tableMojodiVahed1 As MojodiVahed1DataTable
    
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
            If (Not (ds.Tables("Mojodi")) Is Nothing) Then
                MyBase.Tables.Add(New MojodiDataTable(ds.Tables("Mojodi")))
            End If
            If (Not (ds.Tables("MojodiAnbar")) Is Nothing) Then
                MyBase.Tables.Add(New MojodiAnbarDataTable(ds.Tables("MojodiAnbar")))
            End If
            If (Not (ds.Tables("Mojodi1")) Is Nothing) Then
                MyBase.Tables.Add(New Mojodi1DataTable(ds.Tables("Mojodi1")))
            End If
            If (Not (ds.Tables("MojodiVahed")) Is Nothing) Then
                MyBase.Tables.Add(New MojodiVahedDataTable(ds.Tables("MojodiVahed")))
            End If
            If (Not (ds.Tables("KhasKala")) Is Nothing) Then
                MyBase.Tables.Add(New KhasKalaDataTable(ds.Tables("KhasKala")))
            End If
            If (Not (ds.Tables("SoodoZian")) Is Nothing) Then
                MyBase.Tables.Add(New SoodoZianDataTable(ds.Tables("SoodoZian")))
            End If
            If (Not (ds.Tables("KardeX")) Is Nothing) Then
                MyBase.Tables.Add(New KardeXDataTable(ds.Tables("KardeX")))
            End If
            If (Not (ds.Tables("PriodKala")) Is Nothing) Then
                MyBase.Tables.Add(New PriodKalaDataTable(ds.Tables("PriodKala")))
            End If
            If (Not (ds.Tables("RakedKala")) Is Nothing) Then
                MyBase.Tables.Add(New RakedKalaDataTable(ds.Tables("RakedKala")))
            End If
            If (Not (ds.Tables("Porsant")) Is Nothing) Then
                MyBase.Tables.Add(New PorsantDataTable(ds.Tables("Porsant")))
            End If
            If (Not (ds.Tables("MojodiFirst2Vahed")) Is Nothing) Then
                MyBase.Tables.Add(New MojodiFirst2VahedDataTable(ds.Tables("MojodiFirst2Vahed")))
            End If
            If (Not (ds.Tables("AsnadAnbar")) Is Nothing) Then
                MyBase.Tables.Add(New AsnadAnbarDataTable(ds.Tables("AsnadAnbar")))
            End If
            If (Not (ds.Tables("KardXPrsn")) Is Nothing) Then
                MyBase.Tables.Add(New KardXPrsnDataTable(ds.Tables("KardXPrsn")))
            End If
            If (Not (ds.Tables("tblMISHsbPrsn")) Is Nothing) Then
                MyBase.Tables.Add(New tblMISHsbPrsnDataTable(ds.Tables("tblMISHsbPrsn")))
            End If
            If (Not (ds.Tables("tblForoshKala")) Is Nothing) Then
                MyBase.Tables.Add(New tblForoshKalaDataTable(ds.Tables("tblForoshKala")))
            End If
            If (Not (ds.Tables("tblForoshMoshtari")) Is Nothing) Then
                MyBase.Tables.Add(New tblForoshMoshtariDataTable(ds.Tables("tblForoshMoshtari")))
            End If
            If (Not (ds.Tables("MojodiVahed1")) Is Nothing) Then
                MyBase.Tables.Add(New MojodiVahed1DataTable(ds.Tables("MojodiVahed1")))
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
    Public ReadOnly Property Mojodi() As MojodiDataTable
        Get
            Return Me.tableMojodi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MojodiAnbar() As MojodiAnbarDataTable
        Get
            Return Me.tableMojodiAnbar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mojodi1() As Mojodi1DataTable
        Get
            Return Me.tableMojodi1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MojodiVahed() As MojodiVahedDataTable
        Get
            Return Me.tableMojodiVahed
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KhasKala() As KhasKalaDataTable
        Get
            Return Me.tableKhasKala
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SoodoZian() As SoodoZianDataTable
        Get
            Return Me.tableSoodoZian
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KardeX() As KardeXDataTable
        Get
            Return Me.tableKardeX
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PriodKala() As PriodKalaDataTable
        Get
            Return Me.tablePriodKala
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RakedKala() As RakedKalaDataTable
        Get
            Return Me.tableRakedKala
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Porsant() As PorsantDataTable
        Get
            Return Me.tablePorsant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MojodiFirst2Vahed() As MojodiFirst2VahedDataTable
        Get
            Return Me.tableMojodiFirst2Vahed
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AsnadAnbar() As AsnadAnbarDataTable
        Get
            Return Me.tableAsnadAnbar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KardXPrsn() As KardXPrsnDataTable
        Get
            Return Me.tableKardXPrsn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMISHsbPrsn() As tblMISHsbPrsnDataTable
        Get
            Return Me.tabletblMISHsbPrsn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblForoshKala() As tblForoshKalaDataTable
        Get
            Return Me.tabletblForoshKala
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblForoshMoshtari() As tblForoshMoshtariDataTable
        Get
            Return Me.tabletblForoshMoshtari
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MojodiVahed1() As MojodiVahed1DataTable
        Get
            Return Me.tableMojodiVahed1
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
        Dim cln As dsMojodi = CType(MyBase.Clone,dsMojodi)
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
            If (Not (ds.Tables("Mojodi")) Is Nothing) Then
                MyBase.Tables.Add(New MojodiDataTable(ds.Tables("Mojodi")))
            End If
            If (Not (ds.Tables("MojodiAnbar")) Is Nothing) Then
                MyBase.Tables.Add(New MojodiAnbarDataTable(ds.Tables("MojodiAnbar")))
            End If
            If (Not (ds.Tables("Mojodi1")) Is Nothing) Then
                MyBase.Tables.Add(New Mojodi1DataTable(ds.Tables("Mojodi1")))
            End If
            If (Not (ds.Tables("MojodiVahed")) Is Nothing) Then
                MyBase.Tables.Add(New MojodiVahedDataTable(ds.Tables("MojodiVahed")))
            End If
            If (Not (ds.Tables("KhasKala")) Is Nothing) Then
                MyBase.Tables.Add(New KhasKalaDataTable(ds.Tables("KhasKala")))
            End If
            If (Not (ds.Tables("SoodoZian")) Is Nothing) Then
                MyBase.Tables.Add(New SoodoZianDataTable(ds.Tables("SoodoZian")))
            End If
            If (Not (ds.Tables("KardeX")) Is Nothing) Then
                MyBase.Tables.Add(New KardeXDataTable(ds.Tables("KardeX")))
            End If
            If (Not (ds.Tables("PriodKala")) Is Nothing) Then
                MyBase.Tables.Add(New PriodKalaDataTable(ds.Tables("PriodKala")))
            End If
            If (Not (ds.Tables("RakedKala")) Is Nothing) Then
                MyBase.Tables.Add(New RakedKalaDataTable(ds.Tables("RakedKala")))
            End If
            If (Not (ds.Tables("Porsant")) Is Nothing) Then
                MyBase.Tables.Add(New PorsantDataTable(ds.Tables("Porsant")))
            End If
            If (Not (ds.Tables("MojodiFirst2Vahed")) Is Nothing) Then
                MyBase.Tables.Add(New MojodiFirst2VahedDataTable(ds.Tables("MojodiFirst2Vahed")))
            End If
            If (Not (ds.Tables("AsnadAnbar")) Is Nothing) Then
                MyBase.Tables.Add(New AsnadAnbarDataTable(ds.Tables("AsnadAnbar")))
            End If
            If (Not (ds.Tables("KardXPrsn")) Is Nothing) Then
                MyBase.Tables.Add(New KardXPrsnDataTable(ds.Tables("KardXPrsn")))
            End If
            If (Not (ds.Tables("tblMISHsbPrsn")) Is Nothing) Then
                MyBase.Tables.Add(New tblMISHsbPrsnDataTable(ds.Tables("tblMISHsbPrsn")))
            End If
            If (Not (ds.Tables("tblForoshKala")) Is Nothing) Then
                MyBase.Tables.Add(New tblForoshKalaDataTable(ds.Tables("tblForoshKala")))
            End If
            If (Not (ds.Tables("tblForoshMoshtari")) Is Nothing) Then
                MyBase.Tables.Add(New tblForoshMoshtariDataTable(ds.Tables("tblForoshMoshtari")))
            End If
            If (Not (ds.Tables("MojodiVahed1")) Is Nothing) Then
                MyBase.Tables.Add(New MojodiVahed1DataTable(ds.Tables("MojodiVahed1")))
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
        Me.tableMojodi = CType(MyBase.Tables("Mojodi"),MojodiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMojodi) Is Nothing) Then
                Me.tableMojodi.InitVars
            End If
        End If
        Me.tableMojodiAnbar = CType(MyBase.Tables("MojodiAnbar"),MojodiAnbarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMojodiAnbar) Is Nothing) Then
                Me.tableMojodiAnbar.InitVars
            End If
        End If
        Me.tableMojodi1 = CType(MyBase.Tables("Mojodi1"),Mojodi1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMojodi1) Is Nothing) Then
                Me.tableMojodi1.InitVars
            End If
        End If
        Me.tableMojodiVahed = CType(MyBase.Tables("MojodiVahed"),MojodiVahedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMojodiVahed) Is Nothing) Then
                Me.tableMojodiVahed.InitVars
            End If
        End If
        Me.tableKhasKala = CType(MyBase.Tables("KhasKala"),KhasKalaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKhasKala) Is Nothing) Then
                Me.tableKhasKala.InitVars
            End If
        End If
        Me.tableSoodoZian = CType(MyBase.Tables("SoodoZian"),SoodoZianDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSoodoZian) Is Nothing) Then
                Me.tableSoodoZian.InitVars
            End If
        End If
        Me.tableKardeX = CType(MyBase.Tables("KardeX"),KardeXDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKardeX) Is Nothing) Then
                Me.tableKardeX.InitVars
            End If
        End If
        Me.tablePriodKala = CType(MyBase.Tables("PriodKala"),PriodKalaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePriodKala) Is Nothing) Then
                Me.tablePriodKala.InitVars
            End If
        End If
        Me.tableRakedKala = CType(MyBase.Tables("RakedKala"),RakedKalaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRakedKala) Is Nothing) Then
                Me.tableRakedKala.InitVars
            End If
        End If
        Me.tablePorsant = CType(MyBase.Tables("Porsant"),PorsantDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePorsant) Is Nothing) Then
                Me.tablePorsant.InitVars
            End If
        End If
        Me.tableMojodiFirst2Vahed = CType(MyBase.Tables("MojodiFirst2Vahed"),MojodiFirst2VahedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMojodiFirst2Vahed) Is Nothing) Then
                Me.tableMojodiFirst2Vahed.InitVars
            End If
        End If
        Me.tableAsnadAnbar = CType(MyBase.Tables("AsnadAnbar"),AsnadAnbarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAsnadAnbar) Is Nothing) Then
                Me.tableAsnadAnbar.InitVars
            End If
        End If
        Me.tableKardXPrsn = CType(MyBase.Tables("KardXPrsn"),KardXPrsnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKardXPrsn) Is Nothing) Then
                Me.tableKardXPrsn.InitVars
            End If
        End If
        Me.tabletblMISHsbPrsn = CType(MyBase.Tables("tblMISHsbPrsn"),tblMISHsbPrsnDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMISHsbPrsn) Is Nothing) Then
                Me.tabletblMISHsbPrsn.InitVars
            End If
        End If
        Me.tabletblForoshKala = CType(MyBase.Tables("tblForoshKala"),tblForoshKalaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblForoshKala) Is Nothing) Then
                Me.tabletblForoshKala.InitVars
            End If
        End If
        Me.tabletblForoshMoshtari = CType(MyBase.Tables("tblForoshMoshtari"),tblForoshMoshtariDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblForoshMoshtari) Is Nothing) Then
                Me.tabletblForoshMoshtari.InitVars
            End If
        End If
        Me.tableMojodiVahed1 = CType(MyBase.Tables("MojodiVahed1"),MojodiVahed1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMojodiVahed1) Is Nothing) Then
                Me.tableMojodiVahed1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsMojodi"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsMojodi.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMojodi = New MojodiDataTable()
        MyBase.Tables.Add(Me.tableMojodi)
        Me.tableMojodiAnbar = New MojodiAnbarDataTable()
        MyBase.Tables.Add(Me.tableMojodiAnbar)
        Me.tableMojodi1 = New Mojodi1DataTable()
        MyBase.Tables.Add(Me.tableMojodi1)
        Me.tableMojodiVahed = New MojodiVahedDataTable()
        MyBase.Tables.Add(Me.tableMojodiVahed)
        Me.tableKhasKala = New KhasKalaDataTable()
        MyBase.Tables.Add(Me.tableKhasKala)
        Me.tableSoodoZian = New SoodoZianDataTable()
        MyBase.Tables.Add(Me.tableSoodoZian)
        Me.tableKardeX = New KardeXDataTable()
        MyBase.Tables.Add(Me.tableKardeX)
        Me.tablePriodKala = New PriodKalaDataTable()
        MyBase.Tables.Add(Me.tablePriodKala)
        Me.tableRakedKala = New RakedKalaDataTable()
        MyBase.Tables.Add(Me.tableRakedKala)
        Me.tablePorsant = New PorsantDataTable()
        MyBase.Tables.Add(Me.tablePorsant)
        Me.tableMojodiFirst2Vahed = New MojodiFirst2VahedDataTable()
        MyBase.Tables.Add(Me.tableMojodiFirst2Vahed)
        Me.tableAsnadAnbar = New AsnadAnbarDataTable()
        MyBase.Tables.Add(Me.tableAsnadAnbar)
        Me.tableKardXPrsn = New KardXPrsnDataTable()
        MyBase.Tables.Add(Me.tableKardXPrsn)
        Me.tabletblMISHsbPrsn = New tblMISHsbPrsnDataTable()
        MyBase.Tables.Add(Me.tabletblMISHsbPrsn)
        Me.tabletblForoshKala = New tblForoshKalaDataTable()
        MyBase.Tables.Add(Me.tabletblForoshKala)
        Me.tabletblForoshMoshtari = New tblForoshMoshtariDataTable()
        MyBase.Tables.Add(Me.tabletblForoshMoshtari)
        Me.tableMojodiVahed1 = New MojodiVahed1DataTable()
        MyBase.Tables.Add(Me.tableMojodiVahed1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMojodi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMojodiAnbar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMojodi1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMojodiVahed() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKhasKala() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSoodoZian() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKardeX() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePriodKala() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRakedKala() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePorsant() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMojodiFirst2Vahed() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAsnadAnbar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKardXPrsn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMISHsbPrsn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblForoshKala() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblForoshMoshtari() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMojodiVahed1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
