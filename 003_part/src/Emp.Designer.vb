Option Strict Off
Option Explicit On

Partial Public Class Emp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblMamoriatDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnنوع_مأمریت As Global.System.Data.DataColumn
        
        Private columnکد_پرسنل As Global.System.Data.DataColumn
        
        Private columnنام_خانوادگی_و_نام As Global.System.Data.DataColumn
        
        Private columnتاریخ_شروع As Global.System.Data.DataColumn
        
        Private columnتاریخ_خاتمه As Global.System.Data.DataColumn
        
        Private columnمدت As Global.System.Data.DataColumn
        
        Private columnمبلغ As Global.System.Data.DataColumn
        
        Private columnهزینه As Global.System.Data.DataColumn
        
        Private columnپرداخت As Global.System.Data.DataColumn
        
        Private columnMa_Kol As Global.System.Data.DataColumn
        
        Public Event tblMamoriatRowChanged As tblMamoriatRowChangeEventHandler
        
        Public Event tblMamoriatRowDeleting As tblMamoriatRowChangeEventHandler
        
        Public Event tblMamoriatRowDeleted As tblMamoriatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblMamoriatRow(ByVal row As tblMamoriatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblMamoriatRow(ByVal نوع_مأمریت As String, ByVal کد_پرسنل As Integer, ByVal نام_خانوادگی_و_نام As String, ByVal تاریخ_شروع As String, ByVal تاریخ_خاتمه As String, ByVal مدت As Integer, ByVal مبلغ As Long, ByVal هزینه As Long, ByVal پرداخت As Char, ByVal Ma_Kol As Long) As tblMamoriatRow
            Dim rowtblMamoriatRow As tblMamoriatRow = CType(Me.NewRow,tblMamoriatRow)
            Dim columnValuesArray() As Object = New Object() {نوع_مأمریت, کد_پرسنل, نام_خانوادگی_و_نام, تاریخ_شروع, تاریخ_خاتمه, مدت, مبلغ, هزینه, پرداخت, Ma_Kol}
            rowtblMamoriatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblMamoriatRow)
            Return rowtblMamoriatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMamoriatDataTable = CType(MyBase.Clone,tblMamoriatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMamoriatDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnنوع_مأمریت = Me.Columns("نوع مأمریت")
            Me.columnکد_پرسنل = Me.Columns("کد پرسنل")
            Me.columnنام_خانوادگی_و_نام = Me.Columns("نام خانوادگی و نام")
            Me.columnتاریخ_شروع = Me.Columns("تاریخ شروع")
            Me.columnتاریخ_خاتمه = Me.Columns("تاریخ خاتمه")
            Me.columnمدت = Me.Columns("مدت")
            Me.columnمبلغ = Me.Columns("مبلغ")
            Me.columnهزینه = Me.Columns("هزینه")
            Me.columnپرداخت = Me.Columns("پرداخت")
            Me.columnMa_Kol = Me.Columns("Ma_Kol")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnنوع_مأمریت = New Global.System.Data.DataColumn("نوع مأمریت", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnنوع_مأمریت)
            Me.columnکد_پرسنل = New Global.System.Data.DataColumn("کد پرسنل", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnکد_پرسنل)
            Me.columnنام_خانوادگی_و_نام = New Global.System.Data.DataColumn("نام خانوادگی و نام", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnنام_خانوادگی_و_نام)
            Me.columnتاریخ_شروع = New Global.System.Data.DataColumn("تاریخ شروع", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnتاریخ_شروع)
            Me.columnتاریخ_خاتمه = New Global.System.Data.DataColumn("تاریخ خاتمه", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnتاریخ_خاتمه)
            Me.columnمدت = New Global.System.Data.DataColumn("مدت", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnمدت)
            Me.columnمبلغ = New Global.System.Data.DataColumn("مبلغ", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnمبلغ)
            Me.columnهزینه = New Global.System.Data.DataColumn("هزینه", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnهزینه)
            Me.columnپرداخت = New Global.System.Data.DataColumn("پرداخت", GetType(Char), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnپرداخت)
            Me.columnMa_Kol = New Global.System.Data.DataColumn("Ma_Kol", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMa_Kol)
            Me.columnنوع_مأمریت.Caption = "GH_No"
            Me.columnکد_پرسنل.Caption = "GH_Date"
            Me.columnنام_خانوادگی_و_نام.Caption = "GH_Mab"
            Me.columnتاریخ_شروع.Caption = "GH_DateV"
            Me.columnتاریخ_خاتمه.Caption = "GH_Shrh"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblMamoriatRow() As tblMamoriatRow
            Return CType(Me.NewRow,tblMamoriatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMamoriatRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMamoriatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblMamoriatRowChanged(Me, New tblMamoriatRowChangeEvent(CType(e.Row,tblMamoriatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblMamoriatRowChanging(Me, New tblMamoriatRowChangeEvent(CType(e.Row,tblMamoriatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblMamoriatRowDeleted(Me, New tblMamoriatRowChangeEvent(CType(e.Row,tblMamoriatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblMamoriatRowDeleting(Me, New tblMamoriatRowChangeEvent(CType(e.Row,tblMamoriatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblMamoriatRow(ByVal row As tblMamoriatRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Emp = New Emp()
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
            attribute2.FixedValue = "tblMamoriatDataTable"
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
        
        Private Sub tblMamoriatDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblLbaskarDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnP_Vhed As Global.System.Data.DataColumn
        
        Private columnP_Code As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnLK_Code As Global.System.Data.DataColumn
        
        Private columnLK_Name As Global.System.Data.DataColumn
        
        Private columnL_DateD As Global.System.Data.DataColumn
        
        Private columnL_DateP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblLbaskar"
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
        Public ReadOnly Property P_VhedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Vhed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LK_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLK_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LK_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLK_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_DateDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_DateD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_DatePColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_DateP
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblLbaskarRow
            Get
                Return CType(Me.Rows(index),tblLbaskarRow)
            End Get
        End Property
        
        Public Event tblLbaskarRowChanging As tblLbaskarRowChangeEventHandler
        
        Public Event tblLbaskarRowChanged As tblLbaskarRowChangeEventHandler
        
        Public Event tblLbaskarRowDeleting As tblLbaskarRowChangeEventHandler
        
        Public Event tblLbaskarRowDeleted As tblLbaskarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblLbaskarRow(ByVal row As tblLbaskarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblLbaskarRow(ByVal P_Vhed As String, ByVal P_Code As Long, ByVal FullName As String, ByVal LK_Code As Short, ByVal LK_Name As String, ByVal L_DateD As String, ByVal L_DateP As String) As tblLbaskarRow
            Dim rowtblLbaskarRow As tblLbaskarRow = CType(Me.NewRow,tblLbaskarRow)
            Dim columnValuesArray() As Object = New Object() {P_Vhed, P_Code, FullName, LK_Code, LK_Name, L_DateD, L_DateP}
            rowtblLbaskarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblLbaskarRow)
            Return rowtblLbaskarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblLbaskarDataTable = CType(MyBase.Clone,tblLbaskarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblLbaskarDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnP_Vhed = Me.Columns("P_Vhed")
            Me.columnP_Code = Me.Columns("P_Code")
            Me.columnFullName = Me.Columns("FullName")
            Me.columnLK_Code = Me.Columns("LK_Code")
            Me.columnLK_Name = Me.Columns("LK_Name")
            Me.columnL_DateD = Me.Columns("L_DateD")
            Me.columnL_DateP = Me.Columns("L_DateP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnP_Vhed = New Global.System.Data.DataColumn("P_Vhed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnP_Vhed)
            Me.columnP_Code = New Global.System.Data.DataColumn("P_Code", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnP_Code)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFullName)
            Me.columnLK_Code = New Global.System.Data.DataColumn("LK_Code", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLK_Code)
            Me.columnLK_Name = New Global.System.Data.DataColumn("LK_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLK_Name)
            Me.columnL_DateD = New Global.System.Data.DataColumn("L_DateD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnL_DateD)
            Me.columnL_DateP = New Global.System.Data.DataColumn("L_DateP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnL_DateP)
            Me.columnP_Vhed.Caption = "GH_No"
            Me.columnP_Code.Caption = "GH_Date"
            Me.columnFullName.Caption = "GH_Mab"
            Me.columnLK_Code.Caption = "GH_DateV"
            Me.columnLK_Name.Caption = "GH_Shrh"
            Me.columnL_DateD.Caption = "مدت"
            Me.columnL_DateP.Caption = "مبلغ"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblLbaskarRow() As tblLbaskarRow
            Return CType(Me.NewRow,tblLbaskarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblLbaskarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLbaskarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblLbaskarRowChanged(Me, New tblLbaskarRowChangeEvent(CType(e.Row,tblLbaskarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblLbaskarRowChanging(Me, New tblLbaskarRowChangeEvent(CType(e.Row,tblLbaskarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblLbaskarRowDeleted(Me, New tblLbaskarRowChangeEvent(CType(e.Row,tblLbaskarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblLbaskarRowDeleting(Me, New tblLbaskarRowChangeEvent(CType(e.Row,tblLbaskarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblLbaskarRow(ByVal row As tblLbaskarRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Emp = New Emp()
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
            attribute2.FixedValue = "tblLbaskarDataTable"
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
        
        Private Sub tblLbaskarDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblChrtSazmanDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMar_Code As Global.System.Data.DataColumn
        
        Private columnMar_Name As Global.System.Data.DataColumn
        
        Private columnVah_Code As Global.System.Data.DataColumn
        
        Private columnVah_Name As Global.System.Data.DataColumn
        
        Private columnPos_Code As Global.System.Data.DataColumn
        
        Private columnPos_Name As Global.System.Data.DataColumn
        
        Private columnP_Code As Global.System.Data.DataColumn
        
        Private columnP_FullName As Global.System.Data.DataColumn
        
        Private columnTak_Name As Global.System.Data.DataColumn
        
        Private columnMah_Name As Global.System.Data.DataColumn
        
        Private columnMad_Name As Global.System.Data.DataColumn
        
        Private columnEs_Name As Global.System.Data.DataColumn
        
        Private columnP_DateE As Global.System.Data.DataColumn
        
    End Class
    
End Class
