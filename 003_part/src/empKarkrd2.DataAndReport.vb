' Shows and prints one employee's daily work record for a chosen year and month, taken from the
' Karkrd2 table. Both grids are bound to one shared DataView over the form's day table, so an edit
' in either grid lands in the same row. The person combo and the month combo both lead to
' SetDataKarkard, which rebuilds the day rows and the summary boxes. Printing reads those day rows
' back, folds them into two half-month columns and passes them to a report together with a header
' query. EnableForm switches the form between read-only Show mode and editable Edit mode.
Imports Class_Library.Functions
Imports Class_Library.MessageBox
Imports System.Threading.Thread
Imports الماس
Imports الماس.clsGeneralModule
Imports Fentedor_CLL.Human_Resource
Imports Fentedor_CLL.AccountingName
Imports Fentedor_CLL.Report
Imports Fentedor_COI.Cls_GeneralModule
Imports Fentedor_COI.INVENTORY

Partial Public Class empKarkrd2
    Inherits clsForm

    ''' <summary>
    ''' Numeric masks are applied only when KindVahed.K_Float is non-zero. When it is zero, the four
    ''' amount boxes keep whatever mask the designer gave them.
    ''' </summary>
    Private Sub empKarkrd2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If KindVahed.K_Float <> 0 Then
            Me.txtMab1.MaskType = Component_Library.MaskTextBox.Type.Numeric
            Me.txtMab1.MaxFloatLength = KindVahed.K_Float

            Me.txtMab2.MaskType = Component_Library.MaskTextBox.Type.Numeric
            Me.txtMab2.MaxFloatLength = KindVahed.K_Float

            Me.txtMab3.MaskType = Component_Library.MaskTextBox.Type.Numeric
            Me.txtMab3.MaxFloatLength = KindVahed.K_Float

            Me.txtMab4.MaskType = Component_Library.MaskTextBox.Type.Numeric
            Me.txtMab4.MaxFloatLength = KindVahed.K_Float
        End If

        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        grd1.Tip = الماس.clsGeneralModule.Tip
        grd2.Tip = الماس.clsGeneralModule.Tip

        ' The year and month must be set before SetDataTable, because SetDataTable ends by loading
        ' data for the selected period.
        Me.txtYear.Value = YearEmpActive
        Me.cmbMonth.SelectedIndex = MonthEmpActive
        Call SetDataTable()
        ' Setting lblTitle fires lblTitle_TextChanged, which copies the text to Me.Text. That is
        ' why the next line can use Me.Text as the grid caption.
        Me.lblTitle.Text = "ثبت کارکرد روزانه پرسنل"
        Me.grd1.CaptionText = Me.Text

        Call EnableForm(FormStatus.Show)
        Me.btnRefreshEnabled = True
    End Sub


    ''' <summary>
    ''' Column order matters: SetDataKarkard writes Start1 through Modat2 by position, using indexes
    ''' 2 to 7.
    ''' </summary>
    Private Sub SetDataTable()
        dt.Columns.Add("Radif1")
        dt.Columns.Add("Date1")
        dt.Columns.Add("Start1")
        dt.Columns.Add("End1")
        dt.Columns.Add("Modat1")
        dt.Columns.Add("Start2")
        dt.Columns.Add("End2")
        dt.Columns.Add("Modat2")

        ' AllowNew and AllowDelete are False, so the grids cannot add or remove days. The row
        ' count stays whatever SetDataKarkard builds.
        dv.Table = dt
        dv.AllowDelete = False
        dv.AllowNew = False
        Me.grd1.DataSource = dv
        ' MappingName must match the table name, or the grid ignores its designed table style.
        Me.grd1.TableStyles(0).MappingName = dv.Table.TableName
        Me.grd2.DataSource = dv
        Me.grd2.TableStyles(0).MappingName = dv.Table.TableName

        Call SetDataKarkard()
    End Sub
    ''' <summary>
    ''' Rebuilds the day rows and the summary boxes for the selected person, year and month. When no
    ''' person title is set, it returns with an empty table, and btnPrint_Click then refuses to
    ''' print.
    ''' </summary>
    Public Sub SetDataKarkard()
        dt.Clear()
        If Me.txtTitlePrson.Text = "" Then Exit Sub
        ' K2_Mon is compared with the 0-based combo index, so stored months are 0-based. The date
        ' text below adds 1 when showing the month.
        Dim cmd As New SqlClient.SqlCommand("Select * From Karkrd2 Where K2_year = " & _
                                            GetYear() & _
                                            " and K2_Mon = " & Me.cmbMonth.SelectedIndex & _
                                            " and K2_Code = @Code", DBEMP)
        cmd.Parameters.AddWithValue("@Code", Me.cmbPrson.Text)
        Dim i, j As Integer
        Dim rdr As SqlClient.SqlDataReader
        rdr = cmd.ExecuteReader
        Try
            If rdr.Read Then
                ' Month indexes 0 to 5 get 31 days and all others get 30. For example, index 5
                ' gives 31 rows and index 6 gives 30.
                For i = 1 To IIf(Me.cmbMonth.SelectedIndex < 6, 31, 30)
                    Dim dr As DataRow = dt.NewRow
                    dr("Radif1") = i
                    dr("Date1") = SetCode(Trim(rdr!k2_Year), 4) & "/" & _
                                   SetCode(Trim(rdr!k2_Mon + 1), 2) & "/" & _
                                   SetCode(i, 2)
                    ' Each day takes six consecutive reader columns starting at ordinal 3,
                    ' matching dt columns 2 to 7. Day 1 reads ordinals 3 to 8 and day 2 reads
                    ' ordinals 9 to 14. Day 31 reads ordinals 183 to 188.
                    For j = 2 To 7
                        dr(j) = Trim(rdr(6 * (i - 1) + j + 1).ToString)
                        ' Blank strings are stored as DBNull, so empty times show as empty cells
                        ' rather than as empty text.
                        If dr(j) = "" Then dr(j) = System.DBNull.Value
                    Next
                    dt.Rows.Add(dr)
                Next
                Me.txtDay.Text = rdr!K_Karkrd.ToString
                Me.txtEzafKar.Text = rdr!K_EzafKar.ToString
                Me.txtShabDay.Text = rdr!K_ShabKar.ToString
                Me.txtNobatDay1.Text = rdr!K_NobatKar1.ToString
                Me.txtNobatDay2.Text = rdr!K_NobatKar2.ToString
                Me.txtNobatDay3.Text = rdr!K_NobatKar3.ToString
                Me.txtMab1.Text = Float2Money(rdr!K_Msd1.ToString)
                Me.txtMab2.Text = Float2Money(rdr!K_Msd2.ToString)
                Me.txtMab3.Text = Float2Money(rdr!K_Msd3.ToString)
                Me.txtMab4.Text = Float2Money(rdr!K_Msd4.ToString)
                Me.txtDate1.Text = rdr!K_Date1.ToString
                Me.txtDate2.Text = rdr!K_Date2.ToString
                Me.txtDate3.Text = rdr!K_Date3.ToString
                Me.txtDate4.Text = rdr!K_Date4.ToString

                ' These run only after every day row has been added, so they see the whole month.
                Call CalcSumOfTime1()
                Call CalcSumOfTime2()

                ' Returning here skips the blank-month branch below. The Finally block still
                ' closes the reader.
                Exit Sub
            End If


            ' No saved record exists for this person and period. Rows are created with dates only,
            ' and the summary boxes are left blank with the date masks reset.
            For i = 1 To IIf(Me.cmbMonth.SelectedIndex < 6, 31, 30)
                Dim dr As DataRow = dt.NewRow
                dr("Radif1") = i
                dr("Date1") = GetYear() + "/" + SetCode(Me.cmbMonth.SelectedIndex + 1, 2) + "/" + SetCode(i, 2)
                dt.Rows.Add(dr)

                Me.txtDay.Text = ""
                Me.txtEzafKar.Text = ""
                Me.txtShabDay.Text = ""
                Me.txtNobatDay1.Text = ""
                Me.txtNobatDay2.Text = ""
                Me.txtNobatDay3.Text = ""
                Me.txtMab1.Text = ""
                Me.txtMab2.Text = ""
                Me.txtMab3.Text = ""
                Me.txtMab4.Text = ""
                Me.txtDate1.Text = "____/__/__"
                Me.txtDate2.Text = "____/__/__"
                Me.txtDate3.Text = "____/__/__"
                Me.txtDate4.Text = "____/__/__"
            Next
        Catch ex As Exception
        Finally
            ' The reader is closed on every path, including the early Exit Sub and swallowed
            ' errors, so the shared DBEMP connection is free for the next command.
            rdr.Close()
        End Try
    End Sub
    Private Sub cmbMonth_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMonth.SelectedIndexChanged
        Call Me.SetDataKarkard()
    End Sub

    ''' <summary>
    ''' Enter moves right through grd1 columns 0 to 3. From column 3 or later, it jumps to the start
    ''' of the same day in grd2.
    ''' </summary>
    Private Sub grd1_EnterKeyPressed(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) Handles grd1.EnterKeyPressed
        If Me.grd1.CurrentCell.ColumnNumber < 3 Then
            Me.grd1.FocusCell(Me.grd1.CurrentRowIndex, Me.grd1.CurrentCell.ColumnNumber + 1)
            Exit Sub
        End If

        ' skipLeave2 stays True only while focus is moved in code, and it is reset straight
        ' afterwards.
        skipLeave2 = True

        Me.grd2.FocusCell(Me.grd1.CurrentRowIndex, 0)
        Me.grd2.Focus()
        Me.colStart2.TextBox.Focus()

        skipLeave2 = False
    End Sub
    ''' <summary>
    ''' In grd2, Enter moves from column 0 to column 1. From column 1, it commits the end time and
    ''' moves to column 2 of the next day in grd1.
    ''' </summary>
    Private Sub grd2_EnterKeyPressed(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) Handles grd2.EnterKeyPressed
        If Me.grd2.CurrentCell.ColumnNumber < 1 Then
            Me.grd2.FocusCell(Me.grd2.CurrentRowIndex, Me.grd2.CurrentCell.ColumnNumber + 1)
            Exit Sub
        End If

        ' The typed end time is copied straight into the table row before focus leaves. Otherwise
        ' the pending cell edit would not be stored.
        Me.dt.Rows(Me.grd2.CurrentRowIndex).Item("End2") = Me.colEnd2.txt

        skipLeave1 = True
        skipLeave2 = True
        Me.grd1.FocusCell(Me.grd1.CurrentRowIndex + 1, 2)
        Me.grd1.Focus()
        Me.colStart1.TextBox.Focus()
        skipLeave1 = False
        skipLeave2 = False
    End Sub

    Public Overrides Sub btnPrint_Click()
        ' A report that is already loading (indxRpt set) or an empty day table blocks printing.
        If indxRpt IsNot Nothing Or dt.Rows.Count = 0 Then Exit Sub

        If Not sysAccess.U_List Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' The month and its display name are captured here, and OpenReport works from these fields
        ' rather than from the combo.
        month = cmbMonth.SelectedIndex
        monthName = cmbMonth.Text & " ماه"

        indxRpt = frmMain.StartLoadReport(Me.Text)
        OpenReport()
    End Sub
    ''' <summary>
    ''' Builds the report in two parts. myDT holds the person and month header fields from a joined
    ''' query. dtRpt lays the days out in two side-by-side halves.
    ''' </summary>
    Private Sub OpenReport()
        Try
            Dim dtRpt As New DataTable
            Dim myDT As New DataTable

            Dim Adp As New SqlClient.SqlDataAdapter("SELECT Vah_Name, " & _
                                                    "Mar_Name, " & _
                                                    "K_Msd1, " & _
                                                    "K_Msd2, " & _
                                                    "K_Msd3, " & _
                                                    "K_Msd4, " & _
                                                    "K_Date1, " & _
                                                    "K_Date2, " & _
                                                    "K_Date3, " & _
                                                    "K_Date4, P_Family + ' ' + P_Name AS K_Name, " & _
                                                    "P_Code AS K_Code, K_Karkrd, K_EzafKar, K_ShabKar, K_NobatKar1, K_NobatKar2, K_NobatKar3  FROM Personly " & _
                                                    "Join Markz On Mar_Code = P_Markz " & _
                                                    " Join Vahed ON P_Vhed = Vah_Code Join Karkrd2 On K2_Code = P_Code " & _
                                                    " Where K2_year = " & GetYear() & _
                                                    " and K2_Mon = " & month & _
                                                    " and K2_Code = @Code", DBEMP)
            Adp.SelectCommand.Parameters.AddWithValue("@Code", Me.cmbPrson.Text)
            Adp.Fill(myDT)

            dtRpt.Columns.Add("colDate")
            dtRpt.Columns.Add("colStart1")
            dtRpt.Columns.Add("colEnd1")
            dtRpt.Columns.Add("colModat1")
            dtRpt.Columns.Add("colStart2")
            dtRpt.Columns.Add("colEnd2")
            dtRpt.Columns.Add("colModat2")

            dtRpt.Columns.Add("colDate2")
            dtRpt.Columns.Add("colStart1_2")
            dtRpt.Columns.Add("colEnd1_2")
            dtRpt.Columns.Add("colModat1_2")
            dtRpt.Columns.Add("colStart2_2")
            dtRpt.Columns.Add("colEnd2_2")
            dtRpt.Columns.Add("colModat2_2")

            Dim i As Integer
            ' A 31-day month gives 16 report rows and a 30-day month gives 15. Row i shows day i+1
            ' on the left and day i+16 on the right. In a 30-day month, i=14 pairs day 15 with day
            ' 30. In a 31-day month, the extra row i=15 leaves the left half empty and puts day 31
            ' on the right.
            For i = 0 To IIf(month < 6, 15, 14)
                Dim drRpt As DataRow = dtRpt.NewRow
                If i <> 15 Then
                    drRpt("colDate") = dt.Rows(i)("Date1")
                    drRpt("colStart1") = dt.Rows(i)("Start1")
                    drRpt("colEnd1") = dt.Rows(i)("End1")
                    drRpt("colModat1") = dt.Rows(i)("Modat1")
                    drRpt("colStart2") = dt.Rows(i)("Start2")
                    drRpt("colEnd2") = dt.Rows(i)("End2")
                    drRpt("colModat2") = dt.Rows(i)("Modat2")
                End If
                drRpt("colDate2") = dt.Rows(i + 15)("Date1")
                drRpt("colStart1_2") = dt.Rows(i + 15)("Start1")
                drRpt("colEnd1_2") = dt.Rows(i + 15)("End1")
                drRpt("colModat1_2") = dt.Rows(i + 15)("Modat1")
                drRpt("colStart2_2") = dt.Rows(i + 15)("Start2")
                drRpt("colEnd2_2") = dt.Rows(i + 15)("End2")
                drRpt("colModat2_2") = dt.Rows(i + 15)("Modat2")
                dtRpt.Rows.Add(drRpt)
            Next

            Dim crParameters As New CrystalDecisions.Shared.ParameterValues
            Dim pdv As New CrystalDecisions.Shared.ParameterDiscreteValue

            Dim report As New rptHghKarkrd2

            report.Database.Tables(0).SetDataSource(dtRpt)
            report.Database.Tables(1).SetDataSource(myDT)

            ' SystemName gets the company name only when the PM_Title flag is set, and an empty
            ' string otherwise.
            pdv.Value = IIf(Prn_Msg.rowEMP("PM_Title"), sysLogin.CompanyName, "")
            crParameters.Add(pdv)
            report.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(crParameters)

            pdv.Value = monthName
            crParameters.Add(pdv)
            report.DataDefinition.ParameterFields("pvMonth").ApplyCurrentValues(crParameters)

            Dim frm As New sysViewReport("")
            frm.CrView.ReportSource = report
            frm.Text = "کارکرد روزانه"
            ' The loading marker is released and indxRpt is cleared before the viewer opens, so a
            ' later print is not blocked.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            frm.Show()
            frm = Nothing

        Catch ex As Exception
            ' The error path clears the same loading marker, so one failed report does not lock
            ' printing.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub


    Private Sub cmbPrson_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrson.DropDown
        ' Opens a person-code picker tied to cmbPrson. Its choice comes back through
        ' PopupMenuP_Closed.
        Me.PopupMenuP = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Person, Me.cmbPrson)
    End Sub
    Private Sub PopupMenuP_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuP.Closed
        ' An empty returnCode means the picker was closed without a choice. The current person is
        ' then kept, but the dialog is still disposed.
        If Me.PopupMenuP.returnCode <> "" Then
            Me.cmbPrson.Text = Me.PopupMenuP.returnCode
            Me.txtTitlePrson.Text = Me.PopupMenuP.returnTitle
            ' Runs the same lookup and reload as leaving the combo, so a picked person is
            ' validated and their month loaded.
            Call cmbPrson_Leave(Nothing, Nothing)
        End If
        Me.PopupMenuP.Dispose()
    End Sub

    ''' <summary>
    ''' Looks up the typed code and fills in the full name, the name tag and ES_KolKR. It then
    ''' always reloads the month, which clears the grid when no person matched.
    ''' </summary>
    Private Sub cmbPrson_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrson.Leave
        If cmbPrson.Text = "" Then
            Me.txtTitlePrson.Text = ""
        Else
            ' All three joins are inner joins. A person without a matching Markz, Vahed or
            ' Estekhdam row is not found, and their title stays blank.
            Dim cmd As New SqlClient.SqlCommand("SELECT P_Code AS Code, P_Family + ' ' + " & _
                                                "P_Name AS Title, Mar_Name, Vah_Name, P_Name, " & _
                                                "P_Family, ES_KolKR " & _
                                                "FROM Personly Join Markz On Mar_Code = P_Markz " & _
                                                "Join Vahed ON P_Vhed = Vah_Code " & _
                                                "Join Estekhdam On ES_Code = P_KindE " & _
                                                "WHERE P_Code = @Code", DBEMP)
            cmd.Parameters.AddWithValue("@Code", cmbPrson.Text)
            Dim rdr As SqlClient.SqlDataReader
            rdr = cmd.ExecuteReader
            Try
                ' The title and tags are cleared first. When no row matches, rdr.Item throws, and
                ' the empty Catch leaves them blank.
                Me.txtTitlePrson.Text = ""
                Me.txtTitlePrson.Tag = ""
                Me.txtDay.Tag = ""
                rdr.Read()
                Me.txtTitlePrson.Text = rdr.Item(1)
                Me.cmbPrson.Text = rdr.Item(0)
                ' The tag holds given name then family name, the reverse order of the displayed
                ' title.
                Me.txtTitlePrson.Tag = rdr.Item("P_Name") & " " & rdr.Item("P_Family")
                Me.txtDay.Tag = rdr.Item("ES_KolKR").ToString
            Catch
            End Try
            rdr.Close()
        End If

        Call Me.SetDataKarkard()
    End Sub


    Private Sub lblTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTitle.TextChanged
        Me.Text = Me.lblTitle.Text
    End Sub


    ''' <summary>
    ''' Takes the first four characters of the year value's text. A value shorter than four
    ''' characters makes Substring throw.
    ''' </summary>
    Private Function GetYear()
        Return Me.txtYear.Value.ToString.Substring(0, 4)
    End Function

    ''' <summary>
    ''' Only Edit and Show are handled, and any other status leaves the controls unchanged. Edit
    ''' unlocks the grids and time boxes and hides print. Show restores read-only viewing.
    ''' </summary>
    Private Sub EnableForm(ByVal frmStatus As FormStatus)
        Select Case frmStatus
            Case FormStatus.Edit
                btnEdit.Visible = False
                btnRunKarkard.Visible = False
                Me.btnPrintEnabled = False
                btnOK.Visible = True
                btnCancel.Visible = True

                grpDetail.Enabled = False
                grpField.Enabled = True

                grd1.ReadOnly = False
                grd2.ReadOnly = False
                txtStart1.Enabled = True
                txtEnd1.Enabled = True
                txtStart2.Enabled = True
                txtEnd2.Enabled = True

            Case FormStatus.Show
                btnEdit.Visible = True
                btnRunKarkard.Visible = True
                Me.btnPrintEnabled = True
                btnOK.Visible = False
                btnCancel.Visible = False

                grpDetail.Enabled = True
                grpField.Enabled = False

                grd1.ReadOnly = True
                grd2.ReadOnly = True
                txtStart1.Enabled = False
                txtEnd1.Enabled = False
                txtStart2.Enabled = False
                txtEnd2.Enabled = False
        End Select
    End Sub
End Class
