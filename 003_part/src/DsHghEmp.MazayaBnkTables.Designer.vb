Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHghMazayaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_DateEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_DateE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_DateEGHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_DateEGH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_KarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Kar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_GensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Gens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ES_BimehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnES_Bimeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ES_BikaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnES_Bikary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ES_KarfarmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnES_Karfarma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MabDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMabDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_MabMazayaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_MabMazaya
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_BimehMazayaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_BimehMazaya
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_KolMazayaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_KolMazaya
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_BimehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_Bimeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_BimehKarfarmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_BimehKarfarma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_BimehBikariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_BimehBikari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_MosaedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mosaede
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_MabKosoratColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_MabKosorat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_MabPrdkhtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_MabPrdkhti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_MaliatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_Maliat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_MaliatMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_MaliatM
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblHghMazayaRow
            Get
                Return CType(Me.Rows(index),tblHghMazayaRow)
            End Get
        End Property
        
        Public Event tblHghMazayaRowChanging As tblHghMazayaRowChangeEventHandler
        
        Public Event tblHghMazayaRowChanged As tblHghMazayaRowChangeEventHandler
        
        Public Event tblHghMazayaRowDeleting As tblHghMazayaRowChangeEventHandler
        
        Public Event tblHghMazayaRowDeleted As tblHghMazayaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblHghMazayaRow(ByVal row As tblHghMazayaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblHghMazayaRow( _
                    ByVal P_Code As Double,  _
                    ByVal P_FullName As String,  _
                    ByVal P1_Bimeh As String,  _
                    ByVal Pos_Name As String,  _
                    ByVal P_Mli As Double,  _
                    ByVal P_Shnas As Double,  _
                    ByVal P_Pdar As String,  _
                    ByVal P_DateE As String,  _
                    ByVal P_DateEGH As String,  _
                    ByVal P1_Kar As Long,  _
                    ByVal P_Gens As Boolean,  _
                    ByVal ES_Bimeh As Decimal,  _
                    ByVal ES_Bikary As Decimal,  _
                    ByVal ES_Karfarma As Decimal,  _
                    ByVal MabDay As Double,  _
                    ByVal P1_MabMazaya As Double,  _
                    ByVal P1_Mab_BimehMazaya As Double,  _
                    ByVal P1_Mab_KolMazaya As Double,  _
                    ByVal P1_Mab_Bimeh As Double,  _
                    ByVal P1_Mab_BimehKarfarma As Double,  _
                    ByVal P1_Mab_BimehBikari As Double,  _
                    ByVal P1_Mosaede As Double,  _
                    ByVal P1_MabKosorat As Double,  _
                    ByVal P1_MabPrdkhti As Double,  _
                    ByVal P1_Mab_Maliat As Double,  _
                    ByVal P1_Mab_MaliatM As Double) As tblHghMazayaRow
            Dim rowtblHghMazayaRow As tblHghMazayaRow = CType(Me.NewRow,tblHghMazayaRow)
            Dim columnValuesArray() As Object = New Object() {P_Code, P_FullName, P1_Bimeh, Pos_Name, P_Mli, P_Shnas, P_Pdar, P_DateE, P_DateEGH, P1_Kar, P_Gens, ES_Bimeh, ES_Bikary, ES_Karfarma, MabDay, P1_MabMazaya, P1_Mab_BimehMazaya, P1_Mab_KolMazaya, P1_Mab_Bimeh, P1_Mab_BimehKarfarma, P1_Mab_BimehBikari, P1_Mosaede, P1_MabKosorat, P1_MabPrdkhti, P1_Mab_Maliat, P1_Mab_MaliatM}
            rowtblHghMazayaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblHghMazayaRow)
            Return rowtblHghMazayaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblHghMazayaDataTable = CType(MyBase.Clone,tblHghMazayaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblHghMazayaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnP_Code = MyBase.Columns("P_Code")
            Me.columnP_FullName = MyBase.Columns("P_FullName")
            Me.columnP1_Bimeh = MyBase.Columns("P1_Bimeh")
            Me.columnPos_Name = MyBase.Columns("Pos_Name")
            Me.columnP_Mli = MyBase.Columns("P_Mli")
            Me.columnP_Shnas = MyBase.Columns("P_Shnas")
            Me.columnP_Pdar = MyBase.Columns("P_Pdar")
            Me.columnP_DateE = MyBase.Columns("P_DateE")
            Me.columnP_DateEGH = MyBase.Columns("P_DateEGH")
            Me.columnP1_Kar = MyBase.Columns("P1_Kar")
            Me.columnP_Gens = MyBase.Columns("P_Gens")
            Me.columnES_Bimeh = MyBase.Columns("ES_Bimeh")
            Me.columnES_Bikary = MyBase.Columns("ES_Bikary")
            Me.columnES_Karfarma = MyBase.Columns("ES_Karfarma")
            Me.columnMabDay = MyBase.Columns("MabDay")
            Me.columnP1_MabMazaya = MyBase.Columns("P1_MabMazaya")
            Me.columnP1_Mab_BimehMazaya = MyBase.Columns("P1_Mab_BimehMazaya")
            Me.columnP1_Mab_KolMazaya = MyBase.Columns("P1_Mab_KolMazaya")
            Me.columnP1_Mab_Bimeh = MyBase.Columns("P1_Mab_Bimeh")
            Me.columnP1_Mab_BimehKarfarma = MyBase.Columns("P1_Mab_BimehKarfarma")
            Me.columnP1_Mab_BimehBikari = MyBase.Columns("P1_Mab_BimehBikari")
            Me.columnP1_Mosaede = MyBase.Columns("P1_Mosaede")
            Me.columnP1_MabKosorat = MyBase.Columns("P1_MabKosorat")
            Me.columnP1_MabPrdkhti = MyBase.Columns("P1_MabPrdkhti")
            Me.columnP1_Mab_Maliat = MyBase.Columns("P1_Mab_Maliat")
            Me.columnP1_Mab_MaliatM = MyBase.Columns("P1_Mab_MaliatM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnP_Code = New Global.System.Data.DataColumn("P_Code", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Code)
            Me.columnP_FullName = New Global.System.Data.DataColumn("P_FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_FullName)
            Me.columnP1_Bimeh = New Global.System.Data.DataColumn("P1_Bimeh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Bimeh)
            Me.columnPos_Name = New Global.System.Data.DataColumn("Pos_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_Name)
            Me.columnP_Mli = New Global.System.Data.DataColumn("P_Mli", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Mli)
            Me.columnP_Shnas = New Global.System.Data.DataColumn("P_Shnas", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Shnas)
            Me.columnP_Pdar = New Global.System.Data.DataColumn("P_Pdar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Pdar)
            Me.columnP_DateE = New Global.System.Data.DataColumn("P_DateE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_DateE)
            Me.columnP_DateEGH = New Global.System.Data.DataColumn("P_DateEGH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_DateEGH)
            Me.columnP1_Kar = New Global.System.Data.DataColumn("P1_Kar", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Kar)
            Me.columnP_Gens = New Global.System.Data.DataColumn("P_Gens", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Gens)
            Me.columnES_Bimeh = New Global.System.Data.DataColumn("ES_Bimeh", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnES_Bimeh)
            Me.columnES_Bikary = New Global.System.Data.DataColumn("ES_Bikary", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnES_Bikary)
            Me.columnES_Karfarma = New Global.System.Data.DataColumn("ES_Karfarma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnES_Karfarma)
            Me.columnMabDay = New Global.System.Data.DataColumn("MabDay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMabDay)
            Me.columnP1_MabMazaya = New Global.System.Data.DataColumn("P1_MabMazaya", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_MabMazaya)
            Me.columnP1_Mab_BimehMazaya = New Global.System.Data.DataColumn("P1_Mab_BimehMazaya", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mab_BimehMazaya)
            Me.columnP1_Mab_KolMazaya = New Global.System.Data.DataColumn("P1_Mab_KolMazaya", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mab_KolMazaya)
            Me.columnP1_Mab_Bimeh = New Global.System.Data.DataColumn("P1_Mab_Bimeh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mab_Bimeh)
            Me.columnP1_Mab_BimehKarfarma = New Global.System.Data.DataColumn("P1_Mab_BimehKarfarma", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mab_BimehKarfarma)
            Me.columnP1_Mab_BimehBikari = New Global.System.Data.DataColumn("P1_Mab_BimehBikari", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mab_BimehBikari)
            Me.columnP1_Mosaede = New Global.System.Data.DataColumn("P1_Mosaede", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mosaede)
            Me.columnP1_MabKosorat = New Global.System.Data.DataColumn("P1_MabKosorat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_MabKosorat)
            Me.columnP1_MabPrdkhti = New Global.System.Data.DataColumn("P1_MabPrdkhti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_MabPrdkhti)
            Me.columnP1_Mab_Maliat = New Global.System.Data.DataColumn("P1_Mab_Maliat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mab_Maliat)
            Me.columnP1_Mab_MaliatM = New Global.System.Data.DataColumn("P1_Mab_MaliatM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mab_MaliatM)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblHghMazayaRow() As tblHghMazayaRow
            Return CType(Me.NewRow,tblHghMazayaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblHghMazayaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHghMazayaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblHghMazayaRowChangedEvent) Is Nothing) Then
                RaiseEvent tblHghMazayaRowChanged(Me, New tblHghMazayaRowChangeEvent(CType(e.Row,tblHghMazayaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblHghMazayaRowChangingEvent) Is Nothing) Then
                RaiseEvent tblHghMazayaRowChanging(Me, New tblHghMazayaRowChangeEvent(CType(e.Row,tblHghMazayaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblHghMazayaRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblHghMazayaRowDeleted(Me, New tblHghMazayaRowChangeEvent(CType(e.Row,tblHghMazayaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblHghMazayaRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblHghMazayaRowDeleting(Me, New tblHghMazayaRowChangeEvent(CType(e.Row,tblHghMazayaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblHghMazayaRow(ByVal row As tblHghMazayaRow)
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
            attribute2.FixedValue = "tblHghMazayaDataTable"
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
    Partial Public Class tblBnkDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnP_Bank As Global.System.Data.DataColumn
        
        Private columnBan_Name As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnP_Mli As Global.System.Data.DataColumn
        
        Private columnP1_MabPrdkhti As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBnk"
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
        Public ReadOnly Property P_BankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Bank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ban_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBan_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_MliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Mli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_MabPrdkhtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_MabPrdkhti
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblBnkRow
            Get
                Return CType(Me.Rows(index),tblBnkRow)
            End Get
        End Property
        
        Public Event tblBnkRowChanging As tblBnkRowChangeEventHandler
        
        Public Event tblBnkRowChanged As tblBnkRowChangeEventHandler
        
        Public Event tblBnkRowDeleting As tblBnkRowChangeEventHandler
        
        Public Event tblBnkRowDeleted As tblBnkRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblBnkRow(ByVal row As tblBnkRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblBnkRow(ByVal P_Bank As Long, ByVal Ban_Name As String, ByVal Name As String, ByVal P_Mli As Double, ByVal P1_MabPrdkhti As Double) As tblBnkRow
            Dim rowtblBnkRow As tblBnkRow = CType(Me.NewRow,tblBnkRow)
            Dim columnValuesArray() As Object = New Object() {P_Bank, Ban_Name, Name, P_Mli, P1_MabPrdkhti}
            rowtblBnkRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblBnkRow)
            Return rowtblBnkRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBnkDataTable = CType(MyBase.Clone,tblBnkDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBnkDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnP_Bank = MyBase.Columns("P_Bank")
            Me.columnBan_Name = MyBase.Columns("Ban_Name")
            Me.columnName = MyBase.Columns("Name")
            Me.columnP_Mli = MyBase.Columns("P_Mli")
            Me.columnP1_MabPrdkhti = MyBase.Columns("P1_MabPrdkhti")
        End Sub
        
    End Class
    
End Class
