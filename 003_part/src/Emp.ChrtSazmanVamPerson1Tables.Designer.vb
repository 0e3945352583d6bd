Partial Public Class Emp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblChrtSazmanDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblChrtSazman"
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
        Public ReadOnly Property Mar_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMar_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mar_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMar_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vah_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVah_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vah_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVah_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_FullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tak_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTak_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mah_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMah_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mad_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMad_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Es_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_DateEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_DateE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblChrtSazmanRow
            Get
                Return CType(Me.Rows(index),tblChrtSazmanRow)
            End Get
        End Property
        
        Public Event tblChrtSazmanRowChanging As tblChrtSazmanRowChangeEventHandler
        
        Public Event tblChrtSazmanRowChanged As tblChrtSazmanRowChangeEventHandler
        
        Public Event tblChrtSazmanRowDeleting As tblChrtSazmanRowChangeEventHandler
        
        Public Event tblChrtSazmanRowDeleted As tblChrtSazmanRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblChrtSazmanRow(ByVal row As tblChrtSazmanRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblChrtSazmanRow( _
                    ByVal Mar_Code As Integer,  _
                    ByVal Mar_Name As String,  _
                    ByVal Vah_Code As Integer,  _
                    ByVal Vah_Name As String,  _
                    ByVal Pos_Code As Integer,  _
                    ByVal Pos_Name As String,  _
                    ByVal P_Code As Long,  _
                    ByVal P_FullName As String,  _
                    ByVal Tak_Name As String,  _
                    ByVal Mah_Name As String,  _
                    ByVal Mad_Name As String,  _
                    ByVal Es_Name As String,  _
                    ByVal P_DateE As String) As tblChrtSazmanRow
            Dim rowtblChrtSazmanRow As tblChrtSazmanRow = CType(Me.NewRow,tblChrtSazmanRow)
            Dim columnValuesArray() As Object = New Object() {Mar_Code, Mar_Name, Vah_Code, Vah_Name, Pos_Code, Pos_Name, P_Code, P_FullName, Tak_Name, Mah_Name, Mad_Name, Es_Name, P_DateE}
            rowtblChrtSazmanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblChrtSazmanRow)
            Return rowtblChrtSazmanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblChrtSazmanDataTable = CType(MyBase.Clone,tblChrtSazmanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblChrtSazmanDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMar_Code = MyBase.Columns("Mar_Code")
            Me.columnMar_Name = MyBase.Columns("Mar_Name")
            Me.columnVah_Code = MyBase.Columns("Vah_Code")
            Me.columnVah_Name = MyBase.Columns("Vah_Name")
            Me.columnPos_Code = MyBase.Columns("Pos_Code")
            Me.columnPos_Name = MyBase.Columns("Pos_Name")
            Me.columnP_Code = MyBase.Columns("P_Code")
            Me.columnP_FullName = MyBase.Columns("P_FullName")
            Me.columnTak_Name = MyBase.Columns("Tak_Name")
            Me.columnMah_Name = MyBase.Columns("Mah_Name")
            Me.columnMad_Name = MyBase.Columns("Mad_Name")
            Me.columnEs_Name = MyBase.Columns("Es_Name")
            Me.columnP_DateE = MyBase.Columns("P_DateE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMar_Code = New Global.System.Data.DataColumn("Mar_Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMar_Code)
            Me.columnMar_Name = New Global.System.Data.DataColumn("Mar_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMar_Name)
            Me.columnVah_Code = New Global.System.Data.DataColumn("Vah_Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVah_Code)
            Me.columnVah_Name = New Global.System.Data.DataColumn("Vah_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVah_Name)
            Me.columnPos_Code = New Global.System.Data.DataColumn("Pos_Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_Code)
            Me.columnPos_Name = New Global.System.Data.DataColumn("Pos_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_Name)
            Me.columnP_Code = New Global.System.Data.DataColumn("P_Code", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Code)
            Me.columnP_FullName = New Global.System.Data.DataColumn("P_FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_FullName)
            Me.columnTak_Name = New Global.System.Data.DataColumn("Tak_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTak_Name)
            Me.columnMah_Name = New Global.System.Data.DataColumn("Mah_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMah_Name)
            Me.columnMad_Name = New Global.System.Data.DataColumn("Mad_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMad_Name)
            Me.columnEs_Name = New Global.System.Data.DataColumn("Es_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Name)
            Me.columnP_DateE = New Global.System.Data.DataColumn("P_DateE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_DateE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblChrtSazmanRow() As tblChrtSazmanRow
            Return CType(Me.NewRow,tblChrtSazmanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblChrtSazmanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblChrtSazmanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblChrtSazmanRowChangedEvent) Is Nothing) Then
                RaiseEvent tblChrtSazmanRowChanged(Me, New tblChrtSazmanRowChangeEvent(CType(e.Row,tblChrtSazmanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblChrtSazmanRowChangingEvent) Is Nothing) Then
                RaiseEvent tblChrtSazmanRowChanging(Me, New tblChrtSazmanRowChangeEvent(CType(e.Row,tblChrtSazmanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblChrtSazmanRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblChrtSazmanRowDeleted(Me, New tblChrtSazmanRowChangeEvent(CType(e.Row,tblChrtSazmanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblChrtSazmanRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblChrtSazmanRowDeleting(Me, New tblChrtSazmanRowChangeEvent(CType(e.Row,tblChrtSazmanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblChrtSazmanRow(ByVal row As tblChrtSazmanRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Emp = New Emp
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
            attribute2.FixedValue = "tblChrtSazmanDataTable"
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
        
        Private Sub tblChrtSazmanDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblVamPerson1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVah_Name As Global.System.Data.DataColumn
        
        Private columnP_Code As Global.System.Data.DataColumn
        
        Private columnPName As Global.System.Data.DataColumn
        
        Private columnVam1_Date As Global.System.Data.DataColumn
        
        Private columnVam1_MabKol As Global.System.Data.DataColumn
        
        Private columnVam1_No As Global.System.Data.DataColumn
        
        Private columnTdadPardakht As Global.System.Data.DataColumn
        
        Private columnPardakht As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVamPerson1"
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
        Public ReadOnly Property Vah_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVah_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vam1_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVam1_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vam1_MabKolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVam1_MabKol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vam1_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVam1_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TdadPardakhtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTdadPardakht
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PardakhtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPardakht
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblVamPerson1Row
            Get
                Return CType(Me.Rows(index),tblVamPerson1Row)
            End Get
        End Property
        
        Public Event tblVamPerson1RowChanging As tblVamPerson1RowChangeEventHandler
        
        Public Event tblVamPerson1RowChanged As tblVamPerson1RowChangeEventHandler
        
        Public Event tblVamPerson1RowDeleting As tblVamPerson1RowChangeEventHandler
        
        Public Event tblVamPerson1RowDeleted As tblVamPerson1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblVamPerson1Row(ByVal row As tblVamPerson1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblVamPerson1Row(ByVal Vah_Name As String, ByVal P_Code As Integer, ByVal PName As String, ByVal Vam1_Date As String, ByVal Vam1_MabKol As Long, ByVal Vam1_No As Integer, ByVal TdadPardakht As Integer, ByVal Pardakht As Long) As tblVamPerson1Row
            Dim rowtblVamPerson1Row As tblVamPerson1Row = CType(Me.NewRow,tblVamPerson1Row)
            Dim columnValuesArray() As Object = New Object() {Vah_Name, P_Code, PName, Vam1_Date, Vam1_MabKol, Vam1_No, TdadPardakht, Pardakht}
            rowtblVamPerson1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblVamPerson1Row)
            Return rowtblVamPerson1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblVamPerson1DataTable = CType(MyBase.Clone,tblVamPerson1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblVamPerson1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVah_Name = MyBase.Columns("Vah_Name")
            Me.columnP_Code = MyBase.Columns("P_Code")
            Me.columnPName = MyBase.Columns("PName")
            Me.columnVam1_Date = MyBase.Columns("Vam1_Date")
            Me.columnVam1_MabKol = MyBase.Columns("Vam1_MabKol")
            Me.columnVam1_No = MyBase.Columns("Vam1_No")
            Me.columnTdadPardakht = MyBase.Columns("TdadPardakht")
            Me.columnPardakht = MyBase.Columns("Pardakht")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVah_Name = New Global.System.Data.DataColumn("Vah_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVah_Name)
            Me.columnP_Code = New Global.System.Data.DataColumn("P_Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Code)
            Me.columnPName = New Global.System.Data.DataColumn("PName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPName)
            Me.columnVam1_Date = New Global.System.Data.DataColumn("Vam1_Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVam1_Date)
            Me.columnVam1_MabKol = New Global.System.Data.DataColumn("Vam1_MabKol", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVam1_MabKol)
            Me.columnVam1_No = New Global.System.Data.DataColumn("Vam1_No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVam1_No)
            Me.columnTdadPardakht = New Global.System.Data.DataColumn("TdadPardakht", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTdadPardakht)
            Me.columnPardakht = New Global.System.Data.DataColumn("Pardakht", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPardakht)
            Me.columnVah_Name.Caption = "نام واحد"
            Me.columnP_Code.Caption = "کد پرسنلی"
            Me.columnPName.Caption = "نام خانوادگی و نام"
            Me.columnVam1_Date.Caption = "دریافت وام"
            Me.columnVam1_MabKol.Caption = "مبلغ وام"
            Me.columnVam1_No.Caption = "تعداد اقساط"
            Me.columnTdadPardakht.Caption = "تعداد قسط پرداخت شده"
            Me.columnPardakht.Caption = "مبلغ پرداخت شده"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblVamPerson1Row() As tblVamPerson1Row
            Return CType(Me.NewRow,tblVamPerson1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblVamPerson1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVamPerson1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblVamPerson1RowChangedEvent) Is Nothing) Then
                RaiseEvent tblVamPerson1RowChanged(Me, New tblVamPerson1RowChangeEvent(CType(e.Row,tblVamPerson1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblVamPerson1RowChangingEvent) Is Nothing) Then
                RaiseEvent tblVamPerson1RowChanging(Me, New tblVamPerson1RowChangeEvent(CType(e.Row,tblVamPerson1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblVamPerson1RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblVamPerson1RowDeleted(Me, New tblVamPerson1RowChangeEvent(CType(e.Row,tblVamPerson1Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
