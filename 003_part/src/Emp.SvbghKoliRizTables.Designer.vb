Option Strict Off
Option Explicit On

Partial Public Class Emp
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblSvbghKoliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnP1_Year As Global.System.Data.DataColumn
        
        Private columnP1_Mon As Global.System.Data.DataColumn
        
        Private columnMar_Name As Global.System.Data.DataColumn
        
        Private columnVah_Name As Global.System.Data.DataColumn
        
        Private columnEs_Name As Global.System.Data.DataColumn
        
        Private columnPos_Name As Global.System.Data.DataColumn
        
        Private columnP1_Kar As Global.System.Data.DataColumn
        
        Private columnP1_MabMazaya As Global.System.Data.DataColumn
        
        Private columnP1_MabKosorat As Global.System.Data.DataColumn
        
        Private columnP1_Mab_Bimeh As Global.System.Data.DataColumn
        
        Private columnP1_NoMorakhasi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSvbghKoli"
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
        Public ReadOnly Property P1_YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_MonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mar_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMar_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vah_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVah_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Es_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Name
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_BimehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_Bimeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_NoMorakhasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_NoMorakhasi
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSvbghKoliRow
            Get
                Return CType(Me.Rows(index),tblSvbghKoliRow)
            End Get
        End Property
        
        Public Event tblSvbghKoliRowChanging As tblSvbghKoliRowChangeEventHandler
        
        Public Event tblSvbghKoliRowChanged As tblSvbghKoliRowChangeEventHandler
        
        Public Event tblSvbghKoliRowDeleting As tblSvbghKoliRowChangeEventHandler
        
        Public Event tblSvbghKoliRowDeleted As tblSvbghKoliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSvbghKoliRow(ByVal row As tblSvbghKoliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSvbghKoliRow(ByVal P1_Year As Long, ByVal P1_Mon As Long, ByVal Mar_Name As String, ByVal Vah_Name As String, ByVal Es_Name As String, ByVal Pos_Name As String, ByVal P1_Kar As Integer, ByVal P1_MabMazaya As Double, ByVal P1_MabKosorat As Double, ByVal P1_Mab_Bimeh As Double, ByVal P1_NoMorakhasi As Double) As tblSvbghKoliRow
            Dim rowtblSvbghKoliRow As tblSvbghKoliRow = CType(Me.NewRow,tblSvbghKoliRow)
            Dim columnValuesArray() As Object = New Object() {P1_Year, P1_Mon, Mar_Name, Vah_Name, Es_Name, Pos_Name, P1_Kar, P1_MabMazaya, P1_MabKosorat, P1_Mab_Bimeh, P1_NoMorakhasi}
            rowtblSvbghKoliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSvbghKoliRow)
            Return rowtblSvbghKoliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSvbghKoliDataTable = CType(MyBase.Clone,tblSvbghKoliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSvbghKoliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnP1_Year = MyBase.Columns("P1_Year")
            Me.columnP1_Mon = MyBase.Columns("P1_Mon")
            Me.columnMar_Name = MyBase.Columns("Mar_Name")
            Me.columnVah_Name = MyBase.Columns("Vah_Name")
            Me.columnEs_Name = MyBase.Columns("Es_Name")
            Me.columnPos_Name = MyBase.Columns("Pos_Name")
            Me.columnP1_Kar = MyBase.Columns("P1_Kar")
            Me.columnP1_MabMazaya = MyBase.Columns("P1_MabMazaya")
            Me.columnP1_MabKosorat = MyBase.Columns("P1_MabKosorat")
            Me.columnP1_Mab_Bimeh = MyBase.Columns("P1_Mab_Bimeh")
            Me.columnP1_NoMorakhasi = MyBase.Columns("P1_NoMorakhasi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnP1_Year = New Global.System.Data.DataColumn("P1_Year", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Year)
            Me.columnP1_Mon = New Global.System.Data.DataColumn("P1_Mon", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mon)
            Me.columnMar_Name = New Global.System.Data.DataColumn("Mar_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMar_Name)
            Me.columnVah_Name = New Global.System.Data.DataColumn("Vah_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVah_Name)
            Me.columnEs_Name = New Global.System.Data.DataColumn("Es_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Name)
            Me.columnPos_Name = New Global.System.Data.DataColumn("Pos_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos_Name)
            Me.columnP1_Kar = New Global.System.Data.DataColumn("P1_Kar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Kar)
            Me.columnP1_MabMazaya = New Global.System.Data.DataColumn("P1_MabMazaya", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_MabMazaya)
            Me.columnP1_MabKosorat = New Global.System.Data.DataColumn("P1_MabKosorat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_MabKosorat)
            Me.columnP1_Mab_Bimeh = New Global.System.Data.DataColumn("P1_Mab_Bimeh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Mab_Bimeh)
            Me.columnP1_NoMorakhasi = New Global.System.Data.DataColumn("P1_NoMorakhasi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_NoMorakhasi)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSvbghKoliRow() As tblSvbghKoliRow
            Return CType(Me.NewRow,tblSvbghKoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSvbghKoliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSvbghKoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSvbghKoliRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSvbghKoliRowChanged(Me, New tblSvbghKoliRowChangeEvent(CType(e.Row,tblSvbghKoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSvbghKoliRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSvbghKoliRowChanging(Me, New tblSvbghKoliRowChangeEvent(CType(e.Row,tblSvbghKoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSvbghKoliRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSvbghKoliRowDeleted(Me, New tblSvbghKoliRowChangeEvent(CType(e.Row,tblSvbghKoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSvbghKoliRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSvbghKoliRowDeleting(Me, New tblSvbghKoliRowChangeEvent(CType(e.Row,tblSvbghKoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSvbghKoliRow(ByVal row As tblSvbghKoliRow)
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
            attribute2.FixedValue = "tblSvbghKoliDataTable"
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblSvbghRizDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnP1_No As Global.System.Data.DataColumn
        
        Private columnP1_Year As Global.System.Data.DataColumn
        
        Private columnP1_Mon As Global.System.Data.DataColumn
        
        Private columnP1_Kar As Global.System.Data.DataColumn
        
        Private columnP1_NoMorakhasi As Global.System.Data.DataColumn
        
        Private columnP1_Ezafkar As Global.System.Data.DataColumn
        
        Private columnP1_Nobatkar As Global.System.Data.DataColumn
        
        Private columnP1_Shabkar As Global.System.Data.DataColumn
        
        Private columnP1_Mosaede As Global.System.Data.DataColumn
        
        Private columnP1_Mab_Bimeh As Global.System.Data.DataColumn
        
        Private columnP1_Mab_Maliat As Global.System.Data.DataColumn
        
        Private columnP1_MabMazaya As Global.System.Data.DataColumn
        
        Private columnP1_MabKosorat As Global.System.Data.DataColumn
        
        Private columnP1_Mab_Mamoriat As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSvbghRiz"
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
        Public ReadOnly Property P1_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_MonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_KarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Kar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_NoMorakhasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_NoMorakhasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_EzafkarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Ezafkar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_NobatkarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Nobatkar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_ShabkarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Shabkar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_MosaedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mosaede
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_BimehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_Bimeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_MaliatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_Maliat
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_Mab_MamoriatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_Mamoriat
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSvbghRizRow
            Get
                Return CType(Me.Rows(index),tblSvbghRizRow)
            End Get
        End Property
        
        Public Event tblSvbghRizRowChanging As tblSvbghRizRowChangeEventHandler
        
        Public Event tblSvbghRizRowChanged As tblSvbghRizRowChangeEventHandler
        
        Public Event tblSvbghRizRowDeleting As tblSvbghRizRowChangeEventHandler
        
        Public Event tblSvbghRizRowDeleted As tblSvbghRizRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSvbghRizRow(ByVal row As tblSvbghRizRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSvbghRizRow(ByVal P1_No As Long, ByVal P1_Year As Integer, ByVal P1_Mon As Integer, ByVal P1_Kar As Integer, ByVal P1_NoMorakhasi As Integer, ByVal P1_Ezafkar As Integer, ByVal P1_Nobatkar As Integer, ByVal P1_Shabkar As Integer, ByVal P1_Mosaede As Integer, ByVal P1_Mab_Bimeh As Double, ByVal P1_Mab_Maliat As Double, ByVal P1_MabMazaya As Double, ByVal P1_MabKosorat As Double, ByVal P1_Mab_Mamoriat As Double) As tblSvbghRizRow
            Dim rowtblSvbghRizRow As tblSvbghRizRow = CType(Me.NewRow,tblSvbghRizRow)
            Dim columnValuesArray() As Object = New Object() {P1_No, P1_Year, P1_Mon, P1_Kar, P1_NoMorakhasi, P1_Ezafkar, P1_Nobatkar, P1_Shabkar, P1_Mosaede, P1_Mab_Bimeh, P1_Mab_Maliat, P1_MabMazaya, P1_MabKosorat, P1_Mab_Mamoriat}
            rowtblSvbghRizRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSvbghRizRow)
            Return rowtblSvbghRizRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSvbghRizDataTable = CType(MyBase.Clone,tblSvbghRizDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSvbghRizDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnP1_No = MyBase.Columns("P1_No")
            Me.columnP1_Year = MyBase.Columns("P1_Year")
            Me.columnP1_Mon = MyBase.Columns("P1_Mon")
            Me.columnP1_Kar = MyBase.Columns("P1_Kar")
            Me.columnP1_NoMorakhasi = MyBase.Columns("P1_NoMorakhasi")
            Me.columnP1_Ezafkar = MyBase.Columns("P1_Ezafkar")
            Me.columnP1_Nobatkar = MyBase.Columns("P1_Nobatkar")
            Me.columnP1_Shabkar = MyBase.Columns("P1_Shabkar")
            Me.columnP1_Mosaede = MyBase.Columns("P1_Mosaede")
            Me.columnP1_Mab_Bimeh = MyBase.Columns("P1_Mab_Bimeh")
            Me.columnP1_Mab_Maliat = MyBase.Columns("P1_Mab_Maliat")
            Me.columnP1_MabMazaya = MyBase.Columns("P1_MabMazaya")
            Me.columnP1_MabKosorat = MyBase.Columns("P1_MabKosorat")
            Me.columnP1_Mab_Mamoriat = MyBase.Columns("P1_Mab_Mamoriat")
        End Sub
        
    End Class
    
End Class
