Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' What the tests of the parts share: the year database of the session, opening a menu leaf as
''' the main window does, a form's controls by name, clicking as the user does, and the report
''' the last report window shows. A class, so its names don't meet other test folders' modules.
''' </summary>
Friend NotInheritable Class PartUI

    Public Shared ReadOnly Property YearDb() As String
        Get
            Return الماس.clsGeneralModule.DBYear.Database
        End Get
    End Property

    Public Shared Sub Exec(ByVal sql As String, ByVal ParamArray args() As Object)
        Db.Execute(YearDb, sql, args)
    End Sub

    Public Shared Function Value(ByVal sql As String, ByVal ParamArray args() As Object) As Object
        Return Db.Scalar(YearDb, sql, args)
    End Function

    ''' <summary>Opens the leaf ObjectID of the menu (SystemObjects) as a click on it does.</summary>
    Public Shared Function OpenLeaf(ByVal objectID As Integer) As Form
        Dim f As Form = الماس.clsGeneralModule.frmMain.OpenObject(objectID)
        UI.Pump()
        Return f
    End Function

    Public Shared Function Ctl(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        Dim found() As Control = f.Controls.Find(name, True)
        If found.Length = 0 Then Throw New Exception("control not found: " & name)
        Return CType(found(0), T)
    End Function

    Public Shared Sub SetText(ByVal f As Control, ByVal name As String, ByVal text As String)
        Ctl(Of Control)(f, name).Text = text
    End Sub

    ''' <summary>Raises the control's Click, which runs the handlers the form hooked to it.</summary>
    Public Shared Sub Click(ByVal f As Control, ByVal name As String)
        Dim c As Control = Ctl(Of Control)(f, name)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
        UI.Pump()
    End Sub

    ''' <summary>Leaves a box as the user does when moving on (its Leave handlers run).</summary>
    Public Shared Sub Leave(ByVal f As Control, ByVal name As String)
        Dim c As Control = Ctl(Of Control)(f, name)
        GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
        UI.Pump()
    End Sub

    ''' <summary>Presses a key in the control, through its OnKeyDown; whether the control handled it.</summary>
    Public Shared Function PressKey(ByVal c As Control, ByVal key As Keys) As Boolean
        Dim down As New KeyEventArgs(key)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {down})
        UI.Pump()
        Return down.Handled
    End Function

    ''' <summary>Enters the line's cell as a click does and types keys into its edit box, each through KeyDown and KeyPress; vbBack erases the character before the caret.</summary>
    Public Shared Function TypeInCell(ByVal grid As DataGrid, ByVal column As Integer, ByVal keys As String) As TextBox
        grid.CurrentCell = New DataGridCell(grid.CurrentRowIndex, column)
        UI.Pump()
        Dim box As TextBox = CType(grid.TableStyles(0).GridColumnStyles(column), DataGridTextBoxColumn).TextBox
        For Each k As Char In keys
            PressKey(box, CType(AscW(k), Keys))
            Dim press As New KeyPressEventArgs(k)
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {press})
            If press.Handled Then Continue For
            If k = vbBack Then
                box.Select(box.SelectionStart - 1, 1)
                box.SelectedText = ""
            Else
                box.SelectedText = k
            End If
        Next
        Return box
    End Function

    ''' <summary>Presses the mouse on the middle of r, as a click does (clicks 1) or a double-click (clicks 2, then DoubleClick).</summary>
    Public Shared Sub MouseDown(ByVal c As Control, ByVal r As Rectangle, Optional ByVal clicks As Integer = 1)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {New MouseEventArgs(MouseButtons.Left, clicks, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)})
        If clicks = 2 Then GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
        UI.Pump()
    End Sub

    ''' <summary>The dark pixels of a grid cell as the grid draws it: a ticked box has more than an empty one.</summary>
    Public Shared Function Dark(ByVal g As DataGrid, ByVal row As Integer, ByVal col As Integer) As Integer
        Dim bmp As New Bitmap(g.Width, g.Height)
        g.DrawToBitmap(bmp, New Rectangle(0, 0, g.Width, g.Height))
        Dim r As Rectangle = g.GetCellBounds(row, col)
        Return Enumerable.Range(0, r.Width * r.Height).Count(Function(p) bmp.GetPixel(r.X + p Mod r.Width, r.Y + p \ r.Width).GetBrightness < 0.3)
    End Function

    ''' <summary>
    ''' Fills the next modal form with fill, posted to its own message loop so that the message boxes
    ''' it raises are answered too; the form is closed afterwards if fill left it open.
    ''' </summary>
    Public Shared Sub OnNextDialog(ByVal fill As Action(Of Form))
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

    Public Shared Function LastReport() As ReportDocument
        Dim found As ReportDocument = Nothing
        For Each f As Form In Application.OpenForms
            If TypeOf f Is الماس.sysViewReport Then found = CType(f, الماس.sysViewReport).CrView.ReportSource
        Next
        If found Is Nothing Then Throw New Exception("no report shown; messages: " & String.Join(" | ", Dialogs.Messages))
        Return found
    End Function

    Public Shared Sub CloseReports()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
            If TypeOf f Is الماس.sysViewReport Then f.Close()
        Next
    End Sub

    ''' <summary>The report as the stand-in writes it out: a line per parameter, then each table's rows.</summary>
    Public Shared Function ReportText(ByVal rpt As ReportDocument) As String
        Dim file As String = IO.Path.GetTempFileName()
        rpt.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.Text, file)
        Dim text As String = IO.File.ReadAllText(file)
        IO.File.Delete(file)
        Return text
    End Function

    ''' <summary>The rows of the report's first table, cells split by tab (the header row first).</summary>
    Public Shared Function ReportRows(ByVal rpt As ReportDocument) As List(Of String())
        Dim lines() As String = ReportText(rpt).Replace(vbCr, "").Split(CChar(vbLf))
        Dim rows As New List(Of String())
        ' parameters first, then a blank line, the table's name line and its header row
        Dim i As Integer = Array.IndexOf(lines, "") + 1
        For j As Integer = i + 1 To lines.Length - 1
            If lines(j) = "" Then Exit For
            rows.Add(lines(j).Split(CChar(vbTab)))
        Next
        Return rows
    End Function

    Public Shared Function ReportParam(ByVal rpt As ReportDocument, ByVal name As String) As String
        For Each l As String In ReportText(rpt).Replace(vbCr, "").Split(CChar(vbLf))
            If l.StartsWith(name & " = ") Then Return l.Substring(name.Length + 3)
        Next
        Return Nothing
    End Function

End Class
