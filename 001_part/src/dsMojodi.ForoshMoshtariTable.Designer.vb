Option Strict Off
Option Explicit On

Partial Public Class dsMojodi
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblForoshMoshtariDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblForoshMoshtariRow)
        
        Private columnM_Code As Global.System.Data.DataColumn
        
        Private columnM_Name As Global.System.Data.DataColumn
        
        Private columnKind As Global.System.Data.DataColumn
        
        Private columnM_Goroh As Global.System.Data.DataColumn
        
        Private columnNumF As Global.System.Data.DataColumn
        
        Private columnNumM As Global.System.Data.DataColumn
        
        Private columnSumF As Global.System.Data.DataColumn
        
        Private columnSumM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblForoshMoshtari"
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
        Public ReadOnly Property M_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M_GorohColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_Goroh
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblForoshMoshtariRow
            Get
                Return CType(Me.Rows(index),tblForoshMoshtariRow)
            End Get
        End Property
        
        Public Event tblForoshMoshtariRowChanging As tblForoshMoshtariRowChangeEventHandler
        
        Public Event tblForoshMoshtariRowChanged As tblForoshMoshtariRowChangeEventHandler
        
        Public Event tblForoshMoshtariRowDeleting As tblForoshMoshtariRowChangeEventHandler
        
        Public Event tblForoshMoshtariRowDeleted As tblForoshMoshtariRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblForoshMoshtariRow(ByVal row As tblForoshMoshtariRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblForoshMoshtariRow(ByVal M_Code As Long, ByVal M_Name As String, ByVal Kind As String, ByVal M_Goroh As Integer, ByVal NumF As Decimal, ByVal NumM As Decimal, ByVal SumF As Double, ByVal SumM As Double) As tblForoshMoshtariRow
            Dim rowtblForoshMoshtariRow As tblForoshMoshtariRow = CType(Me.NewRow,tblForoshMoshtariRow)
            Dim columnValuesArray() As Object = New Object() {M_Code, M_Name, Kind, M_Goroh, NumF, NumM, SumF, SumM}
            rowtblForoshMoshtariRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblForoshMoshtariRow)
            Return rowtblForoshMoshtariRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblForoshMoshtariDataTable = CType(MyBase.Clone,tblForoshMoshtariDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblForoshMoshtariDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnM_Code = MyBase.Columns("M_Code")
            Me.columnM_Name = MyBase.Columns("M_Name")
            Me.columnKind = MyBase.Columns("Kind")
            Me.columnM_Goroh = MyBase.Columns("M_Goroh")
            Me.columnNumF = MyBase.Columns("NumF")
            Me.columnNumM = MyBase.Columns("NumM")
            Me.columnSumF = MyBase.Columns("SumF")
            Me.columnSumM = MyBase.Columns("SumM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnM_Code = New Global.System.Data.DataColumn("M_Code", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_Code)
            Me.columnM_Name = New Global.System.Data.DataColumn("M_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_Name)
            Me.columnKind = New Global.System.Data.DataColumn("Kind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKind)
            Me.columnM_Goroh = New Global.System.Data.DataColumn("M_Goroh", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_Goroh)
            Me.columnNumF = New Global.System.Data.DataColumn("NumF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumF)
            Me.columnNumM = New Global.System.Data.DataColumn("NumM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumM)
            Me.columnSumF = New Global.System.Data.DataColumn("SumF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumF)
            Me.columnSumM = New Global.System.Data.DataColumn("SumM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumM)
            Me.columnM_Code.Caption = "K_Code"
            Me.columnM_Name.Caption = "K_Name"
            Me.columnKind.Caption = "K_Vahed"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblForoshMoshtariRow() As tblForoshMoshtariRow
            Return CType(Me.NewRow,tblForoshMoshtariRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblForoshMoshtariRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblForoshMoshtariRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblForoshMoshtariRowChangedEvent) Is Nothing) Then
                RaiseEvent tblForoshMoshtariRowChanged(Me, New tblForoshMoshtariRowChangeEvent(CType(e.Row,tblForoshMoshtariRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblForoshMoshtariRowChangingEvent) Is Nothing) Then
                RaiseEvent tblForoshMoshtariRowChanging(Me, New tblForoshMoshtariRowChangeEvent(CType(e.Row,tblForoshMoshtariRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblForoshMoshtariRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblForoshMoshtariRowDeleted(Me, New tblForoshMoshtariRowChangeEvent(CType(e.Row,tblForoshMoshtariRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblForoshMoshtariRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblForoshMoshtariRowDeleting(Me, New tblForoshMoshtariRowChangeEvent(CType(e.Row,tblForoshMoshtariRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblForoshMoshtariRow(ByVal row As tblForoshMoshtariRow)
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
            attribute2.FixedValue = "tblForoshMoshtariDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MojodiVahed1DataTable
        Inherits Global.System.Data.TypedTableBase(Of MojodiVahed1Row)
        
        Private columnKM_Code As Global.System.Data.DataColumn
        
        Private columnK_Name As Global.System.Data.DataColumn
        
        Private columnK_Vahed As Global.System.Data.DataColumn
        
        Private columnKM_Moj As Global.System.Data.DataColumn
        
        Private columnKM_MojKol As Global.System.Data.DataColumn
        
        Private columnK_VahedKoli As Global.System.Data.DataColumn
        
        Private columnKM_Arzesh As Global.System.Data.DataColumn
        
        Private columnK_Zarib As Global.System.Data.DataColumn
        
        Private columnK_AddressAnbar As Global.System.Data.DataColumn
        
        Private columnK_Fani As Global.System.Data.DataColumn
        
        Private columnK_Goroh As Global.System.Data.DataColumn
        
        Private columnGK_Name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MojodiVahed1"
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
        Public ReadOnly Property KM_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKM_Code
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
        Public ReadOnly Property KM_MojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKM_Moj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KM_MojKolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKM_MojKol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_VahedKoliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_VahedKoli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KM_ArzeshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKM_Arzesh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_ZaribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Zarib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_AddressAnbarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_AddressAnbar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_FaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Fani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_GorohColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Goroh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GK_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGK_Name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MojodiVahed1Row
            Get
                Return CType(Me.Rows(index),MojodiVahed1Row)
            End Get
        End Property
        
        Public Event MojodiVahed1RowChanging As MojodiVahed1RowChangeEventHandler
        
        Public Event MojodiVahed1RowChanged As MojodiVahed1RowChangeEventHandler
        
        Public Event MojodiVahed1RowDeleting As MojodiVahed1RowChangeEventHandler
        
        Public Event MojodiVahed1RowDeleted As MojodiVahed1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMojodiVahed1Row(ByVal row As MojodiVahed1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMojodiVahed1Row( _
                    ByVal KM_Code As Integer,  _
                    ByVal K_Name As String,  _
                    ByVal K_Vahed As String,  _
                    ByVal KM_Moj As Double,  _
                    ByVal KM_MojKol As Double,  _
                    ByVal K_VahedKoli As Long,  _
                    ByVal KM_Arzesh As Double,  _
                    ByVal K_Zarib As Integer,  _
                    ByVal K_AddressAnbar As String,  _
                    ByVal K_Fani As String,  _
                    ByVal K_Goroh As Integer,  _
                    ByVal GK_Name As String) As MojodiVahed1Row
            Dim rowMojodiVahed1Row As MojodiVahed1Row = CType(Me.NewRow,MojodiVahed1Row)
            Dim columnValuesArray() As Object = New Object() {KM_Code, K_Name, K_Vahed, KM_Moj, KM_MojKol, K_VahedKoli, KM_Arzesh, K_Zarib, K_AddressAnbar, K_Fani, K_Goroh, GK_Name}
            rowMojodiVahed1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowMojodiVahed1Row)
            Return rowMojodiVahed1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MojodiVahed1DataTable = CType(MyBase.Clone,MojodiVahed1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MojodiVahed1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKM_Code = MyBase.Columns("KM_Code")
            Me.columnK_Name = MyBase.Columns("K_Name")
            Me.columnK_Vahed = MyBase.Columns("K_Vahed")
            Me.columnKM_Moj = MyBase.Columns("KM_Moj")
            Me.columnKM_MojKol = MyBase.Columns("KM_MojKol")
            Me.columnK_VahedKoli = MyBase.Columns("K_VahedKoli")
            Me.columnKM_Arzesh = MyBase.Columns("KM_Arzesh")
            Me.columnK_Zarib = MyBase.Columns("K_Zarib")
            Me.columnK_AddressAnbar = MyBase.Columns("K_AddressAnbar")
            Me.columnK_Fani = MyBase.Columns("K_Fani")
            Me.columnK_Goroh = MyBase.Columns("K_Goroh")
            Me.columnGK_Name = MyBase.Columns("GK_Name")
        End Sub
        
    End Class
    
End Class
