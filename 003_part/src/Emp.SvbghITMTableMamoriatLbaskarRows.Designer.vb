Partial Public Class Emp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSvbghITMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnP2_Payment As Global.System.Data.DataColumn
        
        Private columnFil_Name As Global.System.Data.DataColumn
        
        Private columnP2_Mab As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Public Event tblSvbghITMRowChanging As tblSvbghITMRowChangeEventHandler
        
        Public Event tblSvbghITMRowChanged As tblSvbghITMRowChangeEventHandler
        
        Public Event tblSvbghITMRowDeleting As tblSvbghITMRowChangeEventHandler
        
        Public Event tblSvbghITMRowDeleted As tblSvbghITMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSvbghITMRow(ByVal row As tblSvbghITMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSvbghITMRow(ByVal P2_Payment As Long, ByVal Fil_Name As String, ByVal P2_Mab As Double, ByVal Code As Long) As tblSvbghITMRow
            Dim rowtblSvbghITMRow As tblSvbghITMRow = CType(Me.NewRow,tblSvbghITMRow)
            Dim columnValuesArray() As Object = New Object() {P2_Payment, Fil_Name, P2_Mab, Code}
            rowtblSvbghITMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSvbghITMRow)
            Return rowtblSvbghITMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSvbghITMDataTable = CType(MyBase.Clone,tblSvbghITMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSvbghITMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnP2_Payment = MyBase.Columns("P2_Payment")
            Me.columnFil_Name = MyBase.Columns("Fil_Name")
            Me.columnP2_Mab = MyBase.Columns("P2_Mab")
            Me.columnCode = MyBase.Columns("Code")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnP2_Payment = New Global.System.Data.DataColumn("P2_Payment", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Payment)
            Me.columnFil_Name = New Global.System.Data.DataColumn("Fil_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFil_Name)
            Me.columnP2_Mab = New Global.System.Data.DataColumn("P2_Mab", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Mab)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSvbghITMRow() As tblSvbghITMRow
            Return CType(Me.NewRow,tblSvbghITMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSvbghITMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSvbghITMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSvbghITMRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSvbghITMRowChanged(Me, New tblSvbghITMRowChangeEvent(CType(e.Row,tblSvbghITMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSvbghITMRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSvbghITMRowChanging(Me, New tblSvbghITMRowChangeEvent(CType(e.Row,tblSvbghITMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSvbghITMRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSvbghITMRowDeleted(Me, New tblSvbghITMRowChangeEvent(CType(e.Row,tblSvbghITMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSvbghITMRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSvbghITMRowDeleting(Me, New tblSvbghITMRowChangeEvent(CType(e.Row,tblSvbghITMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSvbghITMRow(ByVal row As tblSvbghITMRow)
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
            attribute2.FixedValue = "tblSvbghITMDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMamoriatRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMamoriat As tblMamoriatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMamoriat = CType(Me.Table,tblMamoriatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property نوع_مأمریت() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMamoriat.نوع_مأمریتColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'نوع مأمریت' in table 'tblMamoriat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMamoriat.نوع_مأمریتColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property کد_پرسنل() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMamoriat.کد_پرسنلColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'کد پرسنل' in table 'tblMamoriat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMamoriat.کد_پرسنلColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property نام_خانوادگی_و_نام() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMamoriat.نام_خانوادگی_و_نامColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'نام خانوادگی و نام' in table 'tblMamoriat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMamoriat.نام_خانوادگی_و_نامColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property تاریخ_شروع() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMamoriat.تاریخ_شروعColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'تاریخ شروع' in table 'tblMamoriat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMamoriat.تاریخ_شروعColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property تاریخ_خاتمه() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMamoriat.تاریخ_خاتمهColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'تاریخ خاتمه' in table 'tblMamoriat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMamoriat.تاریخ_خاتمهColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property مدت() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMamoriat.مدتColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'مدت' in table 'tblMamoriat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMamoriat.مدتColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property مبلغ() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblMamoriat.مبلغColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'مبلغ' in table 'tblMamoriat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMamoriat.مبلغColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property هزینه() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblMamoriat.هزینهColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'هزینه' in table 'tblMamoriat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMamoriat.هزینهColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property پرداخت() As Char
            Get
                Try 
                    Return CType(Me(Me.tabletblMamoriat.پرداختColumn),Char)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'پرداخت' in table 'tblMamoriat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMamoriat.پرداختColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ma_Kol() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblMamoriat.Ma_KolColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ma_Kol' in table 'tblMamoriat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMamoriat.Ma_KolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isنوع_مأمریتNull() As Boolean
            Return Me.IsNull(Me.tabletblMamoriat.نوع_مأمریتColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setنوع_مأمریتNull()
            Me(Me.tabletblMamoriat.نوع_مأمریتColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isکد_پرسنلNull() As Boolean
            Return Me.IsNull(Me.tabletblMamoriat.کد_پرسنلColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setکد_پرسنلNull()
            Me(Me.tabletblMamoriat.کد_پرسنلColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isنام_خانوادگی_و_نامNull() As Boolean
            Return Me.IsNull(Me.tabletblMamoriat.نام_خانوادگی_و_نامColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setنام_خانوادگی_و_نامNull()
            Me(Me.tabletblMamoriat.نام_خانوادگی_و_نامColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isتاریخ_شروعNull() As Boolean
            Return Me.IsNull(Me.tabletblMamoriat.تاریخ_شروعColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setتاریخ_شروعNull()
            Me(Me.tabletblMamoriat.تاریخ_شروعColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isتاریخ_خاتمهNull() As Boolean
            Return Me.IsNull(Me.tabletblMamoriat.تاریخ_خاتمهColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setتاریخ_خاتمهNull()
            Me(Me.tabletblMamoriat.تاریخ_خاتمهColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsمدتNull() As Boolean
            Return Me.IsNull(Me.tabletblMamoriat.مدتColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetمدتNull()
            Me(Me.tabletblMamoriat.مدتColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsمبلغNull() As Boolean
            Return Me.IsNull(Me.tabletblMamoriat.مبلغColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetمبلغNull()
            Me(Me.tabletblMamoriat.مبلغColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsهزینهNull() As Boolean
            Return Me.IsNull(Me.tabletblMamoriat.هزینهColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetهزینهNull()
            Me(Me.tabletblMamoriat.هزینهColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsپرداختNull() As Boolean
            Return Me.IsNull(Me.tabletblMamoriat.پرداختColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetپرداختNull()
            Me(Me.tabletblMamoriat.پرداختColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMa_KolNull() As Boolean
            Return Me.IsNull(Me.tabletblMamoriat.Ma_KolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMa_KolNull()
            Me(Me.tabletblMamoriat.Ma_KolColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblLbaskarRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLbaskar As tblLbaskarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLbaskar = CType(Me.Table,tblLbaskarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Vhed() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLbaskar.P_VhedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Vhed' in table 'tblLbaskar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLbaskar.P_VhedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Code() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblLbaskar.P_CodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Code' in table 'tblLbaskar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLbaskar.P_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLbaskar.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'tblLbaskar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLbaskar.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LK_Code() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblLbaskar.LK_CodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LK_Code' in table 'tblLbaskar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLbaskar.LK_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LK_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLbaskar.LK_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LK_Name' in table 'tblLbaskar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLbaskar.LK_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_DateD() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLbaskar.L_DateDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_DateD' in table 'tblLbaskar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLbaskar.L_DateDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_DateP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLbaskar.L_DatePColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_DateP' in table 'tblLbaskar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLbaskar.L_DatePColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_VhedNull() As Boolean
            Return Me.IsNull(Me.tabletblLbaskar.P_VhedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_VhedNull()
            Me(Me.tabletblLbaskar.P_VhedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblLbaskar.P_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_CodeNull()
            Me(Me.tabletblLbaskar.P_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tabletblLbaskar.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNameNull()
            Me(Me.tabletblLbaskar.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLK_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblLbaskar.LK_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLK_CodeNull()
            Me(Me.tabletblLbaskar.LK_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLK_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblLbaskar.LK_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLK_NameNull()
            Me(Me.tabletblLbaskar.LK_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_DateDNull() As Boolean
            Return Me.IsNull(Me.tabletblLbaskar.L_DateDColumn)
        End Function
        
    End Class
    
End Class
