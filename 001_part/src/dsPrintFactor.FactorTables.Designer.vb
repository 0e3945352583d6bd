Partial Public Class dsPrintFactor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblFactor1DataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnF_No = MyBase.Columns("F_No")
            Me.columnF_KindName = MyBase.Columns("F_KindName")
            Me.columnF_Serial = MyBase.Columns("F_Serial")
            Me.columnZ_Name = MyBase.Columns("Z_Name")
            Me.columnF_Date = MyBase.Columns("F_Date")
            Me.columnA_Name = MyBase.Columns("A_Name")
            Me.columnF_Kind = MyBase.Columns("F_Kind")
            Me.columnAccCode2 = MyBase.Columns("AccCode2")
            Me.columnAccName2 = MyBase.Columns("AccName2")
            Me.columnF_NoPay = MyBase.Columns("F_NoPay")
            Me.columnF_KindPay = MyBase.Columns("F_KindPay")
            Me.columnM_Tel1 = MyBase.Columns("M_Tel1")
            Me.columnM_Tel2 = MyBase.Columns("M_Tel2")
            Me.columnM_Mobil = MyBase.Columns("M_Mobil")
            Me.columnM_Address = MyBase.Columns("M_Address")
            Me.columnF_Kosor = MyBase.Columns("F_Kosor")
            Me.columnF_Ezafat = MyBase.Columns("F_Ezafat")
            Me.columnP1_Sum = MyBase.Columns("P1_Sum")
            Me.columnMandeHesab = MyBase.Columns("MandeHesab")
            Me.columnM_Acc = MyBase.Columns("M_Acc")
            Me.columnKosorat = MyBase.Columns("Kosorat")
            Me.columnEzafat = MyBase.Columns("Ezafat")
            Me.columnF_Porsant = MyBase.Columns("F_Porsant")
            Me.columnPorsantName = MyBase.Columns("PorsantName")
            Me.columnU_Name = MyBase.Columns("U_Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnF_No = New Global.System.Data.DataColumn("F_No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_No)
            Me.columnF_KindName = New Global.System.Data.DataColumn("F_KindName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_KindName)
            Me.columnF_Serial = New Global.System.Data.DataColumn("F_Serial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_Serial)
            Me.columnZ_Name = New Global.System.Data.DataColumn("Z_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZ_Name)
            Me.columnF_Date = New Global.System.Data.DataColumn("F_Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_Date)
            Me.columnA_Name = New Global.System.Data.DataColumn("A_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Name)
            Me.columnF_Kind = New Global.System.Data.DataColumn("F_Kind", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_Kind)
            Me.columnAccCode2 = New Global.System.Data.DataColumn("AccCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccCode2)
            Me.columnAccName2 = New Global.System.Data.DataColumn("AccName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccName2)
            Me.columnF_NoPay = New Global.System.Data.DataColumn("F_NoPay", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_NoPay)
            Me.columnF_KindPay = New Global.System.Data.DataColumn("F_KindPay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_KindPay)
            Me.columnM_Tel1 = New Global.System.Data.DataColumn("M_Tel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_Tel1)
            Me.columnM_Tel2 = New Global.System.Data.DataColumn("M_Tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_Tel2)
            Me.columnM_Mobil = New Global.System.Data.DataColumn("M_Mobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_Mobil)
            Me.columnM_Address = New Global.System.Data.DataColumn("M_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_Address)
            Me.columnF_Kosor = New Global.System.Data.DataColumn("F_Kosor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_Kosor)
            Me.columnF_Ezafat = New Global.System.Data.DataColumn("F_Ezafat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_Ezafat)
            Me.columnP1_Sum = New Global.System.Data.DataColumn("P1_Sum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Sum)
            Me.columnMandeHesab = New Global.System.Data.DataColumn("MandeHesab", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMandeHesab)
            Me.columnM_Acc = New Global.System.Data.DataColumn("M_Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_Acc)
            Me.columnKosorat = New Global.System.Data.DataColumn("Kosorat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKosorat)
            Me.columnEzafat = New Global.System.Data.DataColumn("Ezafat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEzafat)
            Me.columnF_Porsant = New Global.System.Data.DataColumn("F_Porsant", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_Porsant)
            Me.columnPorsantName = New Global.System.Data.DataColumn("PorsantName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorsantName)
            Me.columnU_Name = New Global.System.Data.DataColumn("U_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Name)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblFactor1Row() As tblFactor1Row
            Return CType(Me.NewRow,tblFactor1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblFactor1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblFactor1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblFactor1RowChangedEvent) Is Nothing) Then
                RaiseEvent tblFactor1RowChanged(Me, New tblFactor1RowChangeEvent(CType(e.Row,tblFactor1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblFactor1RowChangingEvent) Is Nothing) Then
                RaiseEvent tblFactor1RowChanging(Me, New tblFactor1RowChangeEvent(CType(e.Row,tblFactor1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblFactor1RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblFactor1RowDeleted(Me, New tblFactor1RowChangeEvent(CType(e.Row,tblFactor1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblFactor1RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblFactor1RowDeleting(Me, New tblFactor1RowChangeEvent(CType(e.Row,tblFactor1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblFactor1Row(ByVal row As tblFactor1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPrintFactor = New dsPrintFactor()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "tblFactor1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblFactor2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRadif As Global.System.Data.DataColumn
        
        Private columnFK_Kala As Global.System.Data.DataColumn
        
        Private columnFK_Name As Global.System.Data.DataColumn
        
        Private columnFK_Shrh As Global.System.Data.DataColumn
        
        Private columnFK_Num As Global.System.Data.DataColumn
        
        Private columnFK_NumKoli As Global.System.Data.DataColumn
        
        Private columnFK_Vahed As Global.System.Data.DataColumn
        
        Private columnFK_TolAbzar As Global.System.Data.DataColumn
        
        Private columnFK_Tol As Global.System.Data.DataColumn
        
        Private columnFK_Arze As Global.System.Data.DataColumn
        
        Private columnFK_Tdad As Global.System.Data.DataColumn
        
        Private columnFK_Mab As Global.System.Data.DataColumn
        
        Private columnFK_Sum As Global.System.Data.DataColumn
        
        Private columnFK_T2Baste As Global.System.Data.DataColumn
        
        Private columnFK_Modat As Global.System.Data.DataColumn
        
        Private columnB_Modat As Global.System.Data.DataColumn
        
        Private columnK_Fani As Global.System.Data.DataColumn
        
        Private columnK_Vazn As Global.System.Data.DataColumn
        
        Private columnFK_Arz As Global.System.Data.DataColumn
        
        Private columnFK_SumArz As Global.System.Data.DataColumn
        
        Private columnA_Symbol As Global.System.Data.DataColumn
        
        Private columnFK_Kdarsad As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblFactor2"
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
        Public ReadOnly Property RadifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRadif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_KalaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_Kala
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_ShrhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_Shrh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_Num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_NumKoliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_NumKoli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_VahedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_Vahed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_TolAbzarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_TolAbzar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_TolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_Tol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_ArzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_Arze
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_TdadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_Tdad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_MabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_Mab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_T2BasteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_T2Baste
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_ModatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_Modat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B_ModatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB_Modat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_FaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Fani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_VaznColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Vazn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_ArzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_Arz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_SumArzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_SumArz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_SymbolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Symbol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FK_KdarsadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_Kdarsad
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblFactor2Row
            Get
                Return CType(Me.Rows(index),tblFactor2Row)
            End Get
        End Property
        
        Public Event tblFactor2RowChanging As tblFactor2RowChangeEventHandler
        
        Public Event tblFactor2RowChanged As tblFactor2RowChangeEventHandler
        
        Public Event tblFactor2RowDeleting As tblFactor2RowChangeEventHandler
        
        Public Event tblFactor2RowDeleted As tblFactor2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblFactor2Row(ByVal row As tblFactor2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblFactor2Row( _
                    ByVal Radif As Integer,  _
                    ByVal FK_Kala As Integer,  _
                    ByVal FK_Name As String,  _
                    ByVal FK_Shrh As String,  _
                    ByVal FK_Num As Single,  _
                    ByVal FK_NumKoli As Integer,  _
                    ByVal FK_Vahed As String,  _
                    ByVal FK_TolAbzar As Single,  _
                    ByVal FK_Tol As Single,  _
                    ByVal FK_Arze As Single,  _
                    ByVal FK_Tdad As Integer,  _
                    ByVal FK_Mab As Long,  _
                    ByVal FK_Sum As Long,  _
                    ByVal FK_T2Baste As Integer,  _
                    ByVal FK_Modat As String,  _
                    ByVal B_Modat As Boolean,  _
                    ByVal K_Fani As String,  _
                    ByVal K_Vazn As Single,  _
                    ByVal FK_Arz As Long,  _
                    ByVal FK_SumArz As Long,  _
                    ByVal A_Symbol As String,  _
                    ByVal FK_Kdarsad As Double) As tblFactor2Row
            Dim rowtblFactor2Row As tblFactor2Row = CType(Me.NewRow,tblFactor2Row)
            Dim columnValuesArray() As Object = New Object() {Radif, FK_Kala, FK_Name, FK_Shrh, FK_Num, FK_NumKoli, FK_Vahed, FK_TolAbzar, FK_Tol, FK_Arze, FK_Tdad, FK_Mab, FK_Sum, FK_T2Baste, FK_Modat, B_Modat, K_Fani, K_Vazn, FK_Arz, FK_SumArz, A_Symbol, FK_Kdarsad}
            rowtblFactor2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblFactor2Row)
            Return rowtblFactor2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblFactor2DataTable = CType(MyBase.Clone,tblFactor2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblFactor2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRadif = MyBase.Columns("Radif")
            Me.columnFK_Kala = MyBase.Columns("FK_Kala")
            Me.columnFK_Name = MyBase.Columns("FK_Name")
            Me.columnFK_Shrh = MyBase.Columns("FK_Shrh")
            Me.columnFK_Num = MyBase.Columns("FK_Num")
            Me.columnFK_NumKoli = MyBase.Columns("FK_NumKoli")
            Me.columnFK_Vahed = MyBase.Columns("FK_Vahed")
            Me.columnFK_TolAbzar = MyBase.Columns("FK_TolAbzar")
            Me.columnFK_Tol = MyBase.Columns("FK_Tol")
            Me.columnFK_Arze = MyBase.Columns("FK_Arze")
            Me.columnFK_Tdad = MyBase.Columns("FK_Tdad")
            Me.columnFK_Mab = MyBase.Columns("FK_Mab")
            Me.columnFK_Sum = MyBase.Columns("FK_Sum")
            Me.columnFK_T2Baste = MyBase.Columns("FK_T2Baste")
            Me.columnFK_Modat = MyBase.Columns("FK_Modat")
            Me.columnB_Modat = MyBase.Columns("B_Modat")
            Me.columnK_Fani = MyBase.Columns("K_Fani")
            Me.columnK_Vazn = MyBase.Columns("K_Vazn")
            Me.columnFK_Arz = MyBase.Columns("FK_Arz")
            Me.columnFK_SumArz = MyBase.Columns("FK_SumArz")
            Me.columnA_Symbol = MyBase.Columns("A_Symbol")
            Me.columnFK_Kdarsad = MyBase.Columns("FK_Kdarsad")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRadif = New Global.System.Data.DataColumn("Radif", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadif)
            Me.columnFK_Kala = New Global.System.Data.DataColumn("FK_Kala", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_Kala)
            Me.columnFK_Name = New Global.System.Data.DataColumn("FK_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_Name)
            Me.columnFK_Shrh = New Global.System.Data.DataColumn("FK_Shrh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_Shrh)
            Me.columnFK_Num = New Global.System.Data.DataColumn("FK_Num", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_Num)
            Me.columnFK_NumKoli = New Global.System.Data.DataColumn("FK_NumKoli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_NumKoli)
            Me.columnFK_Vahed = New Global.System.Data.DataColumn("FK_Vahed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_Vahed)
            Me.columnFK_TolAbzar = New Global.System.Data.DataColumn("FK_TolAbzar", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_TolAbzar)
            Me.columnFK_Tol = New Global.System.Data.DataColumn("FK_Tol", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_Tol)
            Me.columnFK_Arze = New Global.System.Data.DataColumn("FK_Arze", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_Arze)
            Me.columnFK_Tdad = New Global.System.Data.DataColumn("FK_Tdad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_Tdad)
            Me.columnFK_Mab = New Global.System.Data.DataColumn("FK_Mab", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_Mab)
            Me.columnFK_Sum = New Global.System.Data.DataColumn("FK_Sum", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_Sum)
            Me.columnFK_T2Baste = New Global.System.Data.DataColumn("FK_T2Baste", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_T2Baste)
            Me.columnFK_Modat = New Global.System.Data.DataColumn("FK_Modat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_Modat)
            Me.columnB_Modat = New Global.System.Data.DataColumn("B_Modat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_Modat)
            Me.columnK_Fani = New Global.System.Data.DataColumn("K_Fani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Fani)
            Me.columnK_Vazn = New Global.System.Data.DataColumn("K_Vazn", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Vazn)
            Me.columnFK_Arz = New Global.System.Data.DataColumn("FK_Arz", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_Arz)
            Me.columnFK_SumArz = New Global.System.Data.DataColumn("FK_SumArz", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SumArz)
            Me.columnA_Symbol = New Global.System.Data.DataColumn("A_Symbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Symbol)
            Me.columnFK_Kdarsad = New Global.System.Data.DataColumn("FK_Kdarsad", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_Kdarsad)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblFactor2Row() As tblFactor2Row
            Return CType(Me.NewRow,tblFactor2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblFactor2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblFactor2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblFactor2RowChangedEvent) Is Nothing) Then
                RaiseEvent tblFactor2RowChanged(Me, New tblFactor2RowChangeEvent(CType(e.Row,tblFactor2Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
