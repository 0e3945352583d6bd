' Deletes whole categories of accounting, warehouse, payment and master data chosen through check
' boxes, after a permission check and two confirmations. btnOK_Click appends one SQL fragment per
' ticked box, taken from DelTbl or DelTblSFP, into a single batch. It runs that batch in one
' transaction on DBYear, so either every chosen category is removed or none is. The CheckedChanged
' handlers keep dependent boxes in step, so that a parent category is not deleted while rows that
' point to it stay. Foreign-key failures are turned into a message naming the table that still
' references the data.
Imports System.Data.SqlClient
Imports الماس

Public Class sysDel

    Private Sub btnOK_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles btnOK.Click

        'Check for Delete Access Level

        If Not sysAccess.U_Del Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If

        'Check for Display Data

        Dim Data As String = IIf(chSanad.Checked, chSanad.Text & "،", "") & _
                             IIf(chAnbar.Checked, chAnbar.Text & "،", "") & _
                             IIf(chDP.Checked, chDP.Text & "،", "") & _
                             IIf(chCheck.Checked, chCheck.Text & "،", "") & _
                             IIf(chkGoroh.Checked, chkGoroh.Text & "،", "") & _
                             IIf(chCoding.Checked, chCoding.Text & "،", "") & _
                             IIf(chGKala.Checked, chGKala.Text & "،", "") & _
                             IIf(chKala.Checked, chKala.Text & "،", "") & _
                             IIf(chMojodi.Checked, chMojodi.Text & "،", "") & _
                             IIf(chAnaliz.Checked, chAnaliz.Text & "،", "") & _
                             IIf(chTashabh.Checked, chTashabh.Text & "،", "") & _
                             IIf(chGPrsn.Checked, chGPrsn.Text & "،", " ") & _
                             IIf(chPrsn.Checked, chPrsn.Text & "،", "") & _
                             IIf(chAnbars.Checked, chAnbars.Text & "،", " ") & _
                             IIf(chKEzaf.Checked, chKEzaf.Text & "،", "") & _
                             IIf(chVahed.Checked, chVahed.Text & "،", "") & _
                             IIf(chmantaghe.Checked, chmantaghe.Text & "،", "") & _
                             IIf(chMidanbar.Checked, chMidanbar.Text & "،", "") & _
                             IIf(chGhest.Checked, chGhest.Text & "،", "")

        'Open Connection & Begin Transaction

        Dim Command As New SqlCommand("", DBYear)
        ' The transaction starts before Try, so Finally can always dispose it. If the user
        ' cancels, it is disposed without Commit, and SqlTransaction rolls back in that case.
        Dim Transaction As SqlTransaction = DBYear.BeginTransaction
        Command.Transaction = Transaction

        ' The timeout is in seconds and is set high because the whole batch of deletes runs as one
        ' command.
        Command.CommandTimeout = 1000
        Try
            'Check for Data Existance

            If Trim(Data) <> "" Then

                ' Removing the last character drops the trailing comma, so "A،B،" is shown as
                ' "A،B". The batch is built only if both questions return OK.
                If Class_Library.MessageBox.ShowMessage(clsMessages.Question_DelData(Trim(Data).Substring(0, Len(Trim(Data)) - 1)), Class_Library.MessageBox.MessageDlgType.Question) = DialogResult.OK And _
                   Class_Library.MessageBox.ShowMessage("بعد از حذف اطلاعات امکان بازیابی وجود ندارد. آیا مایل به ادامه کار هستید؟", Class_Library.MessageBox.MessageDlgType.Question) = DialogResult.OK Then

                    'Make Query For Deleteing

                    If chSanad.Checked Then
                        ' The sanad fragment is the only one that uses @YearMali and @DaftarCode,
                        ' so those parameters are added only here. A Nothing value falls back to
                        ' an empty string.
                        Command.CommandText &= DelTblSFP("S")
                        Command.Parameters.AddWithValue("@YearMali", If(sysLogin.YearMali, ""))
                        Command.Parameters.AddWithValue("@DaftarCode", If(sysLogin.DaftarCode, ""))
                    End If
                    ' Order matters throughout this block: fragments that clear referencing rows
                    ' come before those that delete the rows they point to. For example, KalaM and
                    ' KalaT go before Kala, Kala before GorohK, and Onvan and Goroh come last.
                    If chAnbar.Checked Then Command.CommandText &= DelTblSFP("F")
                    If chDP.Checked Then Command.CommandText &= DelTblSFP("D")
                    ' Produce-market loads point to goods, warehouses and persons, so they go before them.
                    If chMidanbar.Checked Then Command.CommandText &= DelTbl("Bar1")
                    ' Both tables are cleared when chMidanbar is ticked; Bar1 is emptied before
                    ' Bar2.
                    If chMidanbar.Checked Then Command.CommandText &= DelTbl("Bar2")

                    If chAnaliz.Checked Then Command.CommandText &= DelTbl("KalaT")
                    If chTashabh.Checked Then Command.CommandText &= DelTbl("Tashaboh")
                    If chTashabh.Checked Then Command.CommandText &= DelTbl("GorohT")


                    If chMojodi.Checked Then Command.CommandText &= DelTbl("KalaM")
                    If chKala.Checked Then Command.CommandText &= DelTbl("Kala")
                    If chGKala.Checked Then Command.CommandText &= DelTbl("GorohK")
                    If chGhest.Checked Then Command.CommandText &= DelTbl("Ghest")
                    ' Persons use DelTblSFP so that their Onvan rows are removed while Moshtari
                    ' still lists their M_Acc values.
                    If chPrsn.Checked Then Command.CommandText &= DelTblSFP("M")
                    If chmantaghe.Checked Then Command.CommandText &= DelTbl("Mantagh")
                    If chGPrsn.Checked Then Command.CommandText &= DelTbl("GorohM")
                    If chCheck.Checked Then Command.CommandText &= DelTbl("[check]")
                    If chAnbars.Checked Then Command.CommandText &= DelTbl("Anbar")
                    If chKEzaf.Checked Then Command.CommandText &= DelTbl("KAFactor")
                    If chVahed.Checked Then Command.CommandText &= DelTbl("[Vahed]")

                    If chCoding.Checked Then Command.CommandText &= DelTbl("Onvan")
                    If chkGoroh.Checked Then Command.CommandText &= DelTbl("Goroh")

                    'Run The Command & Give A Message

                    Cursor = Cursors.WaitCursor
                    ' All fragments run as one multi-statement batch. A failure in any statement
                    ' reaches the Catch below before Commit, so nothing is kept.
                    Command.ExecuteNonQuery()
                    Transaction.Commit()
                    Class_Library.MessageBox.ShowMessage(". اطلاعات انتخاب شده حذف گردید ", Class_Library.MessageBox.MessageDlgType.Information)
                End If
            Else
                Class_Library.MessageBox.ShowMessage(".اطلاعات مورد نظر را انتخاب نمایید", Class_Library.MessageBox.MessageDlgType.Question)
            End If

        Catch ex As SqlException
            Transaction.Rollback()
            ' SQL Server error 547 is a constraint conflict. The message text is searched for
            ' quoted table names to tell the user which data still references the selection.
            If ex.Number = 547 Then ' Foreign Key Value
                Dim ErrMessage As String = ""
                ' Each matching test overwrites ErrMessage, so when several tables appear in the
                ' message, the last test that matches decides the text.
                If ex.Message.LastIndexOf("'Sanad'") > 0 Or ex.Message.LastIndexOf("'SanadITM'") > 0 Then ErrMessage = "اسناد حسابداری, "
                If ex.Message.LastIndexOf("'Factor1'") > 0 Or ex.Message.LastIndexOf("'Factor2'") > 0 Or ex.Message.LastIndexOf("'Sefaresh1'") > 0 Or ex.Message.LastIndexOf("'Sefaresh2'") > 0 Then ErrMessage = "اسناد انبار, "
                If ex.Message.LastIndexOf("'Payment1'") > 0 Or ex.Message.LastIndexOf("'Payment2'") > 0 Or ex.Message.LastIndexOf("'Khadamat'") > 0 Then ErrMessage = "اسناد نقد و بانک, "
                If ex.Message.LastIndexOf("'Anbar'") > 0 Then ErrMessage = "مشخصات انبار, "
                If ex.Message.LastIndexOf("'KalaM'") > 0 Then ErrMessage = "موجودی کالا, "
                If ex.Message.LastIndexOf("'KalaT'") > 0 Then ErrMessage = "آنالیز کالا, "
                If ex.Message.LastIndexOf("'Check'") > 0 Then ErrMessage = "چک, "
                If ex.Message.LastIndexOf("'KAFactor'") > 0 Then ErrMessage = "کسورات/اضافات, "
                If ex.Message.LastIndexOf("'Moshtari'") > 0 Then ErrMessage = "مشتری, "

                If ErrMessage = "" Then
                    Class_Library.MessageBox.ShowMessage(".اطلاعات انتخاب شده با جداول دیگر در گردش است. نمی توان آنها را به تنهایی حذف نمود", Class_Library.MessageBox.MessageDlgType.Error)
                Else
                    ' Each label ends in ", ", so Length - 2 removes exactly that separator before
                    ' the label is put into the message.
                    Class_Library.MessageBox.ShowMessage("!اطلاعات انتخاب شده با ' " & ErrMessage.Substring(0, ErrMessage.Length - 2) & "' در گردش است. نمی توان آن را به تنهایی حذف نمود", Class_Library.MessageBox.MessageDlgType.Error)
                End If
            Else
                Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
            End If
            ' Exit Sub still runs Finally, so the transaction is disposed and the cursor is reset.
            ' Exceptions other than SqlException are not caught here and pass to the caller after
            ' Finally.
            Exit Sub

        Finally

            Transaction.Dispose()
            Cursor = Cursors.Default

        End Try

    End Sub

