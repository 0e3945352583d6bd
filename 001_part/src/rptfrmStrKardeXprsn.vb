' Collects a person code, a goods code and an optional store, center and date range, then runs the
' Str_KardeXPrsnKala procedure and shows the rows in a Crystal report window. Each code combo box
' has two handlers. DropDown opens a picker dialog held in a WithEvents field, whose Closed
' handler copies the chosen code and title back. Leave looks the typed code up and fills or clears
' the name box beside it. Those name boxes decide what counts as chosen: CheckInf requires a goods
' name, and OpenReport sends -1 for a store or center whose name box is empty. On load, a store or
' center is preselected when exactly one flagged row exists.
Imports System.Data.SqlClient
Imports System.Threading
Imports Class_Library
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DSBarCode
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
Imports الماس
Public Class rptfrmStrKardeXprsn
    Inherits System.Windows.Forms.Form

#Region "Properties"
    ''' <summary>
    ''' Picker for store codes, held WithEvents so that PopupMenu_Closed receives its Closed event;
    ''' each drop-down replaces it with a new instance.
    ''' </summary>
    Private WithEvents PopupMenu As dlgAccMenuCode
    Private WithEvents PopupMenuKala As dlgStrMenuKala
    Private WithEvents PopupMenuMarkaz As dlgAccMenuCode
    Private WithEvents PopupMenuPrsn As dlgAccMenuCode
#End Region

