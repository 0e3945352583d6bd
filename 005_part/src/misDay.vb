' Shows per-account totals over a date range and can print the same data as a report. The refresh
' and print paths build the same grouped query against the year database (DBYear) and share the
' form's date boxes. The refresh path fills the grid's table, numbers the rows, formats the
' amounts and writes the overall totals into labels. The print path fills its own DataSet, sets
' the report's parameters and opens a viewer. The indxRpt field keeps a second print from starting
' while one is still open.
Option Strict Off
Imports الماس
Imports الماس.clsGeneralModule
Imports Class_Library.Functions

Partial Public Class misDay
    Inherits clsForm

    ''' <summary>
    ''' Backs the grid. Every column is added by name only, so it holds strings, and values filled
    ''' from the query are stored as text.
    ''' </summary>
    Private dtCbtPrsn As New DataTable("dtCbtPrsn")
    Private dvCbtPrsn As New DataView
    ''' <summary>
    ''' Meant to hold a grid style index; no code here reads or sets it.
    ''' </summary>
    Private styleIndx As Short

    Private nEndNum As Integer
    Private WithEvents PopupMenuPrsn As الماس.dlgAccMenuCode

    ''' <summary>
    ''' Must run before any refresh, because btnRefresh_Click fills this table by column name; the
    ''' query aliases (No, NameHsb, FromNo, ToNo, NumPeriod, Bed, Bes, Mande) match these columns.
    ''' </summary>
    Private Sub SetDataTable()
        dtCbtPrsn.Columns.Add("Radif")
        dtCbtPrsn.Columns.Add("Date")
        dtCbtPrsn.Columns.Add("No")
        dtCbtPrsn.Columns.Add("NameHsb")
        dtCbtPrsn.Columns.Add("FromNo")
        dtCbtPrsn.Columns.Add("ToNo")
        dtCbtPrsn.Columns.Add("NumPeriod")
        dtCbtPrsn.Columns.Add("Bed")
        dtCbtPrsn.Columns.Add("Bes")
        dtCbtPrsn.Columns.Add("IsBed")
        dtCbtPrsn.Columns.Add("Mande")
        dtCbtPrsn.Columns.Add("Check")

        ' The view blocks adding and deleting rows, so the grid only shows query results.
        dvCbtPrsn.Table = dtCbtPrsn
        dvCbtPrsn.AllowDelete = False
        dvCbtPrsn.AllowNew = False
        grdCbtPrsn.DataSource = dvCbtPrsn
        ' The grid's first table style binds only when its MappingName equals the table name
        ' "dtCbtPrsn".
        grdCbtPrsn.TableStyles.Item(0).MappingName = dvCbtPrsn.Table.TableName
        grdCbtPrsn.SetColumnSize = 0

        btnRefreshEnabled = True
    End Sub

    Private Sub misDay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        SetDataTable()
        grdCbtPrsn.Tip = Tip
        Me.Cursor = Cursors.Default
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' F2 moves keyboard focus to the grid.
    ''' </summary>
    Private Sub strlistPrsnGardani_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.F2 Then
            grdCbtPrsn.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the database. Any failure, whether in the SQL or in a conversion, is
    ''' shown in a message box and leaves the table as far as it was filled.
    ''' </summary>
    Public Overrides Sub btnRefresh_Click()
        Try
            Dim DA As New SqlClient.SqlDataAdapter(" Select  Acc as No, O_Name as NameHsb, " & _
                                                                               "  count(*) as NumPeriod, Min(SanadITM.S_Sanad) as FromNo, Max(SanadITM.S_Sanad) as ToNo,   " & _
                                                                              "  Sum(Bed) as Bed,Sum(Bes) as Bes,Sum(Bed) -Sum(Bes) as Mande  " & _
                                                                              " FROM         dbo.Sanad INNER JOIN  dbo.SanadITM ON dbo.Sanad.S_Sanad = dbo.SanadITM.S_Sanad INNER JOIN  dbo.Onvan ON dbo.SanadITM.Acc = dbo.Onvan.O_Acc " _
                                                                              , DBYear)

            Dim strWhere As String
            ' InStr returning 1 means the masked date text starts with "_", so that bound is left
            ' out. Each part is padded so that cutting 7 characters gives valid SQL. With both
            ' dates set, the cut drops the 7 spaces after @DateTo. With only the start date, it
            ' drops "and" plus 4 spaces. With only the end date, it drops 7 spaces. With neither
            ' date, the trimmed text is just "WHERE" and no filter is added.
            strWhere = " WHERE     " & IIf(InStr(txtDateFrom.Text, "_") = 1, "    ", " S_Date >= @DateFrom and") & _
                           (IIf(InStr(txtDateTo.Text, "_") = 1, "    ", " S_Date <= @DateTo       "))
            If Trim(strWhere) <> "WHERE" Then
                strWhere = strWhere.Substring(0, (Len(strWhere) - 7))
                DA.SelectCommand.CommandText = DA.SelectCommand.CommandText + strWhere
                ' Both parameters are added whenever any filter is used. The dates are passed as
                ' the raw text of the boxes.
                DA.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
                DA.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
            End If
            DA.SelectCommand.CommandText = DA.SelectCommand.CommandText + "  Group by Acc,O_Name  Order by Acc "

            ' Clearing first keeps a refresh from adding to the rows of the previous one.
            dtCbtPrsn.Clear()
            DA.Fill(dtCbtPrsn)
            Dim canRadif, canNo As Integer
            Dim sumMande, sumBed, sumBes As Double
            Dim row As DataRow
            canRadif = 1
            sumMande = 0
            sumBed = 0
            sumBes = 0
            ' Radif numbers the rows from 1 in account order. The sums are taken from the raw Bed
            ' and Bes values before Float2Money overwrites those cells with formatted text.
            For Each row In dtCbtPrsn.Rows
                row.Item("Radif") = canRadif
                canRadif += 1
                sumBed += row.Item("Bed")
                sumBes += row.Item("Bes")
                sumMande += row.Item("Bed") - row.Item("Bes")
                row.Item("Bed") = Float2Money((row.Item("Bed")))
                row.Item("Bes") = Float2Money((row.Item("Bes")))
                ' Mande holds the size of Bed minus Bes and IsBed holds its side. For example, Bed
                ' 500 and Bes 800 give Mande 300 with the Bes-side marker. Equal amounts give 0
                ' and "--".
                row.Item("Mande") = IIf(CDbl(row.Item("Bed")) - CDbl(row.Item("Bes")) < 0, _
                    (-CDbl(row.Item("Bed")) + CDbl(row.Item("Bes"))), _
                    (CDbl(row.Item("Bed")) - CDbl(row.Item("Bes"))))

                row.Item("IsBed") = IIf(CDbl(row.Item("Bed")) - CDbl(row.Item("Bes")) > 0, _
                        "بد", _
                        IIf(CDbl(row.Item("Mande")) = 0, _
                        "--", _
                        "بس"))

            Next
            ' The sign of the total balance picks the marker. For example, sumBed 1000 and sumBes
            ' 1500 give -500, shown as the formatted 500 followed by the Bes-side marker.
            txtMande.Text = IIf(sumMande < 0, _
                    Float2Money(-sumMande) & "بس", _
                    IIf(sumMande = 0.0, "0", _
                    Float2Money(sumMande) & "بد"))

            lblBed.Text = IIf(sumBed < 0, _
                    Float2Money(SetMoneyNumeric(-sumBed)) & "بد", _
                    IIf(sumBed = 0.0, "0", _
                    Float2Money(SetMoneyNumeric(sumBed)) & "بد"))
            lblBes.Text = IIf(sumBes < 0, _
                   Float2Money(SetMoneyNumeric(-sumBes)) & "بس", _
                   IIf(sumBes = 0.0, "0", _
                   Float2Money(SetMoneyNumeric(sumBes)) & "بس"))
            ' The tooltips repeat the label text so long amounts can still be read in full.
            ToolTip1.SetToolTip(lblBed, lblBed.Text)
            ToolTip1.SetToolTip(lblBes, lblBes.Text)
            ToolTip1.SetToolTip(txtMande, txtMande.Text)


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub


    ''' <summary>
    ''' OK and Ctrl+Enter in the grid both run the same refresh.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        btnRefresh_Click()
    End Sub


    ''' <summary>
    ''' Set while a report is loading and cleared on every exit path of OpenReport. btnPrint_Click
    ''' refuses to start while it is set.
    ''' </summary>
    Dim indxRpt As ToolStripItem

    ''' <summary>
    ''' Requires print to be enabled and the user's U_List access. StartLoadReport returns the
    ''' status item that EndLoadReport later removes.
    ''' </summary>
    Public Overrides Sub btnPrint_Click()
        If btnPrintEnabled = False Or Not indxRpt Is Nothing Then Exit Sub
        If sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        indxRpt = frmMain.StartLoadReport("عملکرد روزانه")
        OpenReport()
    End Sub
    Dim newThread As System.Threading.Thread
    Public Sub OpenReport()
        ' Same query as the refresh, except the range columns are aliased FromNum and ToNum, which
        ' are the names the report expects.
        Dim DA As New SqlClient.SqlDataAdapter(" Select  Acc as No, O_Name as NameHsb, " & _
                                                                               "  count(*) as NumPeriod, Min(SanadITM.S_Sanad) as FromNum, Max(SanadITM.S_Sanad) as ToNum,   " & _
                                                                              "  Sum(Bed) as Bed,Sum(Bes) as Bes,Sum(Bed) -Sum(Bes) as Mande  " & _
                                                                              " FROM         dbo.Sanad INNER JOIN  dbo.SanadITM ON dbo.Sanad.S_Sanad = dbo.SanadITM.S_Sanad INNER JOIN  dbo.Onvan ON dbo.SanadITM.Acc = dbo.Onvan.O_Acc " _
                                                                              , DBYear)

        Dim DS As New DataSet
        Dim strWhere As String
        strWhere = " WHERE     " & IIf(InStr(txtDateFrom.Text, "_") = 1, "    ", " S_Date >= @DateFrom and") & _
                       (IIf(InStr(txtDateTo.Text, "_") = 1, "    ", " S_Date <= @DateTo       "))
        If Trim(strWhere) <> "WHERE" Then
            strWhere = strWhere.Substring(0, (Len(strWhere) - 7))
            DA.SelectCommand.CommandText = DA.SelectCommand.CommandText + strWhere
            DA.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
            DA.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
        End If
        DA.SelectCommand.CommandText = DA.SelectCommand.CommandText + "  Group by Acc,O_Name  Order By Acc "

        ' On a query error or an empty result, the loading item is ended and indxRpt is cleared
        ' before leaving, so printing can start again.
        Try
            DA.Fill(DS)
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            newThread = Nothing
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Exit Sub
        End Try
        If DS.Tables(0).Rows.Count = 0 Then
            Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Error)
            frmMain.EndLoadReport(indxRpt)

            newThread = Nothing
            indxRpt = Nothing
            Exit Sub
        End If


        Me.UseWaitCursor = True
        Dim pValues As New CrystalDecisions.Shared.ParameterValues
        Dim pDiscreteValue As New CrystalDecisions.Shared.ParameterDiscreteValue
        Dim rptDocument As New rptsysDay
        Try
            ' The report reads the first table of the DataSet directly; the amounts stay numeric
            ' here, unlike in the grid.
            rptDocument.Database.Tables(0).SetDataSource(DS.Tables(0))
            ' Each parameter is set by writing the shared discrete value, adding it to pValues and
            ' applying it by name. An empty date box is passed to the report as an empty string.
            pDiscreteValue.Value = clsGeneralModule.KindVahed.K_Float
            pValues.Add(pDiscreteValue)
            rptDocument.DataDefinition.ParameterFields.Item("K_Float").ApplyCurrentValues(pValues)
            pDiscreteValue.Value = IIf(InStr(txtDateFrom.Text, "_") = 1, "", txtDateFrom.Text)
            pValues.Add(pDiscreteValue)
            rptDocument.DataDefinition.ParameterFields.Item("DateFrom").ApplyCurrentValues(pValues)
            pDiscreteValue.Value = IIf(InStr(txtDateTo.Text, "_") = 1, "", txtDateTo.Text)
            pValues.Add(pDiscreteValue)
            rptDocument.DataDefinition.ParameterFields.Item("DateTo").ApplyCurrentValues(pValues)

            ' The print settings row decides whether the company name, the top text and the bottom
            ' text appear. When one is turned off, a single space is passed in its place.
            If Prn_Msg.rowStr("PM_Title") = True Then pDiscreteValue.Value = sysLogin.CompanyName Else pDiscreteValue.Value = " "
            pValues.Add(pDiscreteValue)
            rptDocument.DataDefinition.ParameterFields.Item("SystemName").ApplyCurrentValues(pValues)
            If Prn_Msg.rowStr("PM_up_Yes") = True Then pDiscreteValue.Value = Prn_Msg.rowStr("PM_up_txt") Else pDiscreteValue.Value = " "
            pValues.Add(pDiscreteValue)
            rptDocument.DataDefinition.ParameterFields.Item("pvBalanevis").ApplyCurrentValues(pValues)
            If Prn_Msg.rowStr("PM_dn_Yes") = True Then pDiscreteValue.Value = Prn_Msg.rowStr("PM_dn_txt") Else pDiscreteValue.Value = " "
            pValues.Add(pDiscreteValue)
            rptDocument.DataDefinition.ParameterFields.Item("pvZirnevis").ApplyCurrentValues(pValues)

            Dim rptViewer As New sysViewReport("")
            rptViewer.CrView.ReportSource = rptDocument
            rptViewer.Text = "عملکرد روزانه"
            ' The loading item is ended before the viewer is shown, so the busy state clears as
            ' the report opens.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            Me.UseWaitCursor = False
            rptViewer.Show()
            rptViewer = Nothing
        Catch ex As Exception
            Me.UseWaitCursor = False
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub


    Private Sub grdCbtPrsn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdCbtPrsn.KeyDown
        ' Ctrl+Enter in the grid runs the refresh.
        If e.Control And e.KeyCode = Keys.Enter Then btnOK_Click(Nothing, Nothing)
    End Sub
End Class
