Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsHghEmp"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Private tabletblHghEmp As tblHghEmpDataTable
    
    Private tabletblEmpMorkhasy As tblEmpMorkhasyDataTable
    
    Private tabletblHghMsadeShab As tblHghMsadeShabDataTable
    
    Private tabletblHghKarkrd As tblHghKarkrdDataTable
    
    Private tabletblHghMaliBimeHghHesabdary As tblHghMaliBimeHghHesabdaryDataTable
    
    Private tabletblHghKarkd2 As tblHghKarkd2DataTable
    
    Private tabletblHghKarkd2Hdr As tblHghKarkd2HdrDataTable
    
    Private tabletblPayment1 As tblPayment1DataTable
    
    Private tabletblFiled As tblFiledDataTable
    
    Private tabletblHghMazaya As tblHghMazayaDataTable
    
    Private tabletblBnk As tblBnkDataTable
    
    Private tabletblHghStatus As tblHghStatusDataTable
    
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
            If (Not (ds.Tables("tblHghEmp")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghEmpDataTable(ds.Tables("tblHghEmp")))
            End If
            If (Not (ds.Tables("tblEmpMorkhasy")) Is Nothing) Then
                MyBase.Tables.Add(New tblEmpMorkhasyDataTable(ds.Tables("tblEmpMorkhasy")))
            End If
            If (Not (ds.Tables("tblHghMsadeShab")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghMsadeShabDataTable(ds.Tables("tblHghMsadeShab")))
            End If
            If (Not (ds.Tables("tblHghKarkrd")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghKarkrdDataTable(ds.Tables("tblHghKarkrd")))
            End If
            If (Not (ds.Tables("tblHghMaliBimeHghHesabdary")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghMaliBimeHghHesabdaryDataTable(ds.Tables("tblHghMaliBimeHghHesabdary")))
            End If
            If (Not (ds.Tables("tblHghKarkd2")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghKarkd2DataTable(ds.Tables("tblHghKarkd2")))
            End If
            If (Not (ds.Tables("tblHghKarkd2Hdr")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghKarkd2HdrDataTable(ds.Tables("tblHghKarkd2Hdr")))
            End If
            If (Not (ds.Tables("tblPayment1")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayment1DataTable(ds.Tables("tblPayment1")))
            End If
            If (Not (ds.Tables("tblFiled")) Is Nothing) Then
                MyBase.Tables.Add(New tblFiledDataTable(ds.Tables("tblFiled")))
            End If
            If (Not (ds.Tables("tblHghMazaya")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghMazayaDataTable(ds.Tables("tblHghMazaya")))
            End If
            If (Not (ds.Tables("tblBnk")) Is Nothing) Then
                MyBase.Tables.Add(New tblBnkDataTable(ds.Tables("tblBnk")))
            End If
            If (Not (ds.Tables("tblHghStatus")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghStatusDataTable(ds.Tables("tblHghStatus")))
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
    Public ReadOnly Property tblHghEmp() As tblHghEmpDataTable
        Get
            Return Me.tabletblHghEmp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblEmpMorkhasy() As tblEmpMorkhasyDataTable
        Get
            Return Me.tabletblEmpMorkhasy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHghMsadeShab() As tblHghMsadeShabDataTable
        Get
            Return Me.tabletblHghMsadeShab
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHghKarkrd() As tblHghKarkrdDataTable
        Get
            Return Me.tabletblHghKarkrd
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHghMaliBimeHghHesabdary() As tblHghMaliBimeHghHesabdaryDataTable
        Get
            Return Me.tabletblHghMaliBimeHghHesabdary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHghKarkd2() As tblHghKarkd2DataTable
        Get
            Return Me.tabletblHghKarkd2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHghKarkd2Hdr() As tblHghKarkd2HdrDataTable
        Get
            Return Me.tabletblHghKarkd2Hdr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPayment1() As tblPayment1DataTable
        Get
            Return Me.tabletblPayment1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblFiled() As tblFiledDataTable
        Get
            Return Me.tabletblFiled
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHghMazaya() As tblHghMazayaDataTable
        Get
            Return Me.tabletblHghMazaya
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBnk() As tblBnkDataTable
        Get
            Return Me.tabletblBnk
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHghStatus() As tblHghStatusDataTable
        Get
            Return Me.tabletblHghStatus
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
        Dim cln As DsHghEmp = CType(MyBase.Clone,DsHghEmp)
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
            If (Not (ds.Tables("tblHghEmp")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghEmpDataTable(ds.Tables("tblHghEmp")))
            End If
            If (Not (ds.Tables("tblEmpMorkhasy")) Is Nothing) Then
                MyBase.Tables.Add(New tblEmpMorkhasyDataTable(ds.Tables("tblEmpMorkhasy")))
            End If
            If (Not (ds.Tables("tblHghMsadeShab")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghMsadeShabDataTable(ds.Tables("tblHghMsadeShab")))
            End If
            If (Not (ds.Tables("tblHghKarkrd")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghKarkrdDataTable(ds.Tables("tblHghKarkrd")))
            End If
            If (Not (ds.Tables("tblHghMaliBimeHghHesabdary")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghMaliBimeHghHesabdaryDataTable(ds.Tables("tblHghMaliBimeHghHesabdary")))
            End If
            If (Not (ds.Tables("tblHghKarkd2")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghKarkd2DataTable(ds.Tables("tblHghKarkd2")))
            End If
            If (Not (ds.Tables("tblHghKarkd2Hdr")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghKarkd2HdrDataTable(ds.Tables("tblHghKarkd2Hdr")))
            End If
            If (Not (ds.Tables("tblPayment1")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayment1DataTable(ds.Tables("tblPayment1")))
            End If
            If (Not (ds.Tables("tblFiled")) Is Nothing) Then
                MyBase.Tables.Add(New tblFiledDataTable(ds.Tables("tblFiled")))
            End If
            If (Not (ds.Tables("tblHghMazaya")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghMazayaDataTable(ds.Tables("tblHghMazaya")))
            End If
            If (Not (ds.Tables("tblBnk")) Is Nothing) Then
                MyBase.Tables.Add(New tblBnkDataTable(ds.Tables("tblBnk")))
            End If
            If (Not (ds.Tables("tblHghStatus")) Is Nothing) Then
                MyBase.Tables.Add(New tblHghStatusDataTable(ds.Tables("tblHghStatus")))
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
        Me.tabletblHghEmp = CType(MyBase.Tables("tblHghEmp"),tblHghEmpDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHghEmp) Is Nothing) Then
                Me.tabletblHghEmp.InitVars
            End If
        End If
        Me.tabletblEmpMorkhasy = CType(MyBase.Tables("tblEmpMorkhasy"),tblEmpMorkhasyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEmpMorkhasy) Is Nothing) Then
                Me.tabletblEmpMorkhasy.InitVars
            End If
        End If
        Me.tabletblHghMsadeShab = CType(MyBase.Tables("tblHghMsadeShab"),tblHghMsadeShabDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHghMsadeShab) Is Nothing) Then
                Me.tabletblHghMsadeShab.InitVars
            End If
        End If
        Me.tabletblHghKarkrd = CType(MyBase.Tables("tblHghKarkrd"),tblHghKarkrdDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHghKarkrd) Is Nothing) Then
                Me.tabletblHghKarkrd.InitVars
            End If
        End If
        Me.tabletblHghMaliBimeHghHesabdary = CType(MyBase.Tables("tblHghMaliBimeHghHesabdary"),tblHghMaliBimeHghHesabdaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHghMaliBimeHghHesabdary) Is Nothing) Then
                Me.tabletblHghMaliBimeHghHesabdary.InitVars
            End If
        End If
        Me.tabletblHghKarkd2 = CType(MyBase.Tables("tblHghKarkd2"),tblHghKarkd2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHghKarkd2) Is Nothing) Then
                Me.tabletblHghKarkd2.InitVars
            End If
        End If
        Me.tabletblHghKarkd2Hdr = CType(MyBase.Tables("tblHghKarkd2Hdr"),tblHghKarkd2HdrDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHghKarkd2Hdr) Is Nothing) Then
                Me.tabletblHghKarkd2Hdr.InitVars
            End If
        End If
        Me.tabletblPayment1 = CType(MyBase.Tables("tblPayment1"),tblPayment1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPayment1) Is Nothing) Then
                Me.tabletblPayment1.InitVars
            End If
        End If
        Me.tabletblFiled = CType(MyBase.Tables("tblFiled"),tblFiledDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblFiled) Is Nothing) Then
                Me.tabletblFiled.InitVars
            End If
        End If
        Me.tabletblHghMazaya = CType(MyBase.Tables("tblHghMazaya"),tblHghMazayaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHghMazaya) Is Nothing) Then
                Me.tabletblHghMazaya.InitVars
            End If
        End If
        Me.tabletblBnk = CType(MyBase.Tables("tblBnk"),tblBnkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBnk) Is Nothing) Then
                Me.tabletblBnk.InitVars
            End If
        End If
        Me.tabletblHghStatus = CType(MyBase.Tables("tblHghStatus"),tblHghStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHghStatus) Is Nothing) Then
                Me.tabletblHghStatus.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsHghEmp"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblHghEmp = New tblHghEmpDataTable()
        MyBase.Tables.Add(Me.tabletblHghEmp)
        Me.tabletblEmpMorkhasy = New tblEmpMorkhasyDataTable()
        MyBase.Tables.Add(Me.tabletblEmpMorkhasy)
        Me.tabletblHghMsadeShab = New tblHghMsadeShabDataTable()
        MyBase.Tables.Add(Me.tabletblHghMsadeShab)
        Me.tabletblHghKarkrd = New tblHghKarkrdDataTable()
        MyBase.Tables.Add(Me.tabletblHghKarkrd)
        Me.tabletblHghMaliBimeHghHesabdary = New tblHghMaliBimeHghHesabdaryDataTable()
        MyBase.Tables.Add(Me.tabletblHghMaliBimeHghHesabdary)
        Me.tabletblHghKarkd2 = New tblHghKarkd2DataTable()
        MyBase.Tables.Add(Me.tabletblHghKarkd2)
        Me.tabletblHghKarkd2Hdr = New tblHghKarkd2HdrDataTable()
        MyBase.Tables.Add(Me.tabletblHghKarkd2Hdr)
        Me.tabletblPayment1 = New tblPayment1DataTable()
        MyBase.Tables.Add(Me.tabletblPayment1)
        Me.tabletblFiled = New tblFiledDataTable()
        MyBase.Tables.Add(Me.tabletblFiled)
        Me.tabletblHghMazaya = New tblHghMazayaDataTable()
        MyBase.Tables.Add(Me.tabletblHghMazaya)
        Me.tabletblBnk = New tblBnkDataTable()
        MyBase.Tables.Add(Me.tabletblBnk)
        Me.tabletblHghStatus = New tblHghStatusDataTable()
        MyBase.Tables.Add(Me.tabletblHghStatus)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblHghEmp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblEmpMorkhasy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblHghMsadeShab() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblHghKarkrd() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblHghMaliBimeHghHesabdary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblHghKarkd2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblHghKarkd2Hdr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPayment1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblFiled() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblHghMazaya() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblBnk() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblHghStatus() As Boolean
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
        Dim ds As DsHghEmp = New DsHghEmp()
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblHghEmpDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncolVahed As Global.System.Data.DataColumn
        
        Private columncolCode As Global.System.Data.DataColumn
        
        Private columncolName As Global.System.Data.DataColumn
        
        Private columncolID As Global.System.Data.DataColumn
        
        Private columncolKind As Global.System.Data.DataColumn
        
        Private columncolDate As Global.System.Data.DataColumn
        
        Private columncolTahol As Global.System.Data.DataColumn
        
        Private columncolAdress As Global.System.Data.DataColumn
        
        Private columncolMrkz As Global.System.Data.DataColumn
        
        Private columncolBime As Global.System.Data.DataColumn
        
        Private columncolIdKar As Global.System.Data.DataColumn
        
        Private columncolDateEl As Global.System.Data.DataColumn
        
        Private columncolDateT As Global.System.Data.DataColumn
        
        Private columncolFather As Global.System.Data.DataColumn
        
        Private columncolMadrak As Global.System.Data.DataColumn
        
        Private columncolNumT As Global.System.Data.DataColumn
        
        Private columncolPost As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHghEmp"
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
        Public ReadOnly Property colVahedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolVahed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colKindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colTaholColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolTahol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colAdressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolAdress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colMrkzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolMrkz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colBimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolBime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colIdKarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolIdKar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colDateElColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolDateEl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colDateTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolDateT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colFatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolFather
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colMadrakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolMadrak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colNumTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolNumT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colPostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolPost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Event tblHghEmpRowChanging As tblHghEmpRowChangeEventHandler
        
        Public Event tblHghEmpRowChanged As tblHghEmpRowChangeEventHandler
        
        Public Event tblHghEmpRowDeleting As tblHghEmpRowChangeEventHandler
        
        Public Event tblHghEmpRowDeleted As tblHghEmpRowChangeEventHandler
        
    End Class
    
End Class
