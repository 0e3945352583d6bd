Option Strict Off
Option Explicit On

Partial Public Class dsPrintFactor
    Inherits Global.System.Data.DataSet
    
    
    Partial Public Class tblForoshMonthDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "tblForoshMonthDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class dtHagholamalKariDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnK_Code As Global.System.Data.DataColumn
        
        Private columnK_Name As Global.System.Data.DataColumn
        
        Private columnNumV As Global.System.Data.DataColumn
        
        Private columnNumB As Global.System.Data.DataColumn
        
        Private columnNumS As Global.System.Data.DataColumn
        
        Private columnSumS As Global.System.Data.DataColumn
        
        Private columnDrsd As Global.System.Data.DataColumn
        
        Private columnMande As Global.System.Data.DataColumn
        
        Private columnSumB As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtHagholamalKari"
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
        Public ReadOnly Property K_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrsd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMande
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumB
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtHagholamalKariRow
            Get
                Return CType(Me.Rows(index),dtHagholamalKariRow)
            End Get
        End Property
        
        Public Event dtHagholamalKariRowChanging As dtHagholamalKariRowChangeEventHandler
        
        Public Event dtHagholamalKariRowChanged As dtHagholamalKariRowChangeEventHandler
        
        Public Event dtHagholamalKariRowDeleting As dtHagholamalKariRowChangeEventHandler
        
        Public Event dtHagholamalKariRowDeleted As dtHagholamalKariRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtHagholamalKariRow(ByVal row As dtHagholamalKariRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtHagholamalKariRow( _
                    ByVal K_Code As Long,  _
                    ByVal K_Name As String,  _
                    ByVal NumV As Double,  _
                    ByVal NumB As Double,  _
                    ByVal NumS As Double,  _
                    ByVal SumS As Double,  _
                    ByVal Drsd As Double,  _
                    ByVal Mande As Double,  _
                    ByVal SumB As Double) As dtHagholamalKariRow
            Dim rowdtHagholamalKariRow As dtHagholamalKariRow = CType(Me.NewRow,dtHagholamalKariRow)
            Dim columnValuesArray() As Object = New Object() {K_Code, K_Name, NumV, NumB, NumS, SumS, Drsd, Mande, SumB}
            rowdtHagholamalKariRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtHagholamalKariRow)
            Return rowdtHagholamalKariRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtHagholamalKariDataTable = CType(MyBase.Clone,dtHagholamalKariDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtHagholamalKariDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnK_Code = MyBase.Columns("K_Code")
            Me.columnK_Name = MyBase.Columns("K_Name")
            Me.columnNumV = MyBase.Columns("NumV")
            Me.columnNumB = MyBase.Columns("NumB")
            Me.columnNumS = MyBase.Columns("NumS")
            Me.columnSumS = MyBase.Columns("SumS")
            Me.columnDrsd = MyBase.Columns("Drsd")
            Me.columnMande = MyBase.Columns("Mande")
            Me.columnSumB = MyBase.Columns("SumB")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnK_Code = New Global.System.Data.DataColumn("K_Code", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Code)
            Me.columnK_Name = New Global.System.Data.DataColumn("K_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Name)
            Me.columnNumV = New Global.System.Data.DataColumn("NumV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumV)
            Me.columnNumB = New Global.System.Data.DataColumn("NumB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumB)
            Me.columnNumS = New Global.System.Data.DataColumn("NumS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumS)
            Me.columnSumS = New Global.System.Data.DataColumn("SumS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumS)
            Me.columnDrsd = New Global.System.Data.DataColumn("Drsd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrsd)
            Me.columnMande = New Global.System.Data.DataColumn("Mande", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMande)
            Me.columnSumB = New Global.System.Data.DataColumn("SumB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumB)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtHagholamalKariRow() As dtHagholamalKariRow
            Return CType(Me.NewRow,dtHagholamalKariRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtHagholamalKariRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtHagholamalKariRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtHagholamalKariRowChanged(Me, New dtHagholamalKariRowChangeEvent(CType(e.Row,dtHagholamalKariRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtHagholamalKariRowChanging(Me, New dtHagholamalKariRowChangeEvent(CType(e.Row,dtHagholamalKariRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtHagholamalKariRowDeleted(Me, New dtHagholamalKariRowChangeEvent(CType(e.Row,dtHagholamalKariRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtHagholamalKariRowDeleting(Me, New dtHagholamalKariRowChangeEvent(CType(e.Row,dtHagholamalKariRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtHagholamalKariRow(ByVal row As dtHagholamalKariRow)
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
            attribute2.FixedValue = "dtHagholamalKariDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblFactor1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblFactor1 As tblFactor1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblFactor1 = CType(Me.Table,tblFactor1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_No() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.F_NoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F_No' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.F_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_KindName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.F_KindNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F_KindName' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.F_KindNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_Serial() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.F_SerialColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F_Serial' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.F_SerialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Z_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.Z_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z_Name' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.Z_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.F_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F_Date' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.F_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.A_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Name' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.A_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_Kind() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.F_KindColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F_Kind' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.F_KindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccCode2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.AccCode2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccCode2' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.AccCode2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccName2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.AccName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccName2' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.AccName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_NoPay() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.F_NoPayColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F_NoPay' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.F_NoPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_KindPay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.F_KindPayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F_KindPay' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.F_KindPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_Tel1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.M_Tel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Tel1' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.M_Tel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_Tel2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.M_Tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Tel2' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.M_Tel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_Mobil() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.M_MobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Mobil' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.M_MobilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.M_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Address' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.M_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_Kosor() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.F_KosorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F_Kosor' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.F_KosorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
