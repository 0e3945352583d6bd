' Stand-in for the Crystal Reports runtime (CrystalDecisions.CrystalReports.Engine): not a renderer. A report
' keeps what the program hands it (data tables, parameter values, object positions) with no .rpt layout behind
' it: a table, parameter field, section or report object is made the first time it is asked for. What it holds
' is shown by CrystalReportViewer, written as text by ExportToDisk and printed as that text by PrintToPrinter.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

#Region " Report "

    Public Class ReportDocument
        Inherits Component

        Private ReadOnly mDataDefinition As New DataDefinition
        Private ReadOnly mReportDefinition As New ReportDefinition
        Private ReadOnly mDatabase As New Database
        Private ReadOnly mPrintOptions As New PrintOptions
        Private ReadOnly mSubreports As New Dictionary(Of String, ReportDocument)(StringComparer.OrdinalIgnoreCase)
        Private mSubreportName As String = ""

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return mDataDefinition
            End Get
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return mReportDefinition
            End Get
        End Property

        Public ReadOnly Property Database() As Database
            Get
                Return mDatabase
            End Get
        End Property

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return mPrintOptions
            End Get
        End Property

        ''' <summary>
        ''' زیرگزارشی به این نام؛ بار نخست ساخته می شود و همان بار بعد برمی گردد.
        ''' </summary>
        Public Function OpenSubreport(ByVal subreportName As String) As ReportDocument
            If Not mSubreports.ContainsKey(subreportName) Then
                mSubreports(subreportName) = New ReportDocument With {.mSubreportName = subreportName}
            End If
            Return mSubreports(subreportName)
        End Function

        ''' <summary>
        ''' DataSet: هر جدول آن به جدول هم شماره گزارش؛ جدول یا فهرست دیگر: به جدول اول گزارش.
        ''' </summary>
        Public Sub SetDataSource(ByVal dataSource As Object)
            If TypeOf dataSource Is DataSet Then
                Dim ds As DataSet = dataSource
                For i As Integer = 0 To ds.Tables.Count - 1
                    mDatabase.Tables(i).SetDataSource(ds.Tables(i))
                Next
            Else
                mDatabase.Tables(0).SetDataSource(dataSource)
            End If
        End Sub

        ''' <summary>
        ''' متن گزارش را به چاپگر پیش فرض می فرستد. صفحه 0 تا 0 یعنی همه صفحه ها.
        ''' </summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim Doc As PrintDocument = MakePrintDocument()
            Doc.PrinterSettings.Copies = nCopies
            Doc.PrinterSettings.Collate = collated
            If startPageN > 0 Then
                Doc.PrinterSettings.PrintRange = PrintRange.SomePages
                Doc.PrinterSettings.FromPage = startPageN
                Doc.PrinterSettings.ToPage = IIf(endPageN >= startPageN, endPageN, startPageN)
            End If
            Doc.Print()
        End Sub

        ''' <summary>
        ''' نام گزارش، مقدار پارامترها و ردیف های جدول ها را به صورت متن در فایل می نویسد.
        ''' </summary>
        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            Using w As New StreamWriter(fileName, False, Text.Encoding.UTF8)
                WriteText(w)
            End Using
        End Sub

        ''' <summary>
        ''' گزارش را می بندد. جانشین موتور و فایل موقتی ندارد که رها شود؛ جدول هایی که برنامه داده
        ''' از آن برنامه است و می ماند.
        ''' </summary>
        Public Sub Close()
        End Sub

