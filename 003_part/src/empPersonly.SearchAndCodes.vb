' Handles the employee form's search, detail-tab editing and three-level account-code entry.
' Change handlers on each detail tab move that tab's state from Show to Edit and enable its OK
' button. The clothing OK button validates its inputs and writes a row into dtLbaskar. Derived
' fields such as day counts, mission amount and total are recomputed as the user types, and one
' change can set off a chain of handlers. Search runs a LIKE filter on the table behind
' dvPersonly, and the shared counter i lets btnSearch step through matches. Account codes are
' entered in the order K, then M, then T; each level is looked up in Onvan under the higher
' levels' codes joined together, and can also be picked from a popup.
Imports الماس

Partial Public Class empPersonly
    Inherits clsForm



    ''' <summary>
    ''' The checks run in order, and the first one that fails shows a warning, focuses its field and
    ''' leaves without saving. A filled code with an empty txtL_Name is rejected as an invalid code.
    ''' </summary>
    Private Sub btnOKLbaskar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOKLbaskar.Click

        If txtL_No.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("نوع لباس"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtL_No.Focus()
            Exit Sub
        ElseIf txtL_No.Text <> "" And txtL_Name.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("کد لباس"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtL_No.Focus()
            Exit Sub
        ElseIf txtL_DateD.Text = "__/__/__" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ دریافت"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtL_DateD.Focus()
            Exit Sub
        ElseIf txtL_DateP.Text = "__/__/__" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ پرداخت"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtL_DateP.Focus()
            Exit Sub
        ElseIf txtL_DateD.Text > txtL_DateP.Text Then
            Class_Library.MessageBox.ShowMessage(".محدوده تاریخ صحیح نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
            txtL_DateD.Focus()
            Exit Sub
        End If

        If stLbaskar = FormStatus.New Then
            Dim Rows As DataRow = dtLbaskar.NewRow
            ' Radif is the row count before the add plus one, e.g. 3 existing rows give the new
            ' row Radif 4.
            Rows("Radif") = dtLbaskar.Rows.Count + 1
            Rows("L_No") = txtL_No.Text
            Rows("LK_Name") = txtL_Name.Text
            Rows("L_DateD") = txtL_DateD.Text
            Rows("L_DateP") = txtL_DateP.Text
            Rows("L_Shrh") = txtL_Shrh.Text
            dtLbaskar.Rows.Add(Rows)
        Else
            ' Overwrites the row at the grid's current index, which relies on that index
            ' addressing dtLbaskar rows directly. Radif is left as it was.
            Dim Rows As DataRow = dtLbaskar.Rows(grdLbaskar.CurrentRowIndex)
            Rows("L_No") = txtL_No.Text
            Rows("LK_Name") = txtL_Name.Text
            Rows("L_DateD") = txtL_DateD.Text
            Rows("L_DateP") = txtL_DateP.Text
            Rows("L_Shrh") = txtL_Shrh.Text
        End If

        ' Clearing happens while stLbaskar is still New or Edit, so the TextChanged events it
        ' raises do not reach LbaskarChanged's Show branch and do not re-enable the OK button.
        ClearLbaskar()
        edtLbaskar = True
        btnOKLbaskar.Enabled = False
        stLbaskar = FormStatus.Show

    End Sub


    'Ray Tabe
    Private Sub TakfolChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbT_Gens0.CheckedChanged, rdbT_Nsbat3.CheckedChanged, rdbT_Nsbat2.CheckedChanged, rdbT_Nsbat1.CheckedChanged, rdbT_Nsbat0.CheckedChanged, txtT_DateT.TextChanged, txtT_NameT.TextChanged, txtT_Kar.TextChanged, txtT_Mdrak.TextChanged
        ' Only Show moves to Edit. A tab already in New or Edit keeps its state, so a new entry
        ' stays New while it is typed.
        If stTakfol = FormStatus.Show Then
            btnOKTakfol.Enabled = True
            stTakfol = FormStatus.Edit
        End If
    End Sub

    'Ray Morkhasi
    Private Sub MorkhsiChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMo_DateS.TextChanged, txtMo_DateE.TextChanged, txtMo_Sharh.TextChanged, txtMo_Kind.TextChanged
        If stMorkhsi = FormStatus.Show Then
            btnOKMorkhsi.Enabled = True
            stMorkhsi = FormStatus.Edit
        End If
    End Sub

    'Ray Mamoriyat
    Private Sub MamoriatChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMa_DateS.TextChanged, txtMa_DateE.TextChanged, txtMa_Kind.TextChanged, txtMa_Mamoriyt.TextChanged, txtMa_Hzenh.TextChanged, txtMa_Sharh.TextChanged, txtMa_Year.TextChanged
        If stMamoriat = FormStatus.Show Then
            btnOKMamoriat.Enabled = True
            stMamoriat = FormStatus.Edit
        End If
    End Sub

    'Ray Tahsil
    Private Sub TahsilChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTa_DateE.TextChanged, txtTa_Kind.TextChanged, txtTa_Sharh.TextChanged, txtTa_Mahal.TextChanged, txtTa_Moadel.TextChanged, chkTa_Khdmat.CheckedChanged
        If stTahsil = FormStatus.Show Then
            btnOKTahsil.Enabled = True
            stTahsil = FormStatus.Edit
        End If
    End Sub

    'Ray Amozesh
    Private Sub AmozeshChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAm_DateS.TextChanged, txtAm_DateE.TextChanged, txtAm_Name.TextChanged, txtAm_No.TextChanged, txtAm_Sharh.TextChanged, txtAM_Hours.TextChanged, txtAm_Moasese.TextChanged, chkAm_Final.CheckedChanged, txtAm_Mhal.TextChanged, rdbAm_ArtbatY.CheckedChanged
        If stAmozesh = FormStatus.Show Then
            btnOKAmozesh.Enabled = True
            stAmozesh = FormStatus.Edit
        End If
    End Sub

    Private Sub LbaskarChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtL_No.TextChanged, txtL_Shrh.TextChanged, txtL_DateD.TextChanged, txtL_DateP.TextChanged
        If stLbaskar = FormStatus.Show Then
            btnOKLbaskar.Enabled = True
            stLbaskar = FormStatus.Edit
        End If
    End Sub

    ''' <summary>
    ''' Nsbat3 forces Gens1 and Nsbat2 forces Gens0. Nsbat0 and Nsbat1 leave the gender choice as
    ''' the user set it.
    ''' </summary>
    Private Sub rdbT_Nsbat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbT_Nsbat2.CheckedChanged, rdbT_Nsbat3.CheckedChanged, rdbT_Nsbat1.CheckedChanged, rdbT_Nsbat0.CheckedChanged
        If rdbT_Nsbat3.Checked Then
            rdbT_Gens1.Checked = True
        ElseIf rdbT_Nsbat2.Checked Then
            rdbT_Gens0.Checked = True
        End If
    End Sub

    Private Sub txtMo_Date_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMo_DateS.TextChanged, txtMo_DateE.TextChanged
        ' Runs only once both masks are fully typed with no underscore left. Dates go through
        ' ShToMi before DateDiff, and the +1 counts both ends, so the same start and end day gives
        ' 1.
        If InStr(txtMo_DateS.Text, "_") = 0 And InStr(txtMo_DateE.Text, "_") = 0 Then
            txtMo_Roz.Text = DateDiff(DateInterval.Day, Class_Library.clsDate.ShToMi(txtMo_DateS.Text), Class_Library.clsDate.ShToMi(txtMo_DateE.Text)) + 1
        End If
    End Sub

    Private Sub txtMa_Date_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMa_DateS.TextChanged, txtMa_DateE.TextChanged
        ' Setting txtMa_Modat raises txtMa_Mab_TextChanged, which recomputes txtMa_Mamoriyt, which
        ' in turn recomputes txtMa_Kol.
        If InStr(txtMa_DateS.Text, "_") = 0 And InStr(txtMa_DateE.Text, "_") = 0 Then
            txtMa_Modat.Text = DateDiff(DateInterval.Day, Class_Library.clsDate.ShToMi(txtMa_DateS.Text), Class_Library.clsDate.ShToMi(txtMa_DateE.Text)) + 1
        End If
    End Sub

    Private Sub txtTa_DateE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTa_DateE.TextChanged
        If InStr(txtTa_DateE.Text, "_") = 0 Then
            ' Copies the year reported by the date control once the whole date has been typed.
            txtTa_Year.Text = txtTa_DateE.Year
        End If
    End Sub


    Private Sub txtMa_Kol_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMa_Mamoriyt.TextChanged, txtMa_Hzenh.TextChanged
        ' Fires when either amount changes, including when txtMa_Mamoriyt is set by
        ' txtMa_Mab_TextChanged. The total is M + H reformatted as money.
        Dim M, H As Double
        M = txtMa_Mamoriyt.ValueOfMoney
        H = txtMa_Hzenh.ValueOfMoney
        txtMa_Kol.Text = Class_Library.Functions.Float2Money(M + H)
    End Sub


    Private Sub grdPersonly_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdPersonly.DoubleClick
        ' Double-clicking a row opens the first personnel tab only while the form is browsing; in
        ' New or Edit mode it does nothing.
        If frmStatus = FormStatus.Show Then
            TabControl1.SelectedTab = tpPersonl1
        End If
    End Sub

    Private Sub RadioBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbCode.CheckedChanged, rdbName.CheckedChanged, chkInText.CheckedChanged
        ' Leaves at once while dvPersonly has no table, because the sort and search below need
        ' one.
        If dvPersonly.Table Is Nothing Then Exit Sub

        ' The sort column must match the searched column, because dvPersonly.Find looks values up
        ' in the view's sort key. Clearing txtValue stops text typed in one mode being searched in
        ' the other.
        If rdbCode.Checked = True Then
            chkInText.Enabled = False
            txtValue.MaskType = Component_Library.MaskTextBox.Type.Numeric
            dvPersonly.Sort = "P_Code"
            txtValue.Text = ""

        Else
            chkInText.Enabled = True
            txtValue.MaskType = Component_Library.MaskTextBox.Type.None
            dvPersonly.Sort = "P_FullName"
            txtValue.Text = ""

        End If
        grdPersonly.Focus()
        ShowCurrentRecord(-1)
    End Sub

    Private Sub txtValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged
        ' An empty box or a blank date mask is not searched.
        If txtValue.Text = "" Or txtValue.Text = "__/__/__" Then Exit Sub

        Dim ColName As String = IIf(rdbCode.Checked, "P_Code", "P_FullName")
        Dim vId() As DataRow
        Dim Value As String = txtValue.Text
        Dim dt As DataTable

        Try
            dt = dvPersonly.Table
            ' Name search with chkInText set matches the text anywhere ('*Ali*'). Otherwise it
            ' matches from the start ('Ali%' finds "Ali Reza"). Single quotes are doubled so the
            ' text stays one literal in the filter expression.
            If chkInText.Checked AndAlso rdbName.Checked Then
                vId = dt.Select(ColName & " like '*" & txtValue.Text.Replace("'", "''") & "*'")
            Else
                vId = dt.Select(ColName & " Like '" & txtValue.Text.Replace("'", "''") & "%'")
            End If

            ' Moves to the first match by its key value, so with duplicate values Find returns the
            ' first such row in view order. Resetting i makes the next btnSearch press go on to
            ' the second match.
            If vId.Length > 0 Then
                grdPersonly.UnSelect(grdPersonly.CurrentRowIndex)
                cmP.Position = dvPersonly.Find(vId(0)(ColName))
                grdPersonly.Select(dvPersonly.Find(vId(0)(ColName)))
                i = 0
            End If

            dt = Nothing
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If txtValue.Text = "" Then Exit Sub

        Dim ColName As String = IIf(rdbCode.Checked, "P_Code", "P_FullName")
        Dim vId() As DataRow
        Dim dt As DataTable

        dt = dvPersonly.Table

        If chkInText.Checked AndAlso rdbName.Checked Then
            vId = dt.Select(ColName & " like '*" & txtValue.Text.Replace("'", "''") & "*'")
        Else
            vId = dt.Select(ColName & " Like '" & txtValue.Text.Replace("'", "''") & "%'")
        End If
        ' Each press advances i to the next match. Once i + 1 reaches the match count, i resets to
        ' 0 without moving. With 3 matches, presses move to matches 1 and 2, the third press only
        ' resets, and the fourth moves to match 1 again.
        If vId.Length > 0 And i + 1 < vId.Length Then
            i = i + 1
            grdPersonly.UnSelect(grdPersonly.CurrentRowIndex)
            ' Find goes by value, so a match whose value another row shares lands on the first row
            ' with that value.
            cmP.Position = dvPersonly.Find(vId(i)(ColName))
            grdPersonly.Select(cmP.Position)
        ElseIf vId.Length > 0 Then
            i = 0
        End If

        dt = Nothing
        grdPersonly.Focus()
    End Sub

    Private Sub btnOpenPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenPic.Click

        With OpenFileDialog1
            .InitialDirectory = "C:\"
            .Filter = "All Files|*.*|Bitmaps|*.bmp|GIFs|*.gif|JPEGs|*.jpg"
            ' FilterIndex is 1-based, so 2 preselects the Bitmaps entry.
            .FilterIndex = 2
        End With

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            With imgPic
                ' The new image is assigned before the old one is disposed, so the picture box
                ' never holds a disposed image.
                Dim oldImage As System.Drawing.Image = .Image
                .Image = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                If oldImage IsNot Nothing Then oldImage.Dispose()
                .SizeMode = PictureBoxSizeMode.StretchImage
                .BorderStyle = BorderStyle.Fixed3D
            End With
        End If

    End Sub

    Private Sub btnDelPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelPic.Click
        ' Detaches the image before disposing it, in the same order as btnOpenPic_Click.
        Dim oldImage As System.Drawing.Image = imgPic.Image
        imgPic.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    Private Sub txtCodeK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeK.Leave
        ' In New mode, changing K clears M and T, because their lookups are keyed under K.
        ' lastCodeK changes only after a successful lookup.
        If lastCodeK <> txtCodeK.Text And frmStatus = FormStatus.New Then
            txtCodeM.Text = ""
            txtTitleM.Text = ""
            txtCodeT.Text = ""
            txtTitleT.Text = ""
        End If
        If txtCodeK.Text = "" Then
            txtTitleK.Text = ""
        Else
            txtCodeK.Text = Class_Library.Functions.SetCode(txtCodeK.Text, 2)
            Dim cmd As New SqlClient.SqlCommand("SELECT O_Name, O_Goroh, O_Kind FROM Onvan WHERE O_Acc = @Acc and O_Kind = 10", DBYear)
            cmd.Parameters.AddWithValue("@Acc", txtCodeK.Text)
            ' dr(0) throws when no row came back. The catch leaves the title empty and skips
            ' updating lastCodeK. The reader is closed afterwards in both cases.
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            txtTitleK.Text = ""

            Try
                dr.Read()
                txtTitleK.Text = dr(0)
                lastCodeK = txtCodeK.Text
            Catch
            End Try
            dr.Close()
        End If
    End Sub

    Private Sub txtCodeM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeM.Leave
        If LastCodeM <> txtCodeM.Text And frmStatus = FormStatus.New Then
            txtCodeT.Text = ""
            txtTitleT.Text = ""
        End If
        If txtCodeM.Text = "" Then
            txtTitleM.Text = ""
        Else
            txtCodeM.Text = Class_Library.Functions.SetCode(txtCodeM.Text, 2)

            Dim cmd As New SqlClient.SqlCommand("SELECT O_Name FROM Onvan WHERE O_Moein is not null and O_Acc = @Acc and O_Kind = 10", DBYear)
            ' The key is K and M joined, e.g. K "01" and M "03" give "0103".
            cmd.Parameters.AddWithValue("@Acc", txtCodeK.Text & txtCodeM.Text)
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader

            Try
                txtTitleM.Text = ""
                dr.Read()
                txtTitleM.Text = dr(0)
                LastCodeM = txtCodeM.Text
            Catch
            End Try
            dr.Close()
        End If
    End Sub

    Private Sub txtCodeT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeT.Leave
        If txtCodeT.Text = "" Then
            txtTitleT.Text = ""
        Else
            txtCodeT.Text = Class_Library.Functions.SetCode(txtCodeT.Text, 4)

            Dim cmd As New SqlClient.SqlCommand("SELECT O_Name FROM Onvan WHERE O_Moein is not null and O_Tfzili is not null and O_Acc = @Acc and O_Kind = 10", DBYear)
            ' The key joins all three levels, e.g. "01", "03" and "0005" give "01030005".
            cmd.Parameters.AddWithValue("@Acc", txtCodeK.Text & txtCodeM.Text & txtCodeT.Text)
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader

            Try
                txtTitleT.Text = ""
                dr.Read()
                txtTitleT.Text = dr(0)
            Catch
            End Try
            dr.Close()
        End If

    End Sub

    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeK.DropDown
        ' Each level's popup is given the prefix of the levels above and a full code length (2, 4
        ' or 8), and a new popup is created on every drop-down.
        PopupMenuK = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Personly, "10", 2, txtCodeK)
    End Sub


    Private Sub txtCodeM_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeM.DropDown
        PopupMenuM = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Acc, txtCodeK.Text, 4, txtCodeM)
    End Sub

    Private Sub txtCodeT_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeT.DropDown
        PopupMenuT = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Acc, txtCodeK.Text & txtCodeM.Text, 8, txtCodeT)
    End Sub

    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuK.Closed
        ' Applies only a non-empty choice that differs from the current K, then clears M and its
        ' title. The popup is disposed in every case.
        If PopupMenuK.returnCode <> "" And txtCodeK.Text <> PopupMenuK.returnCode Then
            txtCodeK.Text = PopupMenuK.returnCode
            txtTitleK.Text = PopupMenuK.returnTitle
            txtCodeM.Text = ""
            txtTitleM.Text = ""
        End If
        PopupMenuK.Dispose()
    End Sub

    Private Sub PopupMenuM_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuM.Closed
        If PopupMenuM.returnCode <> "" And txtCodeK.Text & txtCodeM.Text <> PopupMenuM.returnCode Then
            ' returnCode holds the full K+M code, so Substring(2, 2) keeps the M part, e.g. "0103"
            ' gives "03".
            txtCodeM.Text = PopupMenuM.returnCode.Substring(2, 2)
            txtTitleM.Text = PopupMenuM.returnTitle
            txtCodeT.Text = ""
            txtTitleT.Text = ""
        End If
        PopupMenuM.Dispose()
    End Sub

    Private Sub PopupMenuT_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuT.Closed
        If PopupMenuT.returnCode <> "" Then
            ' Substring(4, 4) keeps the T part of the full eight-character code, e.g. "01030005"
            ' gives "0005".
            txtCodeT.Text = PopupMenuT.returnCode.Substring(4, 4)
            txtTitleT.Text = PopupMenuT.returnTitle
        End If
        PopupMenuT.Dispose()
    End Sub

    Private Sub txtMa_Mab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMa_Modat.TextChanged, txtMa_Mab.TextChanged
        If txtMa_Mab.Text <> "" And txtMa_Modat.Text <> "" Then
            ' Both texts are converted to numbers for the product, e.g. 50000 * 3 gives 150000.
            ' The result then raises txtMa_Kol_TextChanged.
            txtMa_Mamoriyt.Text = txtMa_Mab.Text * txtMa_Modat.Text
        End If
    End Sub

    Private Sub Save_SearchInfo()
        ' Stores the search mode in section "empP": key 0 is 0 for code or 1 for name, and key 1
        ' is the chkInText state as "True" or "False".
        SaveSetting(ProgramRegEdit, "empP", 0, IIf(rdbCode.Checked, 0, 1))
        SaveSetting(ProgramRegEdit, "empP", 1, CStr(chkInText.Checked))
    End Sub

    Private Sub Load_SearchInfo()
        ' Missing settings fall back to code search without in-text matching. Checking a radio
        ' button here raises RadioBox_CheckedChanged.
        Dim R As Integer = GetSetting(ProgramRegEdit, "empP", 0, "0")
        If R = 0 Then
            rdbCode.Checked = True
        Else
            rdbName.Checked = True
        End If
        chkInText.Checked = CType(GetSetting(ProgramRegEdit, "empP", 1, "False"), Boolean)
    End Sub

    Private Sub chkKhdmat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKhdmat.CheckedChanged
        ' While the form is browsing, toggling the box leaves txtDateH's enabled state unchanged.
        If frmStatus = FormStatus.Show Then Exit Sub

        If chkKhdmat.Checked = True Then
            txtDateH.Enabled = True

        Else

            txtDateH.Enabled = False
        End If
    End Sub

    Enum tpName
        Personl
        Takfol
        Morkhsi
        Mamoriat
        Tahsil
        Amozesh
        Lbaskar
    End Enum

    ''' <summary>
    ''' Shared by the form state and each tab's state: Show while browsing, New while adding, Edit
    ''' after a change to a shown record.
    ''' </summary>
    Private Enum FormStatus
        Show
        [New]
        Edit
    End Enum

End Class
