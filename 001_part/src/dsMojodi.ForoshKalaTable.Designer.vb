Option Strict Off
Option Explicit On

Partial Public Class dsMojodi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblMISHsbPrsnDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMISHsbPrsnRow)
        
        Public Event tblMISHsbPrsnRowChanged As tblMISHsbPrsnRowChangeEventHandler
        
        Public Event tblMISHsbPrsnRowDeleting As tblMISHsbPrsnRowChangeEventHandler
        
        Public Event tblMISHsbPrsnRowDeleted As tblMISHsbPrsnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblMISHsbPrsnRow(ByVal row As tblMISHsbPrsnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblMISHsbPrsnRow(ByVal M_Code As Integer, ByVal M_Name As String, ByVal M_Atbar As Long, ByVal SumForosh As Double, ByVal MaxMandeHsb As Double, ByVal MandeHsb As Double, ByVal SumHazine As Double, ByVal lastNoFaktor As String, ByVal lastDateFaktor As String) As tblMISHsbPrsnRow
            Dim rowtblMISHsbPrsnRow As tblMISHsbPrsnRow = CType(Me.NewRow,tblMISHsbPrsnRow)
            Dim columnValuesArray() As Object = New Object() {M_Code, M_Name, M_Atbar, SumForosh, MaxMandeHsb, MandeHsb, SumHazine, lastNoFaktor, lastDateFaktor}
            rowtblMISHsbPrsnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblMISHsbPrsnRow)
            Return rowtblMISHsbPrsnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMISHsbPrsnDataTable = CType(MyBase.Clone,tblMISHsbPrsnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMISHsbPrsnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnM_Code = MyBase.Columns("M_Code")
            Me.columnM_Name = MyBase.Columns("M_Name")
            Me.columnM_Atbar = MyBase.Columns("M_Atbar")
            Me.columnSumForosh = MyBase.Columns("SumForosh")
            Me.columnMaxMandeHsb = MyBase.Columns("MaxMandeHsb")
            Me.columnMandeHsb = MyBase.Columns("MandeHsb")
            Me.columnSumHazine = MyBase.Columns("SumHazine")
            Me.columnlastNoFaktor = MyBase.Columns("lastNoFaktor")
            Me.columnlastDateFaktor = MyBase.Columns("lastDateFaktor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnM_Code = New Global.System.Data.DataColumn("M_Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_Code)
            Me.columnM_Name = New Global.System.Data.DataColumn("M_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_Name)
            Me.columnM_Atbar = New Global.System.Data.DataColumn("M_Atbar", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_Atbar)
            Me.columnSumForosh = New Global.System.Data.DataColumn("SumForosh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumForosh)
            Me.columnMaxMandeHsb = New Global.System.Data.DataColumn("MaxMandeHsb", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxMandeHsb)
            Me.columnMandeHsb = New Global.System.Data.DataColumn("MandeHsb", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMandeHsb)
            Me.columnSumHazine = New Global.System.Data.DataColumn("SumHazine", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumHazine)
            Me.columnlastNoFaktor = New Global.System.Data.DataColumn("lastNoFaktor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlastNoFaktor)
            Me.columnlastDateFaktor = New Global.System.Data.DataColumn("lastDateFaktor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlastDateFaktor)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblMISHsbPrsnRow() As tblMISHsbPrsnRow
            Return CType(Me.NewRow,tblMISHsbPrsnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMISHsbPrsnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMISHsbPrsnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblMISHsbPrsnRowChangedEvent) Is Nothing) Then
                RaiseEvent tblMISHsbPrsnRowChanged(Me, New tblMISHsbPrsnRowChangeEvent(CType(e.Row,tblMISHsbPrsnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblMISHsbPrsnRowChangingEvent) Is Nothing) Then
                RaiseEvent tblMISHsbPrsnRowChanging(Me, New tblMISHsbPrsnRowChangeEvent(CType(e.Row,tblMISHsbPrsnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblMISHsbPrsnRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblMISHsbPrsnRowDeleted(Me, New tblMISHsbPrsnRowChangeEvent(CType(e.Row,tblMISHsbPrsnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblMISHsbPrsnRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblMISHsbPrsnRowDeleting(Me, New tblMISHsbPrsnRowChangeEvent(CType(e.Row,tblMISHsbPrsnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblMISHsbPrsnRow(ByVal row As tblMISHsbPrsnRow)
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
            attribute2.FixedValue = "tblMISHsbPrsnDataTable"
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
        
        Private Sub tblMISHsbPrsnDataTable_tblMISHsbPrsnRowChanging(ByVal sender As Object, ByVal e As tblMISHsbPrsnRowChangeEvent) Handles Me.tblMISHsbPrsnRowChanging
            
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblForoshKalaDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblForoshKalaRow)
        
        Private columnK_Code As Global.System.Data.DataColumn
        
        Private columnK_Name As Global.System.Data.DataColumn
        
        Private columnK_Vahed As Global.System.Data.DataColumn
        
        Private columnNumF As Global.System.Data.DataColumn
        
        Private columnNumM As Global.System.Data.DataColumn
        
        Private columnSumF As Global.System.Data.DataColumn
        
        Private columnSumM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblForoshKala"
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
        Public ReadOnly Property K_VahedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Vahed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumM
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblForoshKalaRow
            Get
                Return CType(Me.Rows(index),tblForoshKalaRow)
            End Get
        End Property
        
        Public Event tblForoshKalaRowChanging As tblForoshKalaRowChangeEventHandler
        
        Public Event tblForoshKalaRowChanged As tblForoshKalaRowChangeEventHandler
        
        Public Event tblForoshKalaRowDeleting As tblForoshKalaRowChangeEventHandler
        
        Public Event tblForoshKalaRowDeleted As tblForoshKalaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblForoshKalaRow(ByVal row As tblForoshKalaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblForoshKalaRow(ByVal K_Code As Long, ByVal K_Name As String, ByVal K_Vahed As String, ByVal NumF As Decimal, ByVal NumM As Decimal, ByVal SumF As Double, ByVal SumM As Double) As tblForoshKalaRow
            Dim rowtblForoshKalaRow As tblForoshKalaRow = CType(Me.NewRow,tblForoshKalaRow)
            Dim columnValuesArray() As Object = New Object() {K_Code, K_Name, K_Vahed, NumF, NumM, SumF, SumM}
            rowtblForoshKalaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblForoshKalaRow)
            Return rowtblForoshKalaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblForoshKalaDataTable = CType(MyBase.Clone,tblForoshKalaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblForoshKalaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnK_Code = MyBase.Columns("K_Code")
            Me.columnK_Name = MyBase.Columns("K_Name")
            Me.columnK_Vahed = MyBase.Columns("K_Vahed")
            Me.columnNumF = MyBase.Columns("NumF")
            Me.columnNumM = MyBase.Columns("NumM")
            Me.columnSumF = MyBase.Columns("SumF")
            Me.columnSumM = MyBase.Columns("SumM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnK_Code = New Global.System.Data.DataColumn("K_Code", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Code)
            Me.columnK_Name = New Global.System.Data.DataColumn("K_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Name)
            Me.columnK_Vahed = New Global.System.Data.DataColumn("K_Vahed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Vahed)
            Me.columnNumF = New Global.System.Data.DataColumn("NumF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumF)
            Me.columnNumM = New Global.System.Data.DataColumn("NumM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumM)
            Me.columnSumF = New Global.System.Data.DataColumn("SumF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumF)
            Me.columnSumM = New Global.System.Data.DataColumn("SumM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumM)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblForoshKalaRow() As tblForoshKalaRow
            Return CType(Me.NewRow,tblForoshKalaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblForoshKalaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblForoshKalaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblForoshKalaRowChangedEvent) Is Nothing) Then
                RaiseEvent tblForoshKalaRowChanged(Me, New tblForoshKalaRowChangeEvent(CType(e.Row,tblForoshKalaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblForoshKalaRowChangingEvent) Is Nothing) Then
                RaiseEvent tblForoshKalaRowChanging(Me, New tblForoshKalaRowChangeEvent(CType(e.Row,tblForoshKalaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblForoshKalaRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblForoshKalaRowDeleted(Me, New tblForoshKalaRowChangeEvent(CType(e.Row,tblForoshKalaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblForoshKalaRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblForoshKalaRowDeleting(Me, New tblForoshKalaRowChangeEvent(CType(e.Row,tblForoshKalaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblForoshKalaRow(ByVal row As tblForoshKalaRow)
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
            attribute2.FixedValue = "tblForoshKalaDataTable"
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
    
End Class