#Region " What the stand-in shows "

        ''' <summary>
        ''' نامی که نمایشگر و متن خروجی برای گزارش می آورند.
        ''' </summary>
        Friend Overridable ReadOnly Property ReportName() As String
            Get
                Return IIf(mSubreportName <> "", mSubreportName, Me.GetType().Name)
            End Get
        End Property

        Friend ReadOnly Property Subreports() As Dictionary(Of String, ReportDocument).ValueCollection
            Get
                Return mSubreports.Values
            End Get
        End Property

        Friend Sub WriteText(ByVal w As TextWriter)
            w.WriteLine(ReportName)
            For Each Field As ParameterFieldDefinition In mDataDefinition.ParameterFields.All
                w.WriteLine(Field.Name & " = " & Field.ValueText)
            Next
            For Each Table As Table In mDatabase.Tables.All
                w.WriteLine()
                w.WriteLine(Table.Name & " (" & IIf(Table.Data Is Nothing, 0, Table.Data.Rows.Count) & ")")
                If Table.Data Is Nothing Then Continue For
                Dim Cells As New List(Of String)
                For Each Column As DataColumn In Table.Data.Columns
                    Cells.Add(Column.ColumnName)
                Next
                w.WriteLine(String.Join(vbTab, Cells))
                For Each Row As DataRow In Table.Data.Rows
                    If Row.RowState = DataRowState.Deleted Then Continue For
                    Cells.Clear()
                    For Each Item As Object In Row.ItemArray
                        Cells.Add(Convert.ToString(Item))
                    Next
                    w.WriteLine(String.Join(vbTab, Cells))
                Next
            Next
            For Each Subreport As ReportDocument In mSubreports.Values
                w.WriteLine()
                Subreport.WriteText(w)
            Next
        End Sub

        ''' <summary>
        ''' سندی که هر صفحه آن چند سطر از متن گزارش است؛ از صفحه FromPage تا ToPage وقتی
        ''' PrintRange برابر SomePages باشد.
        ''' </summary>
        Friend Function MakePrintDocument() As PrintDocument
            Dim Lines As New List(Of String)
            Using w As New StringWriter
                WriteText(w)
                Lines.AddRange(w.ToString.Replace(vbCr, "").Split(vbLf))
            End Using
            Dim Doc As New PrintDocument
            Doc.DocumentName = ReportName
            Dim Index As Integer, Page As Integer
            AddHandler Doc.BeginPrint, Sub(sender As Object, e As PrintEventArgs)
                                           Index = 0
                                           Page = 1
                                       End Sub
            AddHandler Doc.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                          Using f As New Font("Tahoma", 9.0!)
                                              Dim LineHeight As Single = f.GetHeight(e.Graphics)
                                              Dim PerPage As Integer = Math.Max(1, CInt(Math.Floor(e.MarginBounds.Height / LineHeight)))
                                              Dim Settings As PrinterSettings = Doc.PrinterSettings
                                              ' Pages before FromPage are skipped without drawing.
                                              While Settings.PrintRange = PrintRange.SomePages AndAlso Page < Settings.FromPage AndAlso Index < Lines.Count
                                                  Index += PerPage
                                                  Page += 1
                                              End While
                                              Dim y As Single = e.MarginBounds.Top
                                              For n As Integer = 1 To PerPage
                                                  If Index >= Lines.Count Then Exit For
                                                  e.Graphics.DrawString(Lines(Index), f, Brushes.Black, e.MarginBounds.Left, y)
                                                  y += LineHeight
                                                  Index += 1
                                              Next
                                              Page += 1
                                              e.HasMorePages = Index < Lines.Count AndAlso Not (Settings.PrintRange = PrintRange.SomePages AndAlso Page > Settings.ToPage)
                                          End Using
                                      End Sub
            Return Doc
        End Function

#End Region

    End Class

    ''' <summary>
    ''' پایه کلاس های گزارش ساخته شده (rptStrKardeks و ...). نام فایل .rpt هر گزارش را نگه می دارد.
    ''' </summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String = ""

        Public Overridable Property NewGenerator() As Boolean

        Public Overridable Property FullResourceName() As String = ""

        Friend Overrides ReadOnly Property ReportName() As String
            Get
                Return IIf(ResourceName <> "", ResourceName, MyBase.ReportName)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' اندازه صفحه چاپگر پیش فرض بی حاشیه ها، به twip (1440 در اینچ). بی چاپگر: A4 با حاشیه
    ''' یک چهارم اینچ.
    ''' </summary>
    Public Class PrintOptions
        Private Function ContentSize() As Size
            Try
                Dim Page As PageSettings = New PrinterSettings().DefaultPageSettings
                ' PageSettings measures in hundredths of an inch.
                Return New Size(CInt((Page.Bounds.Width - Page.Margins.Left - Page.Margins.Right) * 14.4), _
                                CInt((Page.Bounds.Height - Page.Margins.Top - Page.Margins.Bottom) * 14.4))
            Catch ex As Exception
                Return New Size(11906 - 720, 16838 - 720)
            End Try
        End Function

        Public ReadOnly Property PageContentWidth() As Integer
            Get
                Return ContentSize().Width
            End Get
        End Property

        Public ReadOnly Property PageContentHeight() As Integer
            Get
                Return ContentSize().Height
            End Get
        End Property
    End Class

#End Region

#Region " Parameter fields "

    Public Class DataDefinition
        Private ReadOnly mParameterFields As New ParameterFieldDefinitions

        Public ReadOnly Property ParameterFields() As ParameterFieldDefinitions
            Get
                Return mParameterFields
            End Get
        End Property
    End Class

    ''' <summary>
    ''' پارامترهای گزارش. نامی که نیست با نخستین درخواست ساخته می شود؛ شماره ای که نیست هم
    ''' (با نام ParameterN) تا آن شماره.
    ''' </summary>
    Public Class ParameterFieldDefinitions
        Private ReadOnly mFields As New List(Of ParameterFieldDefinition)

        Default Public ReadOnly Property Item(ByVal index As Integer) As ParameterFieldDefinition
            Get
                While mFields.Count <= index
                    mFields.Add(New ParameterFieldDefinition("Parameter" & mFields.Count))
                End While
                Return mFields(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal fieldName As String) As ParameterFieldDefinition
            Get
                Dim Field As ParameterFieldDefinition = mFields.Find(Function(f) String.Equals(f.Name, fieldName, StringComparison.OrdinalIgnoreCase))
                If Field Is Nothing Then
                    Field = New ParameterFieldDefinition(fieldName)
                    mFields.Add(Field)
                End If
                Return Field
            End Get
        End Property

        Friend ReadOnly Property All() As List(Of ParameterFieldDefinition)
            Get
                Return mFields
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinition
        Implements IParameterField

        Friend ReadOnly Name As String
        Friend ReadOnly CurrentValues As New List(Of Object)

        Friend Sub New(ByVal fieldName As String)
            Name = fieldName
        End Sub

        ''' <summary>
        ''' مقدارهای آن لحظه را نگه می دارد. یک شیء ParameterDiscreteValue که چند بار به فهرست
        ''' افزوده شده یک مقدار است.
        ''' </summary>
        Public Sub ApplyCurrentValues(ByVal currentValues As ParameterValues)
            Me.CurrentValues.Clear()
            Dim Seen As New List(Of ParameterValue)
            For Each v As ParameterValue In currentValues
                If Seen.Contains(v) Then Continue For
                Seen.Add(v)
                If TypeOf v Is ParameterDiscreteValue Then Me.CurrentValues.Add(CType(v, ParameterDiscreteValue).Value)
            Next
        End Sub

        Friend ReadOnly Property ValueText() As String
            Get
                Dim Texts As New List(Of String)
                For Each v As Object In CurrentValues
                    Texts.Add(Convert.ToString(v))
                Next
                Return String.Join(", ", Texts)
            End Get
        End Property
    End Class