#Region " DelTblSFP "

    ''' <summary>
    ''' Returns a multi-statement fragment for a data kind whose rows are referenced elsewhere. Each
    ''' fragment nulls or deletes the referencing rows before deleting the target rows. An unknown
    ''' kind returns an empty string, which adds nothing to the batch.
    ''' </summary>
    Private Function DelTblSFP(ByVal Kind As String) As String
        If Kind = "S" Then
            ' The sanad links in Check, Factor1, Payment1 and Khadamat are set to null first, so
            ' deleting Sanad cannot hit a foreign key. The sysYear row for the current year and
            ' daftar then has its first and last sanad cleared and its flag reset to 0.
            DelTblSFP = " Update [Check] Set C_Sanad = null, C_Radif = null ; Update Factor1 Set F_Sanad = null ; " & _
                        " Update Payment1 Set P1_Sanad = null ; Update Khadamat Set Kh_Sanad = null ; " & _
                        " Delete From InEditSanads ; Delete From SanadITM ; Delete From Sanad ; " & _
                        " Update FentedorMain..sysYear Set Y_LastSanad = null, Y_Flag = 0,Y_FirstSanad = null Where Y_Year = @YearMali and Y_Daftar = @DaftarCode ; "
        ElseIf Kind = "F" Then
            ' Only sanads with S_Type 'A' are deleted here, and their SanadITM rows go first.
            ' Factor1 is cleared before the KAFactorL and Factor1 deletes.
            DelTblSFP = " Update Factor1 Set F_Sanad = null ; " & _
                        " Delete From SanadITM Where S_Sanad In ( Select S_Sanad From Sanad Where S_Type = 'A' ); " & _
                        " Delete From Sanad Where S_Type = 'A' ; " & _
                        " Delete From InEditFactors ; Delete From KAFactorL ; Delete From Factor1 ; Delete From Sefaresh2 ; Delete From Sefaresh1"
        ElseIf Kind = "D" Then
            ' Sanads with S_Type 'N' and their items are removed. Payment fields stored on
            ' Khadamat and Factor1 are nulled instead of deleting those rows.
            DelTblSFP = " Update Payment1 Set P1_Sanad = null ; " & _
                        " Update Khadamat Set Kh_KindPay = null, Kh_NoPay = null, Kh_Sanad = null ; " & _
                        " Delete From SanadITM Where S_Sanad In ( Select S_Sanad From Sanad Where S_Type = 'N' ); " & _
                        "   Delete From Sanad Where S_Type = 'N' ; " & _
                        " Update Factor1 Set F_KindPay = null, F_NoPay = null ; " & _
                        " Delete From InEditPayments ; Delete From Payment1 ; Delete From Khadamat ; "
        ElseIf Kind = "M" Then
            ' The subquery reads Moshtari, so this statement must come before the Moshtari delete
            ' in the same fragment.
            DelTblSFP = " Delete From Onvan Where O_Acc In (Select M_Acc From Moshtari) ;" & _
                        " Delete From Moshtari ; "
        Else
            DelTblSFP = ""
        End If

    End Function

#End Region

#Region " DelTbl "

    ''' <summary>
    ''' The table name is concatenated directly into the SQL. Callers pass fixed literals and put
    ''' brackets around Check, which is a T-SQL reserved word, and around Vahed.
    ''' </summary>
    Private Function DelTbl(ByVal tbName As String) As String
        DelTbl = " Delete From " & tbName & " ; "
    End Function

#End Region

    ''' <summary>
    ''' Ticking or unticking the goods-group box sets goods, stock and analysis to the same state.
    ''' Setting chKala also fires its own two handlers.
    ''' </summary>
    Private Sub chGKala_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chGKala.CheckedChanged
        chKala.Checked = chGKala.Checked
        chMojodi.Checked = chGKala.Checked
        chAnaliz.Checked = chGKala.Checked

    End Sub

    Private Sub chGPrsn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chGPrsn.CheckedChanged
        chPrsn.Checked = chGPrsn.Checked
    End Sub

    Private Sub chkGoroh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGoroh.CheckedChanged
        chCoding.Checked = chkGoroh.Checked
    End Sub

    Private Sub chCoding_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chCoding.CheckedChanged
        ' Unticking coding also unticks groups, because groups cannot be deleted while their
        ' coding rows remain.
        If sender.Checked = False Then chkGoroh.Checked = False
    End Sub

    Private Sub chKala_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chKala.CheckedChanged
        chMojodi.Checked = sender.checked
        chAnaliz.Checked = sender.checked
    End Sub

    ''' <summary>
    ''' Despite its name, this handler listens to chKala: unticking goods unticks the goods-group
    ''' box. Changing chMojodi on its own does not affect chGKala.
    ''' </summary>
    Private Sub chMoj_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles chKala.CheckedChanged
        If sender.Checked = False Then chGKala.Checked = False
    End Sub

    ''' <summary>
    ''' Unticking either persons or regions unticks the person-group box, and that handler then
    ''' unticks persons. So unticking chmantaghe also clears chPrsn.
    ''' </summary>
    Private Sub chPrsn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chmantaghe.CheckedChanged, chPrsn.CheckedChanged
        If sender.Checked = False Then chGPrsn.Checked = False
    End Sub


    Private Sub chAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chAll.CheckedChanged
        ' Controls are late-bound, so every control in these four group boxes must expose Checked.
        ' Each assignment also fires that box's cascade handler.
        For Each ctrl As Object In GBSanads.Controls
            ctrl.Checked = chAll.Checked
        Next

        For Each ctrl As Object In GBAnbar.Controls
            ctrl.Checked = chAll.Checked
        Next

        For Each ctrl As Object In GBCoding.Controls
            ctrl.Checked = chAll.Checked
        Next

        For Each ctrl As Object In GBGhest.Controls
            ctrl.Checked = chAll.Checked
        Next

    End Sub
    Private Sub sysDel_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' F1 opens the help page for this form from the help location held in HelpURL.
            Help.ShowHelp(Me, HelpURL, "URL/امکانات/پاک%20کردن%20اطلاعات.htm")
        End If
    End Sub

    Private Sub sysDel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub chGhest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chGhest.CheckedChanged

    End Sub

End Class
