' Shows a popup dialog where the user picks one code and title from a lookup table chosen by
' BankName. The constructors store the table choice and open the popup. The Load handler then
' fills a grid and restores the last search mode from the settings store. Typing, F3 and the radio
' buttons drive an incremental search over the Code and Title columns. Double-click or Enter
' stores the chosen pair in returnCode and returnTitle, saves the search mode and closes the
' popup, and its DropDownClosed is raised again as Closed so callers know when to read the result.
Imports Component_Library
Imports System.Data.SqlClient
Imports الماس
Partial Public Class dlgEmpMenuCode

    ''' <summary>
    ''' Selects which table the Load handler queries; each member also keys its own saved search
    ''' settings.
    ''' </summary>
    Public Enum BankName
        Bank
        Estekhdam
        Maharat
        Madrak
        Markz
        Mamoriat
        Morkhsy
        Takhasos
        Vahed
        Post
        Person
        Field
        Vam
        LbasKar
    End Enum
    Public Delegate Sub ClosedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Event Closed As ClosedEventHandler
    Private WithEvents popup As Component_Library.Popup
    ''' <summary>
    ''' _WhereCluse is appended to the query only for BankName.Field; every other case ignores it.
    ''' </summary>
    Private _BnkName As BankName, _WhereCluse As String
    ''' <summary>
    ''' cm moves the grid's current row during searches; i is the index of the current hit among the
    ''' rows matched by the last F3 search.
    ''' </summary>
    Dim cm As CurrencyManager, i As Integer
    ''' <summary>
    ''' The command text starts empty and is set in the Load handler before Fill runs.
    ''' </summary>
    Dim sdaCode As New SqlDataAdapter("", DBEMP), DataSet1 As New DataSet()
    ''' <summary>
    ''' returnCode and returnTitle hold the result once the popup closes; they stay Nothing if
    ''' nothing was chosen.
    ''' </summary>
    Public returnCode As String
    Public returnTitle As String

    Public Sub New(ByVal bName As BankName, ByVal parent As Object)
        ' _BnkName must be set before the form loads, because the Load handler picks its query
        ' from it.
        _BnkName = bName
        InitializeComponent()
        popup = New Component_Library.Popup(Me, parent)
        popup.Resizable = True
        popup.Show()
    End Sub
    Public Sub New(ByVal bName As BankName, ByVal WhereCluse As String, ByVal parent As Object)

        _BnkName = bName
        _WhereCluse = WhereCluse
        InitializeComponent()
        popup = New Component_Library.Popup(Me, parent)
        popup.Resizable = True
        popup.Show()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.FindForm.Invalidate()
    End Sub

    Private Sub dlgEmpMenuCode_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dv As DataView

        Select Case _BnkName
            Case BankName.Field
                ' Every query aliases its columns as Code and Title, and the search, sort and
                ' selection code depend on those two names.
                sdaCode.SelectCommand.CommandText = "SELECT Fil_Code AS Code, Fil_Name AS Title FROM Filed " & IIf(_WhereCluse <> "", " WHERE " & _WhereCluse, "")
                grdCode.CaptionText = "انتخاب فیلد حقوق "
                colCode.HeaderText = "کد فیلد"
                colName.HeaderText = "عنوان فیلد"
            Case BankName.Person
                ' Only active personnel are listed, and the title is the family name, a space,
                ' then the name.
                sdaCode.SelectCommand.CommandText = "SELECT P_Code AS Code, P_Family + ' ' + P_Name AS Title FROM Personly Where P_Active = 1"
                grdCode.CaptionText = "انتخاب پرسنل "
                colCode.HeaderText = "کد پرسنلی"
                colName.HeaderText = "عنوان پرسنلی"
            Case BankName.Bank
                sdaCode.SelectCommand.CommandText = "SELECT Ban_Code AS Code, Ban_Name AS Title FROM Bank"
                grdCode.CaptionText = "انتخاب شعبه بانکی "
                colCode.HeaderText = "کد شعبه بانکی"
                colName.HeaderText = "عنوان شعبه بانکی"
            Case BankName.Estekhdam
                sdaCode.SelectCommand.CommandText = "SELECT ES_Code AS Code, ES_Name AS Title FROM Estekhdam"
                grdCode.CaptionText = "انتخاب نوع استخدام "
                colCode.HeaderText = "کد استخدام"
                colName.HeaderText = "عنوان استخدام"
            Case BankName.Maharat
                sdaCode.SelectCommand.CommandText = "SELECT Mah_Code AS Code, Mah_Name AS Title FROM Maharat"
                grdCode.CaptionText = "انتخاب نوع مهارت "
                colCode.HeaderText = "کد مهارت"
                colName.HeaderText = "عنوان مهارت"
            Case BankName.Madrak
                sdaCode.SelectCommand.CommandText = "SELECT Mad_Code AS Code, Mad_Name AS Title FROM Madrak"
                grdCode.CaptionText = "انتخاب نوع مدرک "
                colCode.HeaderText = "کد مدرک"
                colName.HeaderText = "عنوان مدرک"
            Case BankName.Markz
                sdaCode.SelectCommand.CommandText = "SELECT Mar_Code AS Code, Mar_Name AS Title FROM Markz"
                grdCode.CaptionText = "انتخاب مرکز "
                colCode.HeaderText = "کد مرکز"
                colName.HeaderText = "عنوان مرکز"
            Case BankName.Takhasos
                sdaCode.SelectCommand.CommandText = "SELECT Tak_Code AS Code, Tak_Name AS Title FROM Takhasos"
                grdCode.CaptionText = "انتخاب نوع تخصص "
                colCode.HeaderText = "کد تخصص"
                colName.HeaderText = "عنوان تخصص"
            Case BankName.Vahed
                sdaCode.SelectCommand.CommandText = "SELECT Vah_Code AS Code, Vah_Name AS Title FROM Vahed"
                grdCode.CaptionText = "انتخاب واحد "
                colCode.HeaderText = "کد واحد"
                colName.HeaderText = "عنوان واحد"
            Case BankName.Post
                sdaCode.SelectCommand.CommandText = "SELECT Pos_Code AS Code, Pos_Name AS Title FROM Post"
                grdCode.CaptionText = "انتخاب پست سازمانی "
                colCode.HeaderText = "کد پست سازمانی"
                colName.HeaderText = "عنوان پست سازمانی"
            Case BankName.Morkhsy
                sdaCode.SelectCommand.CommandText = "SELECT Mor_Code AS Code, Mor_Name AS Title FROM Morkhsy"
                grdCode.CaptionText = "انتخاب مرخصی "
                colCode.HeaderText = "کد مرخصی"
                colName.HeaderText = "عنوان مرخصی"
            Case BankName.Mamoriat
                sdaCode.SelectCommand.CommandText = "SELECT Mam_Code AS Code, Mam_Name AS Title FROM Mamoriat"
                grdCode.CaptionText = "انتخاب مأموریت "
                colCode.HeaderText = "کد مأموریت"
                colName.HeaderText = "عنوان مأموریت"
            Case BankName.Vam
                sdaCode.SelectCommand.CommandText = "SELECT V_Code AS Code, V_Name AS Title FROM Vam"
                grdCode.CaptionText = "انتخاب وام "
                colCode.HeaderText = "کد وام"
                colName.HeaderText = "عنوان وام"
            Case BankName.LbasKar
                sdaCode.SelectCommand.CommandText = "SELECT LK_Code AS Code, LK_Name AS Title FROM KindLbaskar"
                grdCode.CaptionText = "انتخاب لوازم کار و لباس "
                colCode.HeaderText = "کد"
                colName.HeaderText = "عنوان"
        End Select

        ' The rows go into a table named Code, so setting MappingName to the table name below
        ' binds the grid's first column style to it.
        sdaCode.Fill(DataSet1, "Code")
        dv = DataSet1.Tables(0).DefaultView
        grdCode.DataSource = dv

        grdCode.TableStyles(0).MappingName = dv.Table.TableName
        ' This must run after Fill: setting the radio buttons can raise RadioBox_CheckedChanged,
        ' which sorts Tables(0).DefaultView.
        Call Load_SearchInfo()
        ' The CurrencyManager comes from the same DataView the grid shows, so setting its Position
        ' moves the grid's current row.
        cm = CType(Me.BindingContext.Item(dv), CurrencyManager)
    End Sub
    Private Sub grdCode_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdCode.DoubleClick
        ' Any exception, for example when there is no current row, is swallowed, and the popup
        ' then stays open with no result set.
        Try
            If grdCode.TableStyles(0).MappingName <> "" Then
                returnCode = LTrim(grdCode.CurrentItem(0))
                returnTitle = grdCode.CurrentItem(1)
            Else
                returnCode = ""
                returnTitle = grdCode.CurrentItem(0)
            End If
            ' The search mode is saved only when a row is actually chosen, not when the popup is
            ' cancelled.
            Call Save_SearchInfo()
            popup.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub popup_DropDownClosed(ByVal Sender As Object, ByVal e As System.EventArgs) Handles popup.DropDownClosed
        RaiseEvent Closed(Sender, e)
    End Sub
    Private Sub grdCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdCode.KeyDown, btnSearch.KeyDown, txtValue.KeyDown, rdbCode.KeyDown, rdbTitle.KeyDown
        If e.KeyCode = Keys.Escape Then
            popup.Close()
        ElseIf e.KeyCode = Keys.Enter Then
            grdCode_DoubleClick(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F3 Then
            btnSearch_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F2 Then
            Call ChangeSearchOption()
        End If
    End Sub
    ''' <summary>
    ''' chkInText is wired here too, so toggling it also re-sorts the view and returns focus to the
    ''' grid.
    ''' </summary>
    Private Sub RadioBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbCode.CheckedChanged, rdbTitle.CheckedChanged, chkInText.CheckedChanged
        ' The view is sorted on the searched column because DefaultView.Find looks up a row by the
        ' sort key. Contains-mode search is offered only for titles.
        If rdbCode.Checked Then
            chkInText.Enabled = False
            txtValue.MaskType = Component_Library.MaskTextBox.Type.None
            txtValue.MaxLength = 15
            DataSet1.Tables(0).DefaultView.Sort = "Code"
        Else
            chkInText.Enabled = True
            txtValue.MaskType = Component_Library.MaskTextBox.Type.None
            txtValue.MaxLength = 30
            DataSet1.Tables(0).DefaultView.Sort = "Title"
        End If
        Me.grdCode.Focus()
    End Sub
    Private Sub dlgEmpMenuCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            popup.Close()
        ElseIf e.KeyCode = Keys.F3 Then
            btnSearch_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F2 Then
            Call ChangeSearchOption()
        End If
    End Sub
    Private Sub ChangeSearchOption()
        If rdbCode.Checked Then
            rdbTitle.Checked = True
        Else
            rdbCode.Checked = True
        End If
    End Sub
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If txtValue.Text = "" Then Exit Sub
        ' Each F3 press moves on to the next match. With three matches and i = 0 after typing,
        ' presses move to matches 1 and 2. The next press finds 2 + 1 not below 3, resets i to 0
        ' and leaves the row where it is, and the press after that goes to match 1 again.
        Dim _FindKey As String = IIf(rdbCode.Checked, "Code", "Title"), drow As DataRow()
        Dim t2 As DataTable = DataSet1.Tables(0)
        If chkInText.Checked = True AndAlso rdbTitle.Checked = True Then
            ' In contains mode the text becomes the pattern '*text*'; otherwise it is a prefix
            ' pattern 'text%'. Single quotes are doubled so the text stays inside the filter
            ' literal.
            drow = t2.Select("trim(" & _FindKey & ") like '*" & txtValue.Text.Replace("'", "''") & "*'")
        Else
            drow = t2.Select("trim(" & _FindKey & ") Like '" & txtValue.Text.Replace("'", "''") & "%'")
        End If

        If drow.Length > 0 And i + 1 < drow.Length Then
            i += 1
            Me.grdCode.UnSelect(Me.grdCode.CurrentRowIndex)
            ' The matched row's sort-column value is looked up in the sorted view to get its grid
            ' position.
            cm.Position = t2.DefaultView.Find(drow(i)(DataSet1.Tables(0).DefaultView.Sort))
            Me.grdCode.Select(cm.Position)
        ElseIf drow.Length > 0 Then
            i = 0
        End If
        t2 = Nothing
        grdCode.Focus()
    End Sub

    ''' <summary>
    ''' Every edit jumps to the first match and resets i, so a later F3 continues from there.
    ''' </summary>
    Private Sub txtValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged
        If txtValue.Text = "" Then Exit Sub
        Dim _FindKey As String = IIf(rdbCode.Checked, "Code", "Title"), drow As DataRow()
        Try
            Dim t2 As DataTable = DataSet1.Tables(0)
            If chkInText.Checked = True AndAlso rdbTitle.Checked = True Then
                drow = t2.Select("trim(" & _FindKey & ") like '*" & txtValue.Text.Replace("'", "''") & "*'")
            Else
                drow = t2.Select("trim(" & _FindKey & ") Like '" & txtValue.Text.Replace("'", "''") & "%'")
            End If
            If drow.Length > 0 Then
                Me.grdCode.UnSelect(Me.grdCode.CurrentRowIndex)
                cm.Position = t2.DefaultView.Find(drow(0)(DataSet1.Tables(0).DefaultView.Sort))
                Me.grdCode.Select(cm.Position)
                i = 0
            ElseIf drow.Length > 0 Then
                i = 0
            End If
            t2 = Nothing
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grpBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtValue.KeyDown, grpBox.KeyDown
        If e.KeyCode = Keys.Enter Then grdCode_DoubleClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Keys typed while the grid has focus are sent to the search box, which triggers the
    ''' incremental search. Backspace removes the last character; digits are always added, other
    ''' characters only when searching by title.
    ''' </summary>
    Private Sub grdCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdCode.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Back)
                If txtValue.Text.Length > 0 Then txtValue.Text = txtValue.Text.Substring(0, txtValue.Text.Length - 1)
            Case "0"c To "9"c
                txtValue.Text &= e.KeyChar
            Case Else
                If Not rdbCode.Checked Then
                    txtValue.Text &= e.KeyChar
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Settings go to a section made from "mnu" and the BankName value, so each table keeps its own
    ''' mode. Key "0" stores 0 for code search and 1 for title search; key "1" stores the contains
    ''' option.
    ''' </summary>
    Private Sub Save_SearchInfo()
        SaveSetting(ProgramRegEdit, "mnu" & _BnkName, "0", IIf(rdbCode.Checked, 0, 1))
        SaveSetting(ProgramRegEdit, "mnu" & _BnkName, "1", chkInText.Checked)
    End Sub
    Private Sub Load_SearchInfo()
        ' Defaults are code search with contains mode off when nothing has been saved for this
        ' table yet.
        Dim o As Integer = CInt(GetSetting(ProgramRegEdit, "mnu" & _BnkName, "0", "0"))
        If o = 0 Then
            rdbCode.Checked = True
        Else
            rdbTitle.Checked = True
        End If
        chkInText.Checked = CBool(GetSetting(ProgramRegEdit, "mnu" & _BnkName, "1", "False"))
    End Sub
    Private Sub grdCode_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles grdCode.Navigate

    End Sub
End Class