#End Region

#Region " Sections and report objects "

    Public Class ReportDefinition
        Private ReadOnly mSections As New Sections

        Public ReadOnly Property Sections() As Sections
            Get
                Return mSections
            End Get
        End Property
    End Class

    Public Class Sections
        Private ReadOnly mSections As New Dictionary(Of Integer, Section)

        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                If Not mSections.ContainsKey(index) Then mSections(index) = New Section
                Return mSections(index)
            End Get
        End Property
    End Class

    Public Class Section
        Private ReadOnly mReportObjects As New ReportObjects

        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Return mReportObjects
            End Get
        End Property
    End Class

    Public Class ReportObjects
        Private ReadOnly mObjects As New Dictionary(Of String, ReportObject)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal objectName As String) As ReportObject
            Get
                If Not mObjects.ContainsKey(objectName) Then mObjects(objectName) = New ReportObject
                Return mObjects(objectName)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' جا و اندازه یک شیء گزارش، به twip.
    ''' </summary>
    Public Class ReportObject
        Private ReadOnly mBorder As New Border

        Public Property Left() As Integer
        Public Property Top() As Integer
        Public Property Width() As Integer

        Public ReadOnly Property Border() As Border
            Get
                Return mBorder
            End Get
        End Property
    End Class

    Public Class Border
        Public Property BackgroundColor() As Color = Color.White
        Public Property BorderColor() As Color = Color.Black
    End Class

#End Region

#Region " Data "

    Public Class Database
        Private ReadOnly mTables As New Tables

        Public ReadOnly Property Tables() As Tables
            Get
                Return mTables
            End Get
        End Property
    End Class

    Public Class Tables
        Private ReadOnly mTables As New List(Of Table)

        Default Public ReadOnly Property Item(ByVal index As Integer) As Table
            Get
                While mTables.Count <= index
                    mTables.Add(New Table("Table" & (mTables.Count + 1)))
                End While
                Return mTables(index)
            End Get
        End Property

        Friend ReadOnly Property All() As List(Of Table)
            Get
                Return mTables
            End Get
        End Property
    End Class

    ''' <summary>
    ''' یک جدول داده گزارش: جدولی که برنامه به آن داده است.
    ''' </summary>
    Public Class Table
        Friend Name As String
        Friend Data As DataTable

        Friend Sub New(ByVal tableName As String)
            Name = tableName
        End Sub

        ''' <summary>
        ''' رونوشتی از DataTable، DataView ردیف های دیده شده اش، DataSet جدول اولش و هر فهرست دیگر
        ''' یک ردیف برای هر عضو با ستونی برای هر ویژگی آن.
        ''' </summary>
        Public Sub SetDataSource(ByVal val As Object)
            ' The runtime takes the rows at this moment: a copy, so the program refilling its table
            ' later does not change a report already given them.
            If TypeOf val Is DataTable Then
                Data = CType(val, DataTable).Copy()
            ElseIf TypeOf val Is DataView Then
                Data = CType(val, DataView).ToTable()
            ElseIf TypeOf val Is DataSet Then
                Data = CType(val, DataSet).Tables(0).Copy()
            ElseIf TypeOf val Is IEnumerable Then
                Data = New DataTable
                For Each Item As Object In CType(val, IEnumerable)
                    Dim Props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(Item)
                    If Data.Columns.Count = 0 Then
                        For Each p As PropertyDescriptor In Props
                            Data.Columns.Add(p.Name)
                        Next
                    End If
                    Dim Row As DataRow = Data.NewRow
                    For Each p As PropertyDescriptor In Props
                        If Data.Columns.Contains(p.Name) Then Row(p.Name) = p.GetValue(Item)
                    Next
                    Data.Rows.Add(Row)
                Next
            Else
                Throw New ArgumentException("Unsupported data source.")
            End If
            If Data.TableName <> "" Then Name = Data.TableName
        End Sub
    End Class

#End Region

End Namespace
