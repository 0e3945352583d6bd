Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsMain"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsMain
    Inherits Global.System.Data.DataSet
    
    Private tableSearchInSanads As SearchInSanadsDataTable
    
    Private tablePrn_Msg As Prn_MsgDataTable
    
    Private tableUserAction As UserActionDataTable
    
    Private tableRaas As RaasDataTable
    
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
            If (Not (ds.Tables("SearchInSanads")) Is Nothing) Then
                MyBase.Tables.Add(New SearchInSanadsDataTable(ds.Tables("SearchInSanads")))
            End If
            If (Not (ds.Tables("Prn_Msg")) Is Nothing) Then
                MyBase.Tables.Add(New Prn_MsgDataTable(ds.Tables("Prn_Msg")))
            End If
            If (Not (ds.Tables("UserAction")) Is Nothing) Then
                MyBase.Tables.Add(New UserActionDataTable(ds.Tables("UserAction")))
            End If
            If (Not (ds.Tables("Raas")) Is Nothing) Then
                MyBase.Tables.Add(New RaasDataTable(ds.Tables("Raas")))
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
    Public ReadOnly Property SearchInSanads() As SearchInSanadsDataTable
        Get
            Return Me.tableSearchInSanads
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Prn_Msg() As Prn_MsgDataTable
        Get
            Return Me.tablePrn_Msg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserAction() As UserActionDataTable
        Get
            Return Me.tableUserAction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Raas() As RaasDataTable
        Get
            Return Me.tableRaas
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
        Dim cln As dsMain = CType(MyBase.Clone,dsMain)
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
            If (Not (ds.Tables("SearchInSanads")) Is Nothing) Then
                MyBase.Tables.Add(New SearchInSanadsDataTable(ds.Tables("SearchInSanads")))
            End If
            If (Not (ds.Tables("Prn_Msg")) Is Nothing) Then
                MyBase.Tables.Add(New Prn_MsgDataTable(ds.Tables("Prn_Msg")))
            End If
            If (Not (ds.Tables("UserAction")) Is Nothing) Then
                MyBase.Tables.Add(New UserActionDataTable(ds.Tables("UserAction")))
            End If
            If (Not (ds.Tables("Raas")) Is Nothing) Then
                MyBase.Tables.Add(New RaasDataTable(ds.Tables("Raas")))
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
        Me.tableSearchInSanads = CType(MyBase.Tables("SearchInSanads"),SearchInSanadsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSearchInSanads) Is Nothing) Then
                Me.tableSearchInSanads.InitVars
            End If
        End If
        Me.tablePrn_Msg = CType(MyBase.Tables("Prn_Msg"),Prn_MsgDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrn_Msg) Is Nothing) Then
                Me.tablePrn_Msg.InitVars
            End If
        End If
        Me.tableUserAction = CType(MyBase.Tables("UserAction"),UserActionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserAction) Is Nothing) Then
                Me.tableUserAction.InitVars
            End If
        End If
        Me.tableRaas = CType(MyBase.Tables("Raas"),RaasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRaas) Is Nothing) Then
                Me.tableRaas.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsMain"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsMain.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSearchInSanads = New SearchInSanadsDataTable()
        MyBase.Tables.Add(Me.tableSearchInSanads)
        Me.tablePrn_Msg = New Prn_MsgDataTable()
        MyBase.Tables.Add(Me.tablePrn_Msg)
        Me.tableUserAction = New UserActionDataTable()
        MyBase.Tables.Add(Me.tableUserAction)
        Me.tableRaas = New RaasDataTable()
        MyBase.Tables.Add(Me.tableRaas)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSearchInSanads() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrn_Msg() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUserAction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRaas() As Boolean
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
        Dim ds As dsMain = New dsMain()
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
    
    Public Delegate Sub SearchInSanadsRowChangeEventHandler(ByVal sender As Object, ByVal e As SearchInSanadsRowChangeEvent)
    
    Public Delegate Sub Prn_MsgRowChangeEventHandler(ByVal sender As Object, ByVal e As Prn_MsgRowChangeEvent)
    
    Public Delegate Sub UserActionRowChangeEventHandler(ByVal sender As Object, ByVal e As UserActionRowChangeEvent)
    
    Public Delegate Sub RaasRowChangeEventHandler(ByVal sender As Object, ByVal e As RaasRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SearchInSanadsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRadif As Global.System.Data.DataColumn
        
        Private columnKind As Global.System.Data.DataColumn
        
        Private columnNo As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnShrh As Global.System.Data.DataColumn
        
        Private columnMab As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SearchInSanads"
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
        Public ReadOnly Property RadifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRadif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShrhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShrh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMab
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SearchInSanadsRow
            Get
                Return CType(Me.Rows(index),SearchInSanadsRow)
            End Get
        End Property
        
        Public Event SearchInSanadsRowChanging As SearchInSanadsRowChangeEventHandler
        
        Public Event SearchInSanadsRowChanged As SearchInSanadsRowChangeEventHandler
        
        Public Event SearchInSanadsRowDeleting As SearchInSanadsRowChangeEventHandler
        
        Public Event SearchInSanadsRowDeleted As SearchInSanadsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSearchInSanadsRow(ByVal row As SearchInSanadsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSearchInSanadsRow(ByVal Radif As Long, ByVal Kind As String, ByVal No As Double, ByVal _Date As String, ByVal Shrh As String, ByVal Mab As Double) As SearchInSanadsRow
            Dim rowSearchInSanadsRow As SearchInSanadsRow = CType(Me.NewRow,SearchInSanadsRow)
            Dim columnValuesArray() As Object = New Object() {Radif, Kind, No, _Date, Shrh, Mab}
            rowSearchInSanadsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSearchInSanadsRow)
            Return rowSearchInSanadsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SearchInSanadsDataTable = CType(MyBase.Clone,SearchInSanadsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SearchInSanadsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRadif = MyBase.Columns("Radif")
            Me.columnKind = MyBase.Columns("Kind")
            Me.columnNo = MyBase.Columns("No")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnShrh = MyBase.Columns("Shrh")
            Me.columnMab = MyBase.Columns("Mab")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRadif = New Global.System.Data.DataColumn("Radif", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadif)
            Me.columnKind = New Global.System.Data.DataColumn("Kind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKind)
            Me.columnNo = New Global.System.Data.DataColumn("No", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnShrh = New Global.System.Data.DataColumn("Shrh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShrh)
            Me.columnMab = New Global.System.Data.DataColumn("Mab", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMab)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSearchInSanadsRow() As SearchInSanadsRow
            Return CType(Me.NewRow,SearchInSanadsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SearchInSanadsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SearchInSanadsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SearchInSanadsRowChangedEvent) Is Nothing) Then
                RaiseEvent SearchInSanadsRowChanged(Me, New SearchInSanadsRowChangeEvent(CType(e.Row,SearchInSanadsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SearchInSanadsRowChangingEvent) Is Nothing) Then
                RaiseEvent SearchInSanadsRowChanging(Me, New SearchInSanadsRowChangeEvent(CType(e.Row,SearchInSanadsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SearchInSanadsRowDeletedEvent) Is Nothing) Then
                RaiseEvent SearchInSanadsRowDeleted(Me, New SearchInSanadsRowChangeEvent(CType(e.Row,SearchInSanadsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SearchInSanadsRowDeletingEvent) Is Nothing) Then
                RaiseEvent SearchInSanadsRowDeleting(Me, New SearchInSanadsRowChangeEvent(CType(e.Row,SearchInSanadsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSearchInSanadsRow(ByVal row As SearchInSanadsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMain = New dsMain()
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
            attribute2.FixedValue = "SearchInSanadsDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Prn_MsgDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPM_Kind As Global.System.Data.DataColumn
        
        Private columnPM_UserKind As Global.System.Data.DataColumn
        
        Private columnPM_Name As Global.System.Data.DataColumn
        
        Private columnPM_up_txt As Global.System.Data.DataColumn
        
        Private columnPM_dn_txt As Global.System.Data.DataColumn
        
        Private columnPM_up_yes As Global.System.Data.DataColumn
        
        Private columnPM_dn_yes As Global.System.Data.DataColumn
        
        Private columnPM_up_All As Global.System.Data.DataColumn
        
        Private columnPM_up_F As Global.System.Data.DataColumn
        
        Private columnPM_dn_All As Global.System.Data.DataColumn
        
        Private columnPM_dn_L As Global.System.Data.DataColumn
        
        Private columnPM_Title As Global.System.Data.DataColumn
        
        Private columnPM_Big As Global.System.Data.DataColumn
        
        Private columnPM_First As Global.System.Data.DataColumn
        
        Private columnPM_Page As Global.System.Data.DataColumn
        
        Private columnPM_Line As Global.System.Data.DataColumn
        
        Private columnPM_F1 As Global.System.Data.DataColumn
        
        Private columnPM_F2 As Global.System.Data.DataColumn
        
        Private columnPM_F3 As Global.System.Data.DataColumn
        
        Private columnPM_F4 As Global.System.Data.DataColumn
        
        Private columnPM_F5 As Global.System.Data.DataColumn
        
        Private columnPM_F6 As Global.System.Data.DataColumn
        
        Private columnPM_F7 As Global.System.Data.DataColumn
        
        Private columnPM_F8 As Global.System.Data.DataColumn
        
        Private columnPM_F9 As Global.System.Data.DataColumn
        
        Private columnPM_F10 As Global.System.Data.DataColumn
        
        Private columnPM_F11 As Global.System.Data.DataColumn
        
        Private columnPM_F12 As Global.System.Data.DataColumn
        
        Private columnPM_F13 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Prn_Msg"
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
        Public ReadOnly Property PM_KindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_Kind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_UserKindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_UserKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_up_txtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_up_txt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_dn_txtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_dn_txt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_up_yesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_up_yes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_dn_yesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_dn_yes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_up_AllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_up_All
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_up_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_up_F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_dn_AllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_dn_All
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_dn_LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_dn_L
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_BigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_Big
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_FirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_First
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_PageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_Page
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_LineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_Line
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_F1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_F1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_F2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_F2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_F3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_F3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_F4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_F4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_F5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_F5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_F6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_F6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_F7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_F7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_F8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_F8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_F9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_F9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_F10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_F10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_F11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_F11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_F12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_F12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PM_F13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM_F13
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Prn_MsgRow
            Get
                Return CType(Me.Rows(index),Prn_MsgRow)
            End Get
        End Property
        
        Public Event Prn_MsgRowChanging As Prn_MsgRowChangeEventHandler
        
        Public Event Prn_MsgRowChanged As Prn_MsgRowChangeEventHandler
        
        Public Event Prn_MsgRowDeleting As Prn_MsgRowChangeEventHandler
        
        Public Event Prn_MsgRowDeleted As Prn_MsgRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPrn_MsgRow(ByVal row As Prn_MsgRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPrn_MsgRow( _
                    ByVal PM_Kind As Byte,  _
                    ByVal PM_UserKind As Byte,  _
                    ByVal PM_Name As String,  _
                    ByVal PM_up_txt As String,  _
                    ByVal PM_dn_txt As String,  _
                    ByVal PM_up_yes As Boolean,  _
                    ByVal PM_dn_yes As Boolean,  _
                    ByVal PM_up_All As Boolean,  _
                    ByVal PM_up_F As Boolean,  _
                    ByVal PM_dn_All As Boolean,  _
                    ByVal PM_dn_L As Boolean,  _
                    ByVal PM_Title As Boolean,  _
                    ByVal PM_Big As Boolean,  _
                    ByVal PM_First As Boolean,  _
                    ByVal PM_Page As Boolean,  _
                    ByVal PM_Line As Byte,  _
                    ByVal PM_F1 As Boolean,  _
                    ByVal PM_F2 As Boolean,  _
                    ByVal PM_F3 As Boolean,  _
                    ByVal PM_F4 As Boolean,  _
                    ByVal PM_F5 As Boolean,  _
                    ByVal PM_F6 As Boolean,  _
                    ByVal PM_F7 As Boolean,  _
                    ByVal PM_F8 As Boolean,  _
                    ByVal PM_F9 As Boolean,  _
                    ByVal PM_F10 As Boolean,  _
                    ByVal PM_F11 As Boolean,  _
                    ByVal PM_F12 As Boolean,  _
                    ByVal PM_F13 As Boolean) As Prn_MsgRow
            Dim rowPrn_MsgRow As Prn_MsgRow = CType(Me.NewRow,Prn_MsgRow)
            Dim columnValuesArray() As Object = New Object() {PM_Kind, PM_UserKind, PM_Name, PM_up_txt, PM_dn_txt, PM_up_yes, PM_dn_yes, PM_up_All, PM_up_F, PM_dn_All, PM_dn_L, PM_Title, PM_Big, PM_First, PM_Page, PM_Line, PM_F1, PM_F2, PM_F3, PM_F4, PM_F5, PM_F6, PM_F7, PM_F8, PM_F9, PM_F10, PM_F11, PM_F12, PM_F13}
            rowPrn_MsgRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrn_MsgRow)
            Return rowPrn_MsgRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPM_KindPM_UserKind(ByVal PM_Kind As Byte, ByVal PM_UserKind As Byte) As Prn_MsgRow
            Return CType(Me.Rows.Find(New Object() {PM_Kind, PM_UserKind}),Prn_MsgRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Prn_MsgDataTable = CType(MyBase.Clone,Prn_MsgDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Prn_MsgDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPM_Kind = MyBase.Columns("PM_Kind")
            Me.columnPM_UserKind = MyBase.Columns("PM_UserKind")
            Me.columnPM_Name = MyBase.Columns("PM_Name")
            Me.columnPM_up_txt = MyBase.Columns("PM_up_txt")
            Me.columnPM_dn_txt = MyBase.Columns("PM_dn_txt")
            Me.columnPM_up_yes = MyBase.Columns("PM_up_yes")
            Me.columnPM_dn_yes = MyBase.Columns("PM_dn_yes")
            Me.columnPM_up_All = MyBase.Columns("PM_up_All")
            Me.columnPM_up_F = MyBase.Columns("PM_up_F")
            Me.columnPM_dn_All = MyBase.Columns("PM_dn_All")
            Me.columnPM_dn_L = MyBase.Columns("PM_dn_L")
            Me.columnPM_Title = MyBase.Columns("PM_Title")
            Me.columnPM_Big = MyBase.Columns("PM_Big")
            Me.columnPM_First = MyBase.Columns("PM_First")
            Me.columnPM_Page = MyBase.Columns("PM_Page")
            Me.columnPM_Line = MyBase.Columns("PM_Line")
            Me.columnPM_F1 = MyBase.Columns("PM_F1")
            Me.columnPM_F2 = MyBase.Columns("PM_F2")
            Me.columnPM_F3 = MyBase.Columns("PM_F3")
            Me.columnPM_F4 = MyBase.Columns("PM_F4")
            Me.columnPM_F5 = MyBase.Columns("PM_F5")
            Me.columnPM_F6 = MyBase.Columns("PM_F6")
            Me.columnPM_F7 = MyBase.Columns("PM_F7")
            Me.columnPM_F8 = MyBase.Columns("PM_F8")
            Me.columnPM_F9 = MyBase.Columns("PM_F9")
            Me.columnPM_F10 = MyBase.Columns("PM_F10")
            Me.columnPM_F11 = MyBase.Columns("PM_F11")
            Me.columnPM_F12 = MyBase.Columns("PM_F12")
            Me.columnPM_F13 = MyBase.Columns("PM_F13")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPM_Kind = New Global.System.Data.DataColumn("PM_Kind", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_Kind)
            Me.columnPM_UserKind = New Global.System.Data.DataColumn("PM_UserKind", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_UserKind)
            Me.columnPM_Name = New Global.System.Data.DataColumn("PM_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_Name)
            Me.columnPM_up_txt = New Global.System.Data.DataColumn("PM_up_txt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_up_txt)
            Me.columnPM_dn_txt = New Global.System.Data.DataColumn("PM_dn_txt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_dn_txt)
            Me.columnPM_up_yes = New Global.System.Data.DataColumn("PM_up_yes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_up_yes)
            Me.columnPM_dn_yes = New Global.System.Data.DataColumn("PM_dn_yes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_dn_yes)
            Me.columnPM_up_All = New Global.System.Data.DataColumn("PM_up_All", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_up_All)
            Me.columnPM_up_F = New Global.System.Data.DataColumn("PM_up_F", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_up_F)
            Me.columnPM_dn_All = New Global.System.Data.DataColumn("PM_dn_All", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_dn_All)
            Me.columnPM_dn_L = New Global.System.Data.DataColumn("PM_dn_L", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_dn_L)
            Me.columnPM_Title = New Global.System.Data.DataColumn("PM_Title", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_Title)
            Me.columnPM_Big = New Global.System.Data.DataColumn("PM_Big", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_Big)
            Me.columnPM_First = New Global.System.Data.DataColumn("PM_First", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_First)
            Me.columnPM_Page = New Global.System.Data.DataColumn("PM_Page", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_Page)
            Me.columnPM_Line = New Global.System.Data.DataColumn("PM_Line", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_Line)
            Me.columnPM_F1 = New Global.System.Data.DataColumn("PM_F1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_F1)
            Me.columnPM_F2 = New Global.System.Data.DataColumn("PM_F2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_F2)
            Me.columnPM_F3 = New Global.System.Data.DataColumn("PM_F3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_F3)
            Me.columnPM_F4 = New Global.System.Data.DataColumn("PM_F4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_F4)
            Me.columnPM_F5 = New Global.System.Data.DataColumn("PM_F5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_F5)
            Me.columnPM_F6 = New Global.System.Data.DataColumn("PM_F6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_F6)
            Me.columnPM_F7 = New Global.System.Data.DataColumn("PM_F7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_F7)
            Me.columnPM_F8 = New Global.System.Data.DataColumn("PM_F8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_F8)
            Me.columnPM_F9 = New Global.System.Data.DataColumn("PM_F9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_F9)
            Me.columnPM_F10 = New Global.System.Data.DataColumn("PM_F10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_F10)
            Me.columnPM_F11 = New Global.System.Data.DataColumn("PM_F11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_F11)
            Me.columnPM_F12 = New Global.System.Data.DataColumn("PM_F12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_F12)
            Me.columnPM_F13 = New Global.System.Data.DataColumn("PM_F13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPM_F13)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPM_Kind, Me.columnPM_UserKind}, true))
            Me.columnPM_Kind.AllowDBNull = false
            Me.columnPM_UserKind.AllowDBNull = false
            Me.columnPM_Name.MaxLength = 20
            Me.columnPM_up_txt.MaxLength = 2147483647
            Me.columnPM_dn_txt.MaxLength = 2147483647
            Me.columnPM_F1.AllowDBNull = false
            Me.columnPM_F2.AllowDBNull = false
            Me.columnPM_F3.AllowDBNull = false
            Me.columnPM_F4.AllowDBNull = false
            Me.columnPM_F5.AllowDBNull = false
            Me.columnPM_F6.AllowDBNull = false
            Me.columnPM_F7.AllowDBNull = false
            Me.columnPM_F8.AllowDBNull = false
            Me.columnPM_F9.AllowDBNull = false
            Me.columnPM_F10.AllowDBNull = false
            Me.columnPM_F11.AllowDBNull = false
            Me.columnPM_F12.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPrn_MsgRow() As Prn_MsgRow
            Return CType(Me.NewRow,Prn_MsgRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Prn_MsgRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Prn_MsgRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Prn_MsgRowChangedEvent) Is Nothing) Then
                RaiseEvent Prn_MsgRowChanged(Me, New Prn_MsgRowChangeEvent(CType(e.Row,Prn_MsgRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Prn_MsgRowChangingEvent) Is Nothing) Then
                RaiseEvent Prn_MsgRowChanging(Me, New Prn_MsgRowChangeEvent(CType(e.Row,Prn_MsgRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Prn_MsgRowDeletedEvent) Is Nothing) Then
                RaiseEvent Prn_MsgRowDeleted(Me, New Prn_MsgRowChangeEvent(CType(e.Row,Prn_MsgRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Prn_MsgRowDeletingEvent) Is Nothing) Then
                RaiseEvent Prn_MsgRowDeleting(Me, New Prn_MsgRowChangeEvent(CType(e.Row,Prn_MsgRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePrn_MsgRow(ByVal row As Prn_MsgRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMain = New dsMain()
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
            attribute2.FixedValue = "Prn_MsgDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UserActionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRadif As Global.System.Data.DataColumn
        
        Private columnKind As Global.System.Data.DataColumn
        
        Private columnNo As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnUserCode As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnMarkz As Global.System.Data.DataColumn
        
        Private columnDateU As Global.System.Data.DataColumn
        
        Private columnTimeU As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UserAction"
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
        Public ReadOnly Property RadifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRadif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarkzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarkz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeU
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UserActionRow
            Get
                Return CType(Me.Rows(index),UserActionRow)
            End Get
        End Property
        
        Public Event UserActionRowChanging As UserActionRowChangeEventHandler
        
        Public Event UserActionRowChanged As UserActionRowChangeEventHandler
        
        Public Event UserActionRowDeleting As UserActionRowChangeEventHandler
        
        Public Event UserActionRowDeleted As UserActionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUserActionRow(ByVal row As UserActionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUserActionRow( _
                    ByVal Radif As Long,  _
                    ByVal Kind As String,  _
                    ByVal No As Double,  _
                    ByVal _Date As String,  _
                    ByVal UserCode As Integer,  _
                    ByVal UserName As String,  _
                    ByVal Markz As String,  _
                    ByVal DateU As String,  _
                    ByVal TimeU As String) As UserActionRow
            Dim rowUserActionRow As UserActionRow = CType(Me.NewRow,UserActionRow)
            Dim columnValuesArray() As Object = New Object() {Radif, Kind, No, _Date, UserCode, UserName, Markz, DateU, TimeU}
            rowUserActionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUserActionRow)
            Return rowUserActionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserActionDataTable = CType(MyBase.Clone,UserActionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserActionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRadif = MyBase.Columns("Radif")
            Me.columnKind = MyBase.Columns("Kind")
            Me.columnNo = MyBase.Columns("No")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnUserCode = MyBase.Columns("UserCode")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnMarkz = MyBase.Columns("Markz")
            Me.columnDateU = MyBase.Columns("DateU")
            Me.columnTimeU = MyBase.Columns("TimeU")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRadif = New Global.System.Data.DataColumn("Radif", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadif)
            Me.columnKind = New Global.System.Data.DataColumn("Kind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKind)
            Me.columnNo = New Global.System.Data.DataColumn("No", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnUserCode = New Global.System.Data.DataColumn("UserCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserCode)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnMarkz = New Global.System.Data.DataColumn("Markz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarkz)
            Me.columnDateU = New Global.System.Data.DataColumn("DateU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateU)
            Me.columnTimeU = New Global.System.Data.DataColumn("TimeU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeU)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUserActionRow() As UserActionRow
            Return CType(Me.NewRow,UserActionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserActionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserActionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UserActionRowChangedEvent) Is Nothing) Then
                RaiseEvent UserActionRowChanged(Me, New UserActionRowChangeEvent(CType(e.Row,UserActionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UserActionRowChangingEvent) Is Nothing) Then
                RaiseEvent UserActionRowChanging(Me, New UserActionRowChangeEvent(CType(e.Row,UserActionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UserActionRowDeletedEvent) Is Nothing) Then
                RaiseEvent UserActionRowDeleted(Me, New UserActionRowChangeEvent(CType(e.Row,UserActionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UserActionRowDeletingEvent) Is Nothing) Then
                RaiseEvent UserActionRowDeleting(Me, New UserActionRowChangeEvent(CType(e.Row,UserActionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUserActionRow(ByVal row As UserActionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMain = New dsMain()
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
            attribute2.FixedValue = "UserActionDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RaasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRadif As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnRoz As Global.System.Data.DataColumn
        
        Private columnMab1 As Global.System.Data.DataColumn
        
        Private columnMab2 As Global.System.Data.DataColumn
        
        Private columnSum1 As Global.System.Data.DataColumn
        
        Private columnSum2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Raas"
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
        Public ReadOnly Property RadifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRadif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RozColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mab1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMab1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mab2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMab2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RaasRow
            Get
                Return CType(Me.Rows(index),RaasRow)
            End Get
        End Property
        
        Public Event RaasRowChanging As RaasRowChangeEventHandler
        
        Public Event RaasRowChanged As RaasRowChangeEventHandler
        
        Public Event RaasRowDeleting As RaasRowChangeEventHandler
        
        Public Event RaasRowDeleted As RaasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRaasRow(ByVal row As RaasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRaasRow(ByVal Radif As Integer, ByVal _Date As String, ByVal Roz As Integer, ByVal Mab1 As Double, ByVal Mab2 As Double, ByVal Sum1 As Double, ByVal Sum2 As Double) As RaasRow
            Dim rowRaasRow As RaasRow = CType(Me.NewRow,RaasRow)
            Dim columnValuesArray() As Object = New Object() {Radif, _Date, Roz, Mab1, Mab2, Sum1, Sum2}
            rowRaasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRaasRow)
            Return rowRaasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RaasDataTable = CType(MyBase.Clone,RaasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RaasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRadif = MyBase.Columns("Radif")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnRoz = MyBase.Columns("Roz")
            Me.columnMab1 = MyBase.Columns("Mab1")
            Me.columnMab2 = MyBase.Columns("Mab2")
            Me.columnSum1 = MyBase.Columns("Sum1")
            Me.columnSum2 = MyBase.Columns("Sum2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRadif = New Global.System.Data.DataColumn("Radif", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadif)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnRoz = New Global.System.Data.DataColumn("Roz", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoz)
            Me.columnMab1 = New Global.System.Data.DataColumn("Mab1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMab1)
            Me.columnMab2 = New Global.System.Data.DataColumn("Mab2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMab2)
            Me.columnSum1 = New Global.System.Data.DataColumn("Sum1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum1)
            Me.columnSum2 = New Global.System.Data.DataColumn("Sum2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRaasRow() As RaasRow
            Return CType(Me.NewRow,RaasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RaasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RaasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RaasRowChangedEvent) Is Nothing) Then
                RaiseEvent RaasRowChanged(Me, New RaasRowChangeEvent(CType(e.Row,RaasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RaasRowChangingEvent) Is Nothing) Then
                RaiseEvent RaasRowChanging(Me, New RaasRowChangeEvent(CType(e.Row,RaasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RaasRowDeletedEvent) Is Nothing) Then
                RaiseEvent RaasRowDeleted(Me, New RaasRowChangeEvent(CType(e.Row,RaasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RaasRowDeletingEvent) Is Nothing) Then
                RaiseEvent RaasRowDeleting(Me, New RaasRowChangeEvent(CType(e.Row,RaasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRaasRow(ByVal row As RaasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMain = New dsMain()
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
            attribute2.FixedValue = "RaasDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SearchInSanadsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSearchInSanads As SearchInSanadsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSearchInSanads = CType(Me.Table,SearchInSanadsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Radif() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSearchInSanads.RadifColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Radif' in table 'SearchInSanads' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchInSanads.RadifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kind() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchInSanads.KindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kind' in table 'SearchInSanads' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchInSanads.KindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSearchInSanads.NoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No' in table 'SearchInSanads' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchInSanads.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchInSanads.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'SearchInSanads' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchInSanads.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shrh() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchInSanads.ShrhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shrh' in table 'SearchInSanads' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchInSanads.ShrhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mab() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSearchInSanads.MabColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mab' in table 'SearchInSanads' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchInSanads.MabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRadifNull() As Boolean
            Return Me.IsNull(Me.tableSearchInSanads.RadifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRadifNull()
            Me(Me.tableSearchInSanads.RadifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKindNull() As Boolean
            Return Me.IsNull(Me.tableSearchInSanads.KindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKindNull()
            Me(Me.tableSearchInSanads.KindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableSearchInSanads.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableSearchInSanads.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableSearchInSanads.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableSearchInSanads.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShrhNull() As Boolean
            Return Me.IsNull(Me.tableSearchInSanads.ShrhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShrhNull()
            Me(Me.tableSearchInSanads.ShrhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabNull() As Boolean
            Return Me.IsNull(Me.tableSearchInSanads.MabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabNull()
            Me(Me.tableSearchInSanads.MabColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Prn_MsgRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrn_Msg As Prn_MsgDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrn_Msg = CType(Me.Table,Prn_MsgDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_Kind() As Byte
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_KindColumn),Byte)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_KindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_UserKind() As Byte
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_UserKindColumn),Byte)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_UserKindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_Name' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_up_txt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_up_txtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_up_txt' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_up_txtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_dn_txt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_dn_txtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_dn_txt' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_dn_txtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_up_yes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_up_yesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_up_yes' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_up_yesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_dn_yes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_dn_yesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_dn_yes' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_dn_yesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_up_All() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_up_AllColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_up_All' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_up_AllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_up_F() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_up_FColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_up_F' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_up_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_dn_All() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_dn_AllColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_dn_All' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_dn_AllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_dn_L() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_dn_LColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_dn_L' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_dn_LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_Title() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_TitleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_Title' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_Big() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_BigColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_Big' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_BigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_First() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_FirstColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_First' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_FirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_Page() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_PageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_Page' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_PageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_Line() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_LineColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_Line' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_LineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_F1() As Boolean
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_F1Column),Boolean)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_F1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_F2() As Boolean
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_F2Column),Boolean)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_F2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_F3() As Boolean
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_F3Column),Boolean)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_F3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_F4() As Boolean
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_F4Column),Boolean)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_F4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_F5() As Boolean
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_F5Column),Boolean)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_F5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_F6() As Boolean
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_F6Column),Boolean)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_F6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_F7() As Boolean
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_F7Column),Boolean)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_F7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_F8() As Boolean
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_F8Column),Boolean)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_F8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_F9() As Boolean
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_F9Column),Boolean)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_F9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_F10() As Boolean
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_F10Column),Boolean)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_F10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_F11() As Boolean
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_F11Column),Boolean)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_F11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_F12() As Boolean
            Get
                Return CType(Me(Me.tablePrn_Msg.PM_F12Column),Boolean)
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_F12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PM_F13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrn_Msg.PM_F13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM_F13' in table 'Prn_Msg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrn_Msg.PM_F13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_NameNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_NameNull()
            Me(Me.tablePrn_Msg.PM_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_up_txtNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_up_txtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_up_txtNull()
            Me(Me.tablePrn_Msg.PM_up_txtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_dn_txtNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_dn_txtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_dn_txtNull()
            Me(Me.tablePrn_Msg.PM_dn_txtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_up_yesNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_up_yesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_up_yesNull()
            Me(Me.tablePrn_Msg.PM_up_yesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_dn_yesNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_dn_yesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_dn_yesNull()
            Me(Me.tablePrn_Msg.PM_dn_yesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_up_AllNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_up_AllColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_up_AllNull()
            Me(Me.tablePrn_Msg.PM_up_AllColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_up_FNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_up_FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_up_FNull()
            Me(Me.tablePrn_Msg.PM_up_FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_dn_AllNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_dn_AllColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_dn_AllNull()
            Me(Me.tablePrn_Msg.PM_dn_AllColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_dn_LNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_dn_LColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_dn_LNull()
            Me(Me.tablePrn_Msg.PM_dn_LColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_TitleNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_TitleNull()
            Me(Me.tablePrn_Msg.PM_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_BigNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_BigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_BigNull()
            Me(Me.tablePrn_Msg.PM_BigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_FirstNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_FirstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_FirstNull()
            Me(Me.tablePrn_Msg.PM_FirstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_PageNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_PageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_PageNull()
            Me(Me.tablePrn_Msg.PM_PageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_LineNull() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_LineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_LineNull()
            Me(Me.tablePrn_Msg.PM_LineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPM_F13Null() As Boolean
            Return Me.IsNull(Me.tablePrn_Msg.PM_F13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPM_F13Null()
            Me(Me.tablePrn_Msg.PM_F13Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UserActionRow
        Inherits Global.System.Data.DataRow
        
        Private tableUserAction As UserActionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserAction = CType(Me.Table,UserActionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Radif() As Long
            Get
                Try 
                    Return CType(Me(Me.tableUserAction.RadifColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Radif' in table 'UserAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserAction.RadifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kind() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserAction.KindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kind' in table 'UserAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserAction.KindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As Double
            Get
                Try 
                    Return CType(Me(Me.tableUserAction.NoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No' in table 'UserAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserAction.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserAction.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'UserAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserAction.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUserAction.UserCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserCode' in table 'UserAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserAction.UserCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserAction.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'UserAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserAction.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Markz() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserAction.MarkzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Markz' in table 'UserAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserAction.MarkzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateU() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserAction.DateUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateU' in table 'UserAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserAction.DateUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeU() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserAction.TimeUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeU' in table 'UserAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserAction.TimeUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRadifNull() As Boolean
            Return Me.IsNull(Me.tableUserAction.RadifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRadifNull()
            Me(Me.tableUserAction.RadifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKindNull() As Boolean
            Return Me.IsNull(Me.tableUserAction.KindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKindNull()
            Me(Me.tableUserAction.KindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableUserAction.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableUserAction.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableUserAction.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableUserAction.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserCodeNull() As Boolean
            Return Me.IsNull(Me.tableUserAction.UserCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserCodeNull()
            Me(Me.tableUserAction.UserCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableUserAction.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tableUserAction.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarkzNull() As Boolean
            Return Me.IsNull(Me.tableUserAction.MarkzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarkzNull()
            Me(Me.tableUserAction.MarkzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateUNull() As Boolean
            Return Me.IsNull(Me.tableUserAction.DateUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateUNull()
            Me(Me.tableUserAction.DateUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeUNull() As Boolean
            Return Me.IsNull(Me.tableUserAction.TimeUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeUNull()
            Me(Me.tableUserAction.TimeUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RaasRow
        Inherits Global.System.Data.DataRow
        
        Private tableRaas As RaasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRaas = CType(Me.Table,RaasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Radif() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRaas.RadifColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Radif' in table 'Raas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaas.RadifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaas.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'Raas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaas.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Roz() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRaas.RozColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Roz' in table 'Raas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaas.RozColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mab1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRaas.Mab1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mab1' in table 'Raas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaas.Mab1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mab2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRaas.Mab2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mab2' in table 'Raas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaas.Mab2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sum1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRaas.Sum1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sum1' in table 'Raas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaas.Sum1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sum2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRaas.Sum2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sum2' in table 'Raas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaas.Sum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRadifNull() As Boolean
            Return Me.IsNull(Me.tableRaas.RadifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRadifNull()
            Me(Me.tableRaas.RadifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableRaas.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableRaas.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRozNull() As Boolean
            Return Me.IsNull(Me.tableRaas.RozColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRozNull()
            Me(Me.tableRaas.RozColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMab1Null() As Boolean
            Return Me.IsNull(Me.tableRaas.Mab1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMab1Null()
            Me(Me.tableRaas.Mab1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMab2Null() As Boolean
            Return Me.IsNull(Me.tableRaas.Mab2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMab2Null()
            Me(Me.tableRaas.Mab2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSum1Null() As Boolean
            Return Me.IsNull(Me.tableRaas.Sum1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSum1Null()
            Me(Me.tableRaas.Sum1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSum2Null() As Boolean
            Return Me.IsNull(Me.tableRaas.Sum2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSum2Null()
            Me(Me.tableRaas.Sum2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SearchInSanadsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SearchInSanadsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SearchInSanadsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SearchInSanadsRow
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
    Public Class Prn_MsgRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Prn_MsgRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Prn_MsgRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Prn_MsgRow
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
    Public Class UserActionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As UserActionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UserActionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UserActionRow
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
    Public Class RaasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RaasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RaasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RaasRow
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
