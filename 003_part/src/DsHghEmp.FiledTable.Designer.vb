Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPayment1DataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnP1_No = New Global.System.Data.DataColumn("P1_No", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_No)
            Me.columnP_Code = New Global.System.Data.DataColumn("P_Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Code)
            Me._column_Name_ = New Global.System.Data.DataColumn("[Name]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_Name_)
            Me.columnP1_Bimeh = New Global.System.Data.DataColumn("P1_Bimeh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Bimeh)
            Me.columnP1_Bank = New Global.System.Data.DataColumn("P1_Bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Bank)
            Me.columnEs_Name = New Global.System.Data.DataColumn("Es_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Name)
            Me.columnMar_Name = New Global.System.Data.DataColumn("Mar_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMar_Name)
            Me.columnVah_Name = New Global.System.Data.DataColumn("Vah_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVah_Name)
            Me.columnP1_Mab_Ezafkar = New Global.System.Data.DataColumn("P1_Mab_Ezafkar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mab_Ezafkar)
            Me.columnP1_Nobatkar = New Global.System.Data.DataColumn("P1_Nobatkar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Nobatkar)
            Me.columnP1_Shabkar = New Global.System.Data.DataColumn("P1_Shabkar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Shabkar)
            Me.columnP1_Kar = New Global.System.Data.DataColumn("P1_Kar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Kar)
            Me.columnP1_NoMorakhasi = New Global.System.Data.DataColumn("P1_NoMorakhasi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_NoMorakhasi)
            Me.columnP1_KolMorakhasi = New Global.System.Data.DataColumn("P1_KolMorakhasi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_KolMorakhasi)
            Me.columnP1_Ezafkar = New Global.System.Data.DataColumn("P1_Ezafkar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Ezafkar)
            Me.columnP1_BimehKarfrma = New Global.System.Data.DataColumn("P1_BimehKarfrma", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_BimehKarfrma)
            Me.columnP1_MabPrdkhti = New Global.System.Data.DataColumn("P1_MabPrdkhti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_MabPrdkhti)
            Me.columnP1_Mandh = New Global.System.Data.DataColumn("P1_Mandh", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mandh)
            Me.columnMandehLast = New Global.System.Data.DataColumn("MandehLast", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMandehLast)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPayment1Row() As tblPayment1Row
            Return CType(Me.NewRow,tblPayment1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPayment1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPayment1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPayment1RowChangedEvent) Is Nothing) Then
                RaiseEvent tblPayment1RowChanged(Me, New tblPayment1RowChangeEvent(CType(e.Row,tblPayment1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPayment1RowChangingEvent) Is Nothing) Then
                RaiseEvent tblPayment1RowChanging(Me, New tblPayment1RowChangeEvent(CType(e.Row,tblPayment1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPayment1RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPayment1RowDeleted(Me, New tblPayment1RowChangeEvent(CType(e.Row,tblPayment1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPayment1RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPayment1RowDeleting(Me, New tblPayment1RowChangeEvent(CType(e.Row,tblPayment1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPayment1Row(ByVal row As tblPayment1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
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
            attribute2.FixedValue = "tblPayment1DataTable"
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
    Public Class tblFiledDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnP2_Payment As Global.System.Data.DataColumn
        
        Private columnFil_Code As Global.System.Data.DataColumn
        
        Private columnFil_Name As Global.System.Data.DataColumn
        
        Private columnP2_Mab As Global.System.Data.DataColumn
        
        Private columnP2_MabM As Global.System.Data.DataColumn
        
        Private columnK_Name As Global.System.Data.DataColumn
        
        Private columnP2_Mab2 As Global.System.Data.DataColumn
        
        Private columnP2_MabM2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblFiled"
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
        Public ReadOnly Property P2_PaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Payment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fil_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFil_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fil_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFil_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_MabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Mab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_MabMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_MabM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Mab2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Mab2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_MabM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_MabM2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblFiledRow
            Get
                Return CType(Me.Rows(index),tblFiledRow)
            End Get
        End Property
        
        Public Event tblFiledRowChanging As tblFiledRowChangeEventHandler
        
        Public Event tblFiledRowChanged As tblFiledRowChangeEventHandler
        
        Public Event tblFiledRowDeleting As tblFiledRowChangeEventHandler
        
        Public Event tblFiledRowDeleted As tblFiledRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblFiledRow(ByVal row As tblFiledRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblFiledRow(ByVal P2_Payment As Long, ByVal Fil_Code As Integer, ByVal Fil_Name As String, ByVal P2_Mab As Double, ByVal P2_MabM As Double, ByVal K_Name As String, ByVal P2_Mab2 As Double, ByVal P2_MabM2 As Double) As tblFiledRow
            Dim rowtblFiledRow As tblFiledRow = CType(Me.NewRow,tblFiledRow)
            Dim columnValuesArray() As Object = New Object() {P2_Payment, Fil_Code, Fil_Name, P2_Mab, P2_MabM, K_Name, P2_Mab2, P2_MabM2}
            rowtblFiledRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblFiledRow)
            Return rowtblFiledRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblFiledDataTable = CType(MyBase.Clone,tblFiledDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblFiledDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnP2_Payment = MyBase.Columns("P2_Payment")
            Me.columnFil_Code = MyBase.Columns("Fil_Code")
            Me.columnFil_Name = MyBase.Columns("Fil_Name")
            Me.columnP2_Mab = MyBase.Columns("P2_Mab")
            Me.columnP2_MabM = MyBase.Columns("P2_MabM")
            Me.columnK_Name = MyBase.Columns("K_Name")
            Me.columnP2_Mab2 = MyBase.Columns("P2_Mab2")
            Me.columnP2_MabM2 = MyBase.Columns("P2_MabM2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnP2_Payment = New Global.System.Data.DataColumn("P2_Payment", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Payment)
            Me.columnFil_Code = New Global.System.Data.DataColumn("Fil_Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFil_Code)
            Me.columnFil_Name = New Global.System.Data.DataColumn("Fil_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFil_Name)
            Me.columnP2_Mab = New Global.System.Data.DataColumn("P2_Mab", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Mab)
            Me.columnP2_MabM = New Global.System.Data.DataColumn("P2_MabM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_MabM)
            Me.columnK_Name = New Global.System.Data.DataColumn("K_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Name)
            Me.columnP2_Mab2 = New Global.System.Data.DataColumn("P2_Mab2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Mab2)
            Me.columnP2_MabM2 = New Global.System.Data.DataColumn("P2_MabM2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_MabM2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblFiledRow() As tblFiledRow
            Return CType(Me.NewRow,tblFiledRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblFiledRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblFiledRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblFiledRowChangedEvent) Is Nothing) Then
                RaiseEvent tblFiledRowChanged(Me, New tblFiledRowChangeEvent(CType(e.Row,tblFiledRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblFiledRowChangingEvent) Is Nothing) Then
                RaiseEvent tblFiledRowChanging(Me, New tblFiledRowChangeEvent(CType(e.Row,tblFiledRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblFiledRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblFiledRowDeleted(Me, New tblFiledRowChangeEvent(CType(e.Row,tblFiledRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblFiledRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblFiledRowDeleting(Me, New tblFiledRowChangeEvent(CType(e.Row,tblFiledRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblFiledRow(ByVal row As tblFiledRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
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
            attribute2.FixedValue = "tblFiledDataTable"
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
    Partial Public Class tblHghMazayaDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnP_Code As Global.System.Data.DataColumn
        
        Private columnP_FullName As Global.System.Data.DataColumn
        
        Private columnP1_Bimeh As Global.System.Data.DataColumn
        
        Private columnPos_Name As Global.System.Data.DataColumn
        
        Private columnP_Mli As Global.System.Data.DataColumn
        
        Private columnP_Shnas As Global.System.Data.DataColumn
        
        Private columnP_Pdar As Global.System.Data.DataColumn
        
        Private columnP_DateE As Global.System.Data.DataColumn
        
        Private columnP_DateEGH As Global.System.Data.DataColumn
        
        Private columnP1_Kar As Global.System.Data.DataColumn
        
        Private columnP_Gens As Global.System.Data.DataColumn
        
        Private columnES_Bimeh As Global.System.Data.DataColumn
        
        Private columnES_Bikary As Global.System.Data.DataColumn
        
        Private columnES_Karfarma As Global.System.Data.DataColumn
        
        Private columnMabDay As Global.System.Data.DataColumn
        
        Private columnP1_MabMazaya As Global.System.Data.DataColumn
        
        Private columnP1_Mab_BimehMazaya As Global.System.Data.DataColumn
        
        Private columnP1_Mab_KolMazaya As Global.System.Data.DataColumn
        
        Private columnP1_Mab_Bimeh As Global.System.Data.DataColumn
        
        Private columnP1_Mab_BimehKarfarma As Global.System.Data.DataColumn
        
        Private columnP1_Mab_BimehBikari As Global.System.Data.DataColumn
        
        Private columnP1_Mosaede As Global.System.Data.DataColumn
        
        Private columnP1_MabKosorat As Global.System.Data.DataColumn
        
        Private columnP1_MabPrdkhti As Global.System.Data.DataColumn
        
        Private columnP1_Mab_Maliat As Global.System.Data.DataColumn
        
        Private columnP1_Mab_MaliatM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHghMazaya"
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
        Public ReadOnly Property P1_BimehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Bimeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pos_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_MliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Mli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_ShnasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Shnas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_PdarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Pdar
            End Get
        End Property
        
    End Class
    
End Class
