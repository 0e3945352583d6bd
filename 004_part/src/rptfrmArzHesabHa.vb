' Builds a foreign-currency turnover report for every account whose code starts with the typed
' prefix, filtered by the chosen currency and an optional date range. btnOK_Click checks the
' input, builds the SQL into the shared cmd field and sets parameters on the shared adapter. It
' then sets indxRpt through frmMain.StartLoadReport and calls OpenReport. OpenReport runs the
' query, passes the rows and header values to the Crystal report, shows the viewer and clears
' indxRpt. Loading the form fills the currency list, and the account box looks up its title on
' leave or takes it from a picker.
Option Explicit On
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Windows.Forms
Imports Class_Library.MessageBox
Imports Class_Library.Common
Imports Component_Library
Imports الماس

Public Class rptfrmArzHesabHa
    Public code As String = -1

    Private sda As New SqlClient.SqlDataAdapter("", DBYear)
    Private O_Goroh, O_Kind As Integer
    Private lastCodeK, LastCodeM As String

#Region " PopupMenus "
    Private WithEvents PopupMenuK As dlgAccMenuAcc
    Private WithEvents PopupMenuM As dlgAccMenuAcc
    Private WithEvents PopupMenuT As dlgAccMenuAcc
    Private WithEvents PopupMenu As dlgAccMenuCode

    Private indxRpt As ToolStripItem
    Private newThread As Thread
