' Keeps each coded field of the employee form paired with its display name, and handles record
' navigation and the switch into new or edit mode. A code box is filled in one of two ways. Either
' a popup's Closed handler copies the picked code and title, or the box's Leave handler looks the
' typed code up in DBEMP with a parameterized query. Both paths use the box's Tag as the last
' confirmed code, so Leave queries only when Text and Tag differ, and a lookup that finds nothing
' leaves Tag and the name box empty. Navigation, add and edit share frmStatus, cmP and the ws flag
' with the rest of the class.
Imports System.Data.SqlClient
Imports Class_Library
Imports Fentedor_CLL
Imports الماس
Partial Public Class empPersonly
    Inherits clsForm

    ''' <summary>
    ''' An empty returnTitle means nothing was picked, so the fields keep their current values. The
    ''' code goes into Tag as well as Text to mark it confirmed: the next Leave of txtKindE then
    ''' finds Text equal to Tag and skips the database lookup.
    ''' </summary>
    Private Sub PopupKindE_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupKindE.Closed
        If PopupKindE.returnTitle <> "" Then
            Me.txtKindE.Text = PopupKindE.returnCode
            Me.txtKindE.Tag = PopupKindE.returnCode
            txtKindEName.Text = PopupKindE.returnTitle
        End If
        ' The popup is disposed on both paths, after its return values have been read.
        PopupKindE.Dispose()
    End Sub

    ''' <summary>
    ''' Same pattern as PopupKindE_Closed, for txtMhart and its name box txtMhartName.
    ''' </summary>
    Private Sub PopupMhart_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupMhart.Closed
        If PopupMhart.returnTitle <> "" Then
            Me.txtMhart.Text = PopupMhart.returnCode
            Me.txtMhart.Tag = PopupMhart.returnCode
            txtMhartName.Text = PopupMhart.returnTitle
        End If
        PopupMhart.Dispose()
    End Sub

    Private Sub PopupMdrak_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupMdrak.Closed
        If PopupMdrak.returnTitle <> "" Then
            Me.txtMdrak.Text = PopupMdrak.returnCode
            Me.txtMdrak.Tag = PopupMdrak.returnCode
            txtMdrakName.Text = PopupMdrak.returnTitle
        End If
        PopupMdrak.Dispose()
    End Sub

    Private Sub PopupTkhsoss_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupTkhsoss.Closed
        If PopupTkhsoss.returnTitle <> "" Then
            Me.txtTkhsoss.Text = PopupTkhsoss.returnCode
            Me.txtTkhsoss.Tag = PopupTkhsoss.returnCode
            txtTkhsossName.Text = PopupTkhsoss.returnTitle
        End If
        PopupTkhsoss.Dispose()
    End Sub

    Private Sub PopupMarkz_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupMarkz.Closed
        If PopupMarkz.returnTitle <> "" Then
            Me.txtMarkz.Text = PopupMarkz.returnCode
            Me.txtMarkz.Tag = PopupMarkz.returnCode
            txtMarkzName.Text = PopupMarkz.returnTitle
        End If
        PopupMarkz.Dispose()
    End Sub

    Private Sub PopupVahed_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupVahed.Closed
        If PopupVahed.returnTitle <> "" Then
            Me.txtVahed.Text = PopupVahed.returnCode
            Me.txtVahed.Tag = PopupVahed.returnCode
            txtVahedName.Text = PopupVahed.returnTitle
        End If
        PopupVahed.Dispose()
    End Sub

    Private Sub PopupPost_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupPost.Closed
        If PopupPost.returnTitle <> "" Then
            Me.txtPost.Text = PopupPost.returnCode
            Me.txtPost.Tag = PopupPost.returnCode
            txtPostName.Text = PopupPost.returnTitle
        End If
        PopupPost.Dispose()
    End Sub

    Private Sub PopupShobeh_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupShobeh.Closed
        If PopupShobeh.returnTitle <> "" Then
            Me.txtShobeh.Text = PopupShobeh.returnCode
            Me.txtShobeh.Tag = PopupShobeh.returnCode
            txtShobehName.Text = PopupShobeh.returnTitle
        End If
        PopupShobeh.Dispose()
    End Sub

    ''' <summary>
    ''' Handles PopupTMdrak and fills txtT_Mdrak, whose Leave handler checks the same Madrak table
    ''' as txtMdrak.
    ''' </summary>
    Private Sub PopupMTdrak_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupTMdrak.Closed
        If PopupTMdrak.returnTitle <> "" Then
            Me.txtT_Mdrak.Text = PopupTMdrak.returnCode
            Me.txtT_Mdrak.Tag = PopupTMdrak.returnCode
            txtT_MdrakName.Text = PopupTMdrak.returnTitle
        End If
        PopupTMdrak.Dispose()
    End Sub

    ''' <summary>
    ''' PopupMorkhsy fills txtMo_Kind, which is checked against the Morkhsy table on Leave.
    ''' </summary>
    Private Sub PopupMorkhsy_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupMorkhsy.Closed
        If PopupMorkhsy.returnTitle <> "" Then
            Me.txtMo_Kind.Text = PopupMorkhsy.returnCode
            Me.txtMo_Kind.Tag = PopupMorkhsy.returnCode
            txtMo_KindName.Text = PopupMorkhsy.returnTitle
        End If
        PopupMorkhsy.Dispose()
    End Sub

    ''' <summary>
    ''' Unlike the other popups, only the code is copied here. Calling txtMa_Kind_Leave then fetches
    ''' the name, the Tag and the txtMa_Mab amount, none of which are taken from the popup.
    ''' </summary>
    Private Sub PopupMamoriat_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupMamoriat.Closed
        If PopupMamoriat.returnTitle <> "" Then
            Me.txtMa_Kind.Text = PopupMamoriat.returnCode
            ' Disposing before the lookup does no harm, because txtMa_Kind_Leave reads only the
            ' text box and the database.
            PopupMamoriat.Dispose()
            ' If the picked code equals the current Tag, this call does nothing, and the name and
            ' amount already belong to that code.
            txtMa_Kind_Leave(Nothing, Nothing)
        Else : PopupMamoriat.Dispose()
        End If
    End Sub

    Private Sub PopupMaTdrak_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupTaMdrak.Closed
        If PopupTaMdrak.returnTitle <> "" Then
            Me.txtTa_Kind.Text = PopupTaMdrak.returnCode
            Me.txtTa_Kind.Tag = PopupTaMdrak.returnCode
            txtTa_KindName.Text = PopupTaMdrak.returnTitle
        End If
        PopupTaMdrak.Dispose()
    End Sub

    Private Sub PopupLbaskar_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupLbaskar.Closed
        If PopupLbaskar.returnTitle <> "" Then
            Me.txtL_No.Text = PopupLbaskar.returnCode
            Me.txtL_No.Tag = PopupLbaskar.returnCode
            txtL_Name.Text = PopupLbaskar.returnTitle
        End If
        PopupLbaskar.Dispose()
    End Sub

    Private Sub txtKindE_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtKindE.Leave
        ' Clearing the box also clears Tag, so a later code is always looked up afresh.
        If txtKindE.Text = "" Then
            txtKindE.Tag = ""
            txtKindEName.Text = ""
        ElseIf txtKindE.Text <> txtKindE.Tag Then
            ' Reached only when Text differs from Tag. For example, Text "12" with Tag "" runs the
            ' query; after a hit, leaving the box again with "12" does not.
            Dim Command As New SqlCommand("SELECT ES_Code AS Code, ES_Name AS Title FROM Estekhdam WHERE ES_Code = @Code", DBEMP)
            Command.Parameters.AddWithValue("@Code", txtKindE.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            Try
                ' Name and Tag are cleared before reading so that a missing code leaves both
                ' empty. With no row, Read returns False and reading a column throws, which the
                ' empty Catch swallows. The empty Tag also makes the next Leave with the same text
                ' query again.
                txtKindEName.Text = ""
                txtKindE.Tag = ""
                Reader.Read()
                txtKindEName.Text = Reader("Title")
                ' Tag takes the code as the database returns it, and later comparisons with Text
                ' are made against that value.
                txtKindE.Tag = Reader("Code")
            Catch
            End Try
            ' Closed on both the found and not-found paths, since the Try absorbs the not-found
            ' exception. The shared DBEMP connection needs its reader closed before the next
            ' command can read.
            Reader.Close()
        End If
    End Sub

    Private Sub txtMhart_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtMhart.Leave
        If txtMhart.Text = "" Then
            txtMhart.Tag = ""
            txtMhartName.Text = ""
        ElseIf txtMhart.Text <> txtMhart.Tag Then
            ' Same lookup as txtKindE_Leave, against the Maharat table.
            Dim Command As New SqlCommand("SELECT Mah_Code AS Code, Mah_Name AS Title FROM Maharat WHERE Mah_Code = @Code", DBEMP)
            Command.Parameters.AddWithValue("@Code", txtMhart.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            Try
                txtMhartName.Text = ""
                txtMhart.Tag = ""
                Reader.Read()
                txtMhartName.Text = Reader("Title")
                txtMhart.Tag = Reader("Code")
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    Private Sub txtMdrak_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtMdrak.Leave
        If txtMdrak.Text = "" Then
            txtMdrak.Tag = ""
            txtMdrakName.Text = ""
        ElseIf txtMdrak.Text <> txtMdrak.Tag Then
            ' Checked against the Madrak table, which txtT_Mdrak and txtTa_Kind use as well.
            Dim Command As New SqlCommand("SELECT Mad_Code AS Code, Mad_Name AS Title FROM Madrak WHERE Mad_Code = @Code", DBEMP)
            Command.Parameters.AddWithValue("@Code", txtMdrak.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            Try
                txtMdrakName.Text = ""
                txtMdrak.Tag = ""
                Reader.Read()
                txtMdrakName.Text = Reader("Title")
                txtMdrak.Tag = Reader("Code")
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    Private Sub txtTkhsoss_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtTkhsoss.Leave
        If txtTkhsoss.Text = "" Then
            txtTkhsoss.Tag = ""
            txtTkhsossName.Text = ""
        ElseIf txtTkhsoss.Text <> txtTkhsoss.Tag Then
            ' Same lookup pattern, against the Takhasos table.
            Dim Command As New SqlCommand("SELECT Tak_Code AS Code, Tak_Name AS Title FROM Takhasos WHERE Tak_Code = @Code", DBEMP)
            Command.Parameters.AddWithValue("@Code", txtTkhsoss.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            Try
                txtTkhsossName.Text = ""
                txtTkhsoss.Tag = ""
                Reader.Read()
                txtTkhsossName.Text = Reader("Title")
                txtTkhsoss.Tag = Reader("Code")
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    Private Sub txtMarkz_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtMarkz.Leave
        If txtMarkz.Text = "" Then
            txtMarkz.Tag = ""
            txtMarkzName.Text = ""
        ElseIf txtMarkz.Text <> txtMarkz.Tag Then
            ' Same lookup pattern, against the Markz table.
            Dim Command As New SqlCommand("SELECT Mar_Code AS Code, Mar_Name AS Title FROM Markz WHERE Mar_Code = @Code", DBEMP)
            Command.Parameters.AddWithValue("@Code", txtMarkz.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            Try
                txtMarkzName.Text = ""
                txtMarkz.Tag = ""
                Reader.Read()
                txtMarkzName.Text = Reader("Title")
                txtMarkz.Tag = Reader("Code")
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    Private Sub txtVahed_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtVahed.Leave
        If txtVahed.Text = "" Then
            txtVahed.Tag = ""
            txtVahedName.Text = ""
        ElseIf txtVahed.Text <> txtVahed.Tag Then
            ' Same lookup pattern, against the Vahed table.
            Dim Command As New SqlCommand("SELECT Vah_Code AS Code, Vah_Name AS Title FROM Vahed WHERE Vah_Code = @Code", DBEMP)
            Command.Parameters.AddWithValue("@Code", txtVahed.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            Try
                txtVahedName.Text = ""
                txtVahed.Tag = ""
                Reader.Read()
                txtVahedName.Text = Reader("Title")
                txtVahed.Tag = Reader("Code")
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    Private Sub txtPost_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtPost.Leave
        If txtPost.Text = "" Then
            txtPost.Tag = ""
            txtPostName.Text = ""
        ElseIf txtPost.Text <> txtPost.Tag Then
            ' Same lookup pattern, against the Post table.
            Dim Command As New SqlCommand("SELECT Pos_Code AS Code, Pos_Name AS Title FROM Post WHERE Pos_Code = @Code", DBEMP)
            Command.Parameters.AddWithValue("@Code", txtPost.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            Try
                txtPostName.Text = ""
                txtPost.Tag = ""
                Reader.Read()
                txtPostName.Text = Reader("Title")
                txtPost.Tag = Reader("Code")
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    Private Sub txtShobeh_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtShobeh.Leave
        If txtShobeh.Text = "" Then
            txtShobeh.Tag = ""
            txtShobehName.Text = ""
        ElseIf txtShobeh.Text <> txtShobeh.Tag Then
            ' txtShobeh is checked against the Bank table, with its name shown in txtShobehName.
            Dim Command As New SqlCommand("SELECT Ban_Code AS Code, Ban_Name AS Title FROM Bank WHERE Ban_Code = @Code", DBEMP)
            Command.Parameters.AddWithValue("@Code", txtShobeh.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            Try
                txtShobehName.Text = ""
                txtShobeh.Tag = ""
                Reader.Read()
                txtShobehName.Text = Reader("Title")
                txtShobeh.Tag = Reader("Code")
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    Private Sub txtT_Mdrak_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtT_Mdrak.Leave
        If txtT_Mdrak.Text = "" Then
            txtT_Mdrak.Tag = ""
            txtT_MdrakName.Text = ""
        ElseIf txtT_Mdrak.Text <> txtT_Mdrak.Tag Then
            ' Same Madrak query as txtMdrak_Leave, kept separate because it fills txtT_Mdrak and
            ' its own name box.
            Dim Command As New SqlCommand("SELECT Mad_Code AS Code, Mad_Name AS Title FROM Madrak WHERE Mad_Code = @Code", DBEMP)
            Command.Parameters.AddWithValue("@Code", txtT_Mdrak.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            Try
                txtT_MdrakName.Text = ""
                txtT_Mdrak.Tag = ""
                Reader.Read()
                txtT_MdrakName.Text = Reader("Title")
                txtT_Mdrak.Tag = Reader("Code")
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    Private Sub txtMo_Kind_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtMo_Kind.Leave
        If txtMo_Kind.Text = "" Then
            txtMo_Kind.Tag = ""
            txtMo_KindName.Text = ""
        ElseIf txtMo_Kind.Text <> txtMo_Kind.Tag Then
            ' Same lookup pattern, against the Morkhsy table.
            Dim Command As New SqlCommand("SELECT Mor_Code AS Code, Mor_Name AS Title FROM Morkhsy WHERE Mor_Code = @Code", DBEMP)
            Command.Parameters.AddWithValue("@Code", txtMo_Kind.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            Try
                txtMo_KindName.Text = ""
                txtMo_Kind.Tag = ""
                Reader.Read()
                txtMo_KindName.Text = Reader("Title")
                txtMo_Kind.Tag = Reader("Code")
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    Private Sub txtMa_Kind_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtMa_Kind.Leave
        If txtMa_Kind.Text = "" Then
            txtMa_Kind.Tag = ""
            txtMa_KindName.Text = ""
            ' The amount belongs to the code, so it is cleared together with it.
            txtMa_Mab.Text = ""
        ElseIf txtMa_Kind.Text <> txtMa_Kind.Tag Then
            ' Besides code and title, this lookup reads Mam_Mab to fill txtMa_Mab.
            Dim Command As New SqlCommand("SELECT Mam_Code AS Code, Mam_Name AS Title, Mam_Mab FROM Mamoriat WHERE Mam_Code = @Code", DBEMP)
            Command.Parameters.AddWithValue("@Code", txtMa_Kind.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            Try
                txtMa_KindName.Text = ""
                txtMa_Kind.Tag = ""
                ' The amount is cleared with the name and Tag, so a missing code leaves all three
                ' empty.
                txtMa_Mab.Text = ""
                Reader.Read()
                txtMa_KindName.Text = Reader("Title")
                txtMa_Kind.Tag = Reader("Code")
                ' Written last, after the name and Tag. ToString turns a database Null into an
                ' empty string before Int2Money receives it.
                txtMa_Mab.Text = Int2Money(Reader("Mam_Mab").ToString)
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    Private Sub txtTa_Kind_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtTa_Kind.Leave
        If txtTa_Kind.Text = "" Then
            txtTa_Kind.Tag = ""
            txtTa_KindName.Text = ""
        ElseIf txtTa_Kind.Text <> txtTa_Kind.Tag Then
            ' txtTa_Kind is also validated against Madrak, the same table as txtMdrak and
            ' txtT_Mdrak.
            Dim Command As New SqlCommand("SELECT Mad_Code AS Code, Mad_Name AS Title FROM Madrak WHERE Mad_Code = @Code", DBEMP)
            Command.Parameters.AddWithValue("@Code", txtTa_Kind.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            Try
                txtTa_KindName.Text = ""
                txtTa_Kind.Tag = ""
                Reader.Read()
                txtTa_KindName.Text = Reader("Title")
                txtTa_Kind.Tag = Reader("Code")
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    Private Sub txtL_No_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtL_No.Leave
        If txtL_No.Text = "" Then
            txtL_No.Tag = ""
            txtL_Name.Text = ""
        ElseIf txtL_No.Text <> txtL_No.Tag Then
            ' Checked against KindLbaskar; the matching name goes into txtL_Name rather than a box
            ' named after txtL_No.
            Dim Command As New SqlCommand("SELECT LK_Code AS Code, LK_Name AS Title FROM KindLbaskar WHERE LK_Code = @Code", DBEMP)
            Command.Parameters.AddWithValue("@Code", txtL_No.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            Try
                txtL_Name.Text = ""
                txtL_No.Tag = ""
                Reader.Read()
                txtL_Name.Text = Reader("Title")
                txtL_No.Tag = Reader("Code")
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' The highlight is taken off the old row before the move and is put on cmP.Position after
        ' it.
        grdPersonly.UnSelect(grdPersonly.CurrentRowIndex)
        ' ws is cleared before the move. If it is still False afterwards,
        ' grdPersonly_CurrentRowChange is called directly, so the fields are refreshed for the new
        ' position.
        ws = False
        cmP.Position += 1
        If ws = False Then grdPersonly_CurrentRowChange(Nothing)
        grdPersonly.Select(cmP.Position)
    End Sub

    Private Sub btnPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        ' Steps back only when a row precedes the current one, so at position 0 nothing changes.
        If cmP.Position > 0 Then
            grdPersonly.UnSelect(grdPersonly.CurrentRowIndex)
            ws = False
            cmP.Position -= 1
            If ws = False Then grdPersonly_CurrentRowChange(Nothing)
            grdPersonly.Select(cmP.Position)
        End If
    End Sub

    Private Sub rdbGensf_Checkedhanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbGensF.CheckedChanged
        ' In Show mode the controls are left as they are.
        If frmStatus = FormStatus.Show Then Exit Sub
        ' Only this radio's CheckedChanged is handled, but reading rdbGensM covers both
        ' directions. Choosing F disables both chkKhdmat and txtDateH. Choosing M enables
        ' chkKhdmat, and txtDateH is then enabled only if chkKhdmat is already checked.
        chkKhdmat.Enabled = rdbGensM.Checked
        txtDateH.Enabled = (rdbGensM.Checked And chkKhdmat.Checked)
    End Sub

    ''' <summary>
    ''' This handler acts only in Show mode and only when the typed code differs from the one shown.
    ''' Text that is empty or not numeric is ignored.
    ''' </summary>
    Private Sub txtPCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtPCode.Leave
        If (frmStatus = FormStatus.Show) AndAlso (txtPCode.Text <> txtPCode.Tag) Then
            Dim code As Integer
            If Not Integer.TryParse(txtPCode.Text, code) Then Exit Sub
            ' The record is loaded first and the form is then disabled, so typing a code in Show
            ' mode only displays that employee.
            ShowCurrentRecord(code)
            EnableForm(False)
            ' The window title is rebuilt with the typed code appended.
            Me.Text = "نمایش مشخصات پرسنل با شماره " & txtPCode.Text
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Returns when the button is hidden or disabled, so invoking the handler by another route
        ' then changes nothing.
        If btnAdd.Visible = False Or btnAdd.Enabled = False Then Exit Sub
        ' Users without add rights get a message and the form stays as it was.
        If sysAccess.U_ADD = False Then
            MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید")
            Exit Sub
        End If
        ' Entry of a new employee always starts on the first personal tab.
        TabControl1.SelectedTab = tpPersonl1
        ' The new code comes from Max over Personly on DBEMP. It is copied into Tag so that
        ' txtPCode counts as unchanged when it loses focus.
        Me.txtPCode.Text = Max("P_Code", "P_Active", "1", "Personly", DBEMP)
        txtPCode.Tag = txtPCode.Text
        ' The detail tabs are read for the new code, so they start empty and their tables have their
        ' columns even while no employee is stored.
        ShowCurrentRecordDetail()

        Me.txtFullName.Text = ""
        ' The remaining fields are cleared after the detail tabs are read for the new code.
        ClearPersonly()
        ' frmStatus becomes New only after the fields are cleared, and before EnableForm(True) is
        ' called for data entry.
        frmStatus = FormStatus.New
        EnableForm(True)
        ' The cursor starts in txtFamily for typing.
        txtFamily.Focus()

        Me.Text = "ورود اطلاعات پرسنل جدید"
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEdit.Click
        ' Same guard as btnNew_Click: a hidden or disabled button makes this handler do nothing.
        If btnEdit.Visible = False Or btnEdit.Enabled = False Then Exit Sub
        If sysAccess.U_Edit = False Then
            MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید")
            Exit Sub
        End If
        ' tpShow is not used for entry, so editing moves to tpPersonl1; any other selected tab
        ' stays as it is.
        If TabControl1.SelectedTab Is tpShow Then TabControl1.SelectedTab = tpPersonl1
        frmStatus = FormStatus.Edit
        EnableForm(True)

        ' The window title is rebuilt with the code of the record being edited.
        Me.Text = "ویرایش مشخصات پرسنل با شماره " & txtPCode.Text
        ' Disabled after EnableForm(True), so the code of the record being edited cannot be
        ' changed while the other fields are open.
        txtPCode.Enabled = False
    End Sub

End Class