#Region "CheckInf"
    ''' <summary>
    ''' Warns and focuses the missing field, then returns False. The person is checked by its code
    ''' but the goods by its looked-up name, so a goods code that cmbKala_Leave could not resolve
    ''' also fails here.
    ''' </summary>
    Private Function CheckInf() As Boolean
        If cmbPrsn.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("کد شخص"), Class_Library.MessageBox.MessageDlgType.Warning)
            cmbPrsn.Focus()
            Return False
        ElseIf txtKala.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".عنوان كالا را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Warning)
            cmbKala.Focus()
            Return False
        End If

        Return True
    End Function
#End Region

#Region "Open Report"
    ''' <summary>
    ''' Status item returned by frmMain.StartLoadReport. It is non-Nothing while a report is being
    ''' built, so it also blocks a second click; every exit of OpenReport ends the load and sets it
    ''' back to Nothing.
    ''' </summary>
    Dim indxRpt As System.Windows.Forms.ToolStripItem
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' A report is still loading, so the click is ignored.
        If indxRpt IsNot Nothing Then Exit Sub
        ' The U_List access flag is checked before any field validation.
        If Not الماس.clsGeneralModule.sysAccess.U_List Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If

        If CheckInf() = False Then Exit Sub

        ' The same caption is used as the report window title when the report is shown.
        indxRpt = frmMain.StartLoadReport("حق العمل کاری")
        OpenReport()
    End Sub
    Private newThread As Thread
    ''' <summary>
    ''' Runs on the calling UI thread. It fills one table from the stored procedure, binds it to
    ''' rptStrKardeXPrsn, sets caption and print-option parameters by name, and shows the report in
    ''' a sysViewReport window. Errors go to a message box, the load indicator is cleared, and
    ''' nothing is rethrown.
    ''' </summary>
    Private Sub OpenReport()
        Try
            Dim tb As DataSet
            Dim oRpt As sysViewReport
            Dim pdValue As ParameterDiscreteValue
            Dim boValues As ParameterValues
            Dim Rpt As rptStrKardeXPrsn

            Try
                Dim DA As New SqlClient.SqlDataAdapter("EXEC Str_KardeXPrsnKala @Prsn, @Anbar, @Markaz, @Kala, @DateFrom, @DateTo", DBYear)
                DA.SelectCommand.Parameters.AddWithValue("@Prsn", cmbPrsn.Text)
                ' An empty name box means the store code was not resolved, so -1 is sent instead
                ' of the code. For example, if cmbAnbar_Leave found no store for a typed code 7,
                ' it cleared the name and the procedure receives -1.
                DA.SelectCommand.Parameters.AddWithValue("@Anbar", IIf(txtAnbar.Text = "", -1, cmbAnbar.Text))
                DA.SelectCommand.Parameters.AddWithValue("@Markaz", IIf(txtMarkaz.Text = "", -1, cmbMarkaz.Text))
                DA.SelectCommand.Parameters.AddWithValue("@Kala", cmbKala.Text)
                ' Dates go to the procedure as the boxes' text unchanged; only the report captions
                ' below blank out an unfilled date.
                DA.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
                DA.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
                tb = New DataSet
                DA.Fill(tb)

                ' With no rows, the user is told, the load indicator is ended and the guard is
                ' cleared, so another report can be requested.
                If tb.Tables(0).Rows.Count = 0 Then
                    Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                    frmMain.EndLoadReport(indxRpt)
                    newThread = Nothing
                    indxRpt = Nothing
                    Exit Sub
                End If


                boValues = New ParameterValues
                pdValue = New ParameterDiscreteValue
                Rpt = New rptStrKardeXPrsn
                Rpt.Database.Tables(0).SetDataSource(tb.Tables(0))

                ' Each parameter below follows one pattern: set pdValue, add it to boValues, and
                ' apply the collection to the field named in the report.
                pdValue.Value = KindVahed.K_Float
                boValues.Add(pdValue)
                Rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(boValues)

                ' The caption is "code / name". After CheckInf the person code is never empty, so
                ' the empty branch is not reached from btnOK_Click.
                pdValue.Value = IIf(cmbPrsn.Text = "", "", cmbPrsn.Text & " / " & txtPrsnName.Text)
                boValues.Add(pdValue)
                Rpt.DataDefinition.ParameterFields("pvPrsn").ApplyCurrentValues(boValues)

                ' Text that begins with "_" is treated as an unfilled date and prints an empty
                ' caption.
                pdValue.Value = IIf(InStr(txtDateFrom.Text, "_") = 1, "", txtDateFrom.Text)
                boValues.Add(pdValue)
                Rpt.DataDefinition.ParameterFields("pvDateFrom").ApplyCurrentValues(boValues)

                pdValue.Value = IIf(InStr(txtDateTo.Text, "_") = 1, "", txtDateTo.Text)
                boValues.Add(pdValue)
                Rpt.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(boValues)

                ' An empty store name label prints the all-stores caption instead of "code / name".
                pdValue.Value = IIf(txtAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
                boValues.Add(pdValue)
                Rpt.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(boValues)

                ' The goods caption puts the name first and the code second, the reverse of the
                ' person and store captions.
                pdValue.Value = Trim(txtKala.Text) & " / " & cmbKala.Text
                boValues.Add(pdValue)
                Rpt.DataDefinition.ParameterFields("pvNameKala").ApplyCurrentValues(boValues)

                ' Only the center name is printed; it is empty when no center was resolved.
                pdValue.Value = txtMarkaz.Text
                boValues.Add(pdValue)
                Rpt.DataDefinition.ParameterFields("pvMarkaz").ApplyCurrentValues(boValues)

                pdValue.Value = KindVahed.K_RGHM
                boValues.Add(pdValue)
                Rpt.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(boValues)

                ' Prn_Msg.rowStr holds print settings. Each flag chooses between its text and a
                ' single space for the title, header and footer parameters.
                If Prn_Msg.rowStr("PM_Title") = True Then
                    pdValue.Value = sysLogin.CompanyName
                Else
                    pdValue.Value = " "
                End If
                boValues.Add(pdValue)
                Rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(boValues)

                If Prn_Msg.rowStr("PM_up_Yes") = True Then
                    pdValue.Value = Prn_Msg.rowStr("PM_up_txt")
                Else
                    pdValue.Value = " "
                End If
                boValues.Add(pdValue)
                Rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(boValues)

                If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                    pdValue.Value = Prn_Msg.rowStr("PM_dn_txt")
                Else
                    pdValue.Value = " "
                End If
                boValues.Add(pdValue)
                Rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(boValues)

                ' PM_Big becomes 1 or 0 for the Bold parameter.
                If Prn_Msg.rowStr("PM_Big") = True Then
                    pdValue.Value = 1
                Else
                    pdValue.Value = 0
                End If
                boValues.Add(pdValue)
                Rpt.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(boValues)

                oRpt = New sysViewReport("")
                oRpt.CrView.ReportSource = Rpt
                oRpt.Text = "حق العمل کاری"
                ' The load indicator and guard are cleared before the window is shown.
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                oRpt.Show()
                oRpt = Nothing

            Catch ex As Exception
                ' The error path resets the cursor and the guard, so the button works again after
                ' a failure.
                Me.UseWaitCursor = False
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            End Try
        Finally

        End Try
        newThread = Nothing
    End Sub
#End Region

#Region "Kala"

    'Handles the DropDown event.
    Private Sub cmbKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKala.DropDown
        ' A new picker bound to cmbKala is built on each drop-down; its Closed event reaches
        ' PopupMenuKala_Closed through the WithEvents field.
        PopupMenuKala = New dlgStrMenuKala(dlgStrMenuKala.BankName.tbl_Kala, cmbKala)
    End Sub

    'Handles the Closed event of PopupMenu.
    Private Sub PopupMenuKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuKala.Closed
        ' An empty returnCode means nothing was picked, so both boxes keep their values; the
        ' dialog is disposed either way.
        If PopupMenuKala.returnCode <> "" Then
            txtKala.Text = PopupMenuKala.returnTitle
            cmbKala.Text = PopupMenuKala.returnCode
        End If
        PopupMenuKala.Dispose()
    End Sub

    'Handles the Leave event of the cmbKala.
    Private Sub cmbKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKala.Leave
        If cmbKala.Text = "" Then
            txtKala.Text = ""
            Exit Sub
        End If

        Dim com As New SqlCommand("SELECT  K_Code, K_Name FROM Kala WHERE K_Code = @Code", DBYear)
        com.Parameters.AddWithValue("@Code", cmbKala.Text)
        Dim dr As SqlDataReader = com.ExecuteReader
        Try
            ' The boxes are preset to 0 and empty. If no row matches, reading a column throws, and
            ' the Catch leaves code 0 with no name, which CheckInf then rejects.
            cmbKala.Text = 0
            txtKala.Text = ""
            dr.Read()
            txtKala.Text = dr(1).ToString
            cmbKala.Text = dr(0).ToString
        Catch
            cmbKala.Text = 0
            txtKala.Text = ""
        End Try
        ' The reader is closed after either branch.
        dr.Close()
    End Sub

#End Region

#Region "Markaz"
    Private Sub cmbMarkaz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        PopupMenuMarkaz = New dlgAccMenuCode(dlgAccMenuCode.BankName.tbl_Z, "", 2, cmbMarkaz)
    End Sub

    'Handles the Closed event of PopupMenu.
    Private Sub PopupMenuMarkaz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        If PopupMenuMarkaz.returnCode <> "" Then
            txtMarkaz.Text = PopupMenuMarkaz.returnTitle
            cmbMarkaz.Text = PopupMenuMarkaz.returnCode
        End If
        PopupMenuMarkaz.Dispose()
    End Sub

    'Handles the Leave event of the cmbMarkaz.
    Private Sub cmbMarkaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave
        If cmbMarkaz.Text = "" Then
            txtMarkaz.Text = ""
            Exit Sub
        End If

        ' Centers are looked up in DBBase, while stores, goods and persons use DBYear.
        Dim com As New SqlCommand("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Code =  @Code", DBBase)
        com.Parameters.AddWithValue("@Code", cmbMarkaz.Text)
        Dim dr As SqlDataReader = com.ExecuteReader
        Try
            txtMarkaz.Text = ""
            dr.Read()

            ' On no match the typed code stays and only the name is cleared, so OpenReport treats
            ' the center as unset and sends -1.
            cmbMarkaz.Text = dr(0).ToString
            txtMarkaz.Text = dr(1).ToString
        Catch
            txtMarkaz.Text = ""
        End Try
        dr.Close()
    End Sub

#End Region

#Region "Anbar"
    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.tbl_A, "", 2, cmbAnbar)
    End Sub

    'Handles the Closed event of PopupMenu.
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub

    'Handles the Leave event of the cmbAnbar.
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If

        ' Columns come back as name then code, the reverse of the other lookups, so dr(0) goes to
        ' the name box.
        Dim com As New SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code", DBYear)
        com.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim dr As SqlDataReader = com.ExecuteReader
        Try
            txtAnbar.Text = ""
            dr.Read()
            txtAnbar.Text = dr(0).ToString
            ' As with centers, an unknown store code stays in the box with an empty name, which
            ' the report reads as all stores.
            cmbAnbar.Text = dr(1).ToString
        Catch
            txtAnbar.Text = ""
        End Try
        dr.Close()
    End Sub

