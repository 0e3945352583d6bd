' Builds an itemized warehouse-document report for one person. btnOK_Click checks permission, the
' person and the document kinds, then calls OpenReport and finally Save_Info. OpenReport turns the
' form's inputs into a SQL query over Factor1, Factor2, Kala and Moshtari, binds the result to a
' Crystal report, fills its parameters and shows it in a sysViewReport window. The person's code
' is resolved to a name and an account, either when cmbPrsn loses focus or through a popup. The
' account kept in cmbPrsn.Tag later feeds the balance parameter.
Imports Class_Library.SaveButtonClass
Imports Component_Library
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports Class_Library
Imports الماس

Public Class rptfrmStrAsnadAnbar
    '****************  MEMBERS   *****************

    Private indxRpt As System.Windows.Forms.ToolStripItem
    Private newThread As System.Threading.Thread
    Private where As String
    Private param As String
    Private WithEvents PopupCode1, PopupCode2 As dlgAccMenuAcc
    Private WithEvents PopupMenuT As dlgAccMenuAcc
    ''' <summary>
    ''' A new instance is created on each drop-down of cmbPrsn and disposed in its Closed handler.
    ''' </summary>
    Private WithEvents PopupMenuPrsn As dlgAccMenuCode
    Dim Acc2 As String

    '****************  Constructor   *****************

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub



    '****************  Private Methods   *****************

    Private Sub Save_Info()
        ' A checked box is stored as 0 and an unchecked one as 1, and Load_Info reads them back
        ' the same way. Key "0" defaults to "0", so chkMande starts checked with no saved setting.
        ' Key "1" defaults to "1", so chkGhymt starts unchecked.
        SaveSetting(الماس.clsGeneralModule.ProgramRegEdit, "rpt" & Name, "0", IIf(chkMande.Checked = True, 0, 1))
        SaveSetting(الماس.clsGeneralModule.ProgramRegEdit, "rpt" & Name, "1", IIf(chkGhymt.Checked = True, 0, 1))
    End Sub
    Private Sub Load_Info()
        Dim a As Integer

        ' GetSetting returns a string, which is converted to Integer when it is assigned to a.
        a = GetSetting(الماس.clsGeneralModule.ProgramRegEdit, "rpt" & Name, "0", "0")
        If a = 0 Then chkMande.Checked = True Else chkMande.Checked = False
        a = GetSetting(الماس.clsGeneralModule.ProgramRegEdit, "rpt" & Name, "1", "1")
        If a = 0 Then chkGhymt.Checked = True Else chkGhymt.Checked = False

    End Sub
    ''' <summary>
    ''' Looks only at the children of the first root of each tree. It returns False at the first
    ''' unchecked child, so True means every kind in both trees is checked.
    ''' </summary>
    Private Function AllNodesChecked() As Boolean
        Dim objNode As TreeNode
        For Each objNode In lstSadere.Nodes(0).Nodes
            If objNode.Checked = False Then
                Return False
            End If
        Next
        For Each objNode In lstVarede.Nodes(0).Nodes
            If objNode.Checked = False Then
                Return False
            End If
        Next
        Return True
    End Function
    Private Function FactorKind() As String
        ' When every kind is checked, no F_Kind condition is added, so documents of any kind are
        ' selected, including kinds that neither tree lists.
        If AllNodesChecked() = True Then
            Return ""
        Else
            Dim tmpStr As String
            With lstVarede.Nodes(0)
                ' Maps each child position of lstVarede to a kind code: positions 0 to 7 give 1,
                ' 2, 3, 5, 6, 21, 4, 7. Each code is followed by ", ". The code reads children by
                ' index, so the root needs at least eight children.
                tmpStr = IIf(.Nodes.Item(0).Checked, "1, ", "") & IIf(.Nodes.Item(1).Checked, "2, ", "") & IIf(.Nodes.Item(2).Checked, "3, ", "") & IIf(.Nodes.Item(3).Checked, "5, ", "") & IIf(.Nodes.Item(4).Checked, "6, ", "") & IIf(.Nodes.Item(5).Checked, "21, ", "") & IIf(.Nodes.Item(6).Checked, "4, ", "") & IIf(.Nodes.Item(7).Checked, "7, ", "")
            End With
            With lstSadere.Nodes(0)
                ' Maps positions 0 to 7 of lstSadere to 10, 2, 13, 12, 14, 15, 20, 16. Code 2 can
                ' therefore appear twice in the list, which IN accepts.
                tmpStr = tmpStr + (IIf(.Nodes.Item(0).Checked, "10, ", "") & IIf(.Nodes.Item(1).Checked, "2, ", "") & IIf(.Nodes.Item(2).Checked, "13, ", "") & IIf(.Nodes.Item(3).Checked, "12, ", "") & IIf(.Nodes.Item(4).Checked, "14, ", "") & IIf(.Nodes.Item(5).Checked, "15, ", "") & IIf(.Nodes.Item(6).Checked, "20, ", "") & IIf(.Nodes.Item(7).Checked, "16, ", ""))
            End With
            ' Drops the final ", ". For example, with only lstVarede positions 0 and 6 checked,
            ' tmpStr is "1, 4, " and the result is " F_Kind in ( 1, 4 ) and   ". OpenReport trims
            ' the trailing "and   " later.
            Return " F_Kind in ( " & tmpStr.Substring(0, tmpStr.Length - 2) & " ) and   "
        End If
    End Function

    '****************  Event Handlers   *****************

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If sysAccess.U_List = False Then
            MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.Information)
            Return
        End If

        If cmbPrsn.Text = "" Then
            MessageBox.ShowMessage(clsMessages.EnterX("کد شخص"), MessageBox.MessageDlgType.Information)
            cmbPrsn.Focus()
            Exit Sub
        End If
        ' The Leave handler clears txtPrsn when the code is not found. An empty name with a
        ' non-empty code therefore means the code is not valid.
        If txtPrsn.Text = "" Then
            MessageBox.ShowMessage(clsMessages.NotValidX("کد شخص"), MessageBox.MessageDlgType.Information)
            cmbPrsn.Focus()
            Exit Sub
        End If

        ' Requires the root node of at least one tree to be checked, not any particular child.
        If lstSadere.Nodes(0).Checked = False And lstVarede.Nodes(0).Checked = False Then
            MessageBox.ShowMessage("نوع سند را انتخاب نمایید", MessageBox.MessageDlgType.Information)
            lstVarede.Focus()
            Exit Sub
        End If

        ' The returned item is kept in indxRpt so that OpenReport can end the loading indicator on
        ' each of its exit paths: no rows, success, or an exception.
        indxRpt = frmMain.StartLoadReport("صورت ریز اقلام اسناد انبار")
        OpenReport()
        ' Runs whatever the outcome of OpenReport, so the checkbox choices are remembered even
        ' when no report is shown.
        Save_Info()

    End Sub
    Private Sub txtCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsn.DropDown
        PopupMenuPrsn = New dlgAccMenuCode(dlgAccMenuCode.BankName.Moshtari, "", 2, cmbPrsn)
    End Sub
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupMenuPrsn.Closed
        ' An empty returnCode means nothing was chosen, and the current code and name are kept.
        If PopupMenuPrsn.returnCode <> "" Then
            cmbPrsn.Text = PopupMenuPrsn.returnCode
            txtPrsn.Text = PopupMenuPrsn.returnTitle
        End If
        PopupMenuPrsn.Dispose()
    End Sub

    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsn.Leave

        If cmbPrsn.Text = "" Then
            txtPrsn.Text = ""
            Exit Sub
        End If

        ' ExecuteReader needs the DBYear connection to be open already; this method does not open
        ' it.
        Dim cmd As New SqlCommand("SELECT M_Code, M_Name, M_Acc FROM Moshtari WHERE M_Code = @M_Code", الماس.clsGeneralModule.DBYear)
        cmd.Parameters.AddWithValue("@M_Code", cmbPrsn.Text)
        Dim theReader As SqlDataReader = cmd.ExecuteReader()

        ' If the code has no row, Read returns False and reading theReader(0) throws. The Catch
        ' then sets the code to "0" and clears the name. cmbPrsn.Tag keeps whatever account it
        ' held before.
        Try
            theReader.Read()
            cmbPrsn.Text = CStr(theReader(0))
            txtPrsn.Text = CStr(theReader(1))
            cmbPrsn.Tag = theReader("M_Acc").ToString
        Catch
            cmbPrsn.Text = CStr(0)
            txtPrsn.Text = ""
        End Try
        theReader.Close()

    End Sub

    Public Sub OpenReport()
        Dim PROJ1 As sysViewReport
        Try
            Dim proj As ReportDocument
            Dim myAdapter As New SqlDataAdapter("", الماس.clsGeneralModule.DBYear)
            Dim myDataSet As New DataSet
            Dim pvCol As New ParameterValues
            Dim pvValue As New ParameterDiscreteValue
            Dim pvName As String

            With myAdapter.SelectCommand
                ' Nums is FK_Num for kinds below 20, and null for other kinds such as 20 and 21.
                ' The CASE also labels kinds 20 and 21 as ''. MabKol is the unit price times the
                ' quantity.
                .CommandText = " Select F_No, F_Date as Date, CASE F_Kind WHEN 0 THEN 'موجودي اوليه ' " & _
                                                                        "WHEN 1 THEN 'فاكتور خريد' " & _
                                                                        " WHEN 2 THEN 'انتقالي' " & _
                                                                        "WHEN 3 THEN 'تعديل اضافه' " & _
                                                                        " WHEN 4 THEN 'قبض برگشت' " & _
                                                                        " WHEN 5 THEN 'رسيد توليد' " & _
                                                                        " WHEN 6 THEN 'مرجوع فروش' " & _
                                                                        "WHEN 7 THEN 'رسید انبار' " & _
                                                                        "WHEN 10 THEN 'فاكتور فروش' " & _
                                                                        " WHEN 12 THEN 'تعديل کسر' " & _
                                                                        "WHEN 13 THEN 'حواله مصرف' " & _
                                                                        "WHEN 14 THEN 'مرجوع خريد' " & _
                                                                        " WHEN 15 Then 'فروش امانی' " & _
                                                                        "WHEN 16 THEN 'حواله انبار' " & _
                                                                        "ELSE '' END AS Kind ,  " & _
                                                                        " K_Name + '  ' + FK_Sharh as sharh ," & _
                                                                        " K_Vahed as Vahed, " & _
                                                                        " Case When F_Kind < 10 and F_Kind <> 2  Then (FK_Num) " & _
                                                                        "When ( F_Kind > 9 and F_Kind < 20 ) or F_Kind = 2 Then (FK_Num) else null End As Nums, " & _
                                                                        " FK_Mab As MabV, FK_Mab * FK_Num as MabKol, M_Address, M_Tel1, M_Tel2, M_Mobil " & _
                                                                        " From Factor1 Inner Join Factor2 On F_Factor = FK_Factor Join Kala on K_Code = FK_Kala " & _
                                                                        " Left Outer Join Moshtari ON Factor1.F_Moshtari = Moshtari.M_Code " & _
                                                                        " "

                ' A date with a "_" left in its mask is not fully typed and adds no bound.
                .CommandText += " WHERE " & FactorKind() & _
                         IIf(txtPrsn.Text = "", "", " F_Moshtari = @F_Moshtari and   ") & _
                         IIf(InStr(txtDateFrom.Text, "_") <> 0, "", " F_Date >= @DateFrom and   ") & _
                         IIf(InStr(txtDateTo.Text, "_") <> 0, "", " F_Date <= @DateTo and   ")
                ' All three parameters are always added, even when their condition was left out of
                ' the WHERE. The dates are sent as the strings typed in the masked boxes.
                .Parameters.AddWithValue("@F_Moshtari", cmbPrsn.Text)
                .Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
                .Parameters.AddWithValue("@DateTo", txtDateTo.Text)

                ' Removes the last six characters. That is the "and   " of the last condition, or
                ' "WHERE " itself when no condition was added. For example, "... WHERE  F_Date >=
                ' @DateFrom and   " becomes "... WHERE  F_Date >= @DateFrom ".
                .CommandText = .CommandText.Substring(0, .CommandText.Length - 6)
                .CommandText += "  Order by Date"
            End With

            ' When chkGhymt is checked, the rptStrAsnadAnbarBiGhymt layout is used. Only the other
            ' layout receives the K_Float parameter below.
            proj = If(chkGhymt.Checked = True, CType(New rptStrAsnadAnbarBiGhymt, ReportDocument), New rptStrAsnadAnbar)
            myAdapter.Fill(myDataSet)
            proj.Database.Tables(0).SetDataSource(myDataSet.Tables(0))

            Dim M_TEl As String

            ' With no rows, the indicator is ended and a warning is shown instead of a viewer.
            If myDataSet.Tables(0).Rows.Count = 0 Then
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                newThread = Nothing
                MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", MessageBox.MessageDlgType.Warning)
                Exit Sub
            End If

            ' pvValue and pvCol are shared by every parameter below. Each block sets the value,
            ' appends it to pvCol and applies the collection to the named field.
            If chkGhymt.Checked = False Then
                pvName = "K_Float"
                pvValue.Value = الماس.clsGeneralModule.KindVahed.K_Float
                pvCol.Add(pvValue)
                proj.DataDefinition.ParameterFields(pvName).ApplyCurrentValues(pvCol)
            End If

            pvName = "K_RGHM"
            pvValue.Value = الماس.clsGeneralModule.KindVahed.K_RGHM
            pvCol.Add(pvValue)
            proj.DataDefinition.ParameterFields(pvName).ApplyCurrentValues(pvCol)

            pvName = "pvMandeHsb"
            ' The balance is computed from the account stored in cmbPrsn.Tag by the Leave handler.
            ' It uses the first ten characters of the system's current date.
            pvValue.Value = الماس.clsGeneralModule.MandeHesab(cmbPrsn.Tag, الماس.clsGeneralModule.sysInfo.today.Substring(0, 10), 0)
            pvCol.Add(pvValue)
            proj.DataDefinition.ParameterFields(pvName).ApplyCurrentValues(pvCol)

            pvName = "pvNamePrsn"
            pvValue.Value = txtPrsn.Text
            pvCol.Add(pvValue)
            proj.DataDefinition.ParameterFields(pvName).ApplyCurrentValues(pvCol)

            pvName = "pvAddress"

            ' Joins the phone numbers found in the first row with " - ", skipping empty ones. For
            ' example, Tel1 "111", Tel2 "" and Mobil "999" give "111 - 999".
            M_TEl = myDataSet.Tables(0).Rows(0)("M_Tel1").ToString
            If M_TEl <> "" And myDataSet.Tables(0).Rows(0)("M_Tel2").ToString <> "" Then M_TEl += " - "
            M_TEl += myDataSet.Tables(0).Rows(0)("M_Tel2").ToString
            If M_TEl <> "" And myDataSet.Tables(0).Rows(0)("M_Mobil").ToString <> "" Then M_TEl += " - "
            M_TEl += myDataSet.Tables(0).Rows(0)("M_Mobil").ToString

            ' Each label is added only when its part is non-empty, so a person with no address and
            ' no phones gets an empty string.
            pvValue.Value = IIf(myDataSet.Tables(0).Rows(0)("M_Address").ToString = "", "", "آدرس: " & myDataSet.Tables(0).Rows(0)("M_Address").ToString) & _
                            IIf(M_TEl = "", "", "     تلفن: " & M_TEl)
            pvCol.Add(pvValue)
            proj.DataDefinition.ParameterFields(pvName).ApplyCurrentValues(pvCol)

            pvName = "ShowMande"
            pvValue.Value = chkMande.Checked
            pvCol.Add(pvValue)
            proj.DataDefinition.ParameterFields(pvName).ApplyCurrentValues(pvCol)

            pvName = "pvDateFrom"
            ' Same rule as the WHERE clause: a date still holding "_" is shown as empty.
            pvValue.Value = IIf(InStr(txtDateFrom.Text, "_") <> 0, "", txtDateFrom.Text)
            pvCol.Add(pvValue)
            proj.DataDefinition.ParameterFields(pvName).ApplyCurrentValues(pvCol)

            pvName = "pvDateTo"
            pvValue.Value = IIf(InStr(txtDateTo.Text, "_") <> 0, "", txtDateTo.Text)
            pvCol.Add(pvValue)
            proj.DataDefinition.ParameterFields(pvName).ApplyCurrentValues(pvCol)

            pvName = "SystemName"
            ' The company name appears only when the PM_Title print setting is true.
            pvValue.Value = IIf(CBool(الماس.clsGeneralModule.Prn_Msg.rowCbn.Item("PM_Title")), الماس.clsGeneralModule.sysLogin.CompanyName, "")
            pvCol.Add(pvValue)
            proj.DataDefinition.ParameterFields(pvName).ApplyCurrentValues(pvCol)

            pvName = "pvBalanevis"
            ' The header and footer texts come from the print settings row. A single space is used
            ' when they are turned off.
            If CBool(الماس.clsGeneralModule.Prn_Msg.rowCbn.Item("PM_up_Yes")) = True Then
                pvValue.Value = الماس.clsGeneralModule.Prn_Msg.rowCbn.Item("PM_up_txt")
            Else
                pvValue.Value = " "
            End If
            pvCol.Add(pvValue)
            proj.DataDefinition.ParameterFields(pvName).ApplyCurrentValues(pvCol)

            pvName = "pvZirnevis"
            If CBool(الماس.clsGeneralModule.Prn_Msg.rowCbn.Item("PM_dn_Yes")) = True Then
                pvValue.Value = الماس.clsGeneralModule.Prn_Msg.rowCbn.Item("PM_dn_txt")
            Else
                pvValue.Value = " "
            End If

            pvCol.Add(pvValue)
            proj.DataDefinition.ParameterFields(pvName).ApplyCurrentValues(pvCol)

            PROJ1 = New sysViewReport("")
            PROJ1.CrView.ShowExportButton = True
            PROJ1.CrView.ReportSource = proj
            ' The indicator is ended before the viewer is shown. indxRpt is cleared so it is not
            ' ended a second time.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing

            PROJ1.Text = "صورت ریز اقلام اسناد انبار"
            PROJ1.Show()
            PROJ1 = Nothing

        Catch ex As Exception
            ' Any failure while querying or filling the report ends the indicator and shows the
            ' exception message.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Warning)
        End Try
        newThread = Nothing
    End Sub
    Private Sub rptfrmCbnNghdCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The trees are expanded and the saved checkbox states are restored each time the form
        ' loads.
        lstSadere.ExpandAll()
        lstVarede.ExpandAll()
        Load_Info()
    End Sub


    ''' <summary>
    ''' lstVarede becomes read-only while any child of lstSadere is checked. It becomes editable
    ''' again once none are checked.
    ''' </summary>
    Private Sub lstSadere_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles lstSadere.AfterCheck
        'Treat this as a "radio button" check 

        lstVarede.ReadOnly = False
        For Each objNode As TreeNode In lstSadere.Nodes(0).Nodes
            If objNode.Checked = True Then
                lstVarede.ReadOnly = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Mirrors lstSadere_AfterCheck: lstSadere stays read-only while any child of lstVarede is
    ''' checked, so kinds are picked from one tree at a time.
    ''' </summary>
    Private Sub lstVarede_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles lstVarede.AfterCheck
        lstSadere.ReadOnly = False
        For Each objNode As TreeNode In lstVarede.Nodes(0).Nodes
            If objNode.Checked = True Then
                lstSadere.ReadOnly = True
            End If
        Next
    End Sub
End Class
