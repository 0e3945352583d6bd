Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Class_Library
Imports Class_Library.Functions
Imports الماس.clsGeneralModule
Partial Public Class empPersonly
    Inherits clsForm

    ''' <summary>
    ''' Saves the employee shown in the form: validates, writes the accounting code on DBYear, then
    ''' writes the Personly row and rebuilds every changed detail table in one DBEMP transaction,
    ''' commits, reloads the grid and returns the form to Show mode.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Returns without saving when OK is disabled or hidden, so a call that does not come from
        ' a usable button does nothing.
        If Me.btnOK.Enabled = False Or Me.btnOK.Visible = False Then Exit Sub
        ' A False result from CheckInformation ends the save before any database work starts.
        If CheckInformation() = False Then Exit Sub
        Dim P_Bit As Byte() 'Used For Saving And Reading The Picture Into Database
        Dim memP As IO.MemoryStream 'Creating An Object IO.MemoryStream For Saving Th Picture Into Database

        ' This one command carries every DBEMP statement in the save. Parameters added for the
        ' person stay attached when its text is later replaced by the detail batch.
        Dim cmd As New SqlClient.SqlCommand("", DBEMP)
        ' GeneralModule reads the payroll months at its first use; a save that comes first in the
        ' session must have them read before the transaction, which refuses commands outside it.
        GeneralModule.GetMonthYearActive() : GeneralModule.GetMonthYearIn()
        Dim SqlTr As SqlTransaction = DBEMP.BeginTransaction
        ' While SqlTr is open, a command on DBEMP without this Transaction set is refused by
        ' ADO.NET.
        cmd.Transaction = SqlTr

        ' cmdSetAcc4Person runs on DBYear outside SqlTr, so its write is not undone by the
        ' Rollback in the Catch.
        cmdSetAcc4Person.Connection = DBYear

        Try
            memP = New IO.MemoryStream
            ' RawFormat keeps the image in the encoding it was loaded with. With no image, nothing
            ' is written to the stream.
            If imgPic.Image IsNot Nothing Then imgPic.Image.Save(memP, imgPic.Image.RawFormat)
            P_Bit = memP.GetBuffer() 'Getting The Buffer Of Memory Stream ...
            memP.Close() 'Closing The Memory Stream ...

            ' The accounting step runs only when a K code is entered. Otherwise the K, M and T
            ' values go to Personly as they stand.
            If txtCodeK.Text.Trim <> "" Then
                cmdSetAcc4Person.Parameters("@Kol").Value = Me.txtCodeK.Text
                cmdSetAcc4Person.Parameters("@Mon").Value = Me.txtCodeM.Text

                ' A typed T code is sent as is. An empty one is replaced by a code that SetCode
                ' builds with width 4 from Max over O_Tfzili for the same K and M.
                cmdSetAcc4Person.Parameters("@Taf").Value = IIf(Me.txtCodeT.Text <> "", Me.txtCodeT.Text, SetCode(Max("O_Tfzili", "Onvan", "O_Kol = '" & Me.txtCodeK.Text & "' and O_Moein = '" & Me.txtCodeM.Text & "'", DBYear).ToString, 4))
                cmdSetAcc4Person.Parameters("@Title").Value = Me.txtName.Text + " " + Me.txtFamily.Text

                cmdSetAcc4Person.ExecuteNonQuery()
                ' The procedure's return value replaces the T code. Personly then stores the code
                ' the procedure reports, not the one typed.
                Me.txtCodeT.Text = cmdSetAcc4Person.Parameters("@RETURN_VALUE").Value
                ' Runs the Leave handler so the new T code is padded to 4 and its title is read
                ' again from Onvan.
                Me.txtCodeT_Leave(Nothing, Nothing)
            End If

            ' The picture goes as a typed Image parameter, because binary data cannot be joined
            ' into the SQL text.
            cmd.Parameters.Add(New SqlClient.SqlParameter("@Pic", SqlDbType.Image)).Value = P_Bit
            ' Only these text fields are sent as parameters. The other values are joined into the
            ' SQL text, with IsNullText, IsNullTextInt and Bit output placed as is.
            cmd.Parameters.AddWithValue("@Name", Me.txtName.Text)
            cmd.Parameters.AddWithValue("@Family", Me.txtFamily.Text)
            cmd.Parameters.AddWithValue("@Shnas", Me.txtShnas.Text)
            cmd.Parameters.AddWithValue("@Mli", Me.txtMli.Text)
            cmd.Parameters.AddWithValue("@Kart", Me.txtKart.Text)
            cmd.Parameters.AddWithValue("@Sharh", Me.txtSharh.Text)


            ' New inserts a row under txtPCode. Any other status updates the row whose P_Code
            ' equals txtPCode.
            If frmStatus = FormStatus.New Then
                ' P_DateH gets the empty mask "__/__/__" when chkKhdmat is unchecked. P_Acc is K,
                ' M and T joined, so "01", "02" and "0003" give "01020003".
                cmd.CommandText = "Insert Into Personly (P_Code, P_Name, P_Family, P_KindE, P_DateE, P_Shnas, P_Mli, P_DateT, P_Pdar, " & _
                "P_Gens, P_Tahol, P_No, P_Bimeh, P_Khdmat, P_DateH, P_Mdrak, P_Mhart, P_Tkhsoss, P_Bank, P_Shobeh, P_Address, P_Tel, P_Mobile, " & _
                "P_Mhal, P_Dein, P_Markz, P_Vhed, P_Post, P_SRoz, P_SMah, P_SSal, P_DateEGh, P_Kart, P_Kol, P_Moein, P_Tfzili, P_Acc, P_Pic, " & _
                "P_Sharh ) Values (" & Me.txtPCode.Text & ", @Name, " & _
                "@Family, " & Me.txtKindE.Text & ", '" & Me.txtDateE.Text & "', @Shnas, " & _
                "@Mli, '" & Me.txtDateT.Text & "', " & IsNullText(Me.txtPdar.Text) & ", " & Bit(Me.rdbGensF.Checked) & ", " & _
                Bit(Me.chkTahol.Checked) & ", " & IsNullText(Me.txtNo.Text) & ", " & IsNullText(Me.txtBimeh.Text) & ", " & Bit(Me.chkKhdmat.Checked) & ", " & _
                "'" & IIf(Me.chkKhdmat.Checked, Me.txtDateH.Text, "__/__/__") & "', " & IsNullTextInt(txtMdrak.Text) & ", " & _
                IsNullTextInt(txtMhart.Text) & ", " & IsNullTextInt(txtTkhsoss.Text) & ", " & IsNullText(Me.txtBank.Text) & ", " & IsNullTextInt(txtShobeh.Text) & ", " & _
                IsNullText(Me.txtAddress.Text) & ", " & IsNullText(Me.txtTel.Text) & ", " & IsNullText(Me.txtMobile.Text) & ", " & _
                IsNullText(Me.txtMhal.Text) & ", " & IsNullText(Me.txtDein.Text) & ", " & IsNullTextInt(Me.txtMarkz.Text) & ", " & IsNullTextInt(Me.txtVahed.Text) & ", " & IsNullTextInt(Me.txtPost.Text) & ", " & _
                IsNullTextInt(Me.txtSRoz.Text) & ", " & IsNullTextInt(Me.txtSMah.Text) & ", " & IsNullTextInt(Me.txtSSal.Text) & ", " & _
                "'" & txtDateEGh.Text & "', @Kart, " & IsNullText(Me.txtCodeK.Text) & ", " & IsNullText(Me.txtCodeM.Text) & ", " & IsNullText(Me.txtCodeT.Text) & ", " & IsNullText(Me.txtCodeK.Text & Me.txtCodeM.Text & Me.txtCodeT.Text) & ", @Pic, @Sharh)"
                cmd.ExecuteNonQuery()
            Else
                ' Sets the same columns as the insert. P_Code is used only in the Where clause.
                cmd.CommandText = "Update Personly Set P_Name = @Name, P_Family = @Family, " & _
                "P_KindE = " & Me.txtKindE.Text & ", P_DateE = '" & Me.txtDateE.Text & "', P_Shnas = @Shnas, " & _
                "P_Mli = @Mli, P_DateT = '" & Me.txtDateT.Text & "', P_Pdar = " & IsNullText(Me.txtPdar.Text) & ", P_Gens = " & Bit(Me.rdbGensF.Checked) & ", P_Tahol = " & Bit(Me.chkTahol.Checked) & ", " & _
                "P_No = " & IsNullText(Me.txtNo.Text) & ", P_Bimeh = " & IsNullText(Me.txtBimeh.Text) & ", P_Khdmat = " & Bit(Me.chkKhdmat.Checked) & ", " & _
                "P_DateH = '" & IIf(Me.chkKhdmat.Checked, Me.txtDateH.Text, "__/__/__") & _
                "', P_Mdrak = " & IsNullTextInt(txtMdrak.Text) & ", P_Mhart = " & IsNullTextInt(txtMhart.Text) & ", " & _
                "P_Tkhsoss = " & IsNullTextInt(txtTkhsoss.Text) & ", P_Bank = " & IsNullText(Me.txtBank.Text) & ", " & _
                "P_Shobeh = " & IsNullTextInt(txtShobeh.Text) & ", P_Address = " & IsNullText(Me.txtAddress.Text) & ", " & _
                "P_Tel = " & IsNullText(Me.txtTel.Text) & ", P_Mobile = " & IsNullText(Me.txtMobile.Text) & ", " & _
                "P_Mhal = " & IsNullText(Me.txtMhal.Text) & ", P_Dein = " & IsNullText(Me.txtDein.Text) & ", P_Markz = " & IsNullTextInt(Me.txtMarkz.Text) & ", P_Vhed = " & IsNullTextInt(Me.txtVahed.Text) & ", P_Post = " & IsNullTextInt(Me.txtPost.Text) & ", " & _
                "P_SRoz = " & IsNullTextInt(Me.txtSRoz.Text) & ", P_SMah = " & IsNullTextInt(Me.txtSMah.Text) & ", P_SSal = " & IsNullTextInt(Me.txtSSal.Text) & ", " & _
                "P_DateEGh = '" & txtDateEGh.Text & "', P_Sharh = @Sharh, P_Kart = @Kart" & _
                ", P_Kol = " & IsNullText(Me.txtCodeK.Text) & ", P_Moein = " & IsNullText(Me.txtCodeM.Text) & ", P_Tfzili = " & IsNullText(Me.txtCodeT.Text) & ", P_Acc = " & IsNullText(Me.txtCodeK.Text & Me.txtCodeM.Text & Me.txtCodeT.Text) & ", P_Pic = @Pic" & _
                " Where P_Code = " & Me.txtPCode.Text
                cmd.ExecuteNonQuery()
            End If
            ' Each code box's Tag records the code that was just written.
            Me.txtCodeK.Tag = Me.txtCodeK.Text
            Me.txtCodeM.Tag = Me.txtCodeM.Text
            Me.txtCodeT.Tag = Me.txtCodeT.Text

            ' Builds one batch of Delete and Insert statements, each ended by " ; ", which runs
            ' once below. An empty batch means no detail table changed.
            cmd.CommandText = ""
            Dim dr As DataRow
            ' One counter numbers parameters across Takfol, Amozesh and Lbaskar. Two Takfol rows
            ' use @T_NameT1 and @T_NameT2, and the first Amozesh row then uses @Am_Name3.
            Dim RowNo As Integer = 0
            ' A detail table is sent only when its edt flag is set. All of the person's rows are
            ' deleted, then every row in the in-memory table is inserted again.
            If edtTakfol = True Then
                cmd.CommandText &= "Delete From Takfol Where T_Code = " & Me.txtPCode.Text & " ; "
                For Each dr In dtTakfol.Rows
                    RowNo += 1
                    cmd.Parameters.AddWithValue("@T_NameT" & RowNo, dr.Item("T_NameT").ToString)
                    cmd.Parameters.AddWithValue("@T_Kar" & RowNo, dr.Item("T_Kar").ToString)
                    ' The Mad_Code column of the in-memory row feeds T_Mdrak, and T_Gens passes
                    ' through Bit.
                    cmd.CommandText &= "Insert Into Takfol(T_Code, T_NameT, T_DateT, T_Nsbat, T_Kar, T_Gens, T_Mdrak )  Values (" & Me.txtPCode.Text & ", @T_NameT" & RowNo & ", '" & dr.Item("T_DateT") & "', " & dr.Item("T_Nsbat") & ", @T_Kar" & RowNo & ", " & Class_Library.Functions.Bit(dr.Item("T_Gens")) & ", " & IsNullTextInt(dr.Item("Mad_Code").ToString) & ") ; "
                Next
            End If
            If edtMorkhsi = True Then
                cmd.CommandText &= "Delete From MorkhsyP Where Mo_Code = " & Me.txtPCode.Text & " ; "
                For Each dr In dtMorkhsi.Rows
                    ' Mo_Roz is taken from the row as stored, which holds the inclusive day count
                    ' computed when the dates were entered.
                    cmd.CommandText &= "Insert Into MorkhsyP(Mo_Code, Mo_DateS, Mo_DateE, Mo_Kind, Mo_Roz, Mo_Sharh )  Values (" & Me.txtPCode.Text & ", '" & dr.Item("Mo_DateS") & "', '" & dr.Item("Mo_DateE") & "', " & dr.Item("Mo_Kind") & ", " & dr.Item("Mo_Roz") & ", " & IsNullText(dr.Item("Mo_Sharh").ToString) & ") ; "
                Next
            End If
            If edtMamoriat = True Then
                cmd.CommandText &= "Delete From MamoriatP Where Ma_Code = " & Me.txtPCode.Text & " ; "
                For Each dr In dtMamoriat.Rows
                    ' Ma_Kol is the stored total, the mission amount plus the expense amount.
                    cmd.CommandText &= "Insert Into MamoriatP(Ma_Code, Ma_Kind, Ma_Year, Ma_Mon, Ma_DateS, Ma_DateE, Ma_Modat, Ma_Hzenh, Ma_Mamoriat, Ma_Kol, Ma_Sharh)  Values (" & Me.txtPCode.Text & ", " & dr.Item("Ma_Kind") & ", " & dr.Item("Ma_Year") & ", " & dr.Item("Ma_Mon") & ", '" & dr.Item("Ma_DateS") & "', '" & dr.Item("Ma_DateE") & "', " & dr.Item("Ma_Modat") & ", " & dr.Item("Ma_Hzenh") & ", " & dr.Item("Ma_Mamoriat") & ", " & dr.Item("Ma_Kol") & ", " & IsNullText(dr.Item("Ma_Sharh").ToString) & ") ; "
                Next
            End If
            If edtTahsil = True Then
                cmd.CommandText &= "Delete From Tahsil Where Ta_Code = " & Me.txtPCode.Text & " ; "
                For Each dr In dtTahsil.Rows
                    ' Ta_Khdmat passes through Bit. The texts go through IsNullText, so empty ones
                    ' are handled by that function.
                    cmd.CommandText &= "Insert Into Tahsil(Ta_Code, Ta_Kind, Ta_Year, Ta_DateE, Ta_Moadel, Ta_Mahal, Ta_Khdmat, Ta_Shrh )  Values (" & Me.txtPCode.Text & ", " & dr.Item("Ta_Kind") & ", " & dr.Item("Ta_Year") & ", '" & dr.Item("Ta_DateE") & "', " & dr.Item("Ta_Moadel") & ", " & IsNullText(dr.Item("Ta_Mahal").ToString) & ", " & Bit(dr.Item("Ta_Khdmat")) & ", " & IsNullText(dr.Item("Ta_Shrh").ToString) & ") ; "
                Next
            End If
            If edtAmozesh = True Then
                cmd.CommandText &= "Delete From Amozesh Where Am_Code = " & Me.txtPCode.Text & " ; "
                For Each dr In dtAmozesh.Rows
                    RowNo += 1
                    cmd.Parameters.AddWithValue("@Am_Name" & RowNo, dr.Item("Am_Name").ToString)
                    cmd.Parameters.AddWithValue("@Am_Mhal" & RowNo, dr.Item("Am_Mhal").ToString)
                    cmd.Parameters.AddWithValue("@Am_Moasese" & RowNo, dr.Item("Am_Moasese").ToString)
                    ' Am_Artbat and Am_Final are flags written through Bit. The hours and count go
                    ' through IsNullTextInt.
                    cmd.CommandText &= "Insert Into Amozesh(Am_Code, Am_Name, Am_Mhal, Am_Moasese, Am_DateS, Am_DateE, Am_Artbat, AM_Hours, Am_No, Am_Final, Am_Sharh )  Values (" & Me.txtPCode.Text & ", @Am_Name" & RowNo & ", @Am_Mhal" & RowNo & ", @Am_Moasese" & RowNo & ", '" & dr.Item("Am_DateS") & "', '" & dr.Item("Am_DateE") & "'," & Bit(dr.Item("Am_Artbat")) & ", " & IsNullTextInt(dr.Item("AM_Hours").ToString) & ", " & IsNullTextInt(dr.Item("Am_No").ToString) & ", " & Bit(dr.Item("Am_Final")) & ", " & IsNullText(dr.Item("Am_Sharh").ToString) & ") ; "
                Next
            End If
            If edtLbaskar = True Then
                cmd.CommandText &= "Delete From Lbaskar Where L_Code = " & Me.txtPCode.Text & " ; "
                For Each dr In dtLbaskar.Rows
                    RowNo += 1
                    cmd.Parameters.AddWithValue("@L_Shrh" & RowNo, dr.Item("L_Shrh").ToString)
                    ' L_No and the two dates are joined into the text. Only the description is a
                    ' parameter.
                    cmd.CommandText &= "Insert Into Lbaskar(L_Code, L_No, L_DateD, L_DateP, L_Shrh )  Values (" & Me.txtPCode.Text & "," & dr.Item("L_No") & ", '" & dr.Item("L_DateD") & "', '" & dr.Item("L_DateP") & "', @L_Shrh" & RowNo & ") ; "
                Next
            End If

            ' With no edt flag set, the batch is empty and no command runs.
            If cmd.CommandText <> "" Then cmd.ExecuteNonQuery()
            ' Commit comes only after the person and detail statements have all succeeded. A
            ' SqlException raised earlier goes to the Catch.
            SqlTr.Commit()

            ' The full-name box is rebuilt from the saved name and family in the same form used
            ' for @Title.
            Me.txtFullName.Text = Me.txtName.Text & " " & Me.txtFamily.Text
            If frmStatus = FormStatus.New Then
                MessageBox.ShowMessage(".اطلاعات پرسنل با شماره " & Me.txtPCode.Text & " ثبت شد", MessageBox.MessageDlgType.Information)
            Else
                MessageBox.ShowMessage(".تغييرات اطلاعات پرسنل " & Me.txtPCode.Text & " ثبت شد", MessageBox.MessageDlgType.Information)
            End If
            ' Clearing before Fill keeps the reload from adding rows on top of the old ones, so
            ' the grid shows the saved values.
            Me.dtPersonly.Clear()
            Me.sda.Fill(dtPersonly)
            ' Show mode makes the tab Changed handlers turn their next change into an edit instead
            ' of a new entry.
            Me.frmStatus = FormStatus.Show

            ' The fields are locked again, but the code box is re-enabled so another person can be
            ' looked up.
            Call EnableForm(False)
            Me.txtPCode.Enabled = True
            Me.Text = "نمایش مشخصات پرسنل با شماره " & Me.txtPCode.Text

        Catch SqlEx As Data.SqlClient.SqlException
            ' Only a SqlException is caught here. It is shown with its number, and everything on
            ' DBEMP since BeginTransaction is undone.
            MsgBox(SqlEx.Number & ":" & SqlEx.Message)
            SqlTr.Rollback()
        Finally
            ' Dispose runs after a commit, a rollback or any other exception. A transaction
            ' disposed before Commit is rolled back by ADO.NET.
            SqlTr.Dispose()
        End Try
    End Sub

End Class
