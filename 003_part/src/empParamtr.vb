' Serves as one maintenance screen for many lookup tables, with the frmName value given to the
' constructor choosing the table, its key and name columns, the grid caption and the grid table
' style. The first resize runs SetForm, which sets up the kind and then calls SetData to build the
' select command and bind a DataTable, through a DataView and CurrencyManager, to the grid. Add
' and edit open a dialog chosen by kind and pass this form to it, and edit stores the selected key
' in the public code field while the dialog is open. Delete and the undo of a detachment run SQL
' directly and then refill the same DataTable.
Imports Class_Library
Imports الماس
Public Class empParamtr
    Inherits clsForm
    ''' <summary>
    ''' Set once by the constructor and read by SetForm, SetData, the dialog choice and the delete
    ''' SQL.
    ''' </summary>
    Private fName As frmName

    Public Enum frmName
        Post
        Morkhsi
        Mamoriat
        Takhasos
        Vam
        Mardak
        Maharat
        Bank
        Vahed
        Markz
        Estekhdam
        KindLbaskar
        Moavaghe
        Enfsal
    End Enum

    Public Sub New(ByVal formName As frmName)
        fName = formName
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' The adapter fills dt, dv is dt's default view bound to the grid, and cm tracks the selected
    ''' row position within dv.
    ''' </summary>
    Public dt As New DataTable
    ''' <summary>
    ''' Index into grd.TableStyles and value passed to SetColumnSize, so it stays 0 for kinds that
    ''' SetForm does not set.
    ''' </summary>
    Public styleIndx As Integer = 0
    Public dv As DataView
    Public tblName As String
    Public fldCode As String
    Public fldName As String
    ''' <summary>
    ''' Starts with empty command text, and SetData must set it before the first Fill.
    ''' </summary>
    Public sda As New SqlClient.SqlDataAdapter("", DBEMP)
    ''' <summary>
    ''' Holds the selected key only while the edit dialog is open, and is reset to an empty string
    ''' afterward.
    ''' </summary>
    Public code As String
    Public cm As CurrencyManager
    Dim frmLoad As Boolean = False
    Dim disabledBackBrush As Brush
    Dim currentRowBackBrush As Brush

    ''' <summary>
    ''' Setup runs on the first resize only, and the flag is set before SetForm so that later
    ''' resizes, such as the maximize in Load, do not rebuild the form.
    ''' </summary>
    Private Sub empParamtr_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        If frmLoad Then Exit Sub
        frmLoad = True
        Me.Cursor = Cursors.WaitCursor
        SetForm()
    End Sub

    Private Sub empParamtr_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = lblTitle.Text
        grd.Tip = Tip
        Me.WindowState = FormWindowState.Maximized
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Moavaghe and Enfsal leave fldCode and fldName unset because SetData gives them fixed
    ''' queries. Enfsal hides edit and delete and shows btnDelEnfsal instead.
    ''' </summary>
    Private Sub SetForm()
        Select Case fName
            Case frmName.Post
                grd.CaptionText = "پست سازمانی"
                tblName = "Post"
                fldCode = "Pos_Code"
                fldName = "Pos_Name"
            Case frmName.Morkhsi
                grd.CaptionText = "نوع مرخصی"
                tblName = "Morkhsy"
                fldCode = "Mor_Code"
                fldName = "Mor_Name"
                styleIndx = 6
            Case frmName.Mamoriat
                grd.CaptionText = "مأموریت"
                tblName = "Mamoriat"
                fldCode = "Mam_Code"
                fldName = "Mam_Name"
                ' Only Mamoriat and Bank reuse colVal, one changing its header and number format
                ' and the other remapping it to Ban_Hsab.
                colVal.HeaderText = "مبلغ روزانه"
                colVal.Format = "###,###.###"
                styleIndx = 5
            Case frmName.Takhasos
                grd.CaptionText = "تخصص"
                tblName = "Takhasos"
                fldCode = "Tak_Code"
                fldName = "Tak_Name"
            Case frmName.Mardak
                grd.CaptionText = "مدرک"
                tblName = "Madrak"
                fldCode = "Mad_Code"
                fldName = "Mad_Name"
            Case frmName.Maharat
                grd.CaptionText = "مهارت"
                tblName = "Maharat"
                fldCode = "Mah_Code"
                fldName = "Mah_Name"
            Case frmName.Vam
                grd.CaptionText = "وام"
                tblName = "Vam"
                fldCode = "V_Code"
                fldName = "V_Name"
            Case frmName.KindLbaskar
                grd.CaptionText = "لوازم کار و لباس"
                tblName = "KindLbaskar"
                fldCode = "LK_Code"
                fldName = "LK_Name"
            Case frmName.Bank
                grd.CaptionText = "شعبه بانکی"
                tblName = "Bank"
                fldCode = "Ban_Code"
                fldName = "Ban_Name"
                colVal.HeaderText = "کد شعبه"
                colVal.MappingName = "Ban_Hsab"
                styleIndx = 1
            Case frmName.Vahed
                grd.CaptionText = "واحد"
                tblName = "Vahed"
                fldCode = "Vah_Code"
                fldName = "Vah_Name"
            Case frmName.Markz
                grd.CaptionText = "مرکز"
                tblName = "Markz"
                fldCode = "Mar_Code"
                fldName = "Mar_Name"
                styleIndx = 2
            Case frmName.Estekhdam
                grd.CaptionText = "نوع استخدام"
                tblName = "Estekhdam"
                fldCode = "Es_Code"
                fldName = "Es_Name"
                styleIndx = 3
            Case frmName.Moavaghe
                grd.CaptionText = "معوقه پرسنل"
                tblName = "Moavghe"
                styleIndx = 4
            Case frmName.Enfsal
                grd.CaptionText = "پرسنل منفصل شده"
                tblName = "Enfsal"
                btnAdd.Text = "انفصال جدید"
                btnDelEnfsal.Visible = True
                btnDelete.Visible = False
                btnEdit.Visible = False
                styleIndx = 7
        End Select
        ' Every kind except Enfsal gets a leading word. Changing lblTitle also updates the form
        ' caption through lblTitle_TextChanged.
        lblTitle.Text = IIf(fName = frmName.Enfsal, "", "معرفی ") & grd.CaptionText
        SetData()
        MyBase.btnRefreshEnabled = True
        btnPrintEnabled = False
    End Sub
    Private Sub empParamtr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F4
                Me.Close()
            Case Keys.Insert
                btnAdd_Click(Nothing, Nothing)
            ' e.Control converts to -1 when Ctrl is held, so Keys.Enter And -1 stays Keys.Enter,
            ' and without Ctrl the case value becomes 0.
            Case Keys.Enter And e.Control
                btnEdit_Click(Nothing, Nothing)
            Case Keys.Delete And e.Control
                btnDelete_Click(Nothing, Nothing)
        End Select
    End Sub

    ''' <summary>
    ''' Clearing first matters because Fill adds rows to the existing table, which would duplicate
    ''' the list on each refresh.
    ''' </summary>
    Public Overrides Sub btnRefresh_Click()
        dt.Clear()
        sda.Fill(dt)
    End Sub
    ''' <summary>
    ''' The generic query aliases the kind's columns as Code and Name, then adds every column,
    ''' sorted by key. For Post it reads "Select Pos_Code As Code, Pos_Name As Name, * From Post
    ''' Order By Pos_Code". Moavaghe joins Personly to show a combined family and given name, and
    ''' Enfsal lists Personly rows whose P_LastCode is not null.
    ''' </summary>
    Private Sub SetData()
        Select Case fName
            Case frmName.Moavaghe
                sda.SelectCommand.CommandText = "Select P_Family + ' ' + P_Name AS PName, * From Moavghe Join Personly On P_Code = Mo_Code"
                grd.ColumnResize = 3
            Case frmName.Enfsal
                sda.SelectCommand.CommandText = "Select P_Family + ' ' + P_Name AS Name, P_LastCode AS Code, * From Personly Where not P_LastCode is null"
            Case Else
                sda.SelectCommand.CommandText = "Select " & fldCode & " As Code, " & fldName & " As Name, * From " & tblName & " Order By " & fldCode
        End Select
        btnRefresh_Click()
        ' This is the literal text "tblName" for every kind, and the chosen table style is mapped
        ' to that same name so the grid applies it.
        dt.TableName = "tblName"
        dv = dt.DefaultView
        grd.DataSource = dv
        grd.TableStyles(styleIndx).MappingName = dv.Table.TableName
        grd.SetColumnSize = styleIndx
        ' Later handlers read grid cells at cm.Position, so the manager must come from the same
        ' DataView the grid is bound to.
        cm = BindingContext(dv)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Keyboard shortcuts call this directly, so the button state is checked here as well as by
        ' the click.
        If Not btnAdd.Visible Or Not btnAdd.Enabled Then Exit Sub
        If Not sysAccess.U_ADD Then
            MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' Markz, Estekhdam, Moavaghe, Mamoriat, Morkhsi, Bank and Enfsal have their own dialogs,
        ' and the rest share dlgEmpParamtr. Each dialog is given this form.
        Dim frm As Form = IIf(fName = frmName.Markz, New dlgEmpMarkz(Me), _
                                IIf(fName = frmName.Estekhdam, New dlgEmpEstekhdam(Me), _
                                IIf(fName = frmName.Moavaghe, New dlgEmpMoavaghe(Me), _
                                IIf(fName = frmName.Mamoriat, New dlgEmpMamoriat(Me), _
                                IIf(fName = frmName.Morkhsi, New dlgEmpMorkhsy(Me), _
                                IIf(fName = frmName.Bank, New dlgEmpBnk(Me), _
                                IIf(fName = frmName.Enfsal, New dlgEmpEnfsal(Me), New dlgEmpParamtr(Me))))))))
        frm.Text = grd.CaptionText & " جدید"
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If dt.Rows.Count = 0 Or Not btnEdit.Visible Or Not btnEdit.Enabled Then Exit Sub
        If Not sysAccess.U_Edit Then
            MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' Grid column 0 of the current row is stored before the dialog opens.
        code = grd.Item(Me.cm.Position, 0)
        ' Enfsal has no entry here because SetForm hides the edit button for it, and the Visible
        ' check above then exits.
        Dim frm As Form = IIf(fName = frmName.Markz, New dlgEmpMarkz(Me), _
                                IIf(fName = frmName.Estekhdam, New dlgEmpEstekhdam(Me), _
                                IIf(fName = frmName.Moavaghe, New dlgEmpMoavaghe(Me), _
                                IIf(fName = frmName.Mamoriat, New dlgEmpMamoriat(Me), _
                                IIf(fName = frmName.Morkhsi, New dlgEmpMorkhsy(Me), _
                                IIf(fName = frmName.Bank, New dlgEmpBnk(Me), New dlgEmpParamtr(Me)))))))
        frm.Text = "ویرایش " & grd.CaptionText
        frm.ShowDialog()
        frm.Dispose()
        code = ""
    End Sub
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dt.Rows.Count = 0 Or Not btnDelete.Visible Then Exit Sub
        If Not sysAccess.U_Del Then
            MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' Grid column 0 is converted to Integer. For Moavaghe the delete uses it as Mo_Year, with
        ' columns 1 and 2 as month and code.
        Dim code As Integer = grd.Item(Me.cm.Position, 0)
        Dim isCode As Boolean = fName <> frmName.Moavaghe
        Dim codeText As String = "کد " & code
        ' The confirmation shows "code N" for most kinds, and for Moavaghe it combines columns 1,
        ' 0 and 3 instead.
        If MessageBox.ShowMessage(clsMessages.Question_Del(CStr(If(isCode, codeText, "اطلاعات " & grd.Item(Me.cm.Position, 1).ToString & "\" & code & " '" & grd.Item(Me.cm.Position, 3).ToString)) & "'"), MessageBox.MessageDlgType.Question) = Windows.Forms.DialogResult.OK Then
            Dim sdc As New SqlClient.SqlCommand("", DBEMP)
            Select Case fName
                Case frmName.Moavaghe
                    sdc.CommandText = "Delete From Moavghe Where Mo_Year = " & code & " and Mo_Mon = @Mon and Mo_Code = @Code"
                    sdc.Parameters.AddWithValue("@Mon", grd.Item(Me.cm.Position, 1))
                    sdc.Parameters.AddWithValue("@Code", grd.Item(Me.cm.Position, 2))
                Case Else
                    ' The key is concatenated as an Integer, so for Vam with key 7 the text
                    ' becomes "Delete From Vam Where V_Code = 7".
                    sdc.CommandText = "Delete From " & tblName & " Where " & fldCode & " = " & code
            End Select
            Try
                sdc.ExecuteNonQuery()
                dt.Clear()
                sda.Fill(dt)
            Catch ex As SqlClient.SqlException
                ' SQL Server error 547 is a constraint conflict, shown here as the row still being
                ' referenced elsewhere.
                If ex.Number = 547 Then
                    MessageBox.ShowMessage(".این کد دارای گردش است نمی توان آن را حذف نمود", MessageBox.MessageDlgType.Information)
                Else
                    MessageBox.ShowMessage(ex.Number & ":" & ex.Message, MessageBox.MessageDlgType.Information)
                End If
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Reverses a detachment by making the person active again, moving P_LastCode back into P_Code
    ''' and clearing P_LastCode.
    ''' </summary>
    Private Sub btnDelEnfsal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelEnfsal.Click
        If dt.Rows.Count = 0 Then Exit Sub
        If Not sysAccess.U_Edit Then
            MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        If MessageBox.ShowMessage("آیا مایل به برگشت از انفصال '" & grd.Item(Me.cm.Position, 1).ToString & "'می باشید؟", MessageBox.MessageDlgType.Question) = Windows.Forms.DialogResult.OK Then
            ' dv is dt.DefaultView, so this is the row the grid shows at cm.Position.
            Dim rowView As DataRowView = dv.Table.DefaultView(cm.Position)
            Dim drx As DataRow = rowView.Row
            Dim sdc As New SqlClient.SqlCommand("", DBEMP)
            sdc.CommandText = "Update Personly Set P_Active = 1, P_LastCode = null, P_Code = P_LastCode  Where P_Code = @Code"
            sdc.Parameters.AddWithValue("@Code", drx("P_Code"))
            Try
                sdc.ExecuteNonQuery()
                dt.Clear()
                sda.Fill(dt)
            Catch ex As SqlClient.SqlException
                ' Error 2627 is a unique key violation, meaning the old code is already taken. The
                ' retry reuses the @Code parameter and assigns the highest active P_Code plus one,
                ' so with a taken code of 105 and a highest active code of 240, the person becomes
                ' 241.
                If ex.Number = 2627 Then
                    Try
                        sdc.CommandText = "Update Personly Set P_Active = 1, P_LastCode = null, P_Code = (Select Max(P_Code)+ 1 From Personly Where P_Active = 1)  Where P_Code = @Code"
                        sdc.ExecuteNonQuery()
                        dt.Clear()
                        sda.Fill(dt)
                    Catch ex2 As SqlClient.SqlException
                        MessageBox.ShowMessage(ex2.Number & ":" & ex2.Message, MessageBox.MessageDlgType.Information)
                    End Try
                Else
                    MessageBox.ShowMessage(ex.Number & ":" & ex.Message, MessageBox.MessageDlgType.Information)
                End If

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Goes through btnEdit_Click, so its row count, visibility and permission checks still apply.
    ''' </summary>
    Private Sub grd_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd.DoubleClick
        btnEdit_Click(Nothing, Nothing)
    End Sub

    Private Sub lblTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTitle.TextChanged
        Me.Text = lblTitle.Text
    End Sub
End Class
