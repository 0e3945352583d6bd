Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHghEmpDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHghEmpRow
            Get
                Return CType(Me.Rows(index),tblHghEmpRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblHghEmpRow(ByVal row As tblHghEmpRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblHghEmpRow( _
                    ByVal colVahed As String,  _
                    ByVal colCode As Long,  _
                    ByVal colName As String,  _
                    ByVal colID As String,  _
                    ByVal colKind As String,  _
                    ByVal colDate As String,  _
                    ByVal colTahol As String,  _
                    ByVal colAdress As String,  _
                    ByVal colMrkz As String,  _
                    ByVal colBime As Long,  _
                    ByVal colIdKar As Long,  _
                    ByVal colDateEl As String,  _
                    ByVal colDateT As String,  _
                    ByVal colFather As String,  _
                    ByVal colMadrak As String,  _
                    ByVal colNumT As Long,  _
                    ByVal colPost As String) As tblHghEmpRow
            Dim rowtblHghEmpRow As tblHghEmpRow = CType(Me.NewRow,tblHghEmpRow)
            Dim columnValuesArray() As Object = New Object() {colVahed, colCode, colName, colID, colKind, colDate, colTahol, colAdress, colMrkz, colBime, colIdKar, colDateEl, colDateT, colFather, colMadrak, colNumT, colPost}
            rowtblHghEmpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblHghEmpRow)
            Return rowtblHghEmpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblHghEmpDataTable = CType(MyBase.Clone,tblHghEmpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblHghEmpDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncolVahed = MyBase.Columns("colVahed")
            Me.columncolCode = MyBase.Columns("colCode")
            Me.columncolName = MyBase.Columns("colName")
            Me.columncolID = MyBase.Columns("colID")
            Me.columncolKind = MyBase.Columns("colKind")
            Me.columncolDate = MyBase.Columns("colDate")
            Me.columncolTahol = MyBase.Columns("colTahol")
            Me.columncolAdress = MyBase.Columns("colAdress")
            Me.columncolMrkz = MyBase.Columns("colMrkz")
            Me.columncolBime = MyBase.Columns("colBime")
            Me.columncolIdKar = MyBase.Columns("colIdKar")
            Me.columncolDateEl = MyBase.Columns("colDateEl")
            Me.columncolDateT = MyBase.Columns("colDateT")
            Me.columncolFather = MyBase.Columns("colFather")
            Me.columncolMadrak = MyBase.Columns("colMadrak")
            Me.columncolNumT = MyBase.Columns("colNumT")
            Me.columncolPost = MyBase.Columns("colPost")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncolVahed = New Global.System.Data.DataColumn("colVahed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolVahed)
            Me.columncolCode = New Global.System.Data.DataColumn("colCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolCode)
            Me.columncolName = New Global.System.Data.DataColumn("colName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolName)
            Me.columncolID = New Global.System.Data.DataColumn("colID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolID)
            Me.columncolKind = New Global.System.Data.DataColumn("colKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolKind)
            Me.columncolDate = New Global.System.Data.DataColumn("colDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolDate)
            Me.columncolTahol = New Global.System.Data.DataColumn("colTahol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolTahol)
            Me.columncolAdress = New Global.System.Data.DataColumn("colAdress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolAdress)
            Me.columncolMrkz = New Global.System.Data.DataColumn("colMrkz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolMrkz)
            Me.columncolBime = New Global.System.Data.DataColumn("colBime", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolBime)
            Me.columncolIdKar = New Global.System.Data.DataColumn("colIdKar", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolIdKar)
            Me.columncolDateEl = New Global.System.Data.DataColumn("colDateEl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolDateEl)
            Me.columncolDateT = New Global.System.Data.DataColumn("colDateT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolDateT)
            Me.columncolFather = New Global.System.Data.DataColumn("colFather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolFather)
            Me.columncolMadrak = New Global.System.Data.DataColumn("colMadrak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolMadrak)
            Me.columncolNumT = New Global.System.Data.DataColumn("colNumT", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolNumT)
            Me.columncolPost = New Global.System.Data.DataColumn("colPost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolPost)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblHghEmpRow() As tblHghEmpRow
            Return CType(Me.NewRow,tblHghEmpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblHghEmpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHghEmpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblHghEmpRowChangedEvent) Is Nothing) Then
                RaiseEvent tblHghEmpRowChanged(Me, New tblHghEmpRowChangeEvent(CType(e.Row,tblHghEmpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblHghEmpRowChangingEvent) Is Nothing) Then
                RaiseEvent tblHghEmpRowChanging(Me, New tblHghEmpRowChangeEvent(CType(e.Row,tblHghEmpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblHghEmpRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblHghEmpRowDeleted(Me, New tblHghEmpRowChangeEvent(CType(e.Row,tblHghEmpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblHghEmpRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblHghEmpRowDeleting(Me, New tblHghEmpRowChangeEvent(CType(e.Row,tblHghEmpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblHghEmpRow(ByVal row As tblHghEmpRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsHghEmp = New DsHghEmp
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblHghEmpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class tblEmpMorkhasyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncolVahed As Global.System.Data.DataColumn
        
        Private columncolCode As Global.System.Data.DataColumn
        
        Private columncolName As Global.System.Data.DataColumn
        
        Private columncolKind As Global.System.Data.DataColumn
        
        Private columncolStDate As Global.System.Data.DataColumn
        
        Private columncolEndDate As Global.System.Data.DataColumn
        
        Private columncolEst As Global.System.Data.DataColumn
        
        Private columncolSharh As Global.System.Data.DataColumn
        
        Private columncolModat As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEmpMorkhasy"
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
        Public ReadOnly Property colKindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colStDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolStDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolEst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colSharhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolSharh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colModatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolModat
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEmpMorkhasyRow
            Get
                Return CType(Me.Rows(index),tblEmpMorkhasyRow)
            End Get
        End Property
        
        Public Event tblEmpMorkhasyRowChanging As tblEmpMorkhasyRowChangeEventHandler
        
        Public Event tblEmpMorkhasyRowChanged As tblEmpMorkhasyRowChangeEventHandler
        
        Public Event tblEmpMorkhasyRowDeleting As tblEmpMorkhasyRowChangeEventHandler
        
        Public Event tblEmpMorkhasyRowDeleted As tblEmpMorkhasyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblEmpMorkhasyRow(ByVal row As tblEmpMorkhasyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblEmpMorkhasyRow( _
                    ByVal colVahed As String,  _
                    ByVal colCode As Long,  _
                    ByVal colName As String,  _
                    ByVal colKind As String,  _
                    ByVal colStDate As String,  _
                    ByVal colEndDate As String,  _
                    ByVal colEst As String,  _
                    ByVal colSharh As String,  _
                    ByVal colModat As Long) As tblEmpMorkhasyRow
            Dim rowtblEmpMorkhasyRow As tblEmpMorkhasyRow = CType(Me.NewRow,tblEmpMorkhasyRow)
            Dim columnValuesArray() As Object = New Object() {colVahed, colCode, colName, colKind, colStDate, colEndDate, colEst, colSharh, colModat}
            rowtblEmpMorkhasyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblEmpMorkhasyRow)
            Return rowtblEmpMorkhasyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEmpMorkhasyDataTable = CType(MyBase.Clone,tblEmpMorkhasyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEmpMorkhasyDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncolVahed = MyBase.Columns("colVahed")
            Me.columncolCode = MyBase.Columns("colCode")
            Me.columncolName = MyBase.Columns("colName")
            Me.columncolKind = MyBase.Columns("colKind")
            Me.columncolStDate = MyBase.Columns("colStDate")
            Me.columncolEndDate = MyBase.Columns("colEndDate")
            Me.columncolEst = MyBase.Columns("colEst")
            Me.columncolSharh = MyBase.Columns("colSharh")
            Me.columncolModat = MyBase.Columns("colModat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncolVahed = New Global.System.Data.DataColumn("colVahed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolVahed)
            Me.columncolCode = New Global.System.Data.DataColumn("colCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolCode)
            Me.columncolName = New Global.System.Data.DataColumn("colName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolName)
            Me.columncolKind = New Global.System.Data.DataColumn("colKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolKind)
            Me.columncolStDate = New Global.System.Data.DataColumn("colStDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolStDate)
            Me.columncolEndDate = New Global.System.Data.DataColumn("colEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolEndDate)
            Me.columncolEst = New Global.System.Data.DataColumn("colEst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolEst)
            Me.columncolSharh = New Global.System.Data.DataColumn("colSharh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolSharh)
            Me.columncolModat = New Global.System.Data.DataColumn("colModat", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolModat)
            Me.columncolStDate.Caption = "colDate"
            Me.columncolEndDate.Caption = "colTahol"
            Me.columncolEst.Caption = "colAdress"
            Me.columncolSharh.Caption = "colMrkz"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblEmpMorkhasyRow() As tblEmpMorkhasyRow
            Return CType(Me.NewRow,tblEmpMorkhasyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEmpMorkhasyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEmpMorkhasyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblEmpMorkhasyRowChangedEvent) Is Nothing) Then
                RaiseEvent tblEmpMorkhasyRowChanged(Me, New tblEmpMorkhasyRowChangeEvent(CType(e.Row,tblEmpMorkhasyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblEmpMorkhasyRowChangingEvent) Is Nothing) Then
                RaiseEvent tblEmpMorkhasyRowChanging(Me, New tblEmpMorkhasyRowChangeEvent(CType(e.Row,tblEmpMorkhasyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblEmpMorkhasyRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblEmpMorkhasyRowDeleted(Me, New tblEmpMorkhasyRowChangeEvent(CType(e.Row,tblEmpMorkhasyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblEmpMorkhasyRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblEmpMorkhasyRowDeleting(Me, New tblEmpMorkhasyRowChangeEvent(CType(e.Row,tblEmpMorkhasyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblEmpMorkhasyRow(ByVal row As tblEmpMorkhasyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
