Option Strict Off
Option Explicit On

Partial Public Class dsMojodi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MojodiFirst2VahedDataTable
        Inherits Global.System.Data.TypedTableBase(Of MojodiFirst2VahedRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MojKolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMojKol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SefareshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSefaresh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArzeshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArzesh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodeAnbarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodeAnbar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VahedKoliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVahedKoli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZaribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZarib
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MojodiFirst2VahedRow
            Get
                ' An index outside 0 to Count - 1 throws from the Rows indexer.
                Return CType(Me.Rows(index),MojodiFirst2VahedRow)
            End Get
        End Property
        
        Public Event MojodiFirst2VahedRowChanging As MojodiFirst2VahedRowChangeEventHandler
        
        Public Event MojodiFirst2VahedRowChanged As MojodiFirst2VahedRowChangeEventHandler
        
        Public Event MojodiFirst2VahedRowDeleting As MojodiFirst2VahedRowChangeEventHandler
        
        Public Event MojodiFirst2VahedRowDeleted As MojodiFirst2VahedRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMojodiFirst2VahedRow(ByVal row As MojodiFirst2VahedRow)
            ' The row must come from NewMojodiFirst2VahedRow of this table. A row that already
            ' belongs to a table makes Rows.Add throw.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMojodiFirst2VahedRow(ByVal Code As Integer, ByVal Name As String, ByVal Vahed As String, ByVal Moj As Double, ByVal MojKol As Double, ByVal Sefaresh As Double, ByVal Arzesh As Double, ByVal CodeAnbar As Integer, ByVal VahedKoli As String, ByVal Zarib As String) As MojodiFirst2VahedRow
            Dim rowMojodiFirst2VahedRow As MojodiFirst2VahedRow = CType(Me.NewRow,MojodiFirst2VahedRow)
            ' The array must follow the column order in InitClass. For example, CodeAnbar is the
            ' eighth value, so it lands in column index 7. A value that cannot be converted to its
            ' column type throws before Rows.Add, so no row is added.
            Dim columnValuesArray() As Object = New Object() {Code, Name, Vahed, Moj, MojKol, Sefaresh, Arzesh, CodeAnbar, VahedKoli, Zarib}
            rowMojodiFirst2VahedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMojodiFirst2VahedRow)
            Return rowMojodiFirst2VahedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the column
            ' definitions. The typed fields of the copy are still unset, so InitVars rebinds them
            ' to the copied columns by name.
            Dim cln As MojodiFirst2VahedDataTable = CType(MyBase.Clone,MojodiFirst2VahedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MojodiFirst2VahedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnName = MyBase.Columns("Name")
            Me.columnVahed = MyBase.Columns("Vahed")
            Me.columnMoj = MyBase.Columns("Moj")
            Me.columnMojKol = MyBase.Columns("MojKol")
            Me.columnSefaresh = MyBase.Columns("Sefaresh")
            Me.columnArzesh = MyBase.Columns("Arzesh")
            Me.columnCodeAnbar = MyBase.Columns("CodeAnbar")
            Me.columnVahedKoli = MyBase.Columns("VahedKoli")
            Me.columnZarib = MyBase.Columns("Zarib")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnVahed = New Global.System.Data.DataColumn("Vahed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVahed)
            Me.columnMoj = New Global.System.Data.DataColumn("Moj", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoj)
            Me.columnMojKol = New Global.System.Data.DataColumn("MojKol", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMojKol)
            Me.columnSefaresh = New Global.System.Data.DataColumn("Sefaresh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSefaresh)
            Me.columnArzesh = New Global.System.Data.DataColumn("Arzesh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArzesh)
            Me.columnCodeAnbar = New Global.System.Data.DataColumn("CodeAnbar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeAnbar)
            Me.columnVahedKoli = New Global.System.Data.DataColumn("VahedKoli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVahedKoli)
            Me.columnZarib = New Global.System.Data.DataColumn("Zarib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZarib)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMojodiFirst2VahedRow() As MojodiFirst2VahedRow
            Return CType(Me.NewRow,MojodiFirst2VahedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MojodiFirst2VahedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MojodiFirst2VahedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers and untyped events run first. The typed event is raised after
            ' them, with the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent MojodiFirst2VahedRowChanged(Me, New MojodiFirst2VahedRowChangeEvent(CType(e.Row,MojodiFirst2VahedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MojodiFirst2VahedRowChanging(Me, New MojodiFirst2VahedRowChangeEvent(CType(e.Row,MojodiFirst2VahedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MojodiFirst2VahedRowDeleted(Me, New MojodiFirst2VahedRowChangeEvent(CType(e.Row,MojodiFirst2VahedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MojodiFirst2VahedRowDeleting(Me, New MojodiFirst2VahedRowChangeEvent(CType(e.Row,MojodiFirst2VahedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMojodiFirst2VahedRow(ByVal row As MojodiFirst2VahedRow)
            ' Rows.Remove takes the row out completely. No Deleted row is left behind for change
            ' tracking, as there would be after Delete.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMojodi = New dsMojodi()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' including none, so an inline schema is optional.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard has MinOccurs 1, so exactly one diffgram element must follow.
            ' That element carries the row data.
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
            attribute2.FixedValue = "MojodiFirst2VahedDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Finding the target namespace is not enough to skip the add. Every schema under that
            ' namespace is written out and compared byte by byte with this one.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The stream is cleared before each candidate is written, so bytes left
                        ' from a longer earlier schema cannot take part in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths can never match, so the byte loop only runs
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the end of s1 or at the first differing byte. For
                            ' example, with two 1200-byte schemas that differ at byte 500, it
                            ' stops at position 501, and the check below fails.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The schema is
                            ' already in xs, so the type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed even when Return exits from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This point is reached when no byte-identical schema was found, or when the namespace
            ' was absent from xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AsnadAnbarDataTable
        Inherits Global.System.Data.TypedTableBase(Of AsnadAnbarRow)
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnKind As Global.System.Data.DataColumn
        
        Private columnSharh As Global.System.Data.DataColumn
        
        Private columnVahed As Global.System.Data.DataColumn
        
        Private columnNumV As Global.System.Data.DataColumn
        
        Private columnNumS As Global.System.Data.DataColumn
        
        Private columnMabV As Global.System.Data.DataColumn
        
        Private columnMabKol As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' BeginInit and EndInit bracket the column setup, so the table finishes its
            ' initialization once, after all columns exist.
            MyBase.New
            Me.TableName = "AsnadAnbar"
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
            ' The base constructor restores the columns from the serialized data. Only InitVars is
            ' needed here. Calling InitClass as well would add columns whose names already exist
            ' and throw.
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
        Public ReadOnly Property KindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SharhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSharh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VahedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVahed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MabVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMabV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MabKolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMabKol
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AsnadAnbarRow
            Get
                Return CType(Me.Rows(index),AsnadAnbarRow)
            End Get
        End Property
        
        Public Event AsnadAnbarRowChanging As AsnadAnbarRowChangeEventHandler
        
        Public Event AsnadAnbarRowChanged As AsnadAnbarRowChangeEventHandler
        
        Public Event AsnadAnbarRowDeleting As AsnadAnbarRowChangeEventHandler
        
        Public Event AsnadAnbarRowDeleted As AsnadAnbarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAsnadAnbarRow(ByVal row As AsnadAnbarRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' _Date is escaped because Date is a Visual Basic keyword. The column itself is named Date
        ''' and holds text, not a DateTime.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAsnadAnbarRow(ByVal _Date As String, ByVal Kind As String, ByVal Sharh As String, ByVal Vahed As String, ByVal NumV As Long, ByVal NumS As Long, ByVal MabV As Double, ByVal MabKol As Double) As AsnadAnbarRow
            Dim rowAsnadAnbarRow As AsnadAnbarRow = CType(Me.NewRow,AsnadAnbarRow)
            ' The order matches InitClass: Date, Kind, Sharh, Vahed, NumV, NumS, MabV, MabKol.
            ' NumV and NumS go into Long columns.
            Dim columnValuesArray() As Object = New Object() {_Date, Kind, Sharh, Vahed, NumV, NumS, MabV, MabKol}
            rowAsnadAnbarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAsnadAnbarRow)
            Return rowAsnadAnbarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' As in the other table, the cloned columns exist but the typed fields are unset until
            ' InitVars rebinds them.
            Dim cln As AsnadAnbarDataTable = CType(MyBase.Clone,AsnadAnbarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AsnadAnbarDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDate = MyBase.Columns("Date")
            Me.columnKind = MyBase.Columns("Kind")
            Me.columnSharh = MyBase.Columns("Sharh")
            Me.columnVahed = MyBase.Columns("Vahed")
            Me.columnNumV = MyBase.Columns("NumV")
            Me.columnNumS = MyBase.Columns("NumS")
            Me.columnMabV = MyBase.Columns("MabV")
            Me.columnMabKol = MyBase.Columns("MabKol")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties record the names used for the Date column's typed members:
            ' the property DateColumn, the field columnDate and the user-facing name Date.
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnKind = New Global.System.Data.DataColumn("Kind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKind)
            Me.columnSharh = New Global.System.Data.DataColumn("Sharh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSharh)
            Me.columnVahed = New Global.System.Data.DataColumn("Vahed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVahed)
            Me.columnNumV = New Global.System.Data.DataColumn("NumV", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumV)
            Me.columnNumS = New Global.System.Data.DataColumn("NumS", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumS)
            Me.columnMabV = New Global.System.Data.DataColumn("MabV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMabV)
            Me.columnMabKol = New Global.System.Data.DataColumn("MabKol", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMabKol)
            Me.columnDate.Caption = "Code"
            Me.columnKind.Caption = "Name"
            Me.columnSharh.Caption = "Vahed"
            Me.columnVahed.Caption = "Moj"
            Me.columnNumV.Caption = "MojKol"
            Me.columnNumS.Caption = "Sefaresh"
            Me.columnMabV.Caption = "Arzesh"
            Me.columnMabKol.Caption = "Fani"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAsnadAnbarRow() As AsnadAnbarRow
            Return CType(Me.NewRow,AsnadAnbarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every NewRow call on this table goes through here, so each row is an AsnadAnbarRow.
            ' That is why the CTypes in Item and in the event handlers cannot fail.
            Return New AsnadAnbarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AsnadAnbarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, then the typed event is raised with the same row and
            ' action.
            MyBase.OnRowChanged(e)
            RaiseEvent AsnadAnbarRowChanged(Me, New AsnadAnbarRowChangeEvent(CType(e.Row,AsnadAnbarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AsnadAnbarRowChanging(Me, New AsnadAnbarRowChangeEvent(CType(e.Row,AsnadAnbarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AsnadAnbarRowDeleted(Me, New AsnadAnbarRowChangeEvent(CType(e.Row,AsnadAnbarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AsnadAnbarRowDeleting(Me, New AsnadAnbarRowChangeEvent(CType(e.Row,AsnadAnbarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAsnadAnbarRow(ByVal row As AsnadAnbarRow)
            ' The row is removed outright rather than marked Deleted, so no pending deletion is
            ' kept for it.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