#End Region

#Region "Load Form"
    Private Sub rptfrmStrKardeX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A store or center is preselected only when there is exactly one flagged row of it.
        CheckForAnbarCount()
        CheckForMarkazCount()
    End Sub
    Private Sub CheckForAnbarCount()
        Dim DA As New SqlClient.SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim tb As New DataSet
        Try
            DA.Fill(tb)
            ' Zero or several flagged stores leave the boxes empty, and any query error is
            ' silently ignored.
            If tb.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = tb.Tables(0).Rows(0)(0)
                txtAnbar.Text = tb.Tables(0).Rows(0)(1)
            End If
        Catch
        End Try
    End Sub
    Private Sub CheckForMarkazCount()
        ' Same rule as for stores, but against the DBBase connection.
        Dim DA As New SqlClient.SqlDataAdapter("SELECT  Z_Code, Z_Name FROM Markaz WHERE Z_Flag = 1 ", DBBase)
        Dim tb As New DataSet
        Try
            DA.Fill(tb)
            If tb.Tables(0).Rows.Count = 1 Then
                cmbMarkaz.Text = tb.Tables(0).Rows(0)(0)
                txtMarkaz.Text = tb.Tables(0).Rows(0)(1)
            End If
        Catch
        End Try
    End Sub
#End Region

