' Shows a grid of per-item, per-warehouse rows, including values from the database functions
' GetMojodi and AvgVazni, for items grouped by T_Code. The data comes from the DBYear connection.
' On load, SetDataTable binds dtCbtAnbar to the grid through dvCbtAnbar. LoadDataTable refills the
' table from SQL when the item code changes or OK is pressed. Filter only narrows the view in
' memory by warehouse and T_Code. Popups and Leave handlers turn typed codes into names, and those
' name boxes decide which filter clauses apply.
Imports System.Data.SqlClient
Imports الماس
Public Class misKalaTsh
    Inherits System.Windows.Forms.Form
#Region " DataSource and Column Variable "
    Private dtCbtAnbar As New DataTable("dtCbtAnbar")
    Private dvCbtAnbar As New DataView
    Private cm As CurrencyManager
    Private i As Integer
    Private styleIndx As Short
    Private nEndNum As Integer
#End Region
    ''' <summary>
    ''' Adds nine fixed columns. Fill later appends the query's own columns (Radif, T_Code, A_Code,
    ''' Moj, Avg…) beside them, because the adapter adds missing columns by default.
    ''' </summary>
    Private Sub SetDataTable()
        Dim dt As DataColumnCollection = dtCbtAnbar.Columns
        With dt
            .Add("ردیف")
            .Add("کد انبار")
            .Add("نام انبار")
            .Add("موجودی")
            .Add("میانگین وزنی")
            .Add("آخرین خرید")
            .Add("تاریخ آخرین خرید")
            .Add("قیمت فروش")
            .Add("قیمت همکار")
        End With
        styleIndx = 0
        dvCbtAnbar.Table = dtCbtAnbar
        dvCbtAnbar.AllowDelete = False
        dvCbtAnbar.AllowNew = False
        grdCbtAnbar.DataSource = dvCbtAnbar
        ' The first table style only applies if its MappingName equals the table name
        ' "dtCbtAnbar".
        grdCbtAnbar.TableStyles(styleIndx).MappingName = dvCbtAnbar.Table.TableName
        grdCbtAnbar.SetColumnSize = styleIndx
        cm = CType(Me.BindingContext(dvCbtAnbar), CurrencyManager)
    End Sub
    Private Sub CheckForAnbarCount()
        Dim cmd As New SqlDataAdapter("SELECT A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim ds As New DataSet
        Try
            cmd.Fill(ds)
            ' Fills the boxes and loads data only when exactly one flagged row exists. A query
            ' error is ignored.
            If ds.Tables(0).Rows.Count = 1 Then
                Me.cmbTsh.Text = ds.Tables(0).Rows(0).Item(0)
                Me.txtTshName.Text = ds.Tables(0).Rows(0).Item(1)
                Me.LoadDataTable()
            End If
        Catch
        End Try
    End Sub
    Private Sub misKalaTsh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Me.WindowState = FormWindowState.Maximized
        Try
            SetDataTable()
        Catch ex As Exception
        End Try
        grdCbtAnbar.Tip = Tip
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' F2 moves focus to the grid. Ctrl+Enter reloads as if OK were clicked.
    ''' </summary>
    Private Sub cmbTsh_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbTsh.KeyDown
        If e.KeyCode = Keys.F2 Then
            grdCbtAnbar.Focus()
        ElseIf e.Control And e.KeyCode = Keys.Enter Then
            btnOK_Click(Nothing, Nothing)
        End If
    End Sub
    Private Sub LoadDataTable()
        Dim i As Integer
        Dim row As DataRow
        Try
            ' With no item code, every joined row is returned. Otherwise only rows whose T_Code is
            ' a group containing that item are kept. The right outer join keeps items that have no
            ' kalaM row.
            Dim cmdCbtAnbar As New SqlDataAdapter(" SELECT 0 as Radif ,Tashaboh.T_Code,T_Name , A_Code ,Kala.K_Code as Code, K_Name as Name , A_name as Anbar,dbo.GetMojodi(KM_Code,KM_Anbar,'__/__/__') as Moj,K_Vahed as Vahed ,dbo.AvgVazni(KM_Code,KM_Anbar,'__/__/__') as Avg  FROM Anbar join kalaM on KM_Anbar = A_Code right outer join kala on K_Code = KM_Code join Tashaboh On Kala.K_Code = Tashaboh.K_Code join goroht on gorohT.T_Code = Tashaboh.T_Code " & IIf(Me.cmbKala.Text = "", "", " Where  tashaboh.t_code in (select t_code FROM kala join Tashaboh On Kala.K_Code = Tashaboh.K_Code  where kala.k_code = @KCode )"), DBYear)
            ' The parameter is added even when the WHERE clause is absent. SQL Server ignores an
            ' unused parameter.
            cmdCbtAnbar.SelectCommand.Parameters.AddWithValue("@KCode", Me.cmbKala.Text)
            Me.Cursor = Cursors.WaitCursor
            ' The timeout is in seconds, so the query may run up to an hour.
            cmdCbtAnbar.SelectCommand.CommandTimeout = 3600
            ' Clearing first stops Fill from appending onto the previous load's rows.
            dtCbtAnbar.Clear()
            cmdCbtAnbar.Fill(dtCbtAnbar)
            Filter()
            i = 1
            ' Radif numbers follow table order, not view order. Three loaded rows get 1, 2, 3, and
            ' if the filter hides row 2 the grid shows 1 and 3.
            For Each row In dtCbtAnbar.Rows
                row.Item("Radif") = i
                i += 1
            Next
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub Filter()
        Try
            ' The clauses depend on the name boxes, not the code boxes. An empty txtAnbar with
            ' txtTshName set and cmbTsh "12" gives " T_Code = 12". With cmbAnbar "3" as well, it
            ' gives " A_Code = 3 and T_Code = 12". If both names are empty, the filter is cleared.
            ' A bad expression is ignored and the previous filter stays.
            Dvcbtanbar.rowFilter = IIf(txtAnbar.Text = "", IIf(txtTshName.Text = "", "", " T_Code = " & Me.cmbTsh.Text), IIf(txtTshName.Text = "", " A_Code = " & Me.cmbAnbar.Text, " A_Code = " & Me.cmbAnbar.Text & " and T_Code = " & Me.cmbTsh.Text))
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Me.LoadDataTable()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmbTsh_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTsh.DropDown
        ' A new popup is created on each drop-down and disposed in its Closed handler.
        PopupTsh = New dlgAccMenuCode(dlgAccMenuCode.BankName.tashaboh, "", 0, CType(Me.cmbTsh, Object))
    End Sub
    Private WithEvents PopupTsh As dlgAccMenuCode
    Private Sub PopupTsh_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupTsh.Closed

        If PopupTsh.returnTitle <> "" Then
            Me.cmbTsh.Text = PopupTsh.returnCode
            Me.txtTshName.Text = PopupTsh.returnTitle
            ' Re-reads the name from GorohT for the returned code, then filters.
            Me.txtKala_Leave(Nothing, Nothing)
            Me.Filter()
        End If
        PopupTsh.Dispose()

    End Sub
    ''' <summary>
    ''' Despite its name, this handles cmbTsh. The name is cleared before the read, so an unknown
    ''' code makes Read fail, the name stays blank, and Filter then drops the T_Code clause.
    ''' </summary>
    Private Sub txtKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTsh.Leave
        If Me.cmbTsh.Text = "" Then
            Me.txtTshName.Text = ""
        Else
            Dim cmd As New SqlCommand("SELECT T_Name FROM GorohT WHERE T_Code = @TCode", DBYear)
            cmd.Parameters.AddWithValue("@TCode", Me.cmbTsh.Text)
            Dim sdr As SqlDataReader = cmd.ExecuteReader
            Try
                Me.txtTshName.Text = ""
                sdr.Read()
                txtTshName.Text = sdr.Item(0)
            Catch
            End Try
            sdr.Close()
        End If
        Me.Filter()
    End Sub

    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, CType(Me.cmbAnbar, Object))
    End Sub
    Private WithEvents PopupMenu As dlgAccMenuCode
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            Me.txtAnbar.Text = PopupMenu.returnTitle
            Me.cmbAnbar.Text = PopupMenu.returnCode
            Me.Filter()
        End If
        PopupMenu.Dispose()
    End Sub

    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If Me.cmbAnbar.Text = "" Then
            Me.txtAnbar.Text = ""
        Else
            Dim cmd As New SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @ACode", DBYear)
            cmd.Parameters.AddWithValue("@ACode", Me.cmbAnbar.Text)
            Dim sdr As SqlDataReader = cmd.ExecuteReader
            Try
                ' Both boxes are blanked before the read. An unknown warehouse code therefore
                ' clears them, and Filter drops the A_Code clause.
                Me.cmbAnbar.Text = ""
                sdr.Read()
                Me.txtAnbar.Text = sdr.Item(0)
                Me.cmbAnbar.Text = sdr.Item(1)
            Catch
                Me.txtAnbar.Text = ""
                Me.cmbAnbar.Text = ""
            End Try
            sdr.Close()
        End If
        Me.Filter()
    End Sub
    Private Sub cmbKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKala.DropDown
        PopupMenuKala = New dlgStrMenuKala(dlgStrMenuKala.BankName.Kala, CType(Me.cmbKala, Object))
    End Sub
    Private WithEvents PopupMenuKala As dlgStrMenuKala
    Private Sub PopupMenuKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuKala.Closed
        ' The item is part of the SQL WHERE clause, so a change needs a full reload, not just
        ' Filter.
        If PopupMenuKala.returnCode <> "" Then
            Me.txtKala.Text = PopupMenuKala.returnTitle
            Me.cmbKala.Text = PopupMenuKala.returnCode
            Me.LoadDataTable()
        End If
        PopupMenuKala.Dispose()
    End Sub
    Private Sub cmbKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKala.Leave
        If Me.cmbKala.Text = "" Then
            Me.txtKala.Text = ""
        Else
            Dim cmd As New SqlCommand("SELECT  K_Code, K_Name FROM Kala WHERE K_Code = @KCode", DBYear)
            cmd.Parameters.AddWithValue("@KCode", Me.cmbKala.Text)
            Dim sdr As SqlDataReader = cmd.ExecuteReader
            Try
                ' If the code is not found, the box is left as "0". The reload then uses "0" as
                ' the item code, instead of returning all rows as an empty box does.
                Me.cmbKala.Text = 0
                Me.txtKala.Text = ""
                sdr.Read()
                txtKala.Text = sdr.Item(1).ToString
                cmbKala.Text = sdr.Item(0).ToString
            Catch
                Me.cmbKala.Text = 0
                Me.txtKala.Text = ""
            End Try
            sdr.Close()
        End If
        ' Reloads on every leave, including when the box is empty, which loads every row.
        Me.LoadDataTable()
    End Sub

End Class
