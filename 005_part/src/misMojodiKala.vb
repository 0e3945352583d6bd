' Shows, for one item code or for all codes, a per-KM_Anbar summary as of the date in txtDateTo:
' quantities, averages, last purchase values and a computed amount, each from a dbo function. On
' load, SetDataTable builds the shared dtCbtAnbar and binds it to grdCbtAnbar through dvCbtAnbar.
' LoadDataTable refills that same table when btnOK is clicked or Ctrl+Enter is pressed in cmbKala.
' An item code is either typed or picked from a popup dialog, and leaving cmbKala looks up its
' name.
Imports الماس

Partial Class misMojodiKala

    ''' <summary>
    ''' Fill matches result columns to these columns by the SELECT aliases, and the table name
    ''' doubles as the grid style's MappingName.
    ''' </summary>
    Private dtCbtAnbar As New DataTable("dtCbtAnbar")
    Private dvCbtAnbar As New DataView
    Private cm As CurrencyManager
    Private i As Integer
    Private styleIndx As Short
    Private nEndNum As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub SetDataTable()
        With dtCbtAnbar.Columns
            .Add("Radif") '0
            .Add("Code")  '1
            .Add("Name") '2
            .Add("Forosh") '3
            .Add("Hamkar") '4
            .Add("Moj") '5
            .Add("Avg") '6
            .Add("End") '7
            .Add("DateEnd") '8
            .Add("Mab") '9
        End With
        styleIndx = 0
        dvCbtAnbar.Table = dtCbtAnbar
        dvCbtAnbar.AllowDelete = False
        dvCbtAnbar.AllowNew = False
        grdCbtAnbar.DataSource = dvCbtAnbar
        ' The grid applies table style 0 only because its MappingName equals the table name.
        grdCbtAnbar.TableStyles(styleIndx).MappingName = dvCbtAnbar.Table.TableName
        grdCbtAnbar.SetColumnSize = styleIndx
        cm = Me.BindingContext(dvCbtAnbar)
    End Sub

    Private Sub CheckForAnbarCount()
        Dim strsqlString As String
        Dim da As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        ' A code and name are copied into cmbKala and txtKalaName, and the grid is loaded, only
        ' when exactly one row has A_Flag = 1; otherwise nothing changes, and errors are silently
        ' ignored.
        strsqlString = "SELECT A_Code, A_Name FROM Anbar WHERE A_Flag = 1 "
        da = New SqlClient.SqlDataAdapter(strsqlString, clsGeneralModule.DBYear)
        ds = New DataSet
        Try
            da.Fill(ds)
            If ds.Tables(0).Rows.Count = 1 Then
                cmbKala.Text = ds.Tables(0).Rows(0)(0)
                txtKalaName.Text = ds.Tables(0).Rows(0)(1)
                LoadDataTable()
            End If
        Catch ex As Exception
        End Try
        ds = Nothing
        da = Nothing
    End Sub

    Private Sub misMojodiKala_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Me.WindowState = FormWindowState.Maximized
        SetDataTable()
        grdCbtAnbar.Tip = clsGeneralModule.Tip
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cmbKala_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbKala.KeyDown
        If e.KeyCode = Keys.F2 Then
            grdCbtAnbar.Focus()
        ElseIf e.Control And e.KeyCode = Keys.Enter Then
            btnOK_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub LoadDataTable()
        Try
            Dim rwMain As DataRow
            Dim nRow As Integer
            Dim da As New SqlClient.SqlDataAdapter("", clsGeneralModule.DBYear)
            ' The Where clause is added only when cmbKala has text, so an empty code sums over
            ' every item. The K_RGHM and K_Vahed values are pasted into the text as rounding
            ' digits, and Mab rounds the product of the average and the rounded quantity.
            da.SelectCommand.CommandText = " Select 0 as Radif, KM_Anbar as Code,A_Name as Name, " _
            & "K_ForoshM as Forosh,K_ForoshH as Hamkar, " _
             & "sum(round(dbo.getMojodi(K_Code, KM_Anbar  ,@DateTo), " & clsGeneralModule.KindVahed.K_RGHM & " )) as Moj , " _
            & " sum(round(dbo.AvgVazni(K_Code,KM_Anbar,@DateTo), " & clsGeneralModule.KindVahed.K_Vahed & ")) as [Avg]," _
            & " sum( dbo.GetLastKharid(K_Code,KM_Anbar,@DateTo)) as [End] ," _
            & " Max( dbo.GetLastDateKharid(K_Code , KM_Anbar , @DateTo)) as DateEnd," _
            & " sum(round(dbo.AvgVazni(K_Code,KM_Anbar,@DateTo)*round(dbo.getMojodi(K_Code, KM_Anbar  ,@DateTo), " & clsGeneralModule.KindVahed.K_RGHM & "), " & clsGeneralModule.KindVahed.K_RGHM & " )) as [Mab]" _
             & " From kala inner join kalam on k_code = KM_Code " _
             & " inner join Anbar on km_anbar = A_Code " _
             & IIf(cmbKala.Text = "", "", " Where K_code = @KalaCode") _
             & " group by KM_Anbar,A_Name,K_ForoshM,K_ForoshH Order by KM_Anbar "
            da.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
            da.SelectCommand.Parameters.AddWithValue("@KalaCode", cmbKala.Text)
            Me.Cursor = Cursors.WaitCursor
            ' The command may run for up to 3600 seconds, one hour.
            da.SelectCommand.CommandTimeout = 3600
            ' Clearing first makes the new result replace the old rows rather than add to them.
            dtCbtAnbar.Clear()
            da.Fill(dtCbtAnbar)
            ' The query returns Radif as 0, so the rows are numbered here in KM_Anbar order; three
            ' rows become 1, 2, 3.
            nRow = 1
            For Each rwMain In dtCbtAnbar.Rows
                rwMain.Item("Radif") = nRow
                nRow += 1
            Next
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset on failure too, and the error text is shown to the user.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        LoadDataTable()
    End Sub

    Private Sub cmbKala_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKala.DropDown
        ' The dialog is tied to cmbKala, and its choice is applied in PopupKala_Closed.
        PopupKala = New dlgStrMenuKala(dlgStrMenuKala.BankName.ALBaraBartar, "", 0, cmbKala)
    End Sub

    Private WithEvents PopupKala As dlgStrMenuKala
    Private Sub PopupKala_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupKala.Closed
        ' An empty returnTitle means nothing was chosen. Otherwise txtKala_Leave re-reads the name
        ' for the returned code.
        If PopupKala.returnTitle <> "" Then
            cmbKala.Text = PopupKala.returnCode
            txtKalaName.Text = PopupKala.returnTitle
            txtKala_Leave(Nothing, Nothing)
        End If
        PopupKala.Dispose()
    End Sub

    Private Sub txtKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKala.Leave
        ' An empty code clears the name and skips the query.
        If cmbKala.Text = "" Then txtKalaName.Text = "" : Exit Sub
        Dim strSQL As String
        Dim cmd As SqlClient.SqlCommand
        Dim dtr As SqlClient.SqlDataReader
        strSQL = "SELECT K_Name FROM Kala WHERE K_code = @KalaCode"
        cmd = New SqlClient.SqlCommand(strSQL, clsGeneralModule.DBYear)
        cmd.Parameters.AddWithValue("@KalaCode", cmbKala.Text)

        ' This runs outside the Try, so DBYear must already be open or the exception escapes.
        dtr = cmd.ExecuteReader

        Try
            txtKalaName.Text = ""
            ' When no row matches, reading dtr(0) throws, and the catch leaves the name blank.
            dtr.Read()
            txtKalaName.Text = CType(dtr(0), String)
        Catch
        End Try
        dtr.Close()
    End Sub

End Class
