' Builds an on-screen preview of a check printout and saves its layout. Each pair of offset boxes
' drives one preview label through mm2Loc. The R box sets the vertical position, and the L box
' sets the distance from the right edge of pnlPrint. Content boxes such as txtDate, txtMab and
' txtbabt fill the labels' text and then move the labels on both axes. btnSave writes the offsets,
' the font values and the option checkboxes to the PrintCheck table; it inserts first and updates
' by C_Id when the insert fails. Each positioning handler swallows its exceptions, so an empty or
' non-numeric offset leaves its label where it was.
Imports Class_Library.Functions
Imports Class_Library.clsDate
Imports Class_Library.Report
Imports الماس
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Partial Public Class sysPrintCheck
    Inherits Form

    ''' <summary>
    ''' The insert and the update share one command and one parameter set: the parameters are added
    ''' once, and only CommandText changes between the two attempts. Any exception from the insert
    ''' sends control to the update, not only a duplicate key. Checkbox flags, fontSize and
    ''' fontStyle are written into the SQL as literals rather than parameters, and Resid is always
    ''' stored as 0.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim cmdAdd As New SqlCommand("", DBBase)

        Try
            ' An empty code is sent as NULL rather than as an empty string, and the same parameter
            ' later feeds the update's Where clause.
            cmdAdd.Parameters.AddWithValue("@C_Id", IIf(txtCode.Text = "", DBNull.Value, txtCode.Text))
            cmdAdd.Parameters.AddWithValue("@Rbabt", IIf(txtRBabt.Text = "", DBNull.Value, txtRBabt.Text))
            cmdAdd.Parameters.AddWithValue("@Lbabt", IIf(txtLBabt.Text = "", DBNull.Value, txtLBabt.Text))
            ' Concatenating with an empty string turns a Nothing fontName into "", so this
            ' parameter is never DBNull, unlike the others.
            cmdAdd.Parameters.AddWithValue("@FontName", "" & fontName)
            cmdAdd.Parameters.AddWithValue("@RDate", TextOrNull(RDate.Text))
            cmdAdd.Parameters.AddWithValue("@LDate", TextOrNull(LDate.Text))
            cmdAdd.Parameters.AddWithValue("@RstMab", TextOrNull(RStMab.Text))
            cmdAdd.Parameters.AddWithValue("@LstMab", TextOrNull(LStMab.Text))
            cmdAdd.Parameters.AddWithValue("@LnmMab", TextOrNull(LnmMab.Text))
            cmdAdd.Parameters.AddWithValue("@RnmMab", TextOrNull(RnmMab.Text))
            cmdAdd.Parameters.AddWithValue("@RmDate", TextOrNull(txtRmDate.Text))
            cmdAdd.Parameters.AddWithValue("@LmDate", TextOrNull(txtLmDate.Text))
            cmdAdd.Parameters.AddWithValue("@REn", TextOrNull(txtREn.Text))
            cmdAdd.Parameters.AddWithValue("@LEn", TextOrNull(txtLEn.Text))
            cmdAdd.Parameters.AddWithValue("@RBackWirte", TextOrNull(txtRBackWirte.Text))
            cmdAdd.Parameters.AddWithValue("@LBackWirte", TextOrNull(txtLBackWirte.Text))
            cmdAdd.Parameters.AddWithValue("@Width", TextOrNull(txtWidth.Text))
            cmdAdd.Parameters.AddWithValue("@Height", TextOrNull(txtHeight.Text))
            cmdAdd.CommandText = _
              "Insert Into PrintCheck (C_Id, RDate, LDate, RstMab, LstMab, LnmMab, RnmMab, Rbabt, Lbabt, wo_Write, Toman, Tram, Resid, Negative, FontName, FontSize, FontStyle, mDate, RmDate, LmDate, REn, LEn, Eng, RBackWirte, LBackWirte, Width, Height) Values (" & _
              "@C_Id, " & _
              "@RDate, " & _
              "@LDate, " & _
              "@RstMab, " & _
              "@LstMab, " & _
              "@LnmMab, " & _
              "@RnmMab, " & _
              "@Rbabt, " & _
              "@Lbabt, " & _
              IIf(chBackWirte.Checked, 1, 0) & ", " & _
              IIf(chToman.Checked, 1, 0) & ", " & _
              IIf(chTram.Checked, 1, 0) & ",0 , " & _
              IIf(chNeg.Checked, 1, 0) & ", " & _
              "@FontName, " & _
              fontSize & ", " & _
              fontStyle & ", " & _
              IIf(chkDate.Checked, 1, 0) & ", " & _
              "@RmDate, " & _
              "@LmDate, " & _
              "@REn, " & _
              "@LEn, " & _
              IIf(chEng.Checked, 1, 0) & ", " & _
              "@RBackWirte, " & _
              "@LBackWirte, " & _
              "@Width, " & _
              "@Height ) "
            ' If fontSize or fontStyle renders as empty text, its slot in the Values list reads ",
            ' ," and is rewritten to null here. Parameter names and checkbox flags always fill
            ' their own slots.
            cmdAdd.CommandText = cmdAdd.CommandText.Replace(", ,", ", null,")
            cmdAdd.ExecuteNonQuery()
            Class_Library.MessageBox.ShowMessage(".اطلاعات ذخيره شد", Class_Library.MessageBox.MessageDlgType.Information) : Exit Sub
        Catch ex As Exception
            Try
                ' The update reuses the parameters already attached for the insert, so both
                ' statements write the same values, keyed by @C_Id.
                cmdAdd.CommandText = _
                  "Update PrintCheck Set RDate = @RDate" & _
                  ", LDate = @LDate" & _
                  ", RstMab = @RstMab" & _
                  ", LstMab = @LstMab" & _
                  ", LnmMab = @LnmMab" & _
                  ", RnmMab = @RnmMab" & _
                  ", Rbabt = @Rbabt" & _
                  ", Lbabt = @Lbabt" & _
                  ", wo_Write = " & IIf(chBackWirte.Checked, 1, 0) & _
                  ", Toman = " & IIf(chToman.Checked, 1, 0) & _
                  ", Tram = " & IIf(chTram.Checked, 1, 0) & _
                  ", Resid = 0, Negative = " & IIf(chNeg.Checked, 1, 0) & _
                  ", FontName = @FontName" & _
                  ", FontSize = " & fontSize & _
                  ", FontStyle = '" & fontStyle & _
                  "', mDate = " & IIf(chkDate.Checked, 1, 0) & _
                  ", RmDate = @RmDate" & _
                  ", LmDate = @LmDate" & _
                  ", REn = @REn" & _
                  ", LEn = @LEn" & _
                  ", Eng = " & IIf(chEng.Checked, 1, 0) & _
                  ", RBackWirte = @RBackWirte" & _
                  ", LBackWirte = @LBackWirte" & _
                  ", Width = @Width" & _
                  ", Height = @Height" & _
                  "  Where C_Id = @C_Id"
                ' An empty fontSize leaves "FontSize = ," which becomes null here. An empty
                ' fontStyle sits inside quotes, so it is stored as an empty string.
                cmdAdd.CommandText = cmdAdd.CommandText.Replace("= ,", "= null,")
                ' Zero rows means no record has this C_Id, so the original insert error is shown
                ' instead of a success message.
                If cmdAdd.ExecuteNonQuery() = 0 Then
                    Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Warning) : Exit Sub
                End If
                ' txtCode is re-enabled only after an update has changed at least one row.
                txtCode.Enabled = True
                Class_Library.MessageBox.ShowMessage(".تغييرات ثبت شد", Class_Library.MessageBox.MessageDlgType.Information) : Exit Sub
            Catch SqlEx As SqlClient.SqlException
                ' 2627 is SQL Server's unique-key violation and 547 a constraint conflict. Other
                ' error numbers show the server's message, and a non-SQL exception from the update
                ' leaves this handler.
                Select Case SqlEx.Number
                    Case 2627
                        Class_Library.MessageBox.ShowMessage("!کد وارد شده، تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Warning)
                    Case 547
                        Class_Library.MessageBox.ShowMessage("!حساب در سند حسابداری،فاکتور،چک و یا اشخاص دارای گردش می باشد، نمی توان آن را حذف نمود", Class_Library.MessageBox.MessageDlgType.Warning)
                    Case Else
                        Class_Library.MessageBox.ShowMessage(SqlEx.Message, Class_Library.MessageBox.MessageDlgType.Warning)
                End Select
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' In VB, comparing Nothing with "" gives True, so both a null and an empty string map to
    ''' DBNull. Any other text is passed unchanged as a string.
    ''' </summary>
    Private Shared Function TextOrNull(ByVal text As String) As Object
        If text = "" Then Return DBNull.Value
        Return text
    End Function

    ''' <summary>
    ''' Each click flips both properties together, so whatever pairing of panel state and group
    ''' visibility they start with is kept.
    ''' </summary>
    Private Sub btnCancelResid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelResid.Click
        pnlMain.Enabled = Not pnlMain.Enabled
        GrpResid.Visible = Not GrpResid.Visible
    End Sub

    ''' <summary>
    ''' R boxes set only the vertical position, centring the label on mm2Loc of the offset. With
    ''' mm2Loc returning 100 and a label height of 20, the top is at 90. Height / 2 is a Double and
    ''' is converted back to Integer for Point.
    ''' </summary>
    Private Sub RDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDate.TextChanged
        Try
            lblDateNum.Location = New Point(lblDateNum.Location.X, mm2Loc(CType(RDate.Text, Integer)) - lblDateNum.Height / 2)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' L boxes set only X, measured from the right edge of pnlPrint. With a panel width of 600,
    ''' mm2Loc returning 100 and a label width of 80, X is 420 and the label's right edge lands 100
    ''' from the panel's edge.
    ''' </summary>
    Private Sub LDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDate.TextChanged
        Try
            lblDateNum.Location = New Point(pnlPrint.Width - mm2Loc(CType(LDate.Text, Integer)) - lblDateNum.Width, lblDateNum.Location.Y)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same vertical rule as RDate, applied to the date label that holds Date2Str's text.
    ''' </summary>
    Private Sub txtRmDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRmDate.TextChanged
        Try
            lblDateStr.Location = New Point(lblDateStr.Location.X, mm2Loc(CType(txtRmDate.Text, Integer)) - lblDateStr.Height / 2)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtLmDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLmDate.TextChanged
        Try
            lblDateStr.Location = New Point(pnlPrint.Width - mm2Loc(CType(txtLmDate.Text, Integer)) - lblDateStr.Width, lblDateStr.Location.Y)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The texts are set before the moves because X uses the label's current width. An empty offset
    ''' box throws at the first move, so the texts still change but both moves are skipped.
    ''' </summary>
    Private Sub txtDate_textchange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate.TextChanged
        Try
            lblDateNum.Text = txtDate.Text
            lblDateStr.Text = Date2Str(txtDate.Text)
            ' Both axes are recomputed here because this handler runs when the content changes,
            ' not when an offset changes.
            lblDateNum.Location = New Point(pnlPrint.Width - mm2Loc(CType(LDate.Text, Integer)) - lblDateNum.Width, mm2Loc(CType(RDate.Text, Integer)) - lblDateNum.Height / 2)
            lblDateStr.Location = New Point(pnlPrint.Width - mm2Loc(CType(txtLmDate.Text, Integer)) - lblDateStr.Width, mm2Loc(CType(txtRmDate.Text, Integer)) - lblDateStr.Height / 2)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The numeric amount label follows the RStMab/LStMab pair.
    ''' </summary>
    Private Sub RStMab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RStMab.TextChanged
        Try
            lblMabNum.Location = New Point(lblMabNum.Location.X, mm2Loc(CType(RStMab.Text, Integer)) - lblMabNum.Height / 2)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LStMab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LStMab.TextChanged
        Try
            lblMabNum.Location = New Point(pnlPrint.Width - mm2Loc(CType(LStMab.Text, Integer)) - lblMabNum.Width, lblMabNum.Location.Y)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The second amount label follows the RnmMab/LnmMab pair, separate from the numeric label's
    ''' pair.
    ''' </summary>
    Private Sub RnmMab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RnmMab.TextChanged
        Try
            lblMabStr.Location = New Point(lblMabStr.Location.X, mm2Loc(CType(RnmMab.Text, Integer)) - lblMabStr.Height / 2)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LnmMab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LnmMab.TextChanged
        Try
            lblMabStr.Location = New Point(pnlPrint.Width - mm2Loc(CType(LnmMab.Text, Integer)) - lblMabStr.Width, lblMabStr.Location.Y)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtREn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtREn.TextChanged
        Try
            lblEng.Location = New Point(lblEng.Location.X, mm2Loc(CType(txtREn.Text, Integer)) - lblEng.Height / 2)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtLEn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLEn.TextChanged
        Try
            lblEng.Location = New Point(pnlPrint.Width - mm2Loc(CType(txtLEn.Text, Integer)) - lblEng.Width, lblEng.Location.Y)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' One amount feeds three labels: the figure between asterisks, Num2Str's text for ValueOfMoney
    ''' with a fixed suffix and an optional toman clause, and a second starred copy in lblEng only
    ''' when chEng is checked.
    ''' </summary>
    Private Sub txtMab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMab.TextChanged
        Try
            lblMabNum.Text = "*" + txtMab.Text + "*"
            ' The toman part is built only when chToman is checked and an amount is present.
            ' The toman figure drops the last digit: 125000 becomes 12500.
            Dim toman As String = ""
            ' The Len check guards the Substring: on an empty ValueOfMoney, a length of -1 would
            ' throw, and the catch would skip every line below.
            If chToman.Checked AndAlso Len(txtMab.ValueOfMoney) > 0 Then toman = " معادل " + Num2Str(txtMab.ValueOfMoney.Substring(0, Len(txtMab.ValueOfMoney) - 1)) + "تومان"
            lblMabStr.Text = Num2Str(txtMab.ValueOfMoney) + "ريال" + toman
            ' IIf evaluates both branches before choosing. That has no side effect here, since
            ' both branches are plain string expressions.
            lblEng.Text = IIf(chEng.Checked, "*" + txtMab.Text + "*", "")
            ' All three labels are moved after their text changes, so each right-anchored X uses
            ' the label's new width.
            lblMabNum.Location = New Point(pnlPrint.Width - mm2Loc(CType(LStMab.Text, Integer)) - lblMabNum.Width, mm2Loc(CType(RStMab.Text, Integer)) - lblMabNum.Height / 2)
            lblMabStr.Location = New Point(pnlPrint.Width - mm2Loc(CType(LnmMab.Text, Integer)) - lblMabStr.Width, mm2Loc(CType(RnmMab.Text, Integer)) - lblMabStr.Height / 2)
            lblEng.Location = New Point(pnlPrint.Width - mm2Loc(CType(txtLEn.Text, Integer)) - lblEng.Width, mm2Loc(CType(txtREn.Text, Integer)) - lblEng.Height / 2)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' lblFaghed's offsets are the ones saved as RBackWirte and LBackWirte. Its visibility in print
    ''' is decided by chBackWirte, saved as wo_Write.
    ''' </summary>
    Private Sub txtRBackWirte_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRBackWirte.TextChanged
        Try
            lblFaghed.Location = New Point(lblFaghed.Location.X, mm2Loc(CType(txtRBackWirte.Text, Integer)) - lblFaghed.Height / 2)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtLBackWirte_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLBackWirte.TextChanged
        Try
            lblFaghed.Location = New Point(pnlPrint.Width - mm2Loc(CType(txtLBackWirte.Text, Integer)) - lblFaghed.Width, lblFaghed.Location.Y)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RBabt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRBabt.TextChanged
        Try
            lblBabat.Location = New Point(lblBabat.Location.X, mm2Loc(CType(txtRBabt.Text, Integer)) - lblBabat.Height / 2)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LBabt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLBabt.TextChanged
        Try
            lblBabat.Location = New Point(pnlPrint.Width - mm2Loc(CType(txtLBabt.Text, Integer)) - lblBabat.Width, lblBabat.Location.Y)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' An empty or non-numeric txtLBabt or txtRBabt throws in CType, is caught, and the label
    ''' stays where it was.
    ''' </summary>
    Private Sub txtbabt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbabt.TextChanged

        Try
            ' The text is set first so the X computed below uses lblBabat's width after the
            ' change.
            lblBabat.Text = txtbabt.Text
            lblBabat.Location = New Point(pnlPrint.Width - mm2Loc(CType(txtLBabt.Text, Integer)) - lblBabat.Width, mm2Loc(CType(txtRBabt.Text, Integer)) - lblBabat.Height / 2)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Gray marks both amount labels while chNeg is on, and white restores them. Only the
    ''' background changes, and the state is saved as the Negative flag.
    ''' </summary>
    Private Sub chNeg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chNeg.CheckedChanged
        If chNeg.Checked Then
            lblMabNum.BackColor = Color.Gray
            lblMabStr.BackColor = Color.Gray
        Else
            lblMabNum.BackColor = Color.White
            lblMabStr.BackColor = Color.White
        End If
    End Sub

End Class
