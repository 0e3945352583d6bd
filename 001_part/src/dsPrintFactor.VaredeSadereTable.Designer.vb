Option Strict Off
Option Explicit On

Partial Public Class dsPrintFactor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblFactor2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblFactor2RowChangingEvent) Is Nothing) Then
                RaiseEvent tblFactor2RowChanging(Me, New tblFactor2RowChangeEvent(CType(e.Row,tblFactor2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblFactor2RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblFactor2RowDeleted(Me, New tblFactor2RowChangeEvent(CType(e.Row,tblFactor2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblFactor2RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblFactor2RowDeleting(Me, New tblFactor2RowChangeEvent(CType(e.Row,tblFactor2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblFactor2Row(ByVal row As tblFactor2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPrintFactor = New dsPrintFactor()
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
            attribute2.FixedValue = "tblFactor2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    <Global.System.Serializable()>  _
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _وارده_صادره_کالاDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _تاریخColumn As Global.System.Data.DataColumn
        
        Private _نوع_سندColumn As Global.System.Data.DataColumn
        
        Private _کد_کالاColumn As Global.System.Data.DataColumn
        
        Private _نام_کالاColumn As Global.System.Data.DataColumn
        
        Private _واحدColumn As Global.System.Data.DataColumn
        
        Private __شخص_انبارColumn As Global.System.Data.DataColumn
        
        Private _مقدارColumn As Global.System.Data.DataColumn
        
        Private _فیColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "وارده/صادره کالا"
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
        Public ReadOnly Property تاریخColumn() As Global.System.Data.DataColumn
            Get
                Return Me._تاریخColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property نوع_سندColumn() As Global.System.Data.DataColumn
            Get
                Return Me._نوع_سندColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property کد_کالاColumn() As Global.System.Data.DataColumn
            Get
                Return Me._کد_کالاColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property نام_کالاColumn() As Global.System.Data.DataColumn
            Get
                Return Me._نام_کالاColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property واحدColumn() As Global.System.Data.DataColumn
            Get
                Return Me._واحدColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _شخص_انبارColumn() As Global.System.Data.DataColumn
            Get
                Return Me.__شخص_انبارColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property مقدارColumn() As Global.System.Data.DataColumn
            Get
                Return Me._مقدارColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property فیColumn() As Global.System.Data.DataColumn
            Get
                Return Me._فیColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _وارده_صادره_کالاRow
            Get
                Return CType(Me.Rows(index),_وارده_صادره_کالاRow)
            End Get
        End Property
        
        Public Event _وارده_صادره_کالاRowChanging As _وارده_صادره_کالاRowChangeEventHandler
        
        Public Event _وارده_صادره_کالاRowChanged As _وارده_صادره_کالاRowChangeEventHandler
        
        Public Event _وارده_صادره_کالاRowDeleting As _وارده_صادره_کالاRowChangeEventHandler
        
        Public Event _وارده_صادره_کالاRowDeleted As _وارده_صادره_کالاRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add_وارده_صادره_کالاRow(ByVal row As _وارده_صادره_کالاRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add_وارده_صادره_کالاRow(ByVal تاریخ As String, ByVal نوع_سند As String, ByVal کد_کالا As Integer, ByVal نام_کالا As String, ByVal واحد As String, ByVal _شخص_انبار As String, ByVal مقدار As Decimal, ByVal فی As Long) As _وارده_صادره_کالاRow
            Dim _وارده_صادره_کالاRowInstance As _وارده_صادره_کالاRow = CType(Me.NewRow,_وارده_صادره_کالاRow)
            Dim columnValuesArray() As Object = New Object() {تاریخ, نوع_سند, کد_کالا, نام_کالا, واحد, _شخص_انبار, مقدار, فی}
            _وارده_صادره_کالاRowInstance.ItemArray = columnValuesArray
            Me.Rows.Add(_وارده_صادره_کالاRowInstance)
            Return _وارده_صادره_کالاRowInstance
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _وارده_صادره_کالاDataTable = CType(MyBase.Clone,_وارده_صادره_کالاDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _وارده_صادره_کالاDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._تاریخColumn = MyBase.Columns("تاریخ")
            Me._نوع_سندColumn = MyBase.Columns("نوع سند")
            Me._کد_کالاColumn = MyBase.Columns("کد کالا")
            Me._نام_کالاColumn = MyBase.Columns("نام کالا")
            Me._واحدColumn = MyBase.Columns("واحد")
            Me.__شخص_انبارColumn = MyBase.Columns("شخص/انبار")
            Me._مقدارColumn = MyBase.Columns("مقدار")
            Me._فیColumn = MyBase.Columns("فی")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._تاریخColumn = New Global.System.Data.DataColumn("تاریخ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._تاریخColumn)
            Me._نوع_سندColumn = New Global.System.Data.DataColumn("نوع سند", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._نوع_سندColumn.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "نوع_سند")
            Me._نوع_سندColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "نوع_سندColumn")
            Me._نوع_سندColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnنوع_سند")
            Me._نوع_سندColumn.ExtendedProperties.Add("Generator_UserColumnName", "نوع سند")
            MyBase.Columns.Add(Me._نوع_سندColumn)
            Me._کد_کالاColumn = New Global.System.Data.DataColumn("کد کالا", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._کد_کالاColumn.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "کد_کالا")
            Me._کد_کالاColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "کد_کالاColumn")
            Me._کد_کالاColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnکد_کالا")
            Me._کد_کالاColumn.ExtendedProperties.Add("Generator_UserColumnName", "کد کالا")
            MyBase.Columns.Add(Me._کد_کالاColumn)
            Me._نام_کالاColumn = New Global.System.Data.DataColumn("نام کالا", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._نام_کالاColumn.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "نام_کالا")
            Me._نام_کالاColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "نام_کالاColumn")
            Me._نام_کالاColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnنام_کالا")
            Me._نام_کالاColumn.ExtendedProperties.Add("Generator_UserColumnName", "نام کالا")
            MyBase.Columns.Add(Me._نام_کالاColumn)
            Me._واحدColumn = New Global.System.Data.DataColumn("واحد", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._واحدColumn)
            Me.__شخص_انبارColumn = New Global.System.Data.DataColumn("شخص/انبار", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.__شخص_انبارColumn.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_شخص_انبار")
            Me.__شخص_انبارColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_شخص_انبارColumn")
            Me.__شخص_انبارColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnشخص_انبار")
            Me.__شخص_انبارColumn.ExtendedProperties.Add("Generator_UserColumnName", "شخص/انبار")
            MyBase.Columns.Add(Me.__شخص_انبارColumn)
            Me._مقدارColumn = New Global.System.Data.DataColumn("مقدار", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._مقدارColumn)
            Me._فیColumn = New Global.System.Data.DataColumn("فی", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._فیColumn)
            Me.ExtendedProperties.Add("Generator_RowClassName", "_وارده_صادره_کالاRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "_وارده_صادره_کالاRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "_وارده_صادره_کالاRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "_وارده_صادره_کالاDataTable")
            Me.ExtendedProperties.Add("Generator_TablePropName", "_وارده_صادره_کالا")
            Me.ExtendedProperties.Add("Generator_TableVarName", "_tableوارده_صادره_کالا")
            Me.ExtendedProperties.Add("Generator_UserTableName", "وارده/صادره کالا")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New_وارده_صادره_کالاRow() As _وارده_صادره_کالاRow
            Return CType(Me.NewRow,_وارده_صادره_کالاRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _وارده_صادره_کالاRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_وارده_صادره_کالاRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._وارده_صادره_کالاRowChangedEvent) Is Nothing) Then
                RaiseEvent _وارده_صادره_کالاRowChanged(Me, New _وارده_صادره_کالاRowChangeEvent(CType(e.Row,_وارده_صادره_کالاRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._وارده_صادره_کالاRowChangingEvent) Is Nothing) Then
                RaiseEvent _وارده_صادره_کالاRowChanging(Me, New _وارده_صادره_کالاRowChangeEvent(CType(e.Row,_وارده_صادره_کالاRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._وارده_صادره_کالاRowDeletedEvent) Is Nothing) Then
                RaiseEvent _وارده_صادره_کالاRowDeleted(Me, New _وارده_صادره_کالاRowChangeEvent(CType(e.Row,_وارده_صادره_کالاRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._وارده_صادره_کالاRowDeletingEvent) Is Nothing) Then
                RaiseEvent _وارده_صادره_کالاRowDeleting(Me, New _وارده_صادره_کالاRowChangeEvent(CType(e.Row,_وارده_صادره_کالاRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove_وارده_صادره_کالاRow(ByVal row As _وارده_صادره_کالاRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPrintFactor = New dsPrintFactor()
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
            attribute2.FixedValue = "_وارده_صادره_کالاDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSefareshDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _S1_NoColumn As Global.System.Data.DataColumn
        
        Private _S1_DateColumn As Global.System.Data.DataColumn
        
        Private _S1_VahedColumn As Global.System.Data.DataColumn
        
        Private _K_CodeColumn As Global.System.Data.DataColumn
        
        Private _K_NameColumn As Global.System.Data.DataColumn
        
        Private _K_VahedColumn As Global.System.Data.DataColumn
        
        Private _MojodiColumn As Global.System.Data.DataColumn
        
        Private _S2_NumColumn As Global.System.Data.DataColumn
        
        Private _S2_DateRColumn As Global.System.Data.DataColumn
        
        Private _S2_ShrhColumn As Global.System.Data.DataColumn
        
        Private _LastKharidColumn As Global.System.Data.DataColumn
        
        Private _S2_DateEColumn As Global.System.Data.DataColumn
        
        Private _S2_Num2Column As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSefaresh"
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
        Public ReadOnly Property S1_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._S1_NoColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S1_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._S1_DateColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S1_VahedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._S1_VahedColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._K_CodeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._K_NameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_VahedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._K_VahedColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MojodiColumn() As Global.System.Data.DataColumn
            Get
                Return Me._MojodiColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S2_NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me._S2_NumColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S2_DateRColumn() As Global.System.Data.DataColumn
            Get
                Return Me._S2_DateRColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S2_ShrhColumn() As Global.System.Data.DataColumn
            Get
                Return Me._S2_ShrhColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastKharidColumn() As Global.System.Data.DataColumn
            Get
                Return Me._LastKharidColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S2_DateEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._S2_DateEColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S2_Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me._S2_Num2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSefareshRow
            Get
                Return CType(Me.Rows(index),tblSefareshRow)
            End Get
        End Property
        
        Public Event tblSefareshRowChanging As tblSefareshRowChangeEventHandler
        
    End Class
    
End Class
