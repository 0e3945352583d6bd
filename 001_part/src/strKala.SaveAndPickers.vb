' Saves one item row in the Kala table and wires the code pickers for the item's group, units and
' currency to their combo boxes. The OK handler checks the form, calls details(), then builds an
' INSERT or an UPDATE depending on status and runs it on DBYear. Its column list changes with
' KindVahed.K_Vahed. Each picker follows the same cycle: the DropDown handler puts a new
' dlgAccMenuCode into a field, and that field's Closed handler copies the chosen code or title
' back and disposes the dialog. The Leave handlers check a typed code against GorohK on DBYear or
' Arz on DBBase and fill in its name.
Imports Class_Library
Imports الماس

Partial Public Class strKala
    Inherits clsForm
#Region "Event"
    ''' <summary>
    ''' Nothing is written unless CheckInformation passes. details() runs before the SQL is built,
    ''' and log, fMonth1 to fMonth12 and arrImage are only read after that call.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not CheckInformation() Then Exit Sub
        Try
            details()
            Dim cmd As New SqlClient.SqlCommand("", DBYear)
            ' A new item gets the group code and the short code joined as K_Code: group "101" with
            ' code "005" is stored as "101005".
            If status = Type.[New] Then
                cmd.CommandText = "Insert Into Kala (K_Code, K_Goroh, K_Name,K_Mali, K_Vahed, " & IIf(KindVahed.K_Vahed = 2, "K_VahedKoli, K_Zarib,", "") & _
                                    "K_Arz, K_ArzMab, K_MinF, K_MaxF, K_ForoshH, K_ForoshM, K_ForoshN, K_ForoshMd, K_ForoshMsrf, K_Fani, K_Fani2, K_Log, K_NameL, K_Sharh, K_Omde, " & _
                                    "K_Vazn, K_Barcode, K_IsBarcode, K_Darsad, K_Porsant, K_FMonth1, K_FMonth2, K_FMonth3, K_FMonth4, K_FMonth5, K_FMonth6, " & _
                                    "K_FMonth7, K_FMonth8, K_FMonth9, K_FMonth10, K_FMonth11, K_FMonth12, K_AvarezIs, K_Avarez, K_MaliatIs, K_Maliat, K_Pic) Values (" & _
                                    "@code, @goroh, @name, @mali, @vahed, " & IIf(KindVahed.K_Vahed = 2, "@vahedKoli, @zarib, ", "") & _
                                    "@arz, @arzMab, @minF, " & _
                                    "@maxF, @foroshH, " & _
                                    "@foroshM, @foroshN, @foroshMd, @foroshMsrf" & _
                                    ", @fani, @fani2," & log & "," & _
                                    " @nameL, @sharh , @omde," & _
                                    " @vazn, @barcode," & IIf(chkBarcode.Checked, 0, 1) & ", " & _
                                    "@darsad, @porsant, " & _
                                     fMonth1 & ", " & fMonth2 & ", " & fMonth3 & ", " & fMonth4 & ", " & fMonth5 & ", " & fMonth6 & ", " & fMonth7 & ", " & fMonth8 & ", " & _
                                     fMonth9 & ", " & fMonth10 & ", " & fMonth11 & ", " & fMonth12 & ", " & _
                                     Functions.Bit(chkAvarez.Checked) & ", @avarez, " & _
                                     Functions.Bit(chkMaliat.Checked) & ", @maliat, @picture )"
                ' The Image type is set explicitly because the value may be DBNull, which carries
                ' no type for AddWithValue to infer. No picture stores NULL; otherwise the bytes
                ' in arrImage are stored.
                cmd.Parameters.Add(New SqlClient.SqlParameter("@picture", SqlDbType.Image)).Value = IIf(txtPic.Image Is Nothing, DBNull.Value, arrImage)
                cmd.Parameters.AddWithValue("@code", cmbGrp.Text & txtCode.Text)
                cmd.Parameters.AddWithValue("@goroh", cmbGrp.Text)
                ' On insert the money value gets a leading space, so the parameter is sent as a
                ' string. The update passes the value unchanged.
                cmd.Parameters.AddWithValue("@foroshMsrf", " " & txtForoshMsrf.ValueOfMoney)
            Else
                ' The update never touches K_Code or K_Goroh, so an item keeps its code and group.
                ' It matches the row on the stored code, built as in CheckInformation: straight after
                ' an insert the code box still holds the short code.
                cmd.CommandText = "Update Kala Set K_Name = @name, K_Mali = @mali, K_Vahed = @vahed" & _
                                 IIf(KindVahed.K_Vahed = 2, ", K_VahedKoli = @vahedKoli ,K_Zarib = @zarib", "") & _
                                 " , K_Arz = @arz, K_ArzMab = @arzMab, K_Fani = @fani, K_Fani2 = @fani2" & _
                                 ", K_ForoshM = @foroshM, K_ForoshH = @foroshH, K_Omde = @omde, K_ForoshN = @foroshN, K_ForoshMd = @foroshMd" & _
                                 ", K_ForoshMsrf = @foroshMsrf" & _
                                 ", K_Log =" & log & ", K_MaxF = @maxF" & _
                                 " , K_MinF = @minF" & _
                                 ", K_NameL = @nameL,K_Sharh = @sharh + ' ', K_Darsad = @darsad" & _
                                 " , K_Porsant = @porsant, K_Vazn = @vazn, K_barcode = @barcode, K_IsBarcode = " & IIf(chkBarcode.Checked, 0, 1) & ", K_FMonth1 = " & fMonth1 & _
                                 ", K_FMonth2 = " & fMonth2 & ", K_FMonth3 = " & fMonth3 & ", K_FMonth4 = " & fMonth4 & ", K_FMonth5 = " & fMonth5 & ", K_FMonth6 = " & fMonth6 & ", K_FMonth7 = " & fMonth7 & ", K_FMonth8 = " & fMonth8 & ", K_FMonth9 = " & fMonth9 & ", K_FMonth10 = " & _
                                 fMonth10 & ", K_FMonth11 = " & fMonth11 & ", K_FMonth12 = " & fMonth12 & _
                                   ", K_AvarezIs = " & Functions.Bit(chkAvarez.Checked) & ", K_Avarez = @avarez, K_MaliatIs = " & Functions.Bit(chkMaliat.Checked) & ", K_Maliat = @maliat" & _
                                  ", K_Pic = @picture WHERE K_Code = @code"
                cmd.Parameters.Add(New SqlClient.SqlParameter("@picture", SqlDbType.Image)).Value = IIf(txtPic.Image Is Nothing, DBNull.Value, arrImage)
                ' The length test picks the code form. "101005" (6 characters) is used as typed,
                ' while "005" (3 characters) becomes "101005" with group "101".
                cmd.Parameters.AddWithValue("@code", IIf(txtCode.Text.Length > 3, txtCode.Text, cmbGrp.Text & txtCode.Text))
                cmd.Parameters.AddWithValue("@foroshMsrf", txtForoshMsrf.ValueOfMoney)
            End If
            ' From here on, parameters are shared by both statements, so every name added below
            ' must appear in both the INSERT and the UPDATE text.
            cmd.Parameters.AddWithValue("@vahed", cmbVahed.Text)
            If KindVahed.K_Vahed = 2 Then
                cmd.Parameters.AddWithValue("@vahedKoli", cmbVahed2.Text)
                cmd.Parameters.AddWithValue("@zarib", txtZarib.ValueOfMoney)
            End If
            cmd.Parameters.AddWithValue("@arz", cmbArz.Text)
            cmd.Parameters.AddWithValue("@arzMab", txtArzMab.ValueOfMoney)
            cmd.Parameters.AddWithValue("@minF", txtMin.ValueOfMoney)
            cmd.Parameters.AddWithValue("@maxF", txtMax.ValueOfMoney)
            cmd.Parameters.AddWithValue("@foroshH", txtForoshH.ValueOfMoney)
            cmd.Parameters.AddWithValue("@foroshM", txtForoshM.ValueOfMoney)
            cmd.Parameters.AddWithValue("@foroshN", txtForoshN.ValueOfMoney)
            cmd.Parameters.AddWithValue("@foroshMd", txtForoshMd.ValueOfMoney)
            cmd.Parameters.AddWithValue("@omde", txtOmde.ValueOfMoney)
            ' An empty weight, percent or commission box is sent as 0 instead of an empty string.
            cmd.Parameters.AddWithValue("@vazn", IIf(txtVazn.Text = "", 0, txtVazn.Text))
            cmd.Parameters.AddWithValue("@darsad", IIf(txtDarsad.Text = "", 0, txtDarsad.Text))
            cmd.Parameters.AddWithValue("@porsant", IIf(txtPorsant.Text = "", 0, txtPorsant.Text))
            ' The duty and tax rates are sent only when their box is checked and has text;
            ' otherwise "0" is sent. This keeps them in step with the AvarezIs and MaliatIs bits
            ' written in the SQL.
            cmd.Parameters.AddWithValue("@avarez", IIf(chkAvarez.Checked And txtAvarez.Text <> "", txtAvarez.Text, "0"))
            cmd.Parameters.AddWithValue("@maliat", IIf(chkMaliat.Checked And txtMaliat.Text <> "", txtMaliat.Text, "0"))
            cmd.Parameters.AddWithValue("@name", txtName.Text)
            cmd.Parameters.AddWithValue("@mali", txtMali.Text)
            cmd.Parameters.AddWithValue("@fani", Trim(txtFani.Text))
            cmd.Parameters.AddWithValue("@fani2", Trim(txtFani2.Text))
            cmd.Parameters.AddWithValue("@nameL", Trim(txtNameL.Text))
            cmd.Parameters.AddWithValue("@sharh", Trim(txtSharh.Text))
            cmd.Parameters.AddWithValue("@barcode", txtBarcode.Text)
            ' The form returns to view mode and reloads only after a successful write. A failure
            ' skips these steps, so the user stays in edit mode with the entered values.
            cmd.ExecuteNonQuery()
            status = Type.Show
            SetData()
            CreateTree()
            EnabledForm(False)
        Catch ex As SqlClient.SqlException
            ' 2627 is SQL Server's unique-key violation, so a duplicate code shows the duplicate
            ' message and puts focus back on the code box. Other SQL errors show their number and
            ' text, and exceptions that are not SqlException are not caught here.
            Select Case ex.Number
                Case 2627
                Class_Library.MessageBox.ShowMessage(".كالا با این نام وجود دارد")
                txtCode.Focus()
                Case Else
                Class_Library.MessageBox.ShowMessage(CStr(ex.Number) & " : " & ex.Message)
            End Select
        End Try
    End Sub

    Private Sub txtGrp_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGrp.DropDown
        ' A fresh dialog is created on every drop-down because the Closed handler disposes the
        ' previous one.
        PopupMenuGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.Grohe, "", 2, cmbGrp)
    End Sub

    Private Sub PopupMenuGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuGrp.Closed
        ' An empty returnCode means nothing was chosen, so the combo keeps its text. The dialog is
        ' disposed either way.
        If PopupMenuGrp.returnCode <> "" Then
            cmbGrp.Text = PopupMenuGrp.returnCode
            txttp2TitleGrp.Text = PopupMenuGrp.returnTitle
        End If
        PopupMenuGrp.Dispose()
    End Sub

    Private Sub cmbGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGrp.Leave
        ' An empty group clears its title. Otherwise the title is cleared first, so an unknown
        ' code leaves it blank.
        If cmbGrp.Text = "" Then
            txttp2TitleGrp.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT GK_Code, GK_Name FROM GorohK WHERE Gk_Code = @code", DBYear)
        cmd.Parameters.AddWithValue("@code", cmbGrp.Text)
        ' If no row matches, DR(1) throws, and the Catch only closes the reader. MaxCode is then
        ' skipped, so a new item gets a suggested code only for an existing group.
        Dim DR As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            txttp2TitleGrp.Text = ""
            DR.Read()
            txttp2TitleGrp.Text = DR(1)
            DR.Close()
            If status = Type.[New] Then
                MaxCode()
            End If
        Catch
            DR.Close()
        End Try
    End Sub

    Private Sub cmbVahed2_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVahed2.DropDown
        PopupMenuV2 = New dlgAccMenuCode(dlgAccMenuCode.BankName.ACC2, "", 0, cmbVahed2)
    End Sub

    Private Sub cmbVahed_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVahed.DropDown
        PopupMenuV = New dlgAccMenuCode(dlgAccMenuCode.BankName.ACC2, "", 0, cmbVahed)
    End Sub

    Private Sub cmbArz_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbArz.DropDown
        PopupMenuArz = New dlgAccMenuCode(dlgAccMenuCode.BankName.Arz, "", 0, cmbArz)
    End Sub

    Private Sub PopupMenuV2_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuV2.Closed
        If PopupMenuV2.returnCode <> "" Then
            ' The unit pickers put the title in the combo's text and keep the code in Tag.
            ' cmbVahed.Text is what the save writes as @vahed.
            cmbVahed2.Text = PopupMenuV2.returnTitle
            cmbVahed2.Tag = PopupMenuV2.returnCode
        End If
        PopupMenuV2.Dispose()
    End Sub

    Private Sub PopupMenuV_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuV.Closed
        If PopupMenuV.returnCode <> "" Then
            cmbVahed.Text = PopupMenuV.returnTitle
            cmbVahed.Tag = PopupMenuV.returnCode
        End If
        PopupMenuV.Dispose()
    End Sub

    Private Sub PopupMenuArz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuArz.Closed
        If PopupMenuArz.returnCode <> "" Then
            ' The currency combo shows the code and txtArz shows the title. The Leave lookup then
            ' runs to check the code against Arz.
            cmbArz.Text = PopupMenuArz.returnCode
            txtArz.Text = PopupMenuArz.returnTitle
            cmbArz_Leave(Nothing, Nothing)
        End If
        PopupMenuArz.Dispose()
    End Sub

    Private Sub cmbArz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbArz.Leave
        ' Unlike the group lookup, an unknown currency code clears the combo itself. The reader is
        ' closed after the Try on both paths.
        If cmbArz.Text = "" Then txtArz.Text = "" : Exit Sub
        Dim cmd As New SqlClient.SqlCommand("SELECT A_Name FROM Arz Where A_Code = @code", DBBase)
        cmd.Parameters.AddWithValue("@code", cmbArz.Text)
        Dim DR As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            txtArz.Text = ""
            DR.Read()
            txtArz.Text = DR(0)
        Catch
            cmbArz.Text = ""
        End Try
        DR.Close()
    End Sub

    Private Sub txtCodeK_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtp1GrpKala.DropDown
        ' This picker only filters the item list. It is separate from the item's own group in
        ' cmbGrp.
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Grohe, "", 2, cmbtp1GrpKala)
    End Sub

    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            cmbtp1GrpKala.Text = PopupMenu.returnCode
            txtNameGrp.Text = PopupMenu.returnTitle
            ' The filter restricts dvKala to the chosen group: code 101 gives " K_Goroh = 101".
            dvKala.RowFilter = " K_Goroh = " & cmbtp1GrpKala.Text
        End If
        PopupMenu.Dispose()
    End Sub

#End Region 'Event
End Class
