Imports System.Reflection

''' <summary>
''' What the system-part (012) tests share: the signed-in session, the year database it opened,
''' finding a form's controls by name, clicking as the user does, and opening a form as the menu
''' does (an MDI child of the main window).
''' </summary>
Public MustInherit Class Part012Test

    Protected Sub New()
        Program.SignIn()
        Dialogs.Reset()
    End Sub

    Protected Shared ReadOnly Property YearDb() As String
        Get
            Return الماس.clsGeneralModule.DBYear.Database
        End Get
    End Property

    Protected Shared Function Ctl(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        Dim found() As Control = f.Controls.Find(name, True)
        If found.Length = 0 Then Throw New Exception("control not found: " & name)
        Return CType(found(0), T)
    End Function

    Protected Shared Sub SetText(ByVal f As Control, ByVal name As String, ByVal value As String)
        Ctl(Of Control)(f, name).Text = value
    End Sub

    Protected Shared Sub Check(ByVal f As Control, ByVal name As String, ByVal value As Boolean)
        Dim c As Control = Ctl(Of Control)(f, name)
        If TypeOf c Is RadioButton Then CType(c, RadioButton).Checked = value Else CType(c, CheckBox).Checked = value
    End Sub

    ''' <summary>Raises the control's Click, which runs the handlers the form hooked to it.</summary>
    Protected Shared Sub Click(ByVal f As Control, ByVal name As String)
        Dim b As Control = Ctl(Of Control)(f, name)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Calls a form's own (private) method with the given arguments.</summary>
    Protected Shared Function Invoke(ByVal f As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(f, args)
    End Function

    ''' <summary>A form's own field (a control the designer made without a name, a dialog...).</summary>
    Protected Shared Function Field(ByVal f As Object, ByVal name As String) As Object
        Return f.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(f)
    End Function

    ''' <summary>Creates a form as the menu does: by its part's assembly, class name and argument.</summary>
    Protected Shared Function Menu(ByVal objectName As String) As Form
        Dim asm As Assembly = GetType(سیستمی.sysOptions).Assembly
        Dim cls As String = objectName, arg As String = Nothing
        If objectName.Contains("(") Then
            cls = objectName.Substring(0, objectName.IndexOf("("))
            arg = objectName.Substring(objectName.IndexOf("(") + 1).TrimEnd(")"c)
        End If
        Dim t As Type = asm.GetType("سیستمی." & cls, True)
        If arg Is Nothing Then Return CType(Activator.CreateInstance(t), Form)
        Dim parts() As String = arg.Split("."c)
        Dim enumType As Type = t.GetNestedType(parts(0))
        Return CType(Activator.CreateInstance(t, [Enum].Parse(enumType, parts(1))), Form)
    End Function

    ''' <summary>Shows a form as the menu does and lets Load run.</summary>
    Protected Shared Function Open(ByVal f As Form) As Form
        Try
            f.MdiParent = الماس.clsGeneralModule.frmMain
        Catch
        End Try
        f.Show()
        UI.Pump()
        Return f
    End Function

    ''' <summary>Fills the next modal dialog with fill, then makes sure it is closed.</summary>
    Protected Shared Sub OnNextDialog(ByVal fill As Action(Of Form))
        Dialogs.OnModal = Sub(d As Form)
                              Dialogs.OnModal = Nothing
                              Try
                                  fill(d)
                              Finally
                                  If Not d.IsDisposed AndAlso d.Visible Then d.Close()
                              End Try
                          End Sub
    End Sub

    Protected Shared Sub Exec(ByVal sql As String, ByVal ParamArray args() As Object)
        Db.Execute(YearDb, sql, args)
    End Sub

    Protected Shared Function Value(ByVal sql As String, ByVal ParamArray args() As Object) As Object
        Return Db.Scalar(YearDb, sql, args)
    End Function

    ''' <summary>The report the last report window shows.</summary>
    Protected Shared Function LastReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim found As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        For Each f As Form In Application.OpenForms
            If TypeOf f Is الماس.sysViewReport Then found = CType(f, الماس.sysViewReport).CrView.ReportSource
        Next
        If found Is Nothing Then Throw New Exception("no report shown; messages: " & String.Join(" | ", Dialogs.Messages))
        Return found
    End Function

    Protected Shared Sub CloseReports()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
            If TypeOf f Is الماس.sysViewReport Then f.Close()
        Next
    End Sub

    ''' <summary>The data table the form handed to the report's table i.</summary>
    Protected Shared Function ReportData(ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument, Optional ByVal i As Integer = 0) As DataTable
        Dim t As Object = rpt.Database.Tables(i)
        Dim o As Object = t.GetType().GetField("Data", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(t)
        If TypeOf o Is DataView Then Return CType(o, DataView).ToTable
        Return CType(o, DataTable)
    End Function

    ''' <summary>The value the form gave a report parameter.</summary>
    Protected Shared Function ReportParam(ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal name As String) As Object
        Dim p As Object = rpt.DataDefinition.ParameterFields(name)
        Dim values As List(Of Object) = p.GetType().GetField("CurrentValues", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(p)
        Return If(values.Count = 0, Nothing, values(values.Count - 1))
    End Function

End Class
