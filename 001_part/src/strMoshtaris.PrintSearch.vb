' Code behind a form for a table of people records (Moshtari) that searches them in the grid,
' loads one into the edit tabs, proposes the next code, prints a Crystal report and exports to
' Excel. Searching runs on the in-memory view dvMoshtari: both search paths sort it by the column
' being matched, then move the currency manager cm and the grid selection to a hit. The field i is
' the step position for repeated F3 searches and is reset when the search mode changes. indxRpt
' holds the report loading handle from a print click until OpenReport finishes, and blocks further
' print clicks until then.
Imports Fentedor_CLL
Imports Fentedor_COI
Imports Class_Library
Imports System.Data.SqlClient
Imports System.Data.SqlDbType
Imports System.IO
Imports Microsoft.Office.Interop
Imports System.Globalization.CultureInfo
Imports Fentedor_Class.uFentedor_Class, System.Threading
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports الماس
Partial Public Class strMoshtaris
    Inherits clsForm

    ''' <summary>
    ''' An empty byte array gives Nothing. The stream is not disposed, because Image.FromStream
    ''' needs its stream to stay open for the image's lifetime.
    ''' </summary>
    Private Function SetPic(ByVal arrPicture() As Byte) As Object
        Dim strmPicture As New MemoryStream(arrPicture)
        If strmPicture.Length = 0 Then
            Return Nothing
        Else
            Dim objImage As Image
            objImage = System.Drawing.Image.FromStream(strmPicture)
            Return objImage
        End If
    End Function
    Private Sub txtNameL_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameL.Enter
        ' Loads one of two keyboard layouts by identifier, chosen by txtLan's index. Leaving the
        ' box always restores the first one.
        Select Case txtLan.SelectedIndex
            Case 0
                Dim setLang As String = "00000429"
                LoadKeyboardLayout(setLang, 1)
            Case 1
                Dim setLang As String = "00000409"
                LoadKeyboardLayout(setLang, 1)
        End Select
    End Sub

    Private Sub txtNameL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameL.Leave
        Dim setLang As String = "00000429"
        LoadKeyboardLayout(setLang, 1)
    End Sub

    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.Leave
        txtCode.Text = Functions.SetCode(txtCode.Text, 4)
    End Sub

    ''' <summary>
    ''' Incremental search. Text that converts to Integer matches M_Code ("123" gives M_Code), and
    ''' any other text fails the conversion and matches M_Name ("ali" gives M_Name). Any error is
    ''' swallowed, so half-typed input never raises.
    ''' </summary>
    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        If txtSearch.Text = "" Then Exit Sub
        Dim nameSort As String
        Dim ir() As System.Data.DataRow
        Dim SearchValue As Integer
        Try
            SearchValue = txtSearch.Text
            nameSort = "M_Code"
        Catch ex As Exception
            nameSort = "M_Name"

        End Try
        Try

            ' Sort must be the matched column before dvMoshtari.Find, which searches on the sort
            ' key.
            dvMoshtari.Sort = nameSort
            ' Contains mode wraps the text in * wildcards, while the other mode matches a prefix
            ' with a trailing %. Quotes are doubled so the filter literal stays valid. A chosen
            ' group adds an M_Goroh equality.
            If chkInText.Checked AndAlso chkInText.Enabled Then
                If cmbtp1GrpMoshtari.Text = "" Then
                    ir = dvMoshtari.Table.Select("Convert(" & nameSort + ", 'System.String') Like '*" + txtSearch.Text.Replace("'", "''") + "*'")
                Else
                    ir = dvMoshtari.Table.Select("Convert(" & nameSort + ", 'System.String') Like '*" + txtSearch.Text.Replace("'", "''") + "*' and M_Goroh = " + cmbtp1GrpMoshtari.Text)
                End If
            Else
                If cmbtp1GrpMoshtari.Text = "" Then
                    ir = dvMoshtari.Table.Select("Convert(" & nameSort + ", 'System.String') Like '" + txtSearch.Text.Replace("'", "''") + "%'")
                Else
                    ir = dvMoshtari.Table.Select("Convert(" & nameSort + ", 'System.String') Like '" + txtSearch.Text.Replace("'", "''") + "%' and M_Goroh = " + cmbtp1GrpMoshtari.Text)
                End If
            End If

            ' Only the first hit is selected. Find turns its key into a position in the sorted
            ' view, and cm and the grid then follow that position.
            If ir.Length > 0 Then
                grdMoshtari.UnSelect(grdMoshtari.CurrentRowIndex)
                cm.Position = dvMoshtari.Find(ir(0)(nameSort))
                grdMoshtari.Select(cm.Position)
            End If

        Catch ex As Exception

        End Try

    End Sub

    Public Overrides Sub btnPrint_Click()
        ' An empty table prints nothing. A non-Nothing indxRpt means a report is already loading,
        ' so a second click is ignored until OpenReport clears it.
        If dsMoshtari.Tables(0).Rows.Count = 0 Then

        Else
            If Not indxRpt Is Nothing Then Exit Sub
            If Not sysAccess.U_List Then
                MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.Error)
                Exit Sub
            End If
            indxRpt = frmMain.StartLoadReport("گزارش اشخاص")
            OpenReport()
        End If
    End Sub

    ''' <summary>
    ''' The query is restricted to a group only when txtNameGrp has text, and the parameter value
    ''' then comes from cmbtp1GrpMoshtari. The filled table is bound to the report's first table.
    ''' </summary>
    Public Sub OpenReport()
        Try
            Dim DataReport As SqlDataAdapter
            If txtNameGrp.Text <> "" Then
                DataReport = New SqlDataAdapter("Select * from Moshtari Where M_Goroh = @Goroh", DBYear)
                DataReport.SelectCommand.Parameters.AddWithValue("@Goroh", cmbtp1GrpMoshtari.Text)
            Else
                DataReport = New SqlDataAdapter("Select * from Moshtari ", DBYear)
            End If

            Dim DtSet As DataSet
            Dim ppVal As New ParameterValues
            Dim DisPara As New ParameterDiscreteValue


            DtSet = New DataSet
            DataReport.Fill(DtSet)
            Dim MyRpt As New rptStrMoshtari

            MyRpt.Database.Tables(0).SetDataSource(DtSet.Tables(0))

            DisPara.Value = sysInfo.today
            ppVal.Add(DisPara)
            MyRpt.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(ppVal)

            DisPara.Value = txtNameGrp.Text
            ppVal.Add(DisPara)
            MyRpt.DataDefinition.ParameterFields("pvNameGrp").ApplyCurrentValues(ppVal)

            DisPara.Value = sysLogin.CompanyName
            ppVal.Add(DisPara)
            MyRpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(ppVal)

            ' Each flag read from Prn_Msg.rowStr decides whether a report parameter gets the
            ' configured text or a single space. For example, PM_up_Yes False sends " " to
            ' pvBalanevis.
            If Prn_Msg.rowStr("PM_Title") = True Then
                DisPara.Value = sysLogin.CompanyName
            Else
                DisPara.Value = " "
            End If

            ppVal.Add(DisPara)
            MyRpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(ppVal)


            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                DisPara.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                DisPara.Value = " "
            End If

            ppVal.Add(DisPara)
            MyRpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(ppVal)


            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                DisPara.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                DisPara.Value = " "
            End If
            ppVal.Add(DisPara)
            MyRpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(ppVal)


            ' Bold receives 1 when PM_Big is set, otherwise 0.
            If Prn_Msg.rowStr("PM_Big") = True Then
                DisPara.Value = 1
            Else
                DisPara.Value = 0
            End If
            ppVal.Add(DisPara)
            MyRpt.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(ppVal)

            Dim ogsshow As New sysViewReport("")
            ogsshow.CrView.ReportSource = MyRpt
            ogsshow.Text = "گزارش اشخاص"
            ' Both the success and error paths end the loading indicator and clear indxRpt, so
            ' btnPrint_Click accepts the next request.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            ogsshow.Show()
            ogsshow = Nothing
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub

    ''' <summary>
    ''' Builds the same filter as txtSearch_TextChanged but steps through the hits using i. With
    ''' three hits and i at 0, successive presses select hit 1, then hit 2, then only reset i to 0,
    ''' and the next press selects hit 1 again.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If txtSearch.Text = "" Then Exit Sub
        Dim nameSort As String
        Dim ir() As System.Data.DataRow
        Dim SearchValue As Integer
        Try
            SearchValue = txtSearch.Text
            nameSort = "M_Code"
        Catch ex As Exception
            nameSort = "M_Name"

        End Try
        dvMoshtari.Sort = nameSort
        Dim tbl As DataTable = dvMoshtari.Table
        If chkInText.Checked Then
            If cmbtp1GrpMoshtari.Text = "" Then
                ir = dvMoshtari.Table.Select("Convert(" & nameSort + ", 'System.String') Like '*" + txtSearch.Text.Replace("'", "''") + "*'")
            Else
                ir = dvMoshtari.Table.Select("Convert(" & nameSort + ", 'System.String') Like '*" + txtSearch.Text.Replace("'", "''") + "*' and M_Goroh = " + cmbtp1GrpMoshtari.Text)
            End If
        Else
            If cmbtp1GrpMoshtari.Text = "" Then
                ir = dvMoshtari.Table.Select("Convert(" & nameSort + ", 'System.String') Like '" + txtSearch.Text.Replace("'", "''") + "%'")
            Else
                ir = dvMoshtari.Table.Select("Convert(" & nameSort + ", 'System.String') Like '" + txtSearch.Text.Replace("'", "''") + "%' and M_Goroh = " + cmbtp1GrpMoshtari.Text)
            End If
        End If
        If ir.Length > 0 And i + 1 < ir.Length Then
            i += 1
            grdMoshtari.UnSelect(grdMoshtari.CurrentRowIndex)
            cm.Position = dvMoshtari.Find(ir(i)(nameSort))
            grdMoshtari.Select(cm.Position)
        ElseIf ir.Length > 0 Then
            i = 0
        End If
        tbl = Nothing
        grdMoshtari.Focus()

    End Sub

    ''' <summary>
    ''' Keyboard shortcuts run a button's handler only while that button is visible. F3 repeats the
    ''' search, and F2 focuses txtCodeK on tab 1 or 2 while saving is possible.
    ''' </summary>
    Private Sub strMoshtari_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible Then
            btnDelete_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Enter And btnEdit.Visible Then
            btnEdit_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.S And btnOK.Visible = True Then
            btnOK_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Insert And btnNew.Visible Then
            btnNew_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Escape And btnCancel.Visible Then
            btnCancel_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F3 Then
            btnSearch_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F2 And (tabpage.SelectedIndex = 1 Or tabpage.SelectedIndex = 2) And btnOK.Visible Then
            txtCodeK.Focus()
        End If
    End Sub
    Public Overrides Sub btnHelp_Click()
        Help.ShowHelp(Me, HelpURL, "URL/پارامتر/معرفي%20مشخصات%20اشخاص.htm")
    End Sub

    ''' <summary>
    ''' Proposes the next code within the chosen group as Max(M_Code)+1. The value is passed through
    ''' Functions.SetCode with width 4, and the four characters ending at the raw value's length are
    ''' kept.
    ''' </summary>
    Private Sub MaxCode()
        Dim mycmd As New SqlCommand("SELECT Max(M_Code)+ 1 From Moshtari WHERE M_Goroh = @Goroh", DBYear)
        mycmd.Parameters.AddWithValue("@Goroh", cmbtp2GrpMoshtari.Text)
        Dim myread As SqlDataReader
        myread = mycmd.ExecuteReader
        ' Any failure while reading sets 0001. This includes a Substring start below zero, which
        ' happens when the raw value has fewer than four characters.
        Try
            While myread.Read
                txtCode.Text = Functions.SetCode(myread.Item(0), 4).Substring(myread.Item(0).ToString.Length - 4, 4)
            End While
        Catch
            txtCode.Text = "0001"
        End Try
        myread.Close()
    End Sub

    ''' <summary>
    ''' Ignored during New or Edit so unsaved input is not overwritten. Only child nodes are loaded:
    ''' the node's Tag is the code and its parent's Tag is the group.
    ''' </summary>
    Private Sub TreeView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView1.DoubleClick

        If status = Type.New Or status = Type.Edit Then Exit Sub
        If TreeView1.SelectedNode Is Nothing OrElse TreeView1.SelectedNode.Parent Is Nothing Then Exit Sub

        ' Reloads every record joined with its group name on each double-click, then picks the one
        ' row matching both tags.
        adMoshtariInf.SelectCommand.CommandText = "SELECT GorohM.GM_Name, M_Code as M_Code, Moshtari.* FROM Moshtari INNER JOIN GorohM ON Moshtari.M_Goroh = GorohM.GM_Code  "
        dsMoshtariInf.Clear()
        adMoshtariInf.Fill(dsMoshtariInf)
        If dsMoshtariInf.Tables(0).Rows.Count = 0 Then Exit Sub
        ClearForm()

        Dim _Node As TreeNode = TreeView1.SelectedNode
        Dim dr() As DataRow = dsMoshtariInf.Tables(0).Select("M_Code = " & _Node.Tag & " and M_Goroh = " & _Node.Parent.Tag)
        ' dr(0) throws when no row matched, and the catch shows the message.
        Try
            Dim zlDr As DataRow = dr(0)
            cmbtp2GrpMoshtari.Text = zlDr("M_Goroh").ToString
            ' Only the last four characters of M_Code are shown, the same form MaxCode produces.
            txtCode.Text = zlDr("M_Code").ToString.Substring((zlDr("M_Code").ToString.Length) - 4, 4)
            txtName.Text = zlDr("M_Name").ToString
            txtTel1.Text = zlDr("M_Tel1").ToString
            txtTel2.Text = zlDr("M_Tel2").ToString
            txtMobil.Text = zlDr("M_Mobil").ToString
            txtTel3.Text = zlDr("M_Tel3").ToString
            txtTel4.Text = zlDr("M_Tel4").ToString
            txtMobil2.Text = zlDr("M_Mobile2").ToString
            txtAtbar.Text = zlDr("M_Atbar").ToString
            txtMeli.Text = Trim(zlDr("M_Meli").ToString)
            txtEconomy.Text = zlDr("M_Economy").ToString
            txtSabt.Text = zlDr("M_Sabt").ToString
            txtAdress.Text = Trim(zlDr("M_Address").ToString)
            txtCodeK.Text = zlDr("M_Kol").ToString
            ' Each account-code box runs its own Leave handler after being filled, as a user
            ' leaving the box would. The Tag copies keep the loaded codes.
            txtCodeK_Leave(Nothing, Nothing)
            txtCodeM.Text = zlDr("M_Moein").ToString
            txtCodeM_Leave(Nothing, Nothing)
            txtCodeT.Text = zlDr("M_TFzili").ToString
            txtCodeT_Leave(Nothing, Nothing)
            txtCodeK.Tag = txtCodeK.Text
            txtCodeM.Tag = txtCodeM.Text
            txtCodeT.Tag = txtCodeT.Text

            If Not zlDr("M_Modir") Is System.DBNull.Value Then Checkmodir.Checked = zlDr("M_Modir")
            ' M_LogHsab and M_Log are shown inverted, so a stored True leaves the box unchecked.
            If Not zlDr("M_LogHsab") Is System.DBNull.Value Then chHsb.Checked = Not zlDr("M_LogHsab")
            If Not zlDr("M_TelSMS") Is System.DBNull.Value Then chSMS.Checked = zlDr("M_TelSMS")
            If Not zlDr("M_Hmkar") Is System.DBNull.Value Then
                Dim hmkar As Object = zlDr("M_Hmkar")
                ' M_Hmkar values 0 to 5 each check one of six boxes. Any other value checks none
                ' of them.
                If hmkar = 0 Then
                    chMosht.Checked = True
                ElseIf hmkar = 1 Then
                    chHamkar.Checked = True
                ElseIf hmkar = 2 Then
                    chOmde.Checked = True
                ElseIf hmkar = 3 Then
                    chNghd.Checked = True
                ElseIf hmkar = 4 Then
                    chMdt.Checked = True
                ElseIf hmkar = 5 Then
                    chMsrf.Checked = True
                End If
            End If
            If Not zlDr("M_Log") Is System.DBNull.Value Then chAct.Checked = Not zlDr("M_Log")
            txtSharh.Text = zlDr("M_Txt").ToString
            If Not zlDr("M_Pic") Is System.DBNull.Value Then
                txtPic.Image = SetPic(zlDr("M_Pic"))
                txtPic.SizeMode = PictureBoxSizeMode.StretchImage
                txtPic.BorderStyle = BorderStyle.Fixed3D
            Else
                txtPic.Image = Nothing
            End If
            ' An empty M_Lan or M_Onvan selects index 0.
            txtLan.SelectedIndex = IIf(zlDr("M_Lan").ToString = "", 0, zlDr("M_Lan"))

            If Not zlDr("M_NameL") Is System.DBNull.Value Then txtNameL.Text = zlDr("M_NameL")
            cmbOnvan.SelectedIndex = IIf(zlDr("M_Onvan").ToString = "", 0, zlDr("M_Onvan"))

            zlDr = Nothing
            cmbtp2GrpMoshtari_Leave(Nothing, Nothing)
            If status = Type.Edit Then
                txtCodeK.Enabled = False
                txtCodeM.Enabled = False
                txtCodeT.Enabled = False
            End If
            ' Shows the details tab in read-only state.
            tabpage.SelectedIndex = 1
            EnabledForm(False)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    Private Sub chkInText_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkInText.CheckedChanged
        ' Stores the contains-mode choice in the settings under ProgramRegEdit and resets i, so F3
        ' stepping starts over for the new mode.
        SaveSetting(ProgramRegEdit, "InTxT", "2", chkInText.Checked)
        i = 0
    End Sub

    Private Sub grdMoshtari_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdMoshtari.KeyPress
        ' Keys typed in the grid are appended to txtSearch, which fires the incremental search.
        ' Backspace removes the last character, and emptying the box makes that search exit at
        ' once.
        Select Case e.KeyChar
            Case ControlChars.Back
                If txtSearch.Text.Length > 0 Then txtSearch.Text = txtSearch.Text.Substring(0, txtSearch.Text.Length - 1)
            Case Else
                txtSearch.Text &= e.KeyChar
        End Select
    End Sub

    Private Sub txtCodeK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodeK.TextChanged
        If status = Type.New Or status = Type.Edit Then
            ' The Integer length converts to Boolean, so any text enables the next code level.
            ' This applies only in New or Edit.
            txtCodeM.Enabled = IIf(txtCodeK.Text.Length, True, False)
        End If
    End Sub

    Private Sub txtCodeM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodeM.TextChanged
        If status = Type.New Or status = Type.Edit Then
            txtCodeT.Enabled = IIf(txtCodeM.Text.Length, True, False)
        End If
    End Sub
    Private Sub txtEmail_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEmail.Enter
        Dim setLang As String = "00000409"
        LoadKeyboardLayout(setLang, 1)
    End Sub
    Private Sub txtEmail_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEmail.Leave
        Dim setLang As String = "00000429"
        LoadKeyboardLayout(setLang, 1)
    End Sub
    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        Try
            'create an instance of the Excel Application
            Dim ExcelApp As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.ApplicationClass

            ' The thread culture is switched to en-US while Excel is driven and restored once the
            ' sheet is filled.
            Dim CurrentCI As System.Globalization.CultureInfo = Thread.CurrentThread.CurrentCulture
            Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")

            'make it visible
            ExcelApp.Visible = True
            'generate a workbook
            Dim WorkBook As Microsoft.Office.Interop.Excel.Workbook = ExcelApp.Workbooks.Add
            'generate a worksheet
            Dim XlSheet As Microsoft.Office.Interop.Excel.Worksheet = WorkBook.Worksheets.Add
            'then add it to the worksheet

            DataTableToExcelSheet(dvMoshtari, XlSheet, 2, 0)
            Thread.CurrentThread.CurrentCulture = CurrentCI
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Error populating workbook")
        End Try
    End Sub
End Class
