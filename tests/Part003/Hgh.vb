Imports System.Reflection

''' <summary>
''' What the payroll tests share: the payroll database, a form's controls by name, clicking as the
''' user does, the next modal dialog, and the base codes and people the tests work on.
''' </summary>
Public NotInheritable Class Hgh

    Public Const EmpDb As String = "FentedorEMP"

    ''' <summary>What the dialog's button threw, if anything (see OnNextDialog).</summary>
    Public Shared DialogError As Exception

    Public Shared Function Ctl(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        Dim found() As Control = f.Controls.Find(name, True)
        If found.Length = 0 Then Throw New Exception("control not found: " & name)
        Return CType(found(0), T)
    End Function

    Public Shared Sub SetText(ByVal f As Control, ByVal name As String, ByVal value As String)
        Ctl(Of Control)(f, name).Text = value
    End Sub

    ''' <summary>Raises the control's Click, which runs the handlers the form hooked to it.</summary>
    Public Shared Sub Click(ByVal f As Control, ByVal name As String)
        Dim b As Control = Ctl(Of Control)(f, name)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks a row of the grid through its mouse path, as the user does.</summary>
    Public Shared Sub ClickRow(ByVal f As Control, ByVal name As String, ByVal row As Integer)
        Dim g As DataGrid = Ctl(Of DataGrid)(f, name)
        PartUI.MouseDown(g, g.GetCellBounds(row, 1))
    End Sub

    ''' <summary>Raises the control's Leave, as moving the focus away does.</summary>
    Public Shared Sub Leave(ByVal f As Control, ByVal name As String)
        Dim b As Control = Ctl(Of Control)(f, name)
        GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Calls a form's own (private) member with the given arguments.</summary>
    Public Shared Function Invoke(ByVal f As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(f, args)
    End Function

    ''' <summary>Shows a form as the menu does (an MDI child of the main window) and lets Load run.</summary>
    Public Shared Function Open(Of T As Form)(ByVal f As T) As T
        f.MdiParent = الماس.clsGeneralModule.frmMain
        f.Show()
        UI.Pump()
        Return f
    End Function

    ''' <summary>Fills the next modal dialog with fill, then makes sure it is closed.</summary>
    Public Shared Sub OnNextDialog(ByVal fill As Action(Of Form))
        Dialogs.OnModal = Sub(d As Form)
                              Dialogs.OnModal = Nothing
                              Try
                                  fill(d)
                              Finally
                                  If Not d.IsDisposed AndAlso d.Visible Then d.Close()
                              End Try
                          End Sub
    End Sub

    ''' <summary>
    ''' Fills the next modal dialog with fill and then presses its button once the dialog handler
    ''' has returned, so the message boxes that button opens are answered too; the dialog is closed
    ''' afterwards if it stayed open.
    ''' </summary>
    Public Shared Sub OnNextDialog(ByVal fill As Action(Of Form), ByVal button As String)
        DialogError = Nothing
        Dialogs.OnModal = Sub(d As Form)
                              Dialogs.OnModal = Nothing
                              fill(d)
                              d.BeginInvoke(New MethodInvoker(Sub()
                                                                  Try
                                                                      Click(d, button)
                                                                  Catch ex As Exception
                                                                      DialogError = If(ex.InnerException, ex)
                                                                  Finally
                                                                      If Not d.IsDisposed AndAlso d.Visible Then d.Close()
                                                                  End Try
                                                              End Sub))
                          End Sub
    End Sub

    Public Shared Sub Exec(ByVal sql As String, ByVal ParamArray args() As Object)
        Db.Execute(EmpDb, sql, args)
    End Sub

    Public Shared Function Value(ByVal sql As String, ByVal ParamArray args() As Object) As Object
        Return Db.Scalar(EmpDb, sql, args)
    End Function

    Public Shared Function Rows(ByVal sql As String, ByVal ParamArray args() As Object) As DataTable
        Return Db.Query(EmpDb, sql, args)
    End Function

    ''' <summary>
    ''' An employment type (7% insurance, 20% employer, 3% unemployment, brackets tax, overtime
    ''' 140%, 8 hours a day), a centre, a unit, a post, a degree and two people, 901 and 902; the
    ''' seeded payroll month, 1403 month index 0, is again the active and the run month, read as the
    ''' program reads it (unless readMonths is False: the program has not read them yet).
    ''' </summary>
    Public Shared Sub SeedBase(Optional ByVal readMonths As Boolean = True)
        Exec("Delete From Payment2; Delete From Payment1; Delete From VamPerson2; Delete From VamPerson1; Delete From Hokm1; " & _
             "Delete From Mazaya; Delete From Karkrd1; Delete From Karkrd2; Delete From Maliyat; Delete From Filed; Delete From Moavghe; " & _
             "Delete From Takfol; Delete From MorkhsyP; Delete From MamoriatP; Delete From Tahsil; Delete From Amozesh; Delete From Lbaskar; " & _
             "Delete From Personly; Delete From MonthHgh Where Not ([Year] = 1403 and [Month] = 0); Update MonthHgh Set Active = 1, InMonth = 1")
        Exec("Delete From Estekhdam Where ES_Code = 90; Delete From Markz Where Mar_Code = 90; Delete From Vahed Where Vah_Code = 90; " & _
             "Delete From Post Where Pos_Code = 90; Delete From Madrak Where Mad_Code = 90; Delete From Vam Where V_Code = 90")
        Exec("Insert Into Estekhdam (ES_Code, ES_Name, ES_Bimeh, ES_Bikary, ES_Maliyat, ES_DrsadMaliyat, ES_KarFarma, ES_MinHogh, ES_ZribEzafKr, ES_KolKR, ES_ZribShabKari, ES_Zaribtatilkari, Es_MoafMaliat) " & _
             "Values (90, N'قراردادی آزمون', 7, 3, 1, 0, 20, 100000, 140, 8, 35, 40, 10000000)")
        Exec("Insert Into Markz Values (90, N'کارگاه آزمون', N'123', N'شعبه 5', N'کارفرمای آزمون', N'تهران', N'موسسه', null, null, null, null); " & _
             "Insert Into Vahed Values (90, N'واحد آزمون'); Insert Into Post Values (90, N'کارشناس آزمون'); " & _
             "Insert Into Madrak Values (90, N'کارشناسی آزمون'); Insert Into Vam Values (90, N'وام آزمون')")
        Exec("Insert Into Personly (P_Code, P_Name, P_Family, P_KindE, P_Markz, P_Vhed, P_Post, P_DateT, P_Shnas) Values (901, N'علی', N'رضایی', 90, 90, 90, 90, '1360/05/01', N'11'); " & _
             "Insert Into Personly (P_Code, P_Name, P_Family, P_KindE, P_Markz, P_Vhed, P_Post, P_DateT, P_Shnas) Values (902, N'مریم', N'احمدی', 90, 90, 90, 90, '1365/02/01', N'12')")
        If Not readMonths Then Return
        حقوق_و_دستمزد.GeneralModule.GetMonthYearActive()
        حقوق_و_دستمزد.GeneralModule.GetMonthYearIn()
    End Sub

    ''' <summary>
    ''' Payroll fields of 1403: 1 base pay, 500,000 a day, insured and taxable; 2 housing, 2,000,000
    ''' a month, insured and taxable; 3 a deduction of 100,000.
    ''' </summary>
    Public Shared Sub SeedFields()
        Exec("Insert Into Filed Values (1, 1403, N'حقوق پایه', 1, 1, 1, 1, 500000, 1, 1, 1); " & _
             "Insert Into Filed Values (2, 1403, N'حق مسکن', 2, 1, 1, 1, 2000000, 1, 0, 0); " & _
             "Insert Into Filed Values (3, 1403, N'کسر صندوق', 6, 0, 0, 1, 100000, 0, 0, 0)")
    End Sub

    ''' <summary>The report the last report window shows (the form sets CrView.ReportSource).</summary>
    Public Shared Function LastReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim found As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        For Each f As Form In Application.OpenForms
            If TypeOf f Is الماس.sysViewReport Then found = CType(f, الماس.sysViewReport).CrView.ReportSource
        Next
        If found Is Nothing Then Throw New Exception("no report shown; messages: " & String.Join(" | ", Dialogs.Messages))
        Return found
    End Function

    ''' <summary>Closes every report window, so the next LastReport is the next report.</summary>
    Public Shared Sub CloseReports()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
            If TypeOf f Is الماس.sysViewReport Then f.Close()
        Next
    End Sub

    ''' <summary>The data table the form handed to the report's table i.</summary>
    Public Shared Function ReportData(ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument, Optional ByVal i As Integer = 0) As DataTable
        Dim t As Object = rpt.Database.Tables(i)
        Return CType(t.GetType().GetField("Data", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(t), DataTable)
    End Function

    ''' <summary>The value the form gave a report parameter.</summary>
    Public Shared Function ReportParam(ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal name As String) As Object
        Dim p As Object = rpt.DataDefinition.ParameterFields(name)
        Dim values As List(Of Object) = p.GetType().GetField("CurrentValues", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(p)
        Return If(values.Count = 0, Nothing, values(values.Count - 1))
    End Function

End Class
