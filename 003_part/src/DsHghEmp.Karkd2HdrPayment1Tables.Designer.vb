Option Strict Off
Option Explicit On

Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHghKarkd2HdrDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tblHghKarkd2HdrRowChanged As tblHghKarkd2HdrRowChangeEventHandler
        
        Public Event tblHghKarkd2HdrRowDeleting As tblHghKarkd2HdrRowChangeEventHandler
        
        Public Event tblHghKarkd2HdrRowDeleted As tblHghKarkd2HdrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblHghKarkd2HdrRow(ByVal row As tblHghKarkd2HdrRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblHghKarkd2HdrRow( _
                    ByVal Vah_Name As String,  _
                    ByVal Mar_Name As String,  _
                    ByVal K_Msd1 As Long,  _
                    ByVal K_Msd2 As Long,  _
                    ByVal K_Msd3 As Long,  _
                    ByVal K_Msd4 As Long,  _
                    ByVal K_Date1 As String,  _
                    ByVal K_Date2 As String,  _
                    ByVal K_Date3 As String,  _
                    ByVal K_Date4 As String,  _
                    ByVal k_Name As String,  _
                    ByVal K_Code As Integer,  _
                    ByVal K_Karkrd As Integer,  _
                    ByVal K_EzafKar As Integer,  _
                    ByVal K_ShabKar As Integer,  _
                    ByVal K_NobatKar1 As Integer,  _
                    ByVal K_NobatKar2 As Integer,  _
                    ByVal K_NobatKar3 As Integer) As tblHghKarkd2HdrRow
            Dim rowtblHghKarkd2HdrRow As tblHghKarkd2HdrRow = CType(Me.NewRow,tblHghKarkd2HdrRow)
            Dim columnValuesArray() As Object = New Object() {Vah_Name, Mar_Name, K_Msd1, K_Msd2, K_Msd3, K_Msd4, K_Date1, K_Date2, K_Date3, K_Date4, k_Name, K_Code, K_Karkrd, K_EzafKar, K_ShabKar, K_NobatKar1, K_NobatKar2, K_NobatKar3}
            rowtblHghKarkd2HdrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblHghKarkd2HdrRow)
            Return rowtblHghKarkd2HdrRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblHghKarkd2HdrDataTable = CType(MyBase.Clone,tblHghKarkd2HdrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblHghKarkd2HdrDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVah_Name = MyBase.Columns("Vah_Name")
            Me.columnMar_Name = MyBase.Columns("Mar_Name")
            Me.columnK_Msd1 = MyBase.Columns("K_Msd1")
            Me.columnK_Msd2 = MyBase.Columns("K_Msd2")
            Me.columnK_Msd3 = MyBase.Columns("K_Msd3")
            Me.columnK_Msd4 = MyBase.Columns("K_Msd4")
            Me.columnK_Date1 = MyBase.Columns("K_Date1")
            Me.columnK_Date2 = MyBase.Columns("K_Date2")
            Me.columnK_Date3 = MyBase.Columns("K_Date3")
            Me.columnK_Date4 = MyBase.Columns("K_Date4")
            Me.columnk_Name = MyBase.Columns("k_Name")
            Me.columnK_Code = MyBase.Columns("K_Code")
            Me.columnK_Karkrd = MyBase.Columns("K_Karkrd")
            Me.columnK_EzafKar = MyBase.Columns("K_EzafKar")
            Me.columnK_ShabKar = MyBase.Columns("K_ShabKar")
            Me.columnK_NobatKar1 = MyBase.Columns("K_NobatKar1")
            Me.columnK_NobatKar2 = MyBase.Columns("K_NobatKar2")
            Me.columnK_NobatKar3 = MyBase.Columns("K_NobatKar3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVah_Name = New Global.System.Data.DataColumn("Vah_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVah_Name)
            Me.columnMar_Name = New Global.System.Data.DataColumn("Mar_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMar_Name)
            Me.columnK_Msd1 = New Global.System.Data.DataColumn("K_Msd1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Msd1)
            Me.columnK_Msd2 = New Global.System.Data.DataColumn("K_Msd2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Msd2)
            Me.columnK_Msd3 = New Global.System.Data.DataColumn("K_Msd3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Msd3)
            Me.columnK_Msd4 = New Global.System.Data.DataColumn("K_Msd4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Msd4)
            Me.columnK_Date1 = New Global.System.Data.DataColumn("K_Date1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Date1)
            Me.columnK_Date2 = New Global.System.Data.DataColumn("K_Date2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Date2)
            Me.columnK_Date3 = New Global.System.Data.DataColumn("K_Date3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Date3)
            Me.columnK_Date4 = New Global.System.Data.DataColumn("K_Date4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Date4)
            Me.columnk_Name = New Global.System.Data.DataColumn("k_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk_Name)
            Me.columnK_Code = New Global.System.Data.DataColumn("K_Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Code)
            Me.columnK_Karkrd = New Global.System.Data.DataColumn("K_Karkrd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Karkrd)
            Me.columnK_EzafKar = New Global.System.Data.DataColumn("K_EzafKar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_EzafKar)
            Me.columnK_ShabKar = New Global.System.Data.DataColumn("K_ShabKar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_ShabKar)
            Me.columnK_NobatKar1 = New Global.System.Data.DataColumn("K_NobatKar1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_NobatKar1)
            Me.columnK_NobatKar2 = New Global.System.Data.DataColumn("K_NobatKar2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_NobatKar2)
            Me.columnK_NobatKar3 = New Global.System.Data.DataColumn("K_NobatKar3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_NobatKar3)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblHghKarkd2HdrRow() As tblHghKarkd2HdrRow
            Return CType(Me.NewRow,tblHghKarkd2HdrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblHghKarkd2HdrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHghKarkd2HdrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblHghKarkd2HdrRowChangedEvent) Is Nothing) Then
                RaiseEvent tblHghKarkd2HdrRowChanged(Me, New tblHghKarkd2HdrRowChangeEvent(CType(e.Row,tblHghKarkd2HdrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblHghKarkd2HdrRowChangingEvent) Is Nothing) Then
                RaiseEvent tblHghKarkd2HdrRowChanging(Me, New tblHghKarkd2HdrRowChangeEvent(CType(e.Row,tblHghKarkd2HdrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblHghKarkd2HdrRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblHghKarkd2HdrRowDeleted(Me, New tblHghKarkd2HdrRowChangeEvent(CType(e.Row,tblHghKarkd2HdrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblHghKarkd2HdrRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblHghKarkd2HdrRowDeleting(Me, New tblHghKarkd2HdrRowChangeEvent(CType(e.Row,tblHghKarkd2HdrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblHghKarkd2HdrRow(ByVal row As tblHghKarkd2HdrRow)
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
            attribute2.FixedValue = "tblHghKarkd2HdrDataTable"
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
    Partial Public Class tblPayment1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnP1_No As Global.System.Data.DataColumn
        
        Private columnP_Code As Global.System.Data.DataColumn
        
        Private _column_Name_ As Global.System.Data.DataColumn
        
        Private columnP1_Bimeh As Global.System.Data.DataColumn
        
        Private columnP1_Bank As Global.System.Data.DataColumn
        
        Private columnEs_Name As Global.System.Data.DataColumn
        
        Private columnMar_Name As Global.System.Data.DataColumn
        
        Private columnVah_Name As Global.System.Data.DataColumn
        
        Private columnP1_Mab_Ezafkar As Global.System.Data.DataColumn
        
        Private columnP1_Nobatkar As Global.System.Data.DataColumn
        
        Private columnP1_Shabkar As Global.System.Data.DataColumn
        
        Private columnP1_Kar As Global.System.Data.DataColumn
        
        Private columnP1_NoMorakhasi As Global.System.Data.DataColumn
        
        Private columnP1_KolMorakhasi As Global.System.Data.DataColumn
        
        Private columnP1_Ezafkar As Global.System.Data.DataColumn
        
        Private columnP1_BimehKarfrma As Global.System.Data.DataColumn
        
        Private columnP1_MabPrdkhti As Global.System.Data.DataColumn
        
        Private columnP1_Mandh As Global.System.Data.DataColumn
        
        Private columnMandehLast As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPayment1"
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
        Public ReadOnly Property P_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __Name_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_Name_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_BimehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Bimeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_BankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Bank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Es_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Name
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
        Public ReadOnly Property P1_Mab_EzafkarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mab_Ezafkar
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
        Public ReadOnly Property P1_KolMorakhasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_KolMorakhasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_EzafkarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Ezafkar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_BimehKarfrmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_BimehKarfrma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_MabPrdkhtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_MabPrdkhti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1_MandhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Mandh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MandehLastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMandehLast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPayment1Row
            Get
                Return CType(Me.Rows(index),tblPayment1Row)
            End Get
        End Property
        
        Public Event tblPayment1RowChanging As tblPayment1RowChangeEventHandler
        
        Public Event tblPayment1RowChanged As tblPayment1RowChangeEventHandler
        
        Public Event tblPayment1RowDeleting As tblPayment1RowChangeEventHandler
        
        Public Event tblPayment1RowDeleted As tblPayment1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPayment1Row(ByVal row As tblPayment1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPayment1Row( _
                    ByVal P1_No As Long,  _
                    ByVal P_Code As Integer,  _
                    ByVal Name As String,  _
                    ByVal P1_Bimeh As String,  _
                    ByVal P1_Bank As String,  _
                    ByVal Es_Name As String,  _
                    ByVal Mar_Name As String,  _
                    ByVal Vah_Name As String,  _
                    ByVal P1_Mab_Ezafkar As Double,  _
                    ByVal P1_Nobatkar As Integer,  _
                    ByVal P1_Shabkar As Integer,  _
                    ByVal P1_Kar As Integer,  _
                    ByVal P1_NoMorakhasi As Integer,  _
                    ByVal P1_KolMorakhasi As Integer,  _
                    ByVal P1_Ezafkar As Integer,  _
                    ByVal P1_BimehKarfrma As Double,  _
                    ByVal P1_MabPrdkhti As Double,  _
                    ByVal P1_Mandh As Long,  _
                    ByVal MandehLast As Long) As tblPayment1Row
            Dim rowtblPayment1Row As tblPayment1Row = CType(Me.NewRow,tblPayment1Row)
            Dim columnValuesArray() As Object = New Object() {P1_No, P_Code, Name, P1_Bimeh, P1_Bank, Es_Name, Mar_Name, Vah_Name, P1_Mab_Ezafkar, P1_Nobatkar, P1_Shabkar, P1_Kar, P1_NoMorakhasi, P1_KolMorakhasi, P1_Ezafkar, P1_BimehKarfrma, P1_MabPrdkhti, P1_Mandh, MandehLast}
            rowtblPayment1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPayment1Row)
            Return rowtblPayment1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPayment1DataTable = CType(MyBase.Clone,tblPayment1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPayment1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnP1_No = MyBase.Columns("P1_No")
            Me.columnP_Code = MyBase.Columns("P_Code")
            Me._column_Name_ = MyBase.Columns("[Name]")
            Me.columnP1_Bimeh = MyBase.Columns("P1_Bimeh")
            Me.columnP1_Bank = MyBase.Columns("P1_Bank")
            Me.columnEs_Name = MyBase.Columns("Es_Name")
            Me.columnMar_Name = MyBase.Columns("Mar_Name")
            Me.columnVah_Name = MyBase.Columns("Vah_Name")
            Me.columnP1_Mab_Ezafkar = MyBase.Columns("P1_Mab_Ezafkar")
            Me.columnP1_Nobatkar = MyBase.Columns("P1_Nobatkar")
            Me.columnP1_Shabkar = MyBase.Columns("P1_Shabkar")
            Me.columnP1_Kar = MyBase.Columns("P1_Kar")
            Me.columnP1_NoMorakhasi = MyBase.Columns("P1_NoMorakhasi")
            Me.columnP1_KolMorakhasi = MyBase.Columns("P1_KolMorakhasi")
            Me.columnP1_Ezafkar = MyBase.Columns("P1_Ezafkar")
            Me.columnP1_BimehKarfrma = MyBase.Columns("P1_BimehKarfrma")
            Me.columnP1_MabPrdkhti = MyBase.Columns("P1_MabPrdkhti")
            Me.columnP1_Mandh = MyBase.Columns("P1_Mandh")
            Me.columnMandehLast = MyBase.Columns("MandehLast")
        End Sub
        
    End Class
    
End Class
