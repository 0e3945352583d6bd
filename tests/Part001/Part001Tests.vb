Imports System.Reflection

''' <summary>
''' What the warehouse tests share: the year database the session opened, finding a form's
''' controls by name, clicking a button as the user does, and answering a modal dialog.
''' </summary>
Public Module Part001

    Public ReadOnly Property YearDb() As String
        Get
            Return الماس.clsGeneralModule.DBYear.Database
        End Get
    End Property

    Public Function Ctl(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        Dim found() As Control = f.Controls.Find(name, True)
        If found.Length = 0 Then Throw New Exception("control not found: " & name)
        Return CType(found(0), T)
    End Function

    Public Sub SetText(ByVal f As Control, ByVal name As String, ByVal value As String)
        Ctl(Of Control)(f, name).Text = value
    End Sub

    ''' <summary>Raises the button's Click, which runs the handlers the form hooked to it.</summary>
    Public Sub Click(ByVal f As Control, ByVal name As String)
        Dim b As Control = Ctl(Of Control)(f, name)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Calls a form's own (private) event handler as its control would.</summary>
    Public Sub Raise(ByVal f As Object, ByVal handler As String)
        f.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(f, New Object() {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>Shows a form as the menu does (an MDI child of the main window) and lets Load run.</summary>
    Public Function Open(Of T As Form)(ByVal f As T) As T
        Try
            f.MdiParent = الماس.clsGeneralModule.frmMain
        Catch
        End Try
        f.Show()
        UI.Pump()
        Return f
    End Function

    ''' <summary>Fills the next modal dialog with fill, then makes sure it is closed.</summary>
    Public Sub OnNextDialog(ByVal fill As Action(Of Form))
        ' The dialog is filled from its own message loop, not from the timer that found it, so the
        ' message boxes it opens are answered in turn.
        Dialogs.OnModal = Sub(d As Form)
                              Dialogs.OnModal = Nothing
                              d.BeginInvoke(New MethodInvoker(Sub()
                                                                  Try
                                                                      fill(d)
                                                                  Finally
                                                                      If Not d.IsDisposed AndAlso d.Visible Then d.Close()
                                                                  End Try
                                                              End Sub))
                          End Sub
    End Sub

    Public Sub Exec(ByVal sql As String, ByVal ParamArray args() As Object)
        Db.Execute(YearDb, sql, args)
    End Sub

    Public Function Value(ByVal sql As String, ByVal ParamArray args() As Object) As Object
        Return Db.Scalar(YearDb, sql, args)
    End Function

    ''' <summary>Groups, two warehouses, goods and persons the document tests work on.</summary>
    Public Sub SeedStock()
        Exec("Delete From KAFactorL; Delete From Factor2; Delete From Factor1; Delete From Sefaresh2; Delete From InEditSefaresh; Delete From Sefaresh1; " & _
             "Delete From KalaT; Delete From Tashaboh; Delete From KalaM; Delete From Kala Where K_Goroh In (71, 72); " & _
             "Delete From Moshtari Where M_Goroh = 71; Delete From GorohK Where GK_Code In (71, 72); Delete From GorohM Where GM_Code = 71; Delete From Anbar Where A_Code In (71, 72)")
        Exec("Insert Into GorohK Values (71, N'گروه آزمون الف', 1, 1, 0); Insert Into GorohK Values (72, N'گروه آزمون ب', 1, 1, 0); " & _
             "Insert Into GorohM Values (71, N'اشخاص آزمون', 1, 1, 0); " & _
             "Insert Into Anbar (A_Code, A_Name, A_Flag) Values (71, N'انبار آزمون یک', 1); Insert Into Anbar (A_Code, A_Name, A_Flag) Values (72, N'انبار آزمون دو', 1)")
        Exec("Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed, K_Zarib, K_ForoshM, K_FMonth1, K_FMonth2) Values (71001, 71, N'کالای آزمون یک', N'عدد', 10, 1500, 5, 6); " & _
             "Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed, K_Zarib, K_ForoshM, K_FMonth1, K_FMonth2) Values (71002, 71, N'کالای آزمون دو', N'عدد', 12, 2500, 3, 4); " & _
             "Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed, K_Zarib, K_ForoshM) Values (72001, 72, N'کالای آزمون سه', N'کیلو', 1, 900)")
        Exec("Insert Into KalaM (KM_Code, KM_Anbar, KM_Moj, KM_Arzesh, KM_MinMoj, KM_Sefaresh) Values (71001, 71, 10, 1000, 50, 40); " & _
             "Insert Into KalaM (KM_Code, KM_Anbar, KM_Moj, KM_Arzesh, KM_MinMoj, KM_Sefaresh) Values (71002, 71, 5, 2000, 0, 0); " & _
             "Insert Into KalaM (KM_Code, KM_Anbar, KM_Moj, KM_Arzesh, KM_MinMoj, KM_Sefaresh) Values (72001, 72, 0, 0, 0, 0)")
        Exec("Insert Into Moshtari (M_Code, M_Goroh, M_Name, M_Acc) Values (710001, 71, N'شخص آزمون یک', '01010001'); " & _
             "Insert Into Moshtari (M_Code, M_Goroh, M_Name, M_Acc) Values (710002, 71, N'شخص آزمون دو', '01010002')")
        ' purchase 20 of goods 1 at 1200 into warehouse 71, sale 8 at 1500 and 2 at 1600 from it,
        ' transfer 5 from 71 to 72, purchase 10 of goods 2 at 2100, sales return 1 at 2600
        Doc(1, 1, 1, "1403/01/10", 71, 710001, New Object() {71001, 20, 1200})
        Doc(2, 1, 10, "1403/01/20", 71, 710002, New Object() {71001, 8, 1500})
        Doc(3, 2, 10, "1403/02/05", 71, 710002, New Object() {71001, 2, 1600, 71002, 3, 2600})
        Doc(4, 1, 2, "1403/02/06", 71, Nothing, New Object() {71001, 5, 1200}, 72)
        Doc(5, 2, 1, "1403/02/10", 71, 710001, New Object() {71002, 10, 2100})
        Doc(6, 1, 6, "1403/02/15", 71, 710002, New Object() {71002, 1, 2600})
        ' warehouse 72: purchase 40 of goods 3 at 700, sale 6 at 950
        Doc(7, 3, 1, "1403/02/20", 72, 710002, New Object() {72001, 40, 700})
        Doc(8, 3, 10, "1403/03/01", 72, 710001, New Object() {72001, 6, 950})
    End Sub

    Public Sub Doc(ByVal id As Integer, ByVal no As Integer, ByVal kind As Integer, ByVal dt As String, ByVal anbar As Object, ByVal prsn As Object, ByVal lines() As Object, Optional ByVal anbar2 As Object = Nothing)
        Dim sum As Double = 0
        For i As Integer = 0 To lines.Length - 1 Step 3
            sum += CDbl(lines(i + 1)) * CDbl(lines(i + 2))
        Next
        Exec("Insert Into Factor1 (F_Factor, F_No, F_Kind, F_Date, F_Anbar, F_Anbar2, F_Moshtari, F_Mrkaz, F_Mab, F_MabKol, F_User, F_DateU, F_TimeU, F_Print) " & _
             "Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 1, @p7, @p7, 1, @p3, '10:00:00', 0)", id, no, kind, dt, If(anbar, DBNull.Value), If(anbar2, DBNull.Value), If(prsn, DBNull.Value), sum)
        For i As Integer = 0 To lines.Length - 1 Step 3
            Exec("Insert Into Factor2 (FK_Factor, FK_Radif, FK_Kala, FK_Num, FK_Mab) Values (@p0, @p1, @p2, @p3, @p4)", id, i \ 3 + 1, lines(i), lines(i + 1), lines(i + 2))
        Next
    End Sub

    '''<summary>The report the last report window shows (the form sets CrView.ReportSource).</summary>
    Public Function LastReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim found As CrystalDecisions.CrystalReports.Engine.ReportDocument = modalReport
        For Each f As Form In Application.OpenForms
            If TypeOf f Is الماس.sysViewReport Then found = CType(f, الماس.sysViewReport).CrView.ReportSource
        Next
        If found Is Nothing Then Throw New Exception("no report shown; messages: " & String.Join(" | ", Dialogs.Messages))
        Return found
    End Function

    '''<summary>Closes every report window, so the next LastReport is the next report.</summary>
    Public Sub CloseReports()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
            If TypeOf f Is الماس.sysViewReport Then f.Close()
        Next
    End Sub

    '''<summary>The data table the form handed to the report's table i.</summary>
    Public Function ReportData(ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument, Optional ByVal i As Integer = 0) As DataTable
        Dim t As Object = rpt.Database.Tables(i)
        Return CType(t.GetType().GetField("Data", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(t), DataTable)
    End Function

    '''<summary>The value the form gave a report parameter.</summary>
    Public Function ReportParam(ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal name As String) As Object
        Dim p As Object = rpt.DataDefinition.ParameterFields(name)
        Dim values As List(Of Object) = p.GetType().GetField("CurrentValues", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(p)
        Return If(values.Count = 0, Nothing, values(values.Count - 1))
    End Function

    '''<summary>Opens a report form as the menu does, fills it, clicks its report button and returns the report shown.</summary>
    Public Function RunReport(ByVal f As Form, ByVal fill As Action(Of Form), Optional ByVal button As String = "btnReport") As CrystalDecisions.CrystalReports.Engine.ReportDocument
        CloseReports()
        modalReport = Nothing
        Open(f)
        If fill IsNot Nothing Then fill(f)
        ' A message the form shows with MsgBox (its error path) is recorded and closed.
        If Dialogs.OnModal Is Nothing Then Dialogs.OnModal = AddressOf CloseMsgBox
        Click(f, button)
        ' Some forms build their report on a thread of their own: wait for its window.
        For i As Integer = 1 To 100
            UI.Pump()
            If modalReport IsNot Nothing OrElse Application.OpenForms.OfType(Of الماس.sysViewReport)().Any() OrElse Dialogs.Messages.Count > 0 Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = LastReport()
        f.Close()
        Return rpt
    End Function

    Private modalReport As CrystalDecisions.CrystalReports.Engine.ReportDocument

    Private Sub CloseMsgBox(ByVal d As Form)
        ' A report window some forms show modally (from their own thread) is kept as the last report.
        If TypeOf d Is الماس.sysViewReport Then
            modalReport = CType(d, الماس.sysViewReport).CrView.ReportSource
            d.BeginInvoke(New MethodInvoker(AddressOf d.Close))
            Return
        End If
        Dim fi As FieldInfo = d.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        SyncLock Dialogs.Messages
            Dialogs.Messages.Add(d.Text & ": " & If(fi Is Nothing, "", CStr(fi.GetValue(d))))
        End SyncLock
        d.BeginInvoke(New MethodInvoker(AddressOf d.Close))
    End Sub

    '''<summary>Sum of a column of a report table.</summary>
    Public Function SumOf(ByVal dt As DataTable, ByVal column As String, Optional ByVal filter As String = "") As Double
        Dim s As Double = 0
        For Each r As DataRow In dt.Select(filter)
            If Not IsDBNull(r(column)) Then s += CDbl(r(column))
        Next
        Return s
    End Function

    '''<summary>A form's field or WithEvents property (a DataView, a DataSet) by its name.</summary>
    Public Function Member(ByVal f As Object, ByVal name As String) As Object
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        Dim p As PropertyInfo = f.GetType().GetProperty(name, flags)
        If p IsNot Nothing Then Return p.GetValue(f, Nothing)
        Dim t As Type = f.GetType()
        While t IsNot Nothing
            Dim fi As FieldInfo = t.GetField(name, flags Or BindingFlags.DeclaredOnly)
            If fi IsNot Nothing Then Return fi.GetValue(f)
            t = t.BaseType
        End While
        Throw New Exception("member not found: " & name)
    End Function

    '''<summary>Makes the grid's current row the row of the view whose column holds key, as a click on it does.</summary>
    Public Sub SelectRow(ByVal f As Form, ByVal grid As String, ByVal view As String, ByVal column As String, ByVal key As Object)
        Dim dv As DataView = CType(Member(f, view), DataView)
        For i As Integer = 0 To dv.Count - 1
            If CStr(dv(i)(column)) = CStr(key) Then
                Dim g As DataGrid = Ctl(Of DataGrid)(f, grid)
                If TypeOf g Is Component_Library.DataGridControl Then
                    CType(g, Component_Library.DataGridControl).FocusCell(i, 0)
                Else
                    g.CurrentCell = New DataGridCell(i, 0)
                End If
                UI.Pump()
                Return
            End If
        Next
        Throw New Exception("row not found: " & CStr(key))
    End Sub

    '''<summary>Ticks document kinds in a form's kind tree: the given children of its first node, or all of them.</summary>
    Public Sub CheckKinds(ByVal f As Form, ByVal tree As String, ByVal ParamArray indices() As Integer)
        Dim root As TreeNode = Ctl(Of TreeView)(f, tree).Nodes(0)
        If indices.Length = 0 Then root.Checked = True
        For i As Integer = 0 To root.Nodes.Count - 1
            root.Nodes(i).Checked = indices.Length = 0 OrElse Array.IndexOf(indices, i) >= 0
        Next
    End Sub

    '''<summary>Types a code into a box and leaves it, as the user does, so its title is looked up.</summary>
    Public Sub Enter(ByVal f As Form, ByVal name As String, ByVal value As String)
        Dim c As Control = Ctl(Of Control)(f, name)
        c.Text = value
        GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    '''<summary>Moves the focus as the user does: onto the named box (a click on it) or, without a name, on to the next box (Tab); the form runs the boxes' Leave and Enter.</summary>
    Public Sub FocusOn(ByVal f As Form, Optional ByVal name As String = Nothing)
        If name Is Nothing Then f.SelectNextControl(f.ActiveControl, True, True, True, True) Else Ctl(Of Control)(f, name).Select()
        UI.Pump()
    End Sub

    '''<summary>Types keys into a box (a date box's own text box) as the keyboard does: each goes through its KeyPress first.</summary>
    Public Sub TypeIn(ByVal f As Form, ByVal name As String, ByVal keys As String)
        Dim c As Control = Ctl(Of Control)(f, name)
        Dim box As TextBox = If(TryCast(c, TextBox), c.Controls.OfType(Of TextBox)().First())
        For Each k As Char In keys
            Dim e As New KeyPressEventArgs(k)
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {e})
            If Not e.Handled Then box.SelectedText = k
        Next
    End Sub

    '''<summary>A report table as text, for failure messages.</summary>
    Public Function Dump(ByVal dt As DataTable) As String
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Join(",", dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
        For Each r As DataRow In dt.Rows
            sb.Append(" | ").Append(String.Join(",", r.ItemArray.Select(Function(v) Convert.ToString(v))))
        Next
        Return sb.ToString
    End Function

    '''<summary>The value of column in the report row whose key column holds key.</summary>
    Public Function Cell(ByVal dt As DataTable, ByVal keyColumn As String, ByVal key As Object, ByVal column As String) As Double
        For Each r As DataRow In dt.Rows
            If Convert.ToString(r(keyColumn)).Trim = Convert.ToString(key) Then Return If(IsDBNull(r(column)), 0, CDbl(r(column)))
        Next
        Throw New Exception("no row " & Convert.ToString(key) & " in " & Dump(dt))
    End Function

End Module
