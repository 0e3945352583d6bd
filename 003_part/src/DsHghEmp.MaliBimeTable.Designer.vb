Option Strict Off
Option Explicit On

Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHghKarkrdDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblHghKarkrdDataTable = CType(MyBase.Clone,tblHghKarkrdDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblHghKarkrdDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncolVahed = MyBase.Columns("colVahed")
            Me.columncolCode = MyBase.Columns("colCode")
            Me.columncolName = MyBase.Columns("colName")
            Me.columncolMrkz = MyBase.Columns("colMrkz")
            Me.columncolKarkrd = MyBase.Columns("colKarkrd")
            Me.columncolEzaf = MyBase.Columns("colEzaf")
            Me.columncolShab = MyBase.Columns("colShab")
            Me.columncolNobat = MyBase.Columns("colNobat")
            Me.columncolSumMsd = MyBase.Columns("colSumMsd")
            Me.columncolDarsad = MyBase.Columns("colDarsad")
            Me.columnP_Kart = MyBase.Columns("P_Kart")
            Me.columncolMamoriat = MyBase.Columns("colMamoriat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncolVahed = New Global.System.Data.DataColumn("colVahed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolVahed)
            Me.columncolCode = New Global.System.Data.DataColumn("colCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolCode)
            Me.columncolName = New Global.System.Data.DataColumn("colName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolName)
            Me.columncolMrkz = New Global.System.Data.DataColumn("colMrkz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolMrkz)
            Me.columncolKarkrd = New Global.System.Data.DataColumn("colKarkrd", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolKarkrd)
            Me.columncolEzaf = New Global.System.Data.DataColumn("colEzaf", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolEzaf)
            Me.columncolShab = New Global.System.Data.DataColumn("colShab", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolShab)
            Me.columncolNobat = New Global.System.Data.DataColumn("colNobat", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolNobat)
            Me.columncolSumMsd = New Global.System.Data.DataColumn("colSumMsd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolSumMsd)
            Me.columncolDarsad = New Global.System.Data.DataColumn("colDarsad", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolDarsad)
            Me.columnP_Kart = New Global.System.Data.DataColumn("P_Kart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Kart)
            Me.columncolMamoriat = New Global.System.Data.DataColumn("colMamoriat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolMamoriat)
            Me.columncolMrkz.Caption = "colKind"
            Me.columncolKarkrd.Caption = "colDate"
            Me.columncolEzaf.Caption = "colTahol"
            Me.columncolShab.Caption = "colAdress"
            Me.columncolNobat.Caption = "colMrkz"
            Me.columncolDarsad.Caption = "colModat"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblHghKarkrdRow() As tblHghKarkrdRow
            Return CType(Me.NewRow,tblHghKarkrdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblHghKarkrdRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHghKarkrdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblHghKarkrdRowChanged(Me, New tblHghKarkrdRowChangeEvent(CType(e.Row,tblHghKarkrdRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblHghKarkrdRowChanging(Me, New tblHghKarkrdRowChangeEvent(CType(e.Row,tblHghKarkrdRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblHghKarkrdRowDeleted(Me, New tblHghKarkrdRowChangeEvent(CType(e.Row,tblHghKarkrdRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblHghKarkrdRowDeleting(Me, New tblHghKarkrdRowChangeEvent(CType(e.Row,tblHghKarkrdRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblHghKarkrdRow(ByVal row As tblHghKarkrdRow)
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
            attribute2.FixedValue = "tblHghKarkrdDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblHghMaliBimeHghHesabdaryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncolMrkz As Global.System.Data.DataColumn
        
        Private columncolVhd As Global.System.Data.DataColumn
        
        Private columncolCode As Global.System.Data.DataColumn
        
        Private columncolName As Global.System.Data.DataColumn
        
        Private columncolHghMalt As Global.System.Data.DataColumn
        
        Private columncolMabMalt As Global.System.Data.DataColumn
        
        Private columncolHghKol As Global.System.Data.DataColumn
        
        Private columncolKosorat As Global.System.Data.DataColumn
        
        Private columncolHghD As Global.System.Data.DataColumn
        
        Private columncolMsd As Global.System.Data.DataColumn
        
        Private columncolVam As Global.System.Data.DataColumn
        
        Private columncolNoBime As Global.System.Data.DataColumn
        
        Private columncolMabBimeKarfarma As Global.System.Data.DataColumn
        
        Private columncolBimeBikary As Global.System.Data.DataColumn
        
        Private columncolBimeKasr As Global.System.Data.DataColumn
        
        Private columncolMabBime As Global.System.Data.DataColumn
        
        Private columnP_Mli As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHghMaliBimeHghHesabdary"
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
        Public ReadOnly Property colMrkzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolMrkz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colVhdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolVhd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colHghMaltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolHghMalt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colMabMaltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolMabMalt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colHghKolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolHghKol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colKosoratColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolKosorat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colHghDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolHghD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colMsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolMsd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colVamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolVam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colNoBimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolNoBime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colMabBimeKarfarmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolMabBimeKarfarma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colBimeBikaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolBimeBikary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colBimeKasrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolBimeKasr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colMabBimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolMabBime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_MliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Mli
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHghMaliBimeHghHesabdaryRow
            Get
                Return CType(Me.Rows(index),tblHghMaliBimeHghHesabdaryRow)
            End Get
        End Property
        
        Public Event tblHghMaliBimeHghHesabdaryRowChanging As tblHghMaliBimeHghHesabdaryRowChangeEventHandler
        
        Public Event tblHghMaliBimeHghHesabdaryRowChanged As tblHghMaliBimeHghHesabdaryRowChangeEventHandler
        
        Public Event tblHghMaliBimeHghHesabdaryRowDeleting As tblHghMaliBimeHghHesabdaryRowChangeEventHandler
        
        Public Event tblHghMaliBimeHghHesabdaryRowDeleted As tblHghMaliBimeHghHesabdaryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblHghMaliBimeHghHesabdaryRow(ByVal row As tblHghMaliBimeHghHesabdaryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblHghMaliBimeHghHesabdaryRow( _
                    ByVal colMrkz As String,  _
                    ByVal colVhd As String,  _
                    ByVal colCode As Long,  _
                    ByVal colName As String,  _
                    ByVal colHghMalt As Double,  _
                    ByVal colMabMalt As Double,  _
                    ByVal colHghKol As Double,  _
                    ByVal colKosorat As Double,  _
                    ByVal colHghD As Double,  _
                    ByVal colMsd As Double,  _
                    ByVal colVam As Double,  _
                    ByVal colNoBime As Long,  _
                    ByVal colMabBimeKarfarma As Double,  _
                    ByVal colBimeBikary As Double,  _
                    ByVal colBimeKasr As Double,  _
                    ByVal colMabBime As Double,  _
                    ByVal P_Mli As Long) As tblHghMaliBimeHghHesabdaryRow
            Dim rowtblHghMaliBimeHghHesabdaryRow As tblHghMaliBimeHghHesabdaryRow = CType(Me.NewRow,tblHghMaliBimeHghHesabdaryRow)
            Dim columnValuesArray() As Object = New Object() {colMrkz, colVhd, colCode, colName, colHghMalt,  _
                    colMabMalt, colHghKol, colKosorat, colHghD, colMsd, colVam, colNoBime, colMabBimeKarfarma,  _
                    colBimeBikary, colBimeKasr, colMabBime, P_Mli}
            rowtblHghMaliBimeHghHesabdaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblHghMaliBimeHghHesabdaryRow)
            Return rowtblHghMaliBimeHghHesabdaryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblHghMaliBimeHghHesabdaryDataTable = CType(MyBase.Clone,tblHghMaliBimeHghHesabdaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblHghMaliBimeHghHesabdaryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncolMrkz = MyBase.Columns("colMrkz")
            Me.columncolVhd = MyBase.Columns("colVhd")
            Me.columncolCode = MyBase.Columns("colCode")
            Me.columncolName = MyBase.Columns("colName")
            Me.columncolHghMalt = MyBase.Columns("colHghMalt")
            Me.columncolMabMalt = MyBase.Columns("colMabMalt")
            Me.columncolHghKol = MyBase.Columns("colHghKol")
            Me.columncolKosorat = MyBase.Columns("colKosorat")
            Me.columncolHghD = MyBase.Columns("colHghD")
            Me.columncolMsd = MyBase.Columns("colMsd")
            Me.columncolVam = MyBase.Columns("colVam")
            Me.columncolNoBime = MyBase.Columns("colNoBime")
            Me.columncolMabBimeKarfarma = MyBase.Columns("colMabBimeKarfarma")
            Me.columncolBimeBikary = MyBase.Columns("colBimeBikary")
            Me.columncolBimeKasr = MyBase.Columns("colBimeKasr")
            Me.columncolMabBime = MyBase.Columns("colMabBime")
            Me.columnP_Mli = MyBase.Columns("P_Mli")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncolMrkz = New Global.System.Data.DataColumn("colMrkz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolMrkz)
            Me.columncolVhd = New Global.System.Data.DataColumn("colVhd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolVhd)
            Me.columncolCode = New Global.System.Data.DataColumn("colCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolCode)
            Me.columncolName = New Global.System.Data.DataColumn("colName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolName)
            Me.columncolHghMalt = New Global.System.Data.DataColumn("colHghMalt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolHghMalt)
            Me.columncolMabMalt = New Global.System.Data.DataColumn("colMabMalt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolMabMalt)
            Me.columncolHghKol = New Global.System.Data.DataColumn("colHghKol", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolHghKol)
            Me.columncolKosorat = New Global.System.Data.DataColumn("colKosorat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolKosorat)
            Me.columncolHghD = New Global.System.Data.DataColumn("colHghD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolHghD)
            Me.columncolMsd = New Global.System.Data.DataColumn("colMsd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolMsd)
            Me.columncolVam = New Global.System.Data.DataColumn("colVam", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolVam)
            Me.columncolNoBime = New Global.System.Data.DataColumn("colNoBime", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolNoBime)
            Me.columncolMabBimeKarfarma = New Global.System.Data.DataColumn("colMabBimeKarfarma", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolMabBimeKarfarma)
            Me.columncolBimeBikary = New Global.System.Data.DataColumn("colBimeBikary", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolBimeBikary)
            Me.columncolBimeKasr = New Global.System.Data.DataColumn("colBimeKasr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolBimeKasr)
            Me.columncolMabBime = New Global.System.Data.DataColumn("colMabBime", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolMabBime)
            Me.columnP_Mli = New Global.System.Data.DataColumn("P_Mli", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Mli)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblHghMaliBimeHghHesabdaryRow() As tblHghMaliBimeHghHesabdaryRow
            Return CType(Me.NewRow,tblHghMaliBimeHghHesabdaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblHghMaliBimeHghHesabdaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHghMaliBimeHghHesabdaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblHghMaliBimeHghHesabdaryRowChanged(Me, New tblHghMaliBimeHghHesabdaryRowChangeEvent(CType(e.Row,tblHghMaliBimeHghHesabdaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblHghMaliBimeHghHesabdaryRowChanging(Me, New tblHghMaliBimeHghHesabdaryRowChangeEvent(CType(e.Row,tblHghMaliBimeHghHesabdaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblHghMaliBimeHghHesabdaryRowDeleted(Me, New tblHghMaliBimeHghHesabdaryRowChangeEvent(CType(e.Row,tblHghMaliBimeHghHesabdaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblHghMaliBimeHghHesabdaryRowDeleting(Me, New tblHghMaliBimeHghHesabdaryRowChangeEvent(CType(e.Row,tblHghMaliBimeHghHesabdaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblHghMaliBimeHghHesabdaryRow(ByVal row As tblHghMaliBimeHghHesabdaryRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
