' Shows one lookup table, picked by the frmName value passed to the constructor, in a grid bound
' to a DataView over dt, and lets the user add, edit, delete and search its rows. Loading waits
' for the first SizeChanged event, which runs SetForm to choose the table and column names, then
' SetData to build the select query, fill dt and bind the grid. The add and edit dialogs receive
' this form as an argument. Edit puts the current row's first grid column into the public code
' field before opening the dialog and clears it afterward. Delete runs a parameterized command and
' then refills dt.
Imports Almas_COI
Public Class strParamtrVorodi
    Inherits clsForm
    Public Enum frmName
        GrpKala
        GrpMoshtari
        Vahed
        Mantagh
        فروشنده
        انبار
        کالا_مشتری
        تخفیف
    End Enum
    ''' <summary>
    ''' Set once in the constructor; SetForm, btnHelp_Click and the add and edit handlers all branch
    ''' on it.
    ''' </summary>
    Public fName As frmName

    Public dt As New DataTable
    ''' <summary>
    ''' SetData adds the Mali column to the query only when this is 2. It also picks the entry of
    ''' grd.TableStyles that gets mapped, and is assigned to grd.TabIndex and grd.SetColumnSize.
    ''' </summary>
    Public styleIndx As Integer = 0
    Dim dv As DataView
    ''' <summary>
    ''' These names are joined straight into SQL text by SetData and btnDelete_Click. fldMali is set
    ''' only in the Vahed case.
    ''' </summary>
    Public tblName, fldCode, fldName, fldMali As String
    ''' <summary>
    ''' Starts with empty select text; SetData supplies the query before the first Fill.
    ''' </summary>
    Public sda As New SqlClient.SqlDataAdapter("", الماس.clsGeneralModule.DBYear)
    ''' <summary>
    ''' Set by btnEdit_Click only while its dialog is open, and reset to an empty string once the
    ''' dialog closes.
    ''' </summary>
    Public code As String
    Dim cm As CurrencyManager
    Dim frmLoad As Boolean = False

    Public Sub New(ByVal formName As frmName)
        MyBase.New()
        fName = formName
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    Private Sub strParamtrVorodi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = lblTitle.Text
        WindowState = FormWindowState.Maximized
        grd.Tip = الماس.clsGeneralModule.Tip
        Cursor = Cursors.Default
    End Sub
    Private Sub strParamtrVorodi_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        If frmLoad Then Exit Sub
        ' The flag makes SetForm run only on the first SizeChanged event, even though the size can
        ' change many more times.
        frmLoad = True

        Cursor = Cursors.WaitCursor
        SetForm()
    End Sub

    Private Sub SetForm()
        Select Case fName
            Case frmName.GrpKala
                grd.CaptionText = "گروه كالا"
                tblName = "GorohK"
                fldCode = "GK_Code"
                fldName = "GK_Name"
                styleIndx = 1

                ' Only in the GrpKala case are these three extra grid columns mapped to table
                ' fields, and the third column's header is replaced.
                colKhrid.MappingName = "GK_inKharid"
                colForosh.MappingName = "GK_inForosh"
                colPorsnt.MappingName = "GK_inKhadmat"
                colPorsnt.HeaderText = "خدمات"

            Case frmName.GrpMoshtari
                grd.CaptionText = "گروه اشخاص"
                tblName = "GorohM"
                fldCode = "GM_Code"
                fldName = "GM_Name"
                styleIndx = 1

            Case frmName.Vahed
                styleIndx = 2
                grd.CaptionText = "واحد سنجش"
                tblName = "Vahed"
                fldCode = "V_Code"
                fldName = "V_Name"
                fldMali = "V_Mali"

            Case frmName.Mantagh
                styleIndx = 0
                grd.CaptionText = "منطقه"
                tblName = "Mantagh"
                fldCode = "Code_mantagh"
                fldName = "Name_mantagh"
        End Select

        ' Changing this label fires lblTitle_TextChanged, which copies the text into the form
        ' caption.
        lblTitle.Text = "معرفی " & grd.CaptionText

        SetData()

        Me.btnRefreshEnabled = True
        Me.btnPrintEnabled = False
    End Sub

    Private Sub strParamtrVorodi_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Insert
                btnAdd_Click(Nothing, Nothing)
            Case Keys.Enter And e.Control
                btnEdit_Click(Nothing, Nothing)
            Case Keys.Delete And e.Control
                btnDelete_Click(Nothing, Nothing)
        End Select
    End Sub

    Public Overrides Sub btnHelp_Click()
        Select Case fName
            Case frmName.GrpKala
                Help.ShowHelp(Me, الماس.clsGeneralModule.HelpURL, "URL/پارامتر/معرفي%20گروه%20کالا.htm")
            Case frmName.GrpMoshtari
                Help.ShowHelp(Me, الماس.clsGeneralModule.HelpURL, "URL/پارامتر/معرفي%20گروه%20اشخاص.htm")
            Case frmName.Vahed
                Help.ShowHelp(Me, الماس.clsGeneralModule.HelpURL, "URL/پارامتر/معرفي%20واحد%20سنجش.htm")
            Case frmName.Mantagh
                Help.ShowHelp(Me, الماس.clsGeneralModule.HelpURL, "URL/پارامتر/معرفي%20منطقه.htm")

        End Select
    End Sub

    Public Overrides Sub btnRefresh_Click()
        ' Fill adds rows to whatever dt already holds, so clearing it first keeps a single copy of
        ' each row.
        dt.Clear()
        sda.Fill(dt)
    End Sub
#Region "Commands"
    Private Sub SetData()

        If styleIndx = 2 Then
            ' For Vahed this builds "Select V_Code As Code, V_Name As Name,V_Mali As Mali,  * From
            ' Vahed Order By V_Code". The Code and Name aliases let the search and edit code use
            ' fixed column names whatever the table.
            sda.SelectCommand.CommandText = ("Select " & fldCode & " As Code, " & fldName & " As Name," & fldMali & " As Mali, " _
            & " * From " & tblName & " Order By " & fldCode)
        Else
            sda.SelectCommand.CommandText = ("Select " & fldCode & " As Code, " & fldName & " As Name, * From " & tblName & " Order By " & fldCode)
        End If

        btnRefresh_Click()

        ' The table style at styleIndx is mapped to this same name on the next lines so that the
        ' grid applies that style to dt.
        dt.TableName = "tblName"

        dv = dt.DefaultView
        grd.DataSource = dv
        grd.TabIndex = styleIndx
        grd.TableStyles(styleIndx).MappingName = dv.Table.TableName
        grd.SetColumnSize = styleIndx

        ' txtSearch_TextChanged moves this manager's Position to select a matching row.
        cm = Me.BindingContext.Item(dv)

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The keyboard shortcuts call this handler directly, so this check stops them when the
        ' button is hidden or disabled.
        If Not btnAdd.Visible Or Not btnAdd.Enabled Then Exit Sub
        If Not الماس.clsGeneralModule.sysAccess.U_ADD Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        Dim frm As Form
        ' Vahed uses dlgStrVahed, GrpKala and GrpMoshtari use dlgStrParamtrGrp, and any other
        ' value uses dlgStrParamtr.
        If fName = frmName.Vahed Then
            frm = New dlgStrVahed(Me)
        Else
            frm = If(fName = frmName.GrpKala Or fName = frmName.GrpMoshtari, New dlgStrParamtrGrp(Me), New dlgStrParamtr(Me))
        End If
        frm.Text = grd.CaptionText & " جدید"
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If dt.Rows.Count = 0 Or Not btnEdit.Visible Or Not btnEdit.Enabled Then Exit Sub
        If Not الماس.clsGeneralModule.sysAccess.U_Edit Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' The dialog is given this form, so code must be set before ShowDialog is called.
        code = grd.CurrentItem(0)
        Dim frm As Form
        If fName = frmName.Vahed Then
            frm = New dlgStrVahed(Me)
        Else
            frm = If(fName = frmName.GrpKala Or fName = frmName.GrpMoshtari, New dlgStrParamtrGrp(Me), New dlgStrParamtr(Me))
        End If
        frm.Text = "ویرایش " & grd.CaptionText
        frm.ShowDialog()
        frm.Dispose()
        code = ""
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dt.Rows.Count = 0 Or Not btnDelete.Visible Or Not btnDelete.Enabled Then Exit Sub
        If Not الماس.clsGeneralModule.sysAccess.U_Del Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If

        ' The first grid column is converted to Integer here, which is the value compared with
        ' fldCode in the delete.
        Dim rowCode As Integer = grd.CurrentItem(0)
        If Class_Library.MessageBox.ShowMessage(الماس.clsMessages.Question_Del("کد " & rowCode), Class_Library.MessageBox.MessageDlgType.Question) = DialogResult.OK Then

            Dim cd As SqlClient.SqlCommand
            Try
                cd = New SqlClient.SqlCommand("", الماس.clsGeneralModule.DBYear)
                cd.CommandText = "Delete From " & tblName & " Where " & fldCode & " = @Code"
                cd.Parameters.AddWithValue("@Code", rowCode)
                cd.ExecuteNonQuery()
                dt.Clear()
                sda.Fill(dt)
            Catch ex As SqlClient.SqlException

                Select Case ex.Number
                    ' SQL Server raises 547 on a constraint conflict, such as other rows still
                    ' referring to this code. The row is kept, a message is shown and focus
                    ' returns to the grid.
                    Case 547
                        Class_Library.MessageBox.ShowMessage("!گروه دارای گردش می باشد، نمی توان آن را حذف نمود", Class_Library.MessageBox.MessageDlgType.Information)
                        grd.Focus()
                    Case Else
                        Class_Library.MessageBox.ShowMessage(ex.Number & ":" & ex.Message, Class_Library.MessageBox.MessageDlgType.Information)
                End Select
            End Try
        End If
    End Sub
#End Region
    Private Sub grd_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd.DoubleClick
        ' A double click goes through the same access checks as the edit button.
        btnEdit_Click(Nothing, Nothing)
    End Sub

    Private Sub lblTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTitle.TextChanged
        Me.Text = lblTitle.Text
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        ' Clearing the box leaves the current selection where it is.
        If txtSearch.Text = "" Then Exit Sub
        Dim column As String = "Name"
        Try

            dv.Sort = column
            ' This is a prefix match with quotes doubled, so typing ab gives the filter Name Like
            ' 'ab%'.
            Dim rows As DataRow() = dv.Table.Select(column & " Like '" & txtSearch.Text.Replace("'", "''") & "%'")
            If rows.Length > 0 Then
                grd.UnSelect(grd.CurrentRowIndex)
                ' The view is sorted by Name, so Find on the first match's Name returns that row's
                ' index in the view, which becomes the current position.
                cm.Position = dv.Find(rows(0)(column))
                grd.Select(cm.Position)
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
