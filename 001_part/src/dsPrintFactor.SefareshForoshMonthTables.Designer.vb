Partial Public Class dsPrintFactor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSefareshDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnS1_No As Global.System.Data.DataColumn
        
        Private columnS1_Date As Global.System.Data.DataColumn
        
        Private columnS1_Vahed As Global.System.Data.DataColumn
        
        Private columnK_Code As Global.System.Data.DataColumn
        
        Private columnK_Name As Global.System.Data.DataColumn
        
        Private columnK_Vahed As Global.System.Data.DataColumn
        
        Private columnMojodi As Global.System.Data.DataColumn
        
        Private columnS2_Num As Global.System.Data.DataColumn
        
        Private columnS2_DateR As Global.System.Data.DataColumn
        
        Private columnS2_Shrh As Global.System.Data.DataColumn
        
        Private columnLastKharid As Global.System.Data.DataColumn
        
        Private columnS2_DateE As Global.System.Data.DataColumn
        
        Private columnS2_Num2 As Global.System.Data.DataColumn
        
        Public Event tblSefareshRowChanged As tblSefareshRowChangeEventHandler
        
        Public Event tblSefareshRowDeleting As tblSefareshRowChangeEventHandler
        
        Public Event tblSefareshRowDeleted As tblSefareshRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSefareshRow(ByVal row As tblSefareshRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSefareshRow(ByVal S1_No As Long, ByVal S1_Date As String, ByVal S1_Vahed As String, ByVal K_Code As Long, ByVal K_Name As String, ByVal K_Vahed As String, ByVal Mojodi As Double, ByVal S2_Num As Double, ByVal S2_DateR As String, ByVal S2_Shrh As String, ByVal LastKharid As Double, ByVal S2_DateE As String, ByVal S2_Num2 As Double) As tblSefareshRow
            Dim rowtblSefareshRow As tblSefareshRow = CType(Me.NewRow,tblSefareshRow)
            Dim columnValuesArray() As Object = New Object() {S1_No, S1_Date, S1_Vahed, K_Code, K_Name, K_Vahed, Mojodi, S2_Num, S2_DateR, S2_Shrh, LastKharid, S2_DateE, S2_Num2}
            rowtblSefareshRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSefareshRow)
            Return rowtblSefareshRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSefareshDataTable = CType(MyBase.Clone,tblSefareshDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSefareshDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnS1_No = MyBase.Columns("S1_No")
            Me.columnS1_Date = MyBase.Columns("S1_Date")
            Me.columnS1_Vahed = MyBase.Columns("S1_Vahed")
            Me.columnK_Code = MyBase.Columns("K_Code")
            Me.columnK_Name = MyBase.Columns("K_Name")
            Me.columnK_Vahed = MyBase.Columns("K_Vahed")
            Me.columnMojodi = MyBase.Columns("Mojodi")
            Me.columnS2_Num = MyBase.Columns("S2_Num")
            Me.columnS2_DateR = MyBase.Columns("S2_DateR")
            Me.columnS2_Shrh = MyBase.Columns("S2_Shrh")
            Me.columnLastKharid = MyBase.Columns("LastKharid")
            Me.columnS2_DateE = MyBase.Columns("S2_DateE")
            Me.columnS2_Num2 = MyBase.Columns("S2_Num2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnS1_No = New Global.System.Data.DataColumn("S1_No", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1_No)
            Me.columnS1_Date = New Global.System.Data.DataColumn("S1_Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1_Date)
            Me.columnS1_Vahed = New Global.System.Data.DataColumn("S1_Vahed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1_Vahed)
            Me.columnK_Code = New Global.System.Data.DataColumn("K_Code", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Code)
            Me.columnK_Name = New Global.System.Data.DataColumn("K_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Name)
            Me.columnK_Vahed = New Global.System.Data.DataColumn("K_Vahed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Vahed)
            Me.columnMojodi = New Global.System.Data.DataColumn("Mojodi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMojodi)
            Me.columnS2_Num = New Global.System.Data.DataColumn("S2_Num", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2_Num)
            Me.columnS2_DateR = New Global.System.Data.DataColumn("S2_DateR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2_DateR)
            Me.columnS2_Shrh = New Global.System.Data.DataColumn("S2_Shrh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2_Shrh)
            Me.columnLastKharid = New Global.System.Data.DataColumn("LastKharid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKharid)
            Me.columnS2_DateE = New Global.System.Data.DataColumn("S2_DateE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2_DateE)
            Me.columnS2_Num2 = New Global.System.Data.DataColumn("S2_Num2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2_Num2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSefareshRow() As tblSefareshRow
            Return CType(Me.NewRow,tblSefareshRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSefareshRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSefareshRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSefareshRowChanged(Me, New tblSefareshRowChangeEvent(CType(e.Row,tblSefareshRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSefareshRowChanging(Me, New tblSefareshRowChangeEvent(CType(e.Row,tblSefareshRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSefareshRowDeleted(Me, New tblSefareshRowChangeEvent(CType(e.Row,tblSefareshRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSefareshRowDeleting(Me, New tblSefareshRowChangeEvent(CType(e.Row,tblSefareshRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSefareshRow(ByVal row As tblSefareshRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsPrintFactor = New dsPrintFactor
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "tblSefareshDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblForoshMonthDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnK_Code As Global.System.Data.DataColumn
        
        Private columnK_Name As Global.System.Data.DataColumn
        
        Private columnNum1 As Global.System.Data.DataColumn
        
        Private columnNum2 As Global.System.Data.DataColumn
        
        Private columnNum3 As Global.System.Data.DataColumn
        
        Private columnNum4 As Global.System.Data.DataColumn
        
        Private columnNum5 As Global.System.Data.DataColumn
        
        Private columnNum6 As Global.System.Data.DataColumn
        
        Private columnNum7 As Global.System.Data.DataColumn
        
        Private columnNum8 As Global.System.Data.DataColumn
        
        Private columnNum9 As Global.System.Data.DataColumn
        
        Private columnNum10 As Global.System.Data.DataColumn
        
        Private columnNum11 As Global.System.Data.DataColumn
        
        Private columnNum12 As Global.System.Data.DataColumn
        
        Private columnFMonth As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblForoshMonth"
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
        Public ReadOnly Property Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Num3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Num4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Num5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Num6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Num7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Num8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Num9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Num10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Num11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Num12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFMonth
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblForoshMonthRow
            Get
                Return CType(Me.Rows(index),tblForoshMonthRow)
            End Get
        End Property
        
        Public Event tblForoshMonthRowChanging As tblForoshMonthRowChangeEventHandler
        
        Public Event tblForoshMonthRowChanged As tblForoshMonthRowChangeEventHandler
        
        Public Event tblForoshMonthRowDeleting As tblForoshMonthRowChangeEventHandler
        
        Public Event tblForoshMonthRowDeleted As tblForoshMonthRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblForoshMonthRow(ByVal row As tblForoshMonthRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblForoshMonthRow(ByVal K_Code As Double, ByVal K_Name As String, ByVal Num1 As Double, ByVal Num2 As Double, ByVal Num3 As Double, ByVal Num4 As Double, ByVal Num5 As Double, ByVal Num6 As Double, ByVal Num7 As Double, ByVal Num8 As Double, ByVal Num9 As Double, ByVal Num10 As Double, ByVal Num11 As Double, ByVal Num12 As Double, ByVal FMonth As Double) As tblForoshMonthRow
            Dim rowtblForoshMonthRow As tblForoshMonthRow = CType(Me.NewRow,tblForoshMonthRow)
            Dim columnValuesArray() As Object = New Object() {K_Code, K_Name, Num1, Num2, Num3, Num4, Num5, Num6, Num7, Num8, Num9, Num10, Num11, Num12, FMonth}
            rowtblForoshMonthRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblForoshMonthRow)
            Return rowtblForoshMonthRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblForoshMonthDataTable = CType(MyBase.Clone,tblForoshMonthDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblForoshMonthDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnK_Code = MyBase.Columns("K_Code")
            Me.columnK_Name = MyBase.Columns("K_Name")
            Me.columnNum1 = MyBase.Columns("Num1")
            Me.columnNum2 = MyBase.Columns("Num2")
            Me.columnNum3 = MyBase.Columns("Num3")
            Me.columnNum4 = MyBase.Columns("Num4")
            Me.columnNum5 = MyBase.Columns("Num5")
            Me.columnNum6 = MyBase.Columns("Num6")
            Me.columnNum7 = MyBase.Columns("Num7")
            Me.columnNum8 = MyBase.Columns("Num8")
            Me.columnNum9 = MyBase.Columns("Num9")
            Me.columnNum10 = MyBase.Columns("Num10")
            Me.columnNum11 = MyBase.Columns("Num11")
            Me.columnNum12 = MyBase.Columns("Num12")
            Me.columnFMonth = MyBase.Columns("FMonth")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnK_Code = New Global.System.Data.DataColumn("K_Code", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Code)
            Me.columnK_Name = New Global.System.Data.DataColumn("K_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Name)
            Me.columnNum1 = New Global.System.Data.DataColumn("Num1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum1)
            Me.columnNum2 = New Global.System.Data.DataColumn("Num2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum2)
            Me.columnNum3 = New Global.System.Data.DataColumn("Num3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum3)
            Me.columnNum4 = New Global.System.Data.DataColumn("Num4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum4)
            Me.columnNum5 = New Global.System.Data.DataColumn("Num5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum5)
            Me.columnNum6 = New Global.System.Data.DataColumn("Num6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum6)
            Me.columnNum7 = New Global.System.Data.DataColumn("Num7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum7)
            Me.columnNum8 = New Global.System.Data.DataColumn("Num8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum8)
            Me.columnNum9 = New Global.System.Data.DataColumn("Num9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum9)
            Me.columnNum10 = New Global.System.Data.DataColumn("Num10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum10)
            Me.columnNum11 = New Global.System.Data.DataColumn("Num11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum11)
            Me.columnNum12 = New Global.System.Data.DataColumn("Num12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum12)
            Me.columnFMonth = New Global.System.Data.DataColumn("FMonth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMonth)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblForoshMonthRow() As tblForoshMonthRow
            Return CType(Me.NewRow,tblForoshMonthRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblForoshMonthRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblForoshMonthRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblForoshMonthRowChanged(Me, New tblForoshMonthRowChangeEvent(CType(e.Row,tblForoshMonthRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblForoshMonthRowChanging(Me, New tblForoshMonthRowChangeEvent(CType(e.Row,tblForoshMonthRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblForoshMonthRowDeleted(Me, New tblForoshMonthRowChangeEvent(CType(e.Row,tblForoshMonthRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblForoshMonthRowDeleting(Me, New tblForoshMonthRowChangeEvent(CType(e.Row,tblForoshMonthRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblForoshMonthRow(ByVal row As tblForoshMonthRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
