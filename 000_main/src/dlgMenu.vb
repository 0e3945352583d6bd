Imports System.Data.SqlClient

''' <summary>
''' پایه فهرست های انتخاب کد (dlgAccMenuCode ، dlgAccMenuAcc ، dlgStrMenuKala ، dlgAccMenuCheck):
''' فهرستی زیر کنترل فراخواننده باز می شود، با تایپ کردن صافی می شود و کد و عنوان انتخاب شده را
''' در returnCode و returnTitle برمی گرداند. بستن فهرست رویداد Closed را صدا می زند.
''' </summary>
Public Class dlgMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' کد انتخاب شده ("" یعنی چیزی انتخاب نشده)
    ''' </summary>
    Public returnCode As String = ""
    ''' <summary>
    ''' Title of the chosen row, set together with returnCode by Choose.
    ''' </summary>
    Public returnTitle As String = ""

    Friend WithEvents txtFilter As System.Windows.Forms.TextBox
    Friend WithEvents grdMenu As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' View the grid is bound to, so grid row i is dvMenu(i); sorting and filtering change both the
    ''' same way.
    ''' </summary>
    Protected dvMenu As DataView
    ''' <summary>
    ''' Control the list opens under; focus returns to it when the list closes.
    ''' </summary>
    Private mTarget As Control
    ''' <summary>
    ''' mActivated keeps Deactivate from closing the list before it was ever active; mClosing lets
    ''' CloseMenu run only once.
    ''' </summary>
    Private mActivated, mClosing As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.txtFilter = New System.Windows.Forms.TextBox
        Me.grdMenu = New System.Windows.Forms.DataGridView
        CType(Me.grdMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtFilter
        '
        Me.txtFilter.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtFilter.Name = "txtFilter"
        Me.txtFilter.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'grdMenu
        '
        Me.grdMenu.AllowUserToAddRows = False
        Me.grdMenu.AllowUserToDeleteRows = False
        Me.grdMenu.AllowUserToResizeRows = False
        Me.grdMenu.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdMenu.BackgroundColor = System.Drawing.Color.White
        Me.grdMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdMenu.MultiSelect = False
        Me.grdMenu.Name = "grdMenu"
        Me.grdMenu.ReadOnly = True
        Me.grdMenu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdMenu.RowHeadersVisible = False
        Me.grdMenu.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'dlgMenu
        '
        Me.ClientSize = New System.Drawing.Size(360, 260)
        Me.Controls.Add(Me.grdMenu)
        Me.Controls.Add(Me.txtFilter)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "dlgMenu"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "انتخاب"
        CType(Me.grdMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

#Region " Open "
    ''' <summary>
    ''' فهرست را با داده های جدول (ستون های Code و Title) زیر کنترل فراخواننده نشان می دهد.
    ''' </summary>
    Protected Sub ShowMenu(ByVal dt As DataTable, ByVal Sort As String, ByVal Target As Object)
        dvMenu = New DataView(dt)
        ' Sort is a column name such as Code or Title; an empty string keeps the query order.
        If Sort <> "" Then dvMenu.Sort = Sort
        grdMenu.DataSource = dvMenu
        ' Header and width changes are applied only to the columns that exist, since the grid's
        ' columns come from the table.
        If grdMenu.Columns.Contains("Code") Then
            grdMenu.Columns("Code").HeaderText = "کد"
            grdMenu.Columns("Code").FillWeight = 30
        End If
        If grdMenu.Columns.Contains("Title") Then grdMenu.Columns("Title").HeaderText = "عنوان"

        mTarget = TryCast(Target, Control)
        If mTarget IsNot Nothing Then
            ' Starts just below the target's bottom-left corner, in screen coordinates.
            Dim p As Point = mTarget.PointToScreen(New Point(0, mTarget.Height))
            Dim scr As Rectangle = Screen.FromControl(mTarget).WorkingArea
            Me.Width = Math.Max(mTarget.Width, Me.Width)
            ' Moves left if the list would pass the working area's right edge, and above the
            ' target if it would pass the bottom; e.g. with a 260-high list the top becomes the
            ' target's top minus 260.
            If p.X + Me.Width > scr.Right Then p.X = scr.Right - Me.Width
            If p.Y + Me.Height > scr.Bottom Then p.Y = mTarget.PointToScreen(Point.Empty).Y - Me.Height
            ' Keeps the list from starting left of or above the working area.
            Me.Location = New Point(Math.Max(scr.Left, p.X), Math.Max(scr.Top, p.Y))
            ' The caller's current code is selected; typing in the list filters it.
            SelectCode(mTarget.Text)
            Dim f As Form = mTarget.FindForm
            ' Uses the target's form when it is top-level, else the top-level control cast to
            ' Form; an owned form stays above its owner.
            If f IsNot Nothing AndAlso f.TopLevel Then Me.Owner = f Else If mTarget.TopLevelControl IsNot Nothing Then Me.Owner = TryCast(mTarget.TopLevelControl, Form)
        End If
        ' Show returns at once, so ShowMenu and the constructors that call it do not wait for a
        ' choice.
        Me.Show()
        txtFilter.Focus()
    End Sub

    Private Sub SelectCode(ByVal Code As String)
        If Code Is Nothing OrElse Code.Trim = "" Then Exit Sub
        For i As Integer = 0 To dvMenu.Count - 1
            ' Compares the Code text exactly with the trimmed code, searching only the rows the
            ' view currently shows.
            If dvMenu(i)("Code").ToString = Code.Trim Then
                grdMenu.CurrentCell = grdMenu.Rows(i).Cells(0)
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' جدول یک پرس و جو با ستون های Code و Title
    ''' </summary>
    Protected Shared Function Fill(ByVal Sql As String, ByVal Conn As SqlConnection, ByVal ParamArray Params() As Object) As DataTable
        Dim da As New SqlDataAdapter(Sql, Conn)
        ' Params are read as name and value pairs, and an odd last item is skipped; e.g.
        ' "@Parent", "12%" adds one parameter.
        For i As Integer = 0 To Params.Length - 2 Step 2
            da.SelectCommand.Parameters.AddWithValue(Params(i), Params(i + 1))
        Next
        Dim dt As New DataTable
        da.Fill(dt)
        Return dt
    End Function
#End Region

#Region " Filter , Choose "
    Private Sub txtFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFilter.TextChanged
        If dvMenu Is Nothing Then Exit Sub
        ' Escapes the text for the RowFilter syntax: single quotes are doubled, and [, * and % are
        ' bracketed so they match literally.
        Dim s As String = txtFilter.Text.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]")
        If s = "" Then
            dvMenu.RowFilter = ""
        Else
            ' Code matches as a prefix and Title anywhere; typing 12 keeps codes 12 and 1234 and
            ' every title that contains 12.
            dvMenu.RowFilter = "Convert(Code, 'System.String') Like '" & s & "*' Or Title Like '*" & s & "*'"
        End If
    End Sub

    ''' <summary>
    ''' سطر جاری را انتخاب می کند و فهرست را می بندد.
    ''' </summary>
    Public Sub Choose()
        ' The index check keeps a current row beyond the view from being read.
        If grdMenu.CurrentRow IsNot Nothing AndAlso grdMenu.CurrentRow.Index < dvMenu.Count Then
            Dim r As DataRowView = dvMenu(grdMenu.CurrentRow.Index)
            returnCode = r("Code").ToString.Trim
            returnTitle = r("Title").ToString.Trim
        End If
        ' Closes even when no row is current, leaving returnCode unchanged, empty on a new list.
        CloseMenu()
    End Sub

    ''' <summary>
    ''' انتخاب کد مشخص (اگر در فهرست باشد) و بستن فهرست
    ''' </summary>
    Public Sub Choose(ByVal Code As String)
        ' Clearing the filter first lets SelectCode search every row.
        txtFilter.Text = ""
        SelectCode(Code)
        ' Chooses only when the current row really holds the code; otherwise the current row may
        ' belong to another code, so the list closes without a choice.
        If grdMenu.CurrentRow IsNot Nothing AndAlso dvMenu(grdMenu.CurrentRow.Index)("Code").ToString.Trim = Code Then
            Choose()
        Else
            CloseMenu()
        End If
    End Sub

    Private Sub CloseMenu()
        ' Deactivate, the keys and Choose can all request closing; the flag lets only the first
        ' request run.
        If mClosing Then Exit Sub
        mClosing = True
        Me.Close()
        ' Returns focus to the caller's control unless it has been disposed.
        If mTarget IsNot Nothing AndAlso Not mTarget.IsDisposed Then mTarget.Focus()
    End Sub

    Private Sub dlgMenu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                e.Handled = True
                CloseMenu()
            Case Keys.Enter
                e.Handled = True
                Choose()
            Case Keys.Down, Keys.Up, Keys.PageDown, Keys.PageUp
                ' While the filter box has focus, arrow and page keys move the grid; KeyPreview
                ' sends them to the form first.
                If txtFilter.Focused And grdMenu.Rows.Count > 0 Then
                    Dim i As Integer = IIf(grdMenu.CurrentRow Is Nothing, -1, grdMenu.CurrentRow.Index)
                    ' Down and Up move one row, PageDown and PageUp ten; e.g. from row 5, PageUp
                    ' gives -5, which is then clamped to row 0.
                    i += IIf(e.KeyCode = Keys.Down, 1, IIf(e.KeyCode = Keys.Up, -1, IIf(e.KeyCode = Keys.PageDown, 10, -10)))
                    i = Math.Max(0, Math.Min(grdMenu.Rows.Count - 1, i))
                    grdMenu.CurrentCell = grdMenu.Rows(i).Cells(0)
                    e.Handled = True
                End If
        End Select
    End Sub

    Private Sub grdMenu_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdMenu.CellDoubleClick
        ' A header double-click has row index -1 and is ignored.
        If e.RowIndex >= 0 Then Choose()
    End Sub

    Private Sub dlgMenu_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Records that the list has been active once, so a later Deactivate may close it.
        mActivated = True
    End Sub

    Private Sub dlgMenu_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' A click outside the list closes it without a choice.
        If mActivated And Not mClosing Then CloseMenu()
    End Sub
#End Region

End Class
