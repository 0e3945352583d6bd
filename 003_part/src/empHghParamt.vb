Imports System.Data.SqlClient
Imports Class_Library
Imports الماس
Imports الماس.clsGeneralModule

''' <summary>
''' The payroll parameter list of one year: payroll fields (Filed), monthly work (Karkrd1), tax
''' brackets (Maliyat) and per-person field amounts (Mazaya). Rows are added and edited through
''' dlgEmpFiled, dlgEmpKarkard1, dlgEmpMaliyat and dlgEmpMazaya, which read this form's code, dv, cm,
''' grd, txtYear, cmbCode and txtTitle and call btnRefresh_Click after a save.
''' </summary>
Public Class empHghParamt
    Inherits clsForm

    ''' <summary>
    ''' Picks the table, query, grid columns, key columns and edit dialog the form uses. The
    ''' constructor fixes it, and SetForm, NewDialog, KeyColumns and the code look-ups read it.
    ''' </summary>
    Public Enum frmName
        Filed
        Karkrd
        Maliyat
        Mazaya
    End Enum

    Public fName As frmName

    Public Sub New(ByVal formName As frmName)
        fName = formName
        ' fName is stored before InitializeComponent, so it is already set when Load runs SetForm.
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' The same DataTable is cleared and refilled on every refresh, so dv, cm and the grid binding
    ''' made once in SetForm stay valid.
    ''' </summary>
    Public dt As New DataTable
    Public dv As DataView
    Public tblName As String
    Public sda As New SqlDataAdapter("", DBEMP)
    ''' <summary>
    ''' Empty while adding. On edit it holds the selected row's code, which tells the dialogs to
    ''' load that row from dv at cm.Position.
    ''' </summary>
    Public code As String = ""
    Public cm As CurrencyManager
    ''' <summary>
    ''' Stays False until SetForm has added the query parameters, so a year change made during Load
    ''' does not trigger a refresh before they exist.
    ''' </summary>
    Dim frmLoad As Boolean = False
    ''' <summary>
    ''' WithEvents lets PopupMenuC_Closed handle the picker. Each drop-down replaces it with a new
    ''' instance.
    ''' </summary>
    Private WithEvents PopupMenuC As dlgEmpMenuCode

    Private Sub empHghParamt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grd.Tip = Tip
        ' The year list opens on the active payroll year.
        If YearEmpActive >= txtYear.Minimum And YearEmpActive <= txtYear.Maximum Then txtYear.Value = YearEmpActive
        ' SetForm runs after the year is set, so its first fill reads that year.
        SetForm()
        frmLoad = True
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub SetForm()
        ' Filed has no code filter, so its code controls are hidden. The other lists filter on
        ' person code, or on employment code for Maliyat.
        Select Case fName
            Case frmName.Filed
                grd.CaptionText = "فیلد حقوق"
                tblName = "Filed"
                lblCode.Visible = False
                cmbCode.Visible = False
                txtTitle.Visible = False
                ' The grid shows only the columns added to stylHgh below, not every selected
                ' column.
                sda.SelectCommand.CommandText = "Select Fil_Code As Code, Fil_Name As Name, * From Filed Where Fil_Year = @Year Order By Fil_Code"
                AddColumn("Fil_Code", "کد", 60)
                AddColumn("Fil_Name", "عنوان", 200)
                AddColumn("Fil_Mab", "مبلغ", 110, "###,###.###")
                AddBoolColumn("Fil_Ezaf", "اضافه")
                AddBoolColumn("Fil_Bimeh", "بیمه")
                AddBoolColumn("Fil_Maliyat", "مالیات")
                AddBoolColumn("Fil_Day", "روزانه")
                AddBoolColumn("Fil_HghMbna", "حقوق مبنا")
            Case frmName.Karkrd
                grd.CaptionText = "کارکرد ماهانه"
                tblName = "Karkrd1"
                lblCode.Text = "کد پرسنل"
                ' The joins match the person look-up of dlgEmpKarkard1, which reads Mar_Name and
                ' Vah_Name from the row it edits.
                sda.SelectCommand.CommandText = "Select P_Family + ' ' + P_Name AS PName, K_Mon + 1 AS MonNo, Mar_Name, Vah_Name, * From Karkrd1 Join Personly On P_Code = K_Code " & _
                                                "Join Markz On Mar_Code = P_Markz Join Vahed On Vah_Code = P_Vhed Where K_Year = @Year and (@Code = '' or K_Code = @Code) Order By K_Mon, K_Code"
                ' K_Mon is stored zero-based and MonNo adds 1 for display, so stored month 0 shows
                ' as 1.
                AddColumn("MonNo", "ماه", 40)
                AddColumn("K_Code", "کد پرسنل", 70)
                AddColumn("PName", "نام پرسنل", 170)
                AddColumn("K_Karkrd", "کارکرد", 60)
                AddColumn("K_EzafKar", "اضافه کار", 60)
                AddColumn("K_ShabKar", "شب کاری", 60)
                AddColumn("K_tatilkari", "تعطیل کاری", 60)
                AddColumn("K_KolMsd", "مساعده", 100, "###,###.###")
            Case frmName.Maliyat
                grd.CaptionText = "مالیات"
                tblName = "Maliyat"
                lblCode.Text = "کد استخدام"
                ' The sort puts each employment type's brackets together in ascending order of
                ' Mal_Hogh1.
                sda.SelectCommand.CommandText = "Select ES_Code, ES_Name, * From Maliyat Join Estekhdam On ES_Code = Mal_Estkhdam Where Mal_Year = @Year and (@Code = '' or Mal_Estkhdam = @Code) Order By Mal_Estkhdam, Mal_Hogh1"
                AddColumn("ES_Code", "کد استخدام", 70)
                AddColumn("ES_Name", "نوع استخدام", 150)
                AddColumn("Mal_Hogh1", "از حقوق", 110, "###,###.###")
                AddColumn("Mal_Hogh2", "تا حقوق", 110, "###,###.###")
                AddColumn("Mal_Darsad", "درصد", 60)
            Case frmName.Mazaya
                grd.CaptionText = "مزایا"
                tblName = "Mazaya"
                lblCode.Text = "کد پرسنل"
                ' The inner join needs a Filed row of the same year for each field code, so a
                ' Mazaya row whose field is missing in that year is not listed.
                sda.SelectCommand.CommandText = "Select P_Family + ' ' + P_Name AS PName, Maz_Mon + 1 AS MonNo, Fil_Name, * From Mazaya Join Personly On P_Code = Maz_Code " & _
                                                "Join Filed On Fil_Code = Maz_No and Fil_Year = Maz_Year Where Maz_Year = @Year and (@Code = '' or Maz_Code = @Code) Order By Maz_Mon, Maz_Code, Maz_No"
                AddColumn("MonNo", "ماه", 40)
                AddColumn("Maz_Code", "کد پرسنل", 70)
                AddColumn("PName", "نام پرسنل", 170)
                AddColumn("Maz_No", "کد فیلد", 60)
                AddColumn("Fil_Name", "فیلد حقوق", 150)
                AddColumn("Maz_Mab", "مبلغ", 110, "###,###.###")
                AddBoolColumn("Maz_Repet", "مستمر")
        End Select
        lblTitle.Text = "معرفی " & grd.CaptionText
        Me.Text = lblTitle.Text
        ' The parameters are added once here. btnRefresh_Click only overwrites their Value, so it
        ' must not run before these lines.
        sda.SelectCommand.Parameters.AddWithValue("@Year", CInt(txtYear.Value))
        sda.SelectCommand.Parameters.AddWithValue("@Code", "")
        ' This first fill runs while cm is still Nothing, which the position check in
        ' btnRefresh_Click allows.
        btnRefresh_Click()
        ' TableName is set after the fill and must equal stylHgh.MappingName for the column styles
        ' to apply.
        dt.TableName = tblName
        dv = dt.DefaultView
        stylHgh.MappingName = tblName
        grd.DataSource = dv
        ' cm comes from the form's BindingContext for dv, the manager the grid is bound through,
        ' so its Position follows the selected grid row.
        cm = BindingContext(dv)
        MyBase.btnRefreshEnabled = True
        btnPrintEnabled = False
    End Sub

    ''' <summary>
    ''' An empty format leaves values as they are. "###,###.###" shows 1234567.5 as 1,234,567.5 and
    ''' shows zero as an empty cell.
    ''' </summary>
    Private Sub AddColumn(ByVal mapping As String, ByVal header As String, ByVal width As Integer, Optional ByVal format As String = "")
        Dim col As New DataGridTextBoxColumn
        col.MappingName = mapping
        col.HeaderText = header
        col.Width = width
        col.Format = format
        ' Database nulls show as empty cells.
        col.NullText = ""
        stylHgh.GridColumnStyles.Add(col)
    End Sub

    Private Sub AddBoolColumn(ByVal mapping As String, ByVal header As String)
        Dim col As New Component_Library.DataGridBoolColumnControl
        col.MappingName = mapping
        col.HeaderText = header
        col.Width = 50
        col.AllowNull = False
        stylHgh.GridColumnStyles.Add(col)
    End Sub

    ''' <summary>
    ''' Reloads the list for the year and, where the list has one, the person or employment code.
    ''' </summary>
    Public Overrides Sub btnRefresh_Click()
        ' The values are set again on every call, with the numeric year turned into an integer.
        sda.SelectCommand.Parameters("@Year").Value = CInt(txtYear.Value)
        ' When the code box is hidden, @Code is empty, which the queries read as no filter. A
        ' typed code limits the rows to that person or employment type.
        sda.SelectCommand.Parameters("@Code").Value = IIf(cmbCode.Visible, cmbCode.Text, "")
        ' Clearing before Fill stops a reload from appending copies of the rows.
        dt.Clear()
        sda.Fill(dt)
        ' If rows exist but the position is -1, it is moved to the first row, so btnEdit_Click and
        ' btnDelete_Click never index dv at -1.
        If cm IsNot Nothing AndAlso cm.Count > 0 AndAlso cm.Position < 0 Then cm.Position = 0
    End Sub

    Private Sub empHghParamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F4
                Me.Close()
            Case Keys.Insert
                btnAdd_Click(Nothing, Nothing)
            ' e.Control is Boolean, so this Case value is Keys.Enter while Ctrl is held and 0
            ' otherwise. Enter on its own does not match.
            Case Keys.Enter And e.Control
                btnEdit_Click(Nothing, Nothing)
            Case Keys.Delete And e.Control
                btnDelete_Click(Nothing, Nothing)
        End Select
    End Sub

    ''' <summary>
    ''' Case Else serves Mazaya, so any value not listed opens dlgEmpMazaya.
    ''' </summary>
    Private Function NewDialog() As Form
        Select Case fName
            Case frmName.Filed
                Return New dlgEmpFiled(Me)
            Case frmName.Karkrd
                Return New dlgEmpKarkard1(Me)
            Case frmName.Maliyat
                Return New dlgEmpMaliyat(Me)
            Case Else
                Return New dlgEmpMazaya(Me)
        End Select
    End Function

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Not sysAccess.U_ADD Then
            MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' An empty code is what puts the dialog in add mode.
        code = ""
        Dim frm As Form = NewDialog()
        frm.Text = grd.CaptionText & " جدید"
        ' ShowDialog blocks, so Dispose runs only after the dialog is closed.
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If dv.Count = 0 Then Exit Sub
        If Not sysAccess.U_Edit Then
            MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' The code is the first key column of the current row, for example Maz_No for Mazaya. The
        ' rest of the key is reached through cm.Position.
        code = dv(cm.Position).Row(KeyColumns()(0)).ToString
        Dim frm As Form = NewDialog()
        frm.Text = "ویرایش " & grd.CaptionText
        frm.ShowDialog()
        frm.Dispose()
        ' Reset so code is empty again whenever no dialog is open.
        code = ""
    End Sub

    ''' <summary>
    ''' The key columns of each table; the first one is the code handed to the dialogs.
    ''' </summary>
    Private Function KeyColumns() As String()
        Select Case fName
            Case frmName.Filed
                Return New String() {"Fil_Code", "Fil_Year"}
            Case frmName.Karkrd
                Return New String() {"K_Code", "K_Year", "K_Mon"}
            Case frmName.Maliyat
                Return New String() {"Mal_Estkhdam", "Mal_Year", "Mal_Hogh1", "Mal_Hogh2"}
            Case Else
                Return New String() {"Maz_No", "Maz_Code", "Maz_Year", "Maz_Mon"}
        End Select
    End Function

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dv.Count = 0 Then Exit Sub
        If Not sysAccess.U_Del Then
            MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' The delete matches on every column from KeyColumns, not only the code shown in the
        ' question.
        Dim row As DataRow = dv(cm.Position).Row
        If MessageBox.ShowMessage(clsMessages.Question_Del(grd.CaptionText & " " & row(KeyColumns()(0)).ToString), MessageBox.MessageDlgType.Question) <> DialogResult.OK Then Exit Sub
        Dim sdc As New SqlCommand("", DBEMP)
        Dim where As String = ""
        ' Each key becomes "col = @col", joined with and. For Filed this gives "Fil_Code =
        ' @Fil_Code and Fil_Year = @Fil_Year". Values go in as parameters, and only column and
        ' table names are put into the text.
        For Each col As String In KeyColumns()
            where &= IIf(where = "", "", " and ") & col & " = @" & col
            sdc.Parameters.AddWithValue("@" & col, row(col))
        Next
        sdc.CommandText = "Delete From " & tblName & " Where " & where
        Try
            sdc.ExecuteNonQuery()
            ' The list is reloaded only after a successful delete. On a SqlException the grid is
            ' left as it was.
            btnRefresh_Click()
        Catch ex As SqlException
            ' 547 is SQL Server's constraint-conflict error: other rows still refer to this one.
            If ex.Number = 547 Then
                MessageBox.ShowMessage(".این کد دارای گردش است نمی توان آن را حذف نمود", MessageBox.MessageDlgType.Information)
            Else
                MessageBox.ShowMessage(ex.Number & ":" & ex.Message, MessageBox.MessageDlgType.Information)
            End If
        End Try
    End Sub

    Private Sub grd_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd.DoubleClick
        btnEdit_Click(Nothing, Nothing)
    End Sub

    Private Sub txtYear_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYear.ValueChanged
        ' The year assignment in Load fires this before SetForm has added the parameters, and
        ' frmLoad skips the refresh in that case.
        If frmLoad Then btnRefresh_Click()
    End Sub

#Region "Popup"
    Private Sub cmbCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCode.DropDown
        ' Maliyat picks from employment types, and the other lists pick from persons.
        PopupMenuC = New dlgEmpMenuCode(IIf(fName = frmName.Maliyat, dlgEmpMenuCode.BankName.Estekhdam, dlgEmpMenuCode.BankName.Person), cmbCode)
    End Sub

    Private Sub PopupMenuC_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuC.Closed
        ' An empty returnCode leaves the box and the list unchanged. Otherwise Leave looks up the
        ' title and reloads.
        If PopupMenuC.returnCode <> "" Then
            cmbCode.Text = PopupMenuC.returnCode
            cmbCode_Leave(Nothing, Nothing)
        End If
        ' The picker is disposed on every close, and the next drop-down makes a new one.
        PopupMenuC.Dispose()
    End Sub

    Private Sub cmbCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCode.Leave
        txtTitle.Text = ""
        If cmbCode.Text <> "" Then
            ' A person is found only when P_Active is 1, so an inactive person's code counts as
            ' unknown. Employment types have no such test.
            Dim cmd As New SqlCommand(IIf(fName = frmName.Maliyat, "SELECT ES_Code AS Code, ES_Name AS Title FROM Estekhdam WHERE ES_Code = @Code", _
                                      "SELECT P_Code AS Code, P_Family + ' ' + P_Name AS Title FROM Personly WHERE P_Active = 1 and P_Code = @Code"), DBEMP)
            cmd.Parameters.AddWithValue("@Code", cmbCode.Text)
            Dim rdr As SqlDataReader = cmd.ExecuteReader
            If rdr.Read Then
                txtTitle.Text = rdr("Title")
            Else
                ' An unknown code is cleared, so the refresh below shows all rows instead of none.
                cmbCode.Text = ""
            End If
            rdr.Close()
        End If
        ' This also runs when the box is empty, so clearing the code shows the whole year again.
        If frmLoad Then btnRefresh_Click()
    End Sub
#End Region
End Class
