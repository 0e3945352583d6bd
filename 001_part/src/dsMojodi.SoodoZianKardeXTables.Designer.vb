Option Strict Off
Option Explicit On

Partial Public Class dsMojodi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SoodoZianDataTable
        Inherits Global.System.Data.TypedTableBase(Of SoodoZianRow)
        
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
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumAvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumAvg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumRialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumRial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumForooshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumForoosh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarSadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarSad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_VahedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Vahed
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SoodoZianRow
            Get
                Return CType(Me.Rows(index),SoodoZianRow)
            End Get
        End Property
        
        Public Event SoodoZianRowChanging As SoodoZianRowChangeEventHandler
        
        Public Event SoodoZianRowChanged As SoodoZianRowChangeEventHandler
        
        Public Event SoodoZianRowDeleting As SoodoZianRowChangeEventHandler
        
        Public Event SoodoZianRowDeleted As SoodoZianRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSoodoZianRow(ByVal row As SoodoZianRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSoodoZianRow(ByVal Code As Integer, ByVal Name As String, ByVal SumAvg As Long, ByVal SumRial As Long, ByVal NumForoosh As Long, ByVal Sood As Long, ByVal DarSad As Single, ByVal K_Vahed As String) As SoodoZianRow
            Dim rowSoodoZianRow As SoodoZianRow = CType(Me.NewRow,SoodoZianRow)
            Dim columnValuesArray() As Object = New Object() {Code, Name, SumAvg, SumRial, NumForoosh, Sood, DarSad, K_Vahed}
            rowSoodoZianRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSoodoZianRow)
            Return rowSoodoZianRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SoodoZianDataTable = CType(MyBase.Clone,SoodoZianDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SoodoZianDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSumAvg = MyBase.Columns("SumAvg")
            Me.columnSumRial = MyBase.Columns("SumRial")
            Me.columnNumForoosh = MyBase.Columns("NumForoosh")
            Me.columnSood = MyBase.Columns("Sood")
            Me.columnDarSad = MyBase.Columns("DarSad")
            Me.columnK_Vahed = MyBase.Columns("K_Vahed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSumAvg = New Global.System.Data.DataColumn("SumAvg", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumAvg)
            Me.columnSumRial = New Global.System.Data.DataColumn("SumRial", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumRial)
            Me.columnNumForoosh = New Global.System.Data.DataColumn("NumForoosh", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumForoosh)
            Me.columnSood = New Global.System.Data.DataColumn("Sood", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSood)
            Me.columnDarSad = New Global.System.Data.DataColumn("DarSad", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDarSad)
            Me.columnK_Vahed = New Global.System.Data.DataColumn("K_Vahed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Vahed)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSoodoZianRow() As SoodoZianRow
            Return CType(Me.NewRow,SoodoZianRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SoodoZianRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SoodoZianRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SoodoZianRowChangedEvent) Is Nothing) Then
                RaiseEvent SoodoZianRowChanged(Me, New SoodoZianRowChangeEvent(CType(e.Row,SoodoZianRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SoodoZianRowChangingEvent) Is Nothing) Then
                RaiseEvent SoodoZianRowChanging(Me, New SoodoZianRowChangeEvent(CType(e.Row,SoodoZianRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SoodoZianRowDeletedEvent) Is Nothing) Then
                RaiseEvent SoodoZianRowDeleted(Me, New SoodoZianRowChangeEvent(CType(e.Row,SoodoZianRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SoodoZianRowDeletingEvent) Is Nothing) Then
                RaiseEvent SoodoZianRowDeleting(Me, New SoodoZianRowChangeEvent(CType(e.Row,SoodoZianRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSoodoZianRow(ByVal row As SoodoZianRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMojodi = New dsMojodi()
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
            attribute2.FixedValue = "SoodoZianDataTable"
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
    Partial Public Class KardeXDataTable
        Inherits Global.System.Data.TypedTableBase(Of KardeXRow)
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnNo As Global.System.Data.DataColumn
        
        Private columnKind As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnNumV As Global.System.Data.DataColumn
        
        Private columnMabV As Global.System.Data.DataColumn
        
        Private columnNumS As Global.System.Data.DataColumn
        
        Private columnMabS As Global.System.Data.DataColumn
        
        Private columnNumAvg As Global.System.Data.DataColumn
        
        Private columnMabAvg As Global.System.Data.DataColumn
        
        Private columnArz As Global.System.Data.DataColumn
        
        Private columnAnbar As Global.System.Data.DataColumn
        
        Private columnNMV As Global.System.Data.DataColumn
        
        Private columnNMS As Global.System.Data.DataColumn
        
        Private columnSumIn_k As Global.System.Data.DataColumn
        
        Private columnSumOut_k As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KardeX"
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
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MabVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMabV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MabSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMabS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumAvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumAvg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MabAvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMabAvg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnbarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnbar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNMV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumIn_kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumIn_k
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumOut_kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOut_k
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KardeXRow
            Get
                Return CType(Me.Rows(index),KardeXRow)
            End Get
        End Property
        
        Public Event KardeXRowChanging As KardeXRowChangeEventHandler
        
        Public Event KardeXRowChanged As KardeXRowChangeEventHandler
        
        Public Event KardeXRowDeleting As KardeXRowChangeEventHandler
        
        Public Event KardeXRowDeleted As KardeXRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKardeXRow(ByVal row As KardeXRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKardeXRow(ByVal _Date As String, ByVal No As Integer, ByVal Kind As String, ByVal Name As String, ByVal NumV As Double, ByVal MabV As Long, ByVal NumS As Double, ByVal MabS As Long, ByVal NumAvg As Double, ByVal MabAvg As Long, ByVal Arz As String, ByVal Anbar As Long, ByVal NMV As Double, ByVal NMS As Double, ByVal SumIn_k As Double, ByVal SumOut_k As Double) As KardeXRow
            Dim rowKardeXRow As KardeXRow = CType(Me.NewRow,KardeXRow)
            Dim columnValuesArray() As Object = New Object() {_Date, No, Kind, Name, NumV, MabV, NumS, MabS, NumAvg, MabAvg, Arz, Anbar, NMV, NMS, SumIn_k, SumOut_k}
            rowKardeXRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKardeXRow)
            Return rowKardeXRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KardeXDataTable = CType(MyBase.Clone,KardeXDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KardeXDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDate = MyBase.Columns("Date")
            Me.columnNo = MyBase.Columns("No")
            Me.columnKind = MyBase.Columns("Kind")
            Me.columnName = MyBase.Columns("Name")
            Me.columnNumV = MyBase.Columns("NumV")
            Me.columnMabV = MyBase.Columns("MabV")
            Me.columnNumS = MyBase.Columns("NumS")
            Me.columnMabS = MyBase.Columns("MabS")
            Me.columnNumAvg = MyBase.Columns("NumAvg")
            Me.columnMabAvg = MyBase.Columns("MabAvg")
            Me.columnArz = MyBase.Columns("Arz")
            Me.columnAnbar = MyBase.Columns("Anbar")
            Me.columnNMV = MyBase.Columns("NMV")
            Me.columnNMS = MyBase.Columns("NMS")
            Me.columnSumIn_k = MyBase.Columns("SumIn_k")
            Me.columnSumOut_k = MyBase.Columns("SumOut_k")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnNo = New Global.System.Data.DataColumn("No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo)
            Me.columnKind = New Global.System.Data.DataColumn("Kind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKind)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnNumV = New Global.System.Data.DataColumn("NumV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumV)
            Me.columnMabV = New Global.System.Data.DataColumn("MabV", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMabV)
            Me.columnNumS = New Global.System.Data.DataColumn("NumS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumS)
            Me.columnMabS = New Global.System.Data.DataColumn("MabS", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMabS)
            Me.columnNumAvg = New Global.System.Data.DataColumn("NumAvg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumAvg)
            Me.columnMabAvg = New Global.System.Data.DataColumn("MabAvg", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMabAvg)
            Me.columnArz = New Global.System.Data.DataColumn("Arz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArz)
            Me.columnAnbar = New Global.System.Data.DataColumn("Anbar", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnbar)
            Me.columnNMV = New Global.System.Data.DataColumn("NMV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNMV)
            Me.columnNMS = New Global.System.Data.DataColumn("NMS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNMS)
            Me.columnSumIn_k = New Global.System.Data.DataColumn("SumIn_k", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumIn_k)
            Me.columnSumOut_k = New Global.System.Data.DataColumn("SumOut_k", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumOut_k)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKardeXRow() As KardeXRow
            Return CType(Me.NewRow,KardeXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KardeXRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KardeXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KardeXRowChangedEvent) Is Nothing) Then
                RaiseEvent KardeXRowChanged(Me, New KardeXRowChangeEvent(CType(e.Row,KardeXRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