#Region "Moshtari"
    Private Sub txtCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsn.DropDown
        ' Person picker on the tbl_M list; its Closed handler copies the code first, then the
        ' title.
        PopupMenuPrsn = New dlgAccMenuCode(dlgAccMenuCode.BankName.tbl_M, "", 2, cmbPrsn)
    End Sub
    Private Sub PopupMenuPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuPrsn.Closed
        If PopupMenuPrsn.returnCode <> "" Then
            cmbPrsn.Text = PopupMenuPrsn.returnCode
            txtPrsnName.Text = PopupMenuPrsn.returnTitle
        End If
        PopupMenuPrsn.Dispose()
    End Sub
    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsn.Leave
        If cmbPrsn.Text = "" Then
            txtPrsnName.Text = ""
            Exit Sub
        End If
        Dim com As New SqlCommand("SELECT M_Code, M_Name FROM Moshtari WHERE M_Code = @Code", DBYear)
        com.Parameters.AddWithValue("@Code", cmbPrsn.Text)
        Dim dr As SqlDataReader = com.ExecuteReader
        Try
            ' If Read finds no row, reading dr(0) throws, so control passes to the Catch below.
            dr.Read()

            cmbPrsn.Text = dr(0)
            txtPrsnName.Text = dr(1)
        Catch
            ' An unknown person code is cleared with its name.
            cmbPrsn.Text = ""
            txtPrsnName.Text = ""
        End Try
        dr.Close()
    End Sub
#End Region
End Class