#End Region

    ''' <summary>
    ''' Returns True only when an account code is typed; otherwise it shows a message, focuses the
    ''' box and returns False.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txtHsb.Text = "" Then
            ShowMessage(".كد حساب را وارد نمایید")
            txtHsb.Focus()
        Else
            Return True
        End If

        Return False
    End Function

    Private cmd As String
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A non-Nothing indxRpt means a report is still loading, so further clicks are ignored
        ' until OpenReport clears it.
        If indxRpt IsNot Nothing Then Exit Sub
        If Not sysAccess.U_List Then ShowMessage("!این کاربر اجازه چاپ ندارید") : Exit Sub

        If Not CheckInformation() Then Exit Sub


        ' An underscore left in the masked date box means the date is incomplete. With a complete
        ' start date, an opening-balance row sums all earlier currency debits and credits and is
        ' unioned with the detail rows. For example, debits of 500 and credits of 200 give Mande
        ' 300 and IsBed 1. The HAVING clause drops this row when both sums are zero.
        If InStr(txtDateFrom.Text, "_") = 0 Then
            cmd = "SELECT null as S_Sanad,'' as S_Date, ' مانده تا تاريخ ' + @DateFrom as S_Sharh ,sum(ArzBed) as Bed, Sum(ArzBes) as Bes, Case sum(ArzBed) When 0 Then 0 Else 1 End As IsBed, " & _
                  "sum(ArzBed) - sum(ArzBes) as Mande  FROM Sanad INNER JOIN  SanadITM ON Sanad.S_Sanad = SanadITM.S_Sanad  WHERE left(SanadITM.Acc , " & _
                  txtHsb.Text.Length & " )= @Acc and sanad.S_Date < @DateFrom " & _
                  " and A_Code = " & cmbArz.IteamTag & " having  (sum(Arzbed) <> 0 or sum(Arzbes) <> 0)" & _
                  "  Union "
        Else
            cmd = ""
        End If

        ' The account filter compares the first N characters of SanadITM.Acc, where N is the
        ' length of the typed code, so code "12" matches "12", "1201" and "12345".
        cmd = cmd & " SELECT SanadITM.S_Sanad, Sanad.S_Date, SanadITM.Sharh  as S_Sharh, SanadITM.ArzBed as Bed, SanadITM.ArzBes as Bes, Case ArzBed When 0 Then 0 Else 1 End As IsBed, (SanadITM.ArzBed) - (SanadITM.ArzBes) AS Mande  " & _
                    "FROM  Sanad INNER JOIN SanadITM ON Sanad.S_Sanad = SanadITM.S_Sanad  WHERE left(SanadITM.Acc , " & _
                    txtHsb.Text.Length & " )= @Acc"

        ' Only complete dates become bounds; with neither date filled, all dates are included.
        If InStr(txtDateFrom.Text, "_") = 0 And InStr(txtDateTo.Text, "_") = 0 Then
            cmd = cmd & " and Sanad.S_Date >=@DateFrom and Sanad.S_Date <=@DateTo"
        ElseIf InStr(txtDateFrom.Text, "_") = 0 Then
            cmd = cmd & " and Sanad.S_Date >=@DateFrom"
        ElseIf InStr(txtDateTo.Text, "_") = 0 Then
            cmd = cmd & " and Sanad.S_Date <=@DateTo"
        End If

        cmd = cmd & " and (Arzbed <> 0 or Arzbes <> 0) and A_Code = " & cmbArz.IteamTag & _
                    " Order by S_Date"

        ' The adapter is a field reused on every click, so old parameters must be cleared; both
        ' date parameters are added even when the query does not use them.
        sda.SelectCommand.Parameters.Clear()
        sda.SelectCommand.Parameters.AddWithValue("@Acc", txtHsb.Text)
        sda.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
        sda.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)

        indxRpt = frmMain.StartLoadReport("ارزی حسابها")
        OpenReport()

    End Sub

    Sub OpenReport()
        Try
            Dim dlg As sysViewReport

            ' cmd is only filled by btnOK_Click, so this method depends on that handler having run
            ' first.
            sda.SelectCommand.CommandText = cmd

            Dim ds As New DataSet

            sda.Fill(ds)
            ' With no rows, the loading marker and thread field are reset before the message, so a
            ' new request is accepted.
            If ds.Tables(0).Rows.Count = 0 Then
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                newThread = Nothing
                ShowMessage(".اطلاعاتی موجود نمی باشد", 2)
                Exit Sub
            End If

            Dim pvs As New CrystalDecisions.Shared.ParameterValues
            Dim pv As New CrystalDecisions.Shared.ParameterDiscreteValue()

            Dim rpt As New rptArzHesabHa
            rpt.Database.Tables(0).SetDataSource(ds.Tables(0))

            pv.Value = txtHsb.Text
            pvs.Add(pv)
            rpt.DataDefinition.ParameterFields("Acc").ApplyCurrentValues(pvs)

            pv.Value = txtHsb.Text
            pv.Value = txtTitleT.Text
            pvs.Add(pv)
            rpt.DataDefinition.ParameterFields("NameAcc").ApplyCurrentValues(pvs)
            pv.Value = sysInfo.today
            pvs.Add(pv)
            rpt.DataDefinition.ParameterFields("DateAcc").ApplyCurrentValues(pvs)

            ' An incomplete date is passed as an empty string so the report prints no date.
            pv.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            pvs.Add(pv)
            rpt.DataDefinition.ParameterFields("DateFrom").ApplyCurrentValues(pvs)
            pv.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            pvs.Add(pv)
            rpt.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(pvs)

            ' The company name is printed only when the PM_Title print setting is set.
            pv.Value = IIf(Prn_Msg.rowStr.Item("PM_Title"), sysLogin.CompanyName, "")
            pvs.Add(pv)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(pvs)

            ' The header text comes from PM_up_txt when PM_up_Yes is True, otherwise a single
            ' space; the footer below follows the same rule.
            If Prn_Msg.rowAcc.Item("PM_up_Yes") = True Then
                pv.Value = Prn_Msg.rowAcc.Item("PM_up_txt")
            Else
                pv.Value = " "
            End If
            pvs.Add(pv)
            rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(pvs)
            If Prn_Msg.rowAcc.Item("PM_dn_Yes") = True Then
                pv.Value = Prn_Msg.rowAcc.Item("PM_dn_txt")
            Else
                pv.Value = " "
            End If
            pvs.Add(pv)
            rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(pvs)

            dlg = New sysViewReport("")
            dlg.CrView.ReportSource = rpt

            ' The loading marker is cleared before the viewer opens, so another report can be
            ' requested while it is shown.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            dlg.Text = "گردش ارزی حسابها"
            dlg.Show()
            dlg = Nothing

        Catch ex As Exception
            ' On any error the marker is cleared so the OK button works again.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "General Error")
        End Try
        newThread = Nothing
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Only the exact code with O_Sub = 0 is looked up; if no row exists, reading the item throws,
    ''' the error is swallowed and the title stays empty.
    ''' </summary>
    Private Sub txtHsb_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHsb.Leave
        If txtHsb.Text = "" Then
            txtTitleT.Text = ""
            Exit Sub
        End If

        Dim cmd As New SqlClient.SqlCommand("SELECT O_Name FROM Onvan WHERE O_Acc = @Acc and O_Sub = 0", DBYear)
        cmd.Parameters.AddWithValue("@Acc", txtHsb.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            txtTitleT.Text = ""
            dr.Read()
            txtTitleT.Text = dr.Item(0)
        Catch
        End Try
        dr.Close()
    End Sub

    Private Sub txtHsb_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHsb.DropDown
        ' Opens the account picker attached to txtHsb; its choice is applied in PopupMenuT_Closed.
        PopupMenuT = New dlgAccMenuAcc(dlgAccMenuAcc.BankName.An, "", 8, Me.txtHsb)
    End Sub


    Private Sub PopupMenuT_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuT.Closed
        ' An empty returnCode means nothing was picked, so the current code and title are kept.
        If PopupMenuT.returnCode <> "" Then
            txtHsb.Text = PopupMenuT.returnCode
            txtTitleT.Text = PopupMenuT.returnTitle
        End If
        PopupMenuT.Dispose()
    End Sub

    Private Sub rptfrmArzHesabHa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each currency is added with its name as the text and A_Code as the tag used in the
        ' report filter; with no rows, setting SelectedIndex fails and the error is swallowed.
        Dim cmd As New SqlCommand("SELECT A_Name, A_Code From Arz ", DBBase)
        Dim dr As SqlDataReader = cmd.ExecuteReader
        Try
            Do While dr.Read
                cmbArz.AddItem(CStr(dr(0)), dr(1))
            Loop

            cmbArz.SelectedIndex = 0
        Catch
        End Try
        dr.Close()
    End Sub
End Class
