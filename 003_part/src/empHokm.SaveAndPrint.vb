' Saves, cancels, edits grid rows for, switches tabs on and prints the empHokm form. btnOK_Click
' loads the person's Mazaya amounts into dtMazaya. In one transaction it then replaces the Hokm1
' header and writes one Hokm2 row per dtITM row, and FindInMazaya uses dtMazaya to choose each
' row's H2_State. A successful save sets ednw, so the next switch to tab 0 refreshes the list
' once. btnPrint_Click sets indxRpt and Code before calling OpenReport, which binds two result
' sets to rptEmpHokm and clears indxRpt and newThread when it finishes.
Imports Class_Library
Imports Component_Library
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Threading
Imports الماس

Partial Public Class empHokm
    Inherits clsForm
#Region "INITIALIZE_CLASS"
    ''' <summary>
    ''' Form modes kept in status; both a successful save and a cancel put the form back into Show.
    ''' </summary>
    Enum Type
        [New]
        Edit
        Show
    End Enum

#End Region

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Returns without touching the database when the button is disabled or CheckInformation
        ' rejects the input.
        If btnOK.Enabled = False Then Exit Sub
        If CheckInformation() = False Then Exit Sub

        Dim SqlCmd As SqlCommand
        Dim SqlAdpMaz As SqlDataAdapter
        Dim SqlTrans As SqlTransaction
        Dim rowITM As DataRow
        Dim strSQL As String
        Dim nRow As Integer

        ' Only the person code is a parameter; year and month come from YearEmpActive and
        ' MonthEmpActive. The rows are read before the transaction starts, so FindInMazaya has the
        ' Fil_Code list ready while the detail inserts are built.
        strSQL = "Select Fil_Code, Maz_Mab As H2_Mab1 " & _
                "From Filed Join Mazaya " & _
                "On Fil_Code = Maz_No and Fil_Year = Maz_Year " & _
                "Where Maz_Code = @PCode" & _
                " and Maz_Year = " & YearEmpActive & _
                " and Maz_Mon = " & MonthEmpActive
        SqlAdpMaz = New SqlClient.SqlDataAdapter(strSQL, clsGeneralModule.DBEMP)
        SqlAdpMaz.SelectCommand.Parameters.AddWithValue("@PCode", txtPCode.Text)
        ' Cleared first so that Fil_Code rows from an earlier save cannot make FindInMazaya return
        ' True for this person.
        dtMazaya.Clear()
        SqlAdpMaz.Fill(dtMazaya)

        SqlCmd = New SqlCommand("", clsGeneralModule.DBEMP)
        ' The command must be bound to the transaction begun on the same shared DBEMP connection,
        ' or ExecuteNonQuery would fail.
        SqlTrans = clsGeneralModule.DBEMP.BeginTransaction
        SqlCmd.Transaction = SqlTrans
        Try
            ' Deleting then inserting by H1_No makes the header write work for both new and edited
            ' records. Mon3 and Year3 are inlined through IsNullTextInt rather than passed as
            ' parameters.
            SqlCmd.CommandText = "Delete From Hokm1 Where H1_No = @No " & _
                    "; Insert Into Hokm1 " & _
                    "(H1_No, H1_Code, H1_Date, H1_Mon1, H1_Year1, H1_Mon2, H1_Year2, H1_Mon3, H1_Year3" & _
                    ", H1_KindE, H1_Mdrak, H1_Tkhsoss, H1_Mhart, H1_Markz, H1_Vhed, H1_Post, H1_Shrh) " & _
                    "Values (@No, @PCode, @Date, @Mon1, @Year1, @Mon2, @Year2, " & _
                    IsNullTextInt(txtMon3.Text) & ", " & IsNullTextInt(txtYear3.Text) & _
                    ", @KindE, @Mdrak, @Tkhsoss, @Mhart, @Markz, @Vahed, @Post, @Shrh ) "
            SqlCmd.Parameters.AddWithValue("@No", txtNo.Text)
            SqlCmd.Parameters.AddWithValue("@PCode", txtPCode.Text)
            SqlCmd.Parameters.AddWithValue("@Date", txtDate.Text)
            SqlCmd.Parameters.AddWithValue("@Mon1", txtMon1.Text)
            SqlCmd.Parameters.AddWithValue("@Year1", txtYear1.Text)
            SqlCmd.Parameters.AddWithValue("@Mon2", txtMon2.Text)
            SqlCmd.Parameters.AddWithValue("@Year2", txtYear2.Text)
            ' Empty lookup text boxes are stored as NULL; only the description @Shrh keeps an
            ' empty string.
            SqlCmd.Parameters.AddWithValue("@KindE", IIf(txtKindE.Text = "", DBNull.Value, txtKindE.Text))
            SqlCmd.Parameters.AddWithValue("@Mdrak", IIf(txtMdrak.Text = "", DBNull.Value, txtMdrak.Text))
            SqlCmd.Parameters.AddWithValue("@Tkhsoss", IIf(txtTkhsoss.Text = "", DBNull.Value, txtTkhsoss.Text))
            SqlCmd.Parameters.AddWithValue("@Mhart", IIf(txtMhart.Text = "", DBNull.Value, txtMhart.Text))
            SqlCmd.Parameters.AddWithValue("@Markz", IIf(txtMarkz.Text = "", DBNull.Value, txtMarkz.Text))
            SqlCmd.Parameters.AddWithValue("@Vahed", IIf(txtVahed.Text = "", DBNull.Value, txtVahed.Text))
            SqlCmd.Parameters.AddWithValue("@Post", IIf(txtPost.Text = "", DBNull.Value, txtPost.Text))
            SqlCmd.Parameters.AddWithValue("@Shrh", txtShrh.Text)
            ' Each detail insert is appended to the same CommandText, so header and details run as
            ' one batch in one ExecuteNonQuery. nRow numbers the @RowShrh parameters (@RowShrh1,
            ' @RowShrh2, …) because names must be unique within one command.
            For Each rowITM In dtITM.Rows
                ' An empty H2_Repet defaults to 1 and is written back into the grid row as well.
                If rowITM("H2_Repet").ToString = "" Then rowITM("H2_Repet") = 1
                nRow += 1
                ' H2_State is 2 when H2_Del is set, 0 when Fil_Code appears in dtMazaya, and 1
                ' otherwise. For example, a row with H2_Del 0 and a Fil_Code present in dtMazaya
                ' gets 0, which OpenReport later labels by comparing H2_Mab1 with H2_Mab2.
                SqlCmd.CommandText += "; Insert Into Hokm2 " & _
                        "(H2_No, H2_Radif, H2_Filed, H2_Year, H2_Mab1, H2_Mab2, H2_Shrh, H2_Repet, H2_State) " & _
                        "Values (@No, " & _
                        rowITM("Radif") & ", " & _
                        rowITM("Fil_Code") & ", " & _
                        YearEmpActive & ", " & _
                        IsNullTextMoney(rowITM("H2_Mab1")) & ", " & _
                        IsNullTextMoney(rowITM("H2_Mab2")) & ", @RowShrh" & nRow & ", " & _
                        Class_Library.Functions.Bit(rowITM("H2_Repet")) & ", " & _
                        IIf(Class_Library.Functions.Bit(rowITM("H2_Del")) = 1, "2", IIf(FindInMazaya(rowITM("Fil_Code")), "0", "1")) & ") "
                SqlCmd.Parameters.AddWithValue("@RowShrh" & nRow, rowITM("H2_Shrh").ToString)
            Next
            SqlCmd.ExecuteNonQuery()
            SqlTrans.Commit()

            ' ednw tells TabPage_SelectedIndexChanged to call btnRefresh_Click the next time tab 0
            ' is shown.
            ednw = True
            status = Type.Show
            EnabledForm()
        Catch ex As SqlException
            ' Error 2627 is SQL Server's unique-key violation, so the number is reported as a
            ' duplicate and focus returns to txtNo; every SQL error then rolls the whole batch
            ' back.
            Select Case ex.Number
                Case 2627
                    Class_Library.MessageBox.ShowMessage("!کد وارد شده، تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Warning)
                    txtNo.Focus()
                Case Else
                    Class_Library.MessageBox.ShowMessage(ex.Number & " : " & ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
            End Select
            SqlTrans.Rollback()
        Finally
            ' Runs after both commit and rollback, so the transaction is always released.
            SqlTrans.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Linear scan of dtMazaya that returns True at the first row whose Fil_Code equals code, and
    ''' False when the table is empty or has no match.
    ''' </summary>
    Private Function FindInMazaya(ByVal code As Integer) As Boolean
        For Each rowITM As DataRow In dtMazaya.Rows
            If rowITM("Fil_Code") = code Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Selecting tab 0 fires TabPage_SelectedIndexChanged, which refreshes the list if a save has
    ''' just happened.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        TabPage.SelectedIndex = 0
        status = Type.Show
        EnabledForm()
    End Sub

    ''' <summary>
    ''' Before adding a row, the handler copies the pending edit of the current cell into the grid.
    ''' Column 1 comes from CurrentItem, and columns 4 and 5 come from colMab1 and colMab2. Every
    ''' row is then normalised and checked, and the handler stops at the first incomplete row with
    ''' focus on the offending cell.
    ''' </summary>
    Private Sub btnAddRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRow.Click
        Dim irow As Integer, rowITM As DataRow
        If dtITM.Rows.Count > 0 Then
            If grdITM.CurrentCell.ColumnNumber = 1 Then
                grdITM(grdITM.CurrentRowIndex, 1) = grdITM.CurrentItem(1)
            ElseIf grdITM.CurrentCell.ColumnNumber = 4 Then
                grdITM(grdITM.CurrentRowIndex, 4) = colMab1.txt
            ElseIf grdITM.CurrentCell.ColumnNumber = 5 Then
                grdITM(grdITM.CurrentRowIndex, 5) = colMab2.txt
            End If
            For irow = 0 To dtITM.Rows.Count - 1
                If grdITM(irow, 1) Is DBNull.Value Then
                    grdITM(irow, 1) = 0
                End If
                If grdITM(irow, 2) Is DBNull.Value Then
                    grdITM(irow, 2) = ""
                End If
                If grdITM(irow, 4) Is DBNull.Value Then
                    grdITM(irow, 4) = 0
                End If
                If grdITM(irow, 5) Is DBNull.Value Then
                    grdITM(irow, 5) = 0
                End If
                ' DBNull has already become 0 above, so this step only turns empty strings into 0
                ' for the numeric check below.
                If grdITM(irow, 4) = "" Then
                    grdITM(irow, 4) = 0
                End If
                If grdITM(irow, 5) = "" Then
                    grdITM(irow, 5) = 0
                End If
                ' A row with an empty column 2 counts as unfinished; focus goes to column 1 of
                ' that row and no row is added.
                If grdITM(irow, 2) = "" Then
                    grdITM.Focus()
                    grdITM.FocusCell(0, irow, 1)
                    Exit Sub
                End If
                ' A row whose column 1 and column 5 are both 0 is rejected with focus on column 5;
                ' for example, a row with column 1 = 0 and column 5 = 250 passes.
                If grdITM(irow, 1) = 0 AndAlso grdITM(irow, 5) = 0 Then
                    grdITM.Focus()
                    grdITM.FocusCell(0, irow, 5)
                    Exit Sub
                End If
            Next
        End If
        rowITM = dtITM.NewRow
        ' The first column holds a 1-based row number, so a table of 3 rows gets 4 and focus lands
        ' on grid row index 3.
        rowITM(0) = dtITM.Rows.Count + 1
        colFilCode.txt = ""
        rowITM("Fil_Code") = ""
        rowITM("H2_Del") = 0
        dtITM.Rows.Add(rowITM)
        grdITM.Focus()
        grdITM.FocusCell(0, rowITM(0) - 1, 2)
        colFilCode.TextBox.Focus()
    End Sub

    Private Sub btnDelRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelRow.Click
        If dtITM.Rows.Count = 0 Then Exit Sub
        ' Deleting the last remaining row immediately adds a fresh blank row, so the grid is never
        ' left empty by this button.
        If dtITM.Rows.Count = 1 Then
            dtITM.Rows(0).Delete()
            dtITM.AcceptChanges()

            Dim rowITM As DataRow = dtITM.NewRow
            rowITM(0) = dtITM.Rows.Count + 1
            colFilCode.txt = ""
            rowITM("Fil_Code") = ""
            dtITM.Rows.Add(rowITM)
            grdITM.Focus()
            grdITM.FocusCell(0, rowITM(0) - 1, 1)
            colFilCode.TextBox.Focus()
        Else
            Dim irow As Integer = grdITM.CurrentCell.RowNumber
            dtITM.Rows(irow).Delete()
            ' AcceptChanges removes the deleted row physically, so indices shift down. Renumbering
            ' starts at the deleted index: deleting index 1 of 4 rows renumbers the rows now at
            ' indices 1 and 2 to 2 and 3.
            dtITM.AcceptChanges()
            For irow = irow To dtITM.Rows.Count - 1
                dtITM.Rows(irow)(0) = irow + 1
            Next
        End If
    End Sub

    Private Sub TabPage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage.SelectedIndexChanged
        ' Tab 1 loads the selected record only in Show mode and only when the header list has
        ' rows. Tab 0 refreshes once after a save and resets ednw.
        If TabPage.SelectedIndex = 1 Then
            If status = Type.Show And dsHdr.Tables(0).Rows.Count > 0 Then
                SetHokmInformation()
                EnabledForm()
            End If
        ElseIf TabPage.SelectedIndex = 0 Then
            If ednw Then
                btnRefresh_Click()
                ednw = False
            End If
            If status = Type.Show Then
                lblTitle.Text = " حکم کارگزینی"
            End If
        End If
    End Sub

    Public Overrides Sub btnPrint_Click()
        If btnPrintEnabled = False Then Exit Sub
        If sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If

        ' A non-Nothing indxRpt means a report is still loading, so a second print request is
        ' ignored until OpenReport clears it.
        If indxRpt IsNot Nothing Then Exit Sub
        indxRpt = frmMain.StartLoadReport("حکم کارگزینی")

        ' Tab 0 prints the record selected in the header grid; any other tab prints the number in
        ' txtNo.
        Code = IIf(TabPage.SelectedIndex = 0, grdHdr.CurrentItem(0), txtNo.Text)
        OpenReport()
    End Sub

    Public Sub OpenReport()
        Try
            Dim strSQL As String
            ' Two statements return two result sets. The first holds the header joined to its
            ' lookup tables, with Frznd counting the Takfol rows for the person whose T_Nsbat is
            ' 2. The second holds the detail rows, with a Shrh label chosen from H2_State and the
            ' field name.
            strSQL = "Select (Select Count(*) From Takfol Where T_Code = P_Code and T_Nsbat = 2) AS Frznd, " & _
                    "Case P_Tahol When 0 Then 'مجرد' Else 'متاهل' End AS Tahol, " & _
                    " LTrim(Str(H1_Year1)) + '/' + dbo.SetCode(Str(H1_Mon1), 2) AS Date1, " & _
                    "dbo.SetCode(str(H1_Year2), 4) + '/' + dbo.SetCode(str(H1_Mon2), 2) AS Date2, " & _
                    " dbo.SetCode(str(H1_Year3), 4) + '/' + dbo.SetCode(str(H1_Mon3), 2) AS Date3, " & _
                    "* " & _
                    "From Hokm1 Join Personly On P_Code = H1_Code " & _
                    "Left Outer Join Estekhdam On ES_Code = P_KindE " & _
                    " Left Outer Join Markz On P_Markz = Mar_Code " & _
                    "Left Outer Join Vahed On P_Vhed = Vah_Code " & _
                    "Left Outer Join Post On P_Post = Pos_Code " & _
                    " Left Outer Join Maharat On Mah_Code = P_Mhart " & _
                    "Left Outer Join Takhasos On Tak_Code = P_Tkhsoss " & _
                    "Left Outer Join Madrak On P_Mdrak = Mad_Code " & _
                    "Where H1_No = @Code" & _
                    "; Select Case H2_State When 0 Then (Case When H2_Mab1 < H2_Mab2 Then 'افزایش' " & _
                    "Else 'کاهش' End) When 1 Then 'افزودن' Else 'حذف' End + ' ' + Fil_Name As Shrh, * " & _
                    "From Hokm2 Join Filed On Fil_Code = H2_Filed and Fil_Year = H2_Year " & _
                    "Where H2_No = @Code"

            Dim sqlAdp As New SqlDataAdapter(strSQL, DBEMP)
            sqlAdp.SelectCommand.Parameters.AddWithValue("@Code", Code)
            Dim ds As New DataSet
            Dim crList As New ParameterValues
            Dim crTitle As New ParameterDiscreteValue

            Dim rptName As New rptEmpHokm

            ' Fill maps the two result sets to ds.Tables(0) and ds.Tables(1) in statement order,
            ' which must match the report's two database tables.
            sqlAdp.Fill(ds)
            rptName.Database.Tables(0).SetDataSource(ds.Tables(0))
            rptName.Database.Tables(1).SetDataSource(ds.Tables(1))

            ' The company name is shown only when PM_Title in the print settings row is true.
            crTitle.Value = IIf(Prn_Msg.rowEMP("PM_Title"), sysLogin.CompanyName, "")
            crList.Add(crTitle)
            rptName.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(crList)

            crTitle.Value = KindVahed.K_Float
            crList.Add(crTitle)
            rptName.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(crList)

            Dim frmViewReport As New sysViewReport("")
            frmViewReport.CrView.ReportSource = rptName
            frmViewReport.Text = "حکم کارگزینی"

            ' The loading entry is ended and indxRpt is cleared before the viewer opens, so the
            ' next print request is accepted; the Catch path does the same after a failure.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            frmViewReport.Show()
            frmViewReport = Nothing

        Catch ex As System.Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        ' Cleared on both the success and the failure path.
        newThread = Nothing
    End Sub

End Class
