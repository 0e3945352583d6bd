' Loads the Ghest rows joined with their Moshtari rows into a DataView shown in grd, then narrows
' that view in memory as the Moshtari code box, the two date boxes and the radio buttons change.
' Every filter change goes through RefreshFilter, which rebuilds the RowFilter text and then calls
' CalcCounts to refresh the row count and the GH_Mab total. Setting GH_DateV on the current grid
' row runs an UPDATE and then reloads the whole table through SetDataTable. Printing rebuilds the
' same conditions as a parameterised SQL WHERE clause, fills a separate DataSet and hands it to a
' Crystal report along with its parameter fields.
Imports Component_Library
Imports Class_Library
Imports System.Threading
Imports الماس

Public Class cbnGhestShow
  Inherits clsForm

  ''' <summary>
  ''' The form creates this view and never replaces it; only its Table changes. Until SetDataTable
  ''' has run, dv.Table is Nothing, and the empty Catch in CalcCounts absorbs the resulting error
  ''' from early TextChanged events.
  ''' </summary>
  Dim dv As New DataView
#Region "Set datatable & Events"
  ''' <summary>
  ''' Re-reads every joined row from the database and rebinds the grid. It runs at load and after
  ''' each GH_DateV update, and it ends by reapplying the filter from the controls and recomputing
  ''' the totals.
  ''' </summary>
  Private Sub SetDataTable()
    'set DataView
    Dim da As New SqlClient.SqlDataAdapter("Select * From Ghest Inner Join Moshtari On GH_Moshtari = M_Code", DBYear)
    Dim dt As New DataTable("dtGhest")
    dt.Clear()
    da.Fill(dt)
    dv.Table = dt
    dv.AllowDelete = False
    dv.AllowNew = False
    grd.DataSource = dv
    ' The grid's first table style must map to the DataTable name "dtGhest", or its styled columns
    ' will not bind.
    grd.TableStyles.Item(0).MappingName = dv.Table.TableName

    RefreshFilter()
  End Sub

  Private Sub cbnGhestShow_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    If e.Control And e.KeyCode = Keys.Enter Then
      btnDateV_Click(Nothing, Nothing)
    End If
  End Sub

  Private Sub cbnGhestShow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    UseWaitCursor = True
    Me.WindowState = FormWindowState.Maximized

    SetDataTable()

    grd.Tip = Tip
    UseWaitCursor = False
  End Sub

  Private Sub rdb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbAll.CheckedChanged, rdbNotV.CheckedChanged, rdbNotV.CheckedChanged
    RefreshFilter()
  End Sub

  Private Sub txtDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateFrom.TextChanged, txtDateTo.TextChanged
    RefreshFilter()
  End Sub

  Private Sub txtMoshtari_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoshtari.DropDown
    ' A new dialog is created on each drop-down. PopupCode1_Closed copies its chosen code and
    ' title back and disposes it.
    PopupCode1 = New dlgAccMenuCode(dlgAccMenuCode.BankName.bnMoshtari, "", 0, sender)
  End Sub

  Private Sub txtMoshtari_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMoshtari.KeyDown
    If e.KeyCode = Keys.Enter Then
      txtMoshtari_Leave(Nothing, Nothing)
    End If
  End Sub

  ''' <summary>
  ''' Tag holds the last code whose title was looked up, so leaving the box with an unchanged code
  ''' skips the query. Empty text clears both the title and the Tag.
  ''' </summary>
  Private Sub txtMoshtari_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoshtari.Leave
    If txtMoshtari.Text = "" Then
      txtMoshtariTitle.Text = ""
      txtMoshtari.Tag = ""

    ElseIf txtMoshtari.Tag <> txtMoshtari.Text Then
      Dim cmd As New SqlClient.SqlCommand("Select * From Moshtari Where M_Code = @Code", DBYear)
      cmd.Parameters.AddWithValue("@Code", txtMoshtari.Text)
      Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
      Try
        ' If no Moshtari row matches, Read returns False and reading M_Name throws, so the Catch
        ' leaves the title blank. Finally closes the reader in either case.
        dr.Read()
        txtMoshtariTitle.Text = dr.Item("M_Name")

      Catch ex As Exception
        txtMoshtariTitle.Text = ""
      Finally
        dr.Close()
      End Try

      ' Tag is updated even when the lookup failed, so the same code is not queried again until
      ' the text changes.
      txtMoshtari.Tag = txtMoshtari.Text

    End If
  End Sub

  Private Sub txtMoshtari_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoshtari.TextChanged
    RefreshFilter()
  End Sub

  ''' <summary>
  ''' Each condition is appended as "cond and ", and the last four characters ("and ") are cut off.
  ''' For example, code 12 alone gives "M_Code = 12 and ", which becomes "M_Code = 12 ". CalcCounts
  ''' runs afterward on the new filter.
  ''' </summary>
  Private Sub RefreshFilter()
    If dv Is Nothing Then Exit Sub

    Dim str As String = ""

    If txtMoshtari.Text <> "" Then str = "M_Code = " & txtMoshtari.Text & " and "

    ' A date box that still contains "_" is treated as not fully entered and is ignored. Dates
    ' compare as strings, so ordering relies on the fixed-width pattern seen in '____/__/__'.
    If InStr(txtDateFrom.Text, "_") = 0 AndAlso txtDateFrom.Text <> "" Then
      str &= "GH_Date >= '" & txtDateFrom.Text & "' and "
    End If
    If InStr(txtDateTo.Text, "_") = 0 AndAlso txtDateTo.Text <> "" Then
      str &= "GH_Date <= '" & txtDateTo.Text & "' and "
    End If

    ' GH_DateV holds '____/__/__' when no date has been set. rdbV keeps rows that have a date,
    ' rdbNotV keeps rows without one, and rdbAll adds no condition.
    If rdbV.Checked Then
      'Pardakht Shodeh
      str &= "GH_DateV <> '____/__/__' and "
    ElseIf rdbNotV.Checked Then
      'Pardakht Nashodeh
      str &= "GH_DateV = '____/__/__' and "
    End If

    If str = "" Then
      dv.RowFilter = ""
    Else
      dv.RowFilter = str.Substring(0, str.Length - 4)
    End If

    CalcCounts()
  End Sub

  ''' <summary>
  ''' Counts the rows and sums GH_Mab by running Table.Select with the view's own filter string, or
  ''' by walking all rows when there is no filter. Any error, such as a null GH_Mab, leaves both
  ''' labels as they were.
  ''' </summary>
  Private Sub CalcCounts()
    Try
      Dim iCount As Integer
      Dim dSum As Double
      If dv.RowFilter <> "" Then
        For Each r As DataRow In dv.Table.Select(dv.RowFilter)
          dSum += r("GH_Mab")
          iCount += 1
        Next
      Else
        For Each r As DataRow In dv.Table.Rows
          dSum += r("GH_Mab")
          iCount += 1
        Next
      End If

      lblCount.Text = iCount
      lblSum.Text = Class_Library.Functions.Float2Money(dSum)
    Catch ex As Exception
    End Try
  End Sub

  ''' <summary>
  ''' WithEvents binds the Closed handler to whichever dialog instance is currently assigned.
  ''' </summary>
  Private WithEvents PopupCode1 As dlgAccMenuCode

  Private Sub PopupCode1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCode1.Closed
    With PopupCode1
      ' An empty returnTitle means nothing was chosen, and the boxes keep their values. Setting
      ' Tag to the code stops the Leave handler from repeating the lookup.
      If .returnTitle <> "" Then
        txtMoshtariTitle.Text = .returnTitle
        txtMoshtari.Text = .returnCode
        txtMoshtari.Tag = .returnCode
      End If
    End With

    PopupCode1.Dispose()
  End Sub

#End Region

  Private Sub grd_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd.DoubleClick
    btnDateV_Click(Nothing, Nothing)
  End Sub

  Private Sub btnDateV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDateV.Click
    ' An empty table has no current row to update.
    If dv.Table.Rows.Count = 0 Then Exit Sub

    Dim f As New dlgGetDate
    f.Text = ""
    If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
      Try
        ' The row is identified by GH_Moshtari, GH_Date and GH_No. These are read by position from
        ' grd.CurrentItem (0, 3 and 2), so they depend on the grid's column order.
        Dim cmd As New SqlClient.SqlCommand("Update Ghest Set GH_DateV = @DateV" & _
                                            " Where GH_Moshtari = @Moshtari" & _
                                            " and GH_Date = @Date" & _
                                            " and GH_No = @No", DBYear)
        cmd.Parameters.AddWithValue("@DateV", f.txtDate.Text)
        cmd.Parameters.AddWithValue("@Moshtari", grd.CurrentItem(0))
        cmd.Parameters.AddWithValue("@Date", grd.CurrentItem(3))
        cmd.Parameters.AddWithValue("@No", grd.CurrentItem(2))

        cmd.ExecuteNonQuery()
        ' The reload reapplies the current filter, so with rdbNotV checked the updated row drops
        ' out of the view.
        SetDataTable()
      Catch ex As Exception
        MessageBox.ShowMessage(ex.Message)
      End Try
    End If
    f.Dispose()
  End Sub

#Region "Print Rpt"

  ''' <summary>
  ''' indxRpt is non-Nothing while a report is loading. That blocks a second print until OpenReport
  ''' clears it.
  ''' </summary>
  Dim indxRpt As ToolStripItem, newThread As Thread

  Public Overrides Sub btnPrint_Click()
    If btnPrintEnabled <> True Or indxRpt IsNot Nothing Then Exit Sub

    If sysAccess.U_List <> True Then
      MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید")
      Exit Sub
    End If

    indxRpt = frmMain.StartLoadReport("دفترچه قسط")
    OpenReport()
  End Sub

  ''' <summary>
  ''' Mirrors RefreshFilter but uses SQL parameters for the code and the dates. The same "and "
  ''' trimming and "_" checks apply, and a " Where " prefix is added only when at least one
  ''' condition exists.
  ''' </summary>
  Sub OpenReport()
    Try
      Dim str As String = ""

      If txtMoshtari.Text <> "" Then str = "M_Code = @Code and "

      If InStr(txtDateFrom.Text, "_") = 0 AndAlso txtDateFrom.Text <> "" Then
        str &= "GH_Date >= @DateFrom and "
      End If
      If InStr(txtDateTo.Text, "_") = 0 AndAlso txtDateTo.Text <> "" Then
        str &= "GH_Date <= @DateTo and "
      End If

      If rdbV.Checked Then
        'Pardakht Shodeh
        str &= "GH_DateV <> '____/__/__' and "
      ElseIf rdbNotV.Checked Then
        'Pardakht Nashodeh
        str &= "GH_DateV = '____/__/__' and "
      End If

      If str = "" Then
        str = ""
      Else
        str = " Where " & str.Substring(0, str.Length - 4)
      End If


      Dim ds As New DataSet
      Dim rpt As New rptCbnGhests
      Dim Values As New CrystalDecisions.Shared.ParameterValues
      Dim discreteValue As New CrystalDecisions.Shared.ParameterDiscreteValue

      Dim da As New SqlClient.SqlDataAdapter(
            "Select lTrim(str(GH_No)) As GH_No, GH_Date, GH_Mab, Case GH_DateV When '____/__/__' Then '' Else GH_DateV End AS GH_DateV, GH_Shrh, M_Code, M_Name " & _
            " From Ghest Inner Join Moshtari On GH_Moshtari = M_Code " & _
            str & " order by M_Code, GH_Date ", _
            DBYear)
      ' All three parameters are always added. Any that the WHERE text does not reference go
      ' unused.
      da.SelectCommand.Parameters.AddWithValue("@Code", txtMoshtari.Text)
      da.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
      da.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)

      da.Fill(ds)
      ' Only the report's first table receives data, which is the single result set from the
      ' query.
      rpt.Database.Tables(0).SetDataSource(ds.Tables(0))

      'Status
      discreteValue.Value = "نمایش اقساط " & IIf(rdbAll.Checked, rdbAll.Text, IIf(rdbNotV.Checked, rdbNotV.Text, rdbV.Text))
      Values.Add(discreteValue)
      rpt.DataDefinition.ParameterFields("Status").ApplyCurrentValues(Values)

      'DateFrom
      Values = New CrystalDecisions.Shared.ParameterValues : discreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
      ' The report shows an empty date when the box still contains "_" or is empty.
      discreteValue.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
      Values.Add(discreteValue)
      rpt.DataDefinition.ParameterFields("DateFrom").ApplyCurrentValues(Values)

      'K_Float
      Values = New CrystalDecisions.Shared.ParameterValues : discreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
      discreteValue.Value = KindVahed.K_Float
      Values.Add(discreteValue)
      rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(Values)


      'DateTo
      Values = New CrystalDecisions.Shared.ParameterValues : discreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
      discreteValue.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
      Values.Add(discreteValue)
      rpt.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(Values)

      'Accounte
      Values = New CrystalDecisions.Shared.ParameterValues : discreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
      discreteValue.Value = IIf(txtMoshtari.Text = "", "", "نام شخص: " & txtMoshtariTitle.Text & "      " & "کد شخص:  " & txtMoshtari.Text)
      Values.Add(discreteValue)
      rpt.DataDefinition.ParameterFields("AccName").ApplyCurrentValues(Values)

      'DateTime ---- Don't Edit
      Values = New CrystalDecisions.Shared.ParameterValues : discreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
      discreteValue.Value = ""
      Values.Add(discreteValue)
      rpt.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(Values)


      'Company
      Values = New CrystalDecisions.Shared.ParameterValues : discreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
      ' Flags in Prn_Msg.rowCbn decide whether the company name and the header and footer texts
      ' are printed. A disabled header or footer is sent as a single space.
      discreteValue.Value = IIf(CBool(Prn_Msg.rowCbn("PM_Title")), sysLogin.CompanyName, "")
      Values.Add(discreteValue)
      rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(Values)

      'pvBalanevis
      Values = New CrystalDecisions.Shared.ParameterValues : discreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
      discreteValue.Value = If(CBool(Prn_Msg.rowCbn("PM_up_Yes")), Prn_Msg.rowCbn("PM_up_txt"), " ")
      Values.Add(discreteValue)
      rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(Values)

      'pvZirnevis
      Values = New CrystalDecisions.Shared.ParameterValues : discreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
      discreteValue.Value = If(CBool(Prn_Msg.rowCbn("PM_dn_Yes")), Prn_Msg.rowCbn("PM_dn_txt"), " ")
      Values.Add(discreteValue)
      rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(Values)


      Dim viewRpt As New sysViewReport("")
      viewRpt.CrView.ReportSource = rpt

      ' The loading marker is ended and indxRpt cleared both here and in the Catch, so a failed
      ' report does not block later prints.
      frmMain.EndLoadReport(indxRpt)      : indxRpt = Nothing

      viewRpt.Show()
      viewRpt = Nothing

    Catch ex As Exception
      frmMain.EndLoadReport(indxRpt)      : indxRpt = Nothing
      MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
    End Try

    newThread = Nothing
  End Sub

#End Region

  Private Sub rdbV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbV.CheckedChanged

  End Sub
End Class
