Option Strict Off
Option Explicit On

Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHghMaliBimeHghHesabdaryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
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
            attribute2.FixedValue = "tblHghMaliBimeHghHesabdaryDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblHghKarkd2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncolDate As Global.System.Data.DataColumn
        
        Private columncolStart1 As Global.System.Data.DataColumn
        
        Private columncolEnd1 As Global.System.Data.DataColumn
        
        Private columncolModat1 As Global.System.Data.DataColumn
        
        Private columncolStart2 As Global.System.Data.DataColumn
        
        Private columncolEnd2 As Global.System.Data.DataColumn
        
        Private columncolModat2 As Global.System.Data.DataColumn
        
        Private columncolDate2 As Global.System.Data.DataColumn
        
        Private columncolStart1_2 As Global.System.Data.DataColumn
        
        Private columncolEnd1_2 As Global.System.Data.DataColumn
        
        Private columncolModat1_2 As Global.System.Data.DataColumn
        
        Private columncolStart2_2 As Global.System.Data.DataColumn
        
        Private columncolEnd2_2 As Global.System.Data.DataColumn
        
        Private columncolModat2_2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHghKarkd2"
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
        Public ReadOnly Property colDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colStart1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolStart1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colEnd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolEnd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colModat1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolModat1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colStart2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolStart2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colEnd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolEnd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colModat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolModat2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colStart1_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolStart1_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colEnd1_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolEnd1_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colModat1_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolModat1_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colStart2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolStart2_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colEnd2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolEnd2_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colModat2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolModat2_2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHghKarkd2Row
            Get
                Return CType(Me.Rows(index),tblHghKarkd2Row)
            End Get
        End Property
        
        Public Event tblHghKarkd2RowChanging As tblHghKarkd2RowChangeEventHandler
        
        Public Event tblHghKarkd2RowChanged As tblHghKarkd2RowChangeEventHandler
        
        Public Event tblHghKarkd2RowDeleting As tblHghKarkd2RowChangeEventHandler
        
        Public Event tblHghKarkd2RowDeleted As tblHghKarkd2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblHghKarkd2Row(ByVal row As tblHghKarkd2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblHghKarkd2Row( _
                    ByVal colDate As String,  _
                    ByVal colStart1 As String,  _
                    ByVal colEnd1 As String,  _
                    ByVal colModat1 As String,  _
                    ByVal colStart2 As String,  _
                    ByVal colEnd2 As String,  _
                    ByVal colModat2 As String,  _
                    ByVal colDate2 As String,  _
                    ByVal colStart1_2 As String,  _
                    ByVal colEnd1_2 As String,  _
                    ByVal colModat1_2 As String,  _
                    ByVal colStart2_2 As String,  _
                    ByVal colEnd2_2 As String,  _
                    ByVal colModat2_2 As String) As tblHghKarkd2Row
            Dim rowtblHghKarkd2Row As tblHghKarkd2Row = CType(Me.NewRow,tblHghKarkd2Row)
            Dim columnValuesArray() As Object = New Object() {colDate, colStart1, colEnd1, colModat1, colStart2, colEnd2, colModat2, colDate2, colStart1_2, colEnd1_2, colModat1_2, colStart2_2, colEnd2_2, colModat2_2}
            rowtblHghKarkd2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblHghKarkd2Row)
            Return rowtblHghKarkd2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblHghKarkd2DataTable = CType(MyBase.Clone,tblHghKarkd2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblHghKarkd2DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncolDate = MyBase.Columns("colDate")
            Me.columncolStart1 = MyBase.Columns("colStart1")
            Me.columncolEnd1 = MyBase.Columns("colEnd1")
            Me.columncolModat1 = MyBase.Columns("colModat1")
            Me.columncolStart2 = MyBase.Columns("colStart2")
            Me.columncolEnd2 = MyBase.Columns("colEnd2")
            Me.columncolModat2 = MyBase.Columns("colModat2")
            Me.columncolDate2 = MyBase.Columns("colDate2")
            Me.columncolStart1_2 = MyBase.Columns("colStart1_2")
            Me.columncolEnd1_2 = MyBase.Columns("colEnd1_2")
            Me.columncolModat1_2 = MyBase.Columns("colModat1_2")
            Me.columncolStart2_2 = MyBase.Columns("colStart2_2")
            Me.columncolEnd2_2 = MyBase.Columns("colEnd2_2")
            Me.columncolModat2_2 = MyBase.Columns("colModat2_2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncolDate = New Global.System.Data.DataColumn("colDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolDate)
            Me.columncolStart1 = New Global.System.Data.DataColumn("colStart1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolStart1)
            Me.columncolEnd1 = New Global.System.Data.DataColumn("colEnd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolEnd1)
            Me.columncolModat1 = New Global.System.Data.DataColumn("colModat1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolModat1)
            Me.columncolStart2 = New Global.System.Data.DataColumn("colStart2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolStart2)
            Me.columncolEnd2 = New Global.System.Data.DataColumn("colEnd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolEnd2)
            Me.columncolModat2 = New Global.System.Data.DataColumn("colModat2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolModat2)
            Me.columncolDate2 = New Global.System.Data.DataColumn("colDate2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolDate2)
            Me.columncolStart1_2 = New Global.System.Data.DataColumn("colStart1_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolStart1_2)
            Me.columncolEnd1_2 = New Global.System.Data.DataColumn("colEnd1_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolEnd1_2)
            Me.columncolModat1_2 = New Global.System.Data.DataColumn("colModat1_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolModat1_2)
            Me.columncolStart2_2 = New Global.System.Data.DataColumn("colStart2_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolStart2_2)
            Me.columncolEnd2_2 = New Global.System.Data.DataColumn("colEnd2_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolEnd2_2)
            Me.columncolModat2_2 = New Global.System.Data.DataColumn("colModat2_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolModat2_2)
            Me.columncolDate.Caption = "colMab"
            Me.columncolStart1.Caption = "Darsad"
            Me.columncolEnd1.Caption = "colMrkz"
            Me.columncolModat1.Caption = "colCode"
            Me.columncolStart2.Caption = "colHsb"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblHghKarkd2Row() As tblHghKarkd2Row
            Return CType(Me.NewRow,tblHghKarkd2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblHghKarkd2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHghKarkd2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblHghKarkd2RowChangedEvent) Is Nothing) Then
                RaiseEvent tblHghKarkd2RowChanged(Me, New tblHghKarkd2RowChangeEvent(CType(e.Row,tblHghKarkd2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblHghKarkd2RowChangingEvent) Is Nothing) Then
                RaiseEvent tblHghKarkd2RowChanging(Me, New tblHghKarkd2RowChangeEvent(CType(e.Row,tblHghKarkd2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblHghKarkd2RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblHghKarkd2RowDeleted(Me, New tblHghKarkd2RowChangeEvent(CType(e.Row,tblHghKarkd2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblHghKarkd2RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblHghKarkd2RowDeleting(Me, New tblHghKarkd2RowChangeEvent(CType(e.Row,tblHghKarkd2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblHghKarkd2Row(ByVal row As tblHghKarkd2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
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
            attribute2.FixedValue = "tblHghKarkd2DataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblHghKarkd2HdrDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVah_Name As Global.System.Data.DataColumn
        
        Private columnMar_Name As Global.System.Data.DataColumn
        
        Private columnK_Msd1 As Global.System.Data.DataColumn
        
        Private columnK_Msd2 As Global.System.Data.DataColumn
        
        Private columnK_Msd3 As Global.System.Data.DataColumn
        
        Private columnK_Msd4 As Global.System.Data.DataColumn
        
        Private columnK_Date1 As Global.System.Data.DataColumn
        
        Private columnK_Date2 As Global.System.Data.DataColumn
        
        Private columnK_Date3 As Global.System.Data.DataColumn
        
        Private columnK_Date4 As Global.System.Data.DataColumn
        
        Private columnk_Name As Global.System.Data.DataColumn
        
        Private columnK_Code As Global.System.Data.DataColumn
        
        Private columnK_Karkrd As Global.System.Data.DataColumn
        
        Private columnK_EzafKar As Global.System.Data.DataColumn
        
        Private columnK_ShabKar As Global.System.Data.DataColumn
        
        Private columnK_NobatKar1 As Global.System.Data.DataColumn
        
        Private columnK_NobatKar2 As Global.System.Data.DataColumn
        
        Private columnK_NobatKar3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHghKarkd2Hdr"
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
        Public ReadOnly Property Mar_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMar_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_Msd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Msd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_Msd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Msd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_Msd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Msd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_Msd4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Msd4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_Date1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Date1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_Date2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Date2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_Date3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Date3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_Date4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Date4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property k_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_KarkrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Karkrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_EzafKarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_EzafKar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_ShabKarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_ShabKar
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHghKarkd2HdrRow
            Get
                Return CType(Me.Rows(index),tblHghKarkd2HdrRow)
            End Get
        End Property
        
        Public Event tblHghKarkd2HdrRowChanging As tblHghKarkd2HdrRowChangeEventHandler
        
    End Class
    
End Class
