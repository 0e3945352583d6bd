Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblBnkDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnP_Bank = New Global.System.Data.DataColumn("P_Bank", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Bank)
            Me.columnBan_Name = New Global.System.Data.DataColumn("Ban_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBan_Name)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnP_Mli = New Global.System.Data.DataColumn("P_Mli", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Mli)
            Me.columnP1_MabPrdkhti = New Global.System.Data.DataColumn("P1_MabPrdkhti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_MabPrdkhti)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblBnkRow() As tblBnkRow
            Return CType(Me.NewRow,tblBnkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBnkRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBnkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblBnkRowChangedEvent) Is Nothing) Then
                RaiseEvent tblBnkRowChanged(Me, New tblBnkRowChangeEvent(CType(e.Row,tblBnkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblBnkRowChangingEvent) Is Nothing) Then
                RaiseEvent tblBnkRowChanging(Me, New tblBnkRowChangeEvent(CType(e.Row,tblBnkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblBnkRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblBnkRowDeleted(Me, New tblBnkRowChangeEvent(CType(e.Row,tblBnkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblBnkRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblBnkRowDeleting(Me, New tblBnkRowChangeEvent(CType(e.Row,tblBnkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblBnkRow(ByVal row As tblBnkRow)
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
            attribute2.FixedValue = "tblBnkDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHghStatusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnP_Code As Global.System.Data.DataColumn
        
        Private columnP_FullName As Global.System.Data.DataColumn
        
        Private columnPos_Name As Global.System.Data.DataColumn
        
        Private columnP1_Kar As Global.System.Data.DataColumn
        
        Private columnMabDay As Global.System.Data.DataColumn
        
        Private columnP1_No As Global.System.Data.DataColumn
        
        Private columnP1_Ezafkar As Global.System.Data.DataColumn
        
        Private columnP1_Mab_Ezafkar As Global.System.Data.DataColumn
        
        Private columnP1_Mab_KolMazaya As Global.System.Data.DataColumn
        
        Private columnP1_MabPrdkhti As Global.System.Data.DataColumn
        
        Private columnP1_Mab_Bimeh As Global.System.Data.DataColumn
        
        Private columnP1_MabMazaya As Global.System.Data.DataColumn
        
        Private columnP1_MabKosorat As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHghStatus"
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
        Public ReadOnly Property Pos_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_KarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Kar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MabDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMabDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_EzafkarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Ezafkar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_EzafkarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_Ezafkar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_KolMazayaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_KolMazaya
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_MabPrdkhtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_MabPrdkhti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_BimehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_Bimeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_MabMazayaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_MabMazaya
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_MabKosoratColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_MabKosorat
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHghStatusRow
            Get
                Return CType(Me.Rows(index),tblHghStatusRow)
            End Get
        End Property
        
        Public Event tblHghStatusRowChanging As tblHghStatusRowChangeEventHandler
        
        Public Event tblHghStatusRowChanged As tblHghStatusRowChangeEventHandler
        
        Public Event tblHghStatusRowDeleting As tblHghStatusRowChangeEventHandler
        
        Public Event tblHghStatusRowDeleted As tblHghStatusRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblHghStatusRow(ByVal row As tblHghStatusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblHghStatusRow(ByVal P_Code As Double, ByVal P_FullName As String, ByVal Pos_Name As String, ByVal P1_Kar As Long, ByVal MabDay As Double, ByVal P1_No As Long, ByVal P1_Ezafkar As Integer, ByVal P1_Mab_Ezafkar As Double, ByVal P1_Mab_KolMazaya As Double, ByVal P1_MabPrdkhti As Double, ByVal P1_Mab_Bimeh As Double, ByVal P1_MabMazaya As Double, ByVal P1_MabKosorat As Double) As tblHghStatusRow
            Dim rowtblHghStatusRow As tblHghStatusRow = CType(Me.NewRow,tblHghStatusRow)
            Dim columnValuesArray() As Object = New Object() {P_Code, P_FullName, Pos_Name, P1_Kar, MabDay, P1_No, P1_Ezafkar, P1_Mab_Ezafkar, P1_Mab_KolMazaya, P1_MabPrdkhti, P1_Mab_Bimeh, P1_MabMazaya, P1_MabKosorat}
            rowtblHghStatusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblHghStatusRow)
            Return rowtblHghStatusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblHghStatusDataTable = CType(MyBase.Clone,tblHghStatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblHghStatusDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnP_Code = MyBase.Columns("P_Code")
            Me.columnP_FullName = MyBase.Columns("P_FullName")
            Me.columnPos_Name = MyBase.Columns("Pos_Name")
            Me.columnP1_Kar = MyBase.Columns("P1_Kar")
            Me.columnMabDay = MyBase.Columns("MabDay")
            Me.columnP1_No = MyBase.Columns("P1_No")
            Me.columnP1_Ezafkar = MyBase.Columns("P1_Ezafkar")
            Me.columnP1_Mab_Ezafkar = MyBase.Columns("P1_Mab_Ezafkar")
            Me.columnP1_Mab_KolMazaya = MyBase.Columns("P1_Mab_KolMazaya")
            Me.columnP1_MabPrdkhti = MyBase.Columns("P1_MabPrdkhti")
            Me.columnP1_Mab_Bimeh = MyBase.Columns("P1_Mab_Bimeh")
            Me.columnP1_MabMazaya = MyBase.Columns("P1_MabMazaya")
            Me.columnP1_MabKosorat = MyBase.Columns("P1_MabKosorat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnP_Code = New Global.System.Data.DataColumn("P_Code", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Code)
            Me.columnP_FullName = New Global.System.Data.DataColumn("P_FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_FullName)
            Me.columnPos_Name = New Global.System.Data.DataColumn("Pos_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_Name)
            Me.columnP1_Kar = New Global.System.Data.DataColumn("P1_Kar", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Kar)
            Me.columnMabDay = New Global.System.Data.DataColumn("MabDay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMabDay)
            Me.columnP1_No = New Global.System.Data.DataColumn("P1_No", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_No)
            Me.columnP1_Ezafkar = New Global.System.Data.DataColumn("P1_Ezafkar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Ezafkar)
            Me.columnP1_Mab_Ezafkar = New Global.System.Data.DataColumn("P1_Mab_Ezafkar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mab_Ezafkar)
            Me.columnP1_Mab_KolMazaya = New Global.System.Data.DataColumn("P1_Mab_KolMazaya", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mab_KolMazaya)
            Me.columnP1_MabPrdkhti = New Global.System.Data.DataColumn("P1_MabPrdkhti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_MabPrdkhti)
            Me.columnP1_Mab_Bimeh = New Global.System.Data.DataColumn("P1_Mab_Bimeh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mab_Bimeh)
            Me.columnP1_MabMazaya = New Global.System.Data.DataColumn("P1_MabMazaya", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_MabMazaya)
            Me.columnP1_MabKosorat = New Global.System.Data.DataColumn("P1_MabKosorat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_MabKosorat)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblHghStatusRow() As tblHghStatusRow
            Return CType(Me.NewRow,tblHghStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblHghStatusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHghStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblHghStatusRowChangedEvent) Is Nothing) Then
                RaiseEvent tblHghStatusRowChanged(Me, New tblHghStatusRowChangeEvent(CType(e.Row,tblHghStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblHghStatusRowChangingEvent) Is Nothing) Then
                RaiseEvent tblHghStatusRowChanging(Me, New tblHghStatusRowChangeEvent(CType(e.Row,tblHghStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblHghStatusRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblHghStatusRowDeleted(Me, New tblHghStatusRowChangeEvent(CType(e.Row,tblHghStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblHghStatusRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblHghStatusRowDeleting(Me, New tblHghStatusRowChangeEvent(CType(e.Row,tblHghStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblHghStatusRow(ByVal row As tblHghStatusRow)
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
            attribute2.FixedValue = "tblHghStatusDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblHghEmpRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblHghEmp As tblHghEmpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHghEmp = CType(Me.Table,tblHghEmpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colVahed() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colVahedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colVahed' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colVahedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colCode' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colName' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colID' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colKind() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colKindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colKind' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colKindColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
