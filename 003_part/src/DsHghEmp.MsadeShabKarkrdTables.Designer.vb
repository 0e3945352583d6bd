Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEmpMorkhasyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsHghEmp = New DsHghEmp()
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
            attribute2.FixedValue = "tblEmpMorkhasyDataTable"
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
    Partial Public Class tblHghMsadeShabDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncolVhd As Global.System.Data.DataColumn
        
        Private columncolMrkz As Global.System.Data.DataColumn
        
        Private columncolName As Global.System.Data.DataColumn
        
        Private columncolMab As Global.System.Data.DataColumn
        
        Private columnDarsad As Global.System.Data.DataColumn
        
        Private columncolSharh As Global.System.Data.DataColumn
        
        Private columncolCode As Global.System.Data.DataColumn
        
        Private columncolHsb As Global.System.Data.DataColumn
        
        Private columnK_NobatKar1 As Global.System.Data.DataColumn
        
        Private columnK_NobatKar2 As Global.System.Data.DataColumn
        
        Private columnK_NobatKar3 As Global.System.Data.DataColumn
        
        Private columncolNum As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHghMsadeShab"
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
        Public ReadOnly Property colVhdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolVhd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colMrkzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolMrkz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colMabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolMab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarsadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarsad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colSharhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolSharh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colHsbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolHsb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_NobatKar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_NobatKar1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_NobatKar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_NobatKar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_NobatKar3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_NobatKar3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolNum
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHghMsadeShabRow
            Get
                Return CType(Me.Rows(index),tblHghMsadeShabRow)
            End Get
        End Property
        
        Public Event tblHghMsadeShabRowChanging As tblHghMsadeShabRowChangeEventHandler
        
        Public Event tblHghMsadeShabRowChanged As tblHghMsadeShabRowChangeEventHandler
        
        Public Event tblHghMsadeShabRowDeleting As tblHghMsadeShabRowChangeEventHandler
        
        Public Event tblHghMsadeShabRowDeleted As tblHghMsadeShabRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblHghMsadeShabRow(ByVal row As tblHghMsadeShabRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblHghMsadeShabRow(ByVal colVhd As String, ByVal colMrkz As String, ByVal colName As String, ByVal colMab As Double, ByVal Darsad As Integer, ByVal colSharh As String, ByVal colCode As Double, ByVal colHsb As String, ByVal K_NobatKar1 As Double, ByVal K_NobatKar2 As Double, ByVal K_NobatKar3 As Double, ByVal colNum As Double) As tblHghMsadeShabRow
            Dim rowtblHghMsadeShabRow As tblHghMsadeShabRow = CType(Me.NewRow,tblHghMsadeShabRow)
            Dim columnValuesArray() As Object = New Object() {colVhd, colMrkz, colName, colMab, Darsad, colSharh, colCode, colHsb, K_NobatKar1, K_NobatKar2, K_NobatKar3, colNum}
            rowtblHghMsadeShabRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblHghMsadeShabRow)
            Return rowtblHghMsadeShabRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblHghMsadeShabDataTable = CType(MyBase.Clone,tblHghMsadeShabDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblHghMsadeShabDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncolVhd = MyBase.Columns("colVhd")
            Me.columncolMrkz = MyBase.Columns("colMrkz")
            Me.columncolName = MyBase.Columns("colName")
            Me.columncolMab = MyBase.Columns("colMab")
            Me.columnDarsad = MyBase.Columns("Darsad")
            Me.columncolSharh = MyBase.Columns("colSharh")
            Me.columncolCode = MyBase.Columns("colCode")
            Me.columncolHsb = MyBase.Columns("colHsb")
            Me.columnK_NobatKar1 = MyBase.Columns("K_NobatKar1")
            Me.columnK_NobatKar2 = MyBase.Columns("K_NobatKar2")
            Me.columnK_NobatKar3 = MyBase.Columns("K_NobatKar3")
            Me.columncolNum = MyBase.Columns("colNum")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncolVhd = New Global.System.Data.DataColumn("colVhd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolVhd)
            Me.columncolMrkz = New Global.System.Data.DataColumn("colMrkz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolMrkz)
            Me.columncolName = New Global.System.Data.DataColumn("colName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolName)
            Me.columncolMab = New Global.System.Data.DataColumn("colMab", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolMab)
            Me.columnDarsad = New Global.System.Data.DataColumn("Darsad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDarsad)
            Me.columncolSharh = New Global.System.Data.DataColumn("colSharh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolSharh)
            Me.columncolCode = New Global.System.Data.DataColumn("colCode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolCode)
            Me.columncolHsb = New Global.System.Data.DataColumn("colHsb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolHsb)
            Me.columnK_NobatKar1 = New Global.System.Data.DataColumn("K_NobatKar1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_NobatKar1)
            Me.columnK_NobatKar2 = New Global.System.Data.DataColumn("K_NobatKar2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_NobatKar2)
            Me.columnK_NobatKar3 = New Global.System.Data.DataColumn("K_NobatKar3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_NobatKar3)
            Me.columncolNum = New Global.System.Data.DataColumn("colNum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolNum)
            Me.columncolVhd.Caption = "colVahed"
            Me.columncolSharh.Caption = "colMrkz"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblHghMsadeShabRow() As tblHghMsadeShabRow
            Return CType(Me.NewRow,tblHghMsadeShabRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblHghMsadeShabRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHghMsadeShabRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblHghMsadeShabRowChangedEvent) Is Nothing) Then
                RaiseEvent tblHghMsadeShabRowChanged(Me, New tblHghMsadeShabRowChangeEvent(CType(e.Row,tblHghMsadeShabRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblHghMsadeShabRowChangingEvent) Is Nothing) Then
                RaiseEvent tblHghMsadeShabRowChanging(Me, New tblHghMsadeShabRowChangeEvent(CType(e.Row,tblHghMsadeShabRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblHghMsadeShabRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblHghMsadeShabRowDeleted(Me, New tblHghMsadeShabRowChangeEvent(CType(e.Row,tblHghMsadeShabRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblHghMsadeShabRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblHghMsadeShabRowDeleting(Me, New tblHghMsadeShabRowChangeEvent(CType(e.Row,tblHghMsadeShabRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblHghMsadeShabRow(ByVal row As tblHghMsadeShabRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsHghEmp = New DsHghEmp()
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
            attribute2.FixedValue = "tblHghMsadeShabDataTable"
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
    Partial Public Class tblHghKarkrdDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncolVahed As Global.System.Data.DataColumn
        
        Private columncolCode As Global.System.Data.DataColumn
        
        Private columncolName As Global.System.Data.DataColumn
        
        Private columncolMrkz As Global.System.Data.DataColumn
        
        Private columncolKarkrd As Global.System.Data.DataColumn
        
        Private columncolEzaf As Global.System.Data.DataColumn
        
        Private columncolShab As Global.System.Data.DataColumn
        
        Private columncolNobat As Global.System.Data.DataColumn
        
        Private columncolSumMsd As Global.System.Data.DataColumn
        
        Private columncolDarsad As Global.System.Data.DataColumn
        
        Private columnP_Kart As Global.System.Data.DataColumn
        
        Private columncolMamoriat As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHghKarkrd"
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
        Public ReadOnly Property colMrkzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolMrkz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colKarkrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolKarkrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colEzafColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolEzaf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colShabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolShab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colNobatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolNobat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colSumMsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolSumMsd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colDarsadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolDarsad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_KartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Kart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colMamoriatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolMamoriat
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHghKarkrdRow
            Get
                Return CType(Me.Rows(index),tblHghKarkrdRow)
            End Get
        End Property
        
        Public Event tblHghKarkrdRowChanging As tblHghKarkrdRowChangeEventHandler
        
        Public Event tblHghKarkrdRowChanged As tblHghKarkrdRowChangeEventHandler
        
        Public Event tblHghKarkrdRowDeleting As tblHghKarkrdRowChangeEventHandler
        
        Public Event tblHghKarkrdRowDeleted As tblHghKarkrdRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblHghKarkrdRow(ByVal row As tblHghKarkrdRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblHghKarkrdRow(ByVal colVahed As String, ByVal colCode As Long, ByVal colName As String, ByVal colMrkz As String, ByVal colKarkrd As Long, ByVal colEzaf As Long, ByVal colShab As Long, ByVal colNobat As Long, ByVal colSumMsd As Double, ByVal colDarsad As Long, ByVal P_Kart As String, ByVal colMamoriat As Double) As tblHghKarkrdRow
            Dim rowtblHghKarkrdRow As tblHghKarkrdRow = CType(Me.NewRow,tblHghKarkrdRow)
            Dim columnValuesArray() As Object = New Object() {colVahed, colCode, colName, colMrkz, colKarkrd, colEzaf, colShab, colNobat, colSumMsd, colDarsad, P_Kart, colMamoriat}
            rowtblHghKarkrdRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblHghKarkrdRow)
            Return rowtblHghKarkrdRow
        End Function
        
    End Class
    
End Class
