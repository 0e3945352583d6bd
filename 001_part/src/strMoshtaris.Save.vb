' Writes the person shown on the form to the year database and then reloads the form. btnOK_Click
' first runs the leave handler of the detail-code box, validates the input, and asks the user
' about any mismatch between the group and the account codes. Every write then runs on DBYear
' inside one SqlTransaction. A new record goes through cmdIns2Moshtari, a MOSHTARI insert and a
' MoshtariTkmili insert. An edit goes through either a direct MOSHTARI and Onvan update or
' cmdEditMoshtari, followed by a MoshtariTkmili update. The Tags on the code boxes hold the last
' saved codes, and they decide which edit path runs.
Imports System.Globalization.CultureInfo
Imports DS.BarCode
Imports Class_Library.Functions
Imports System.Data.SqlClient.SqlConnection
Imports System.Data.SqlClient.SqlCommand
Imports System.Data.SqlClient.SqlException
Imports System.Data.SqlClient.SqlDataAdapter
Imports System.Data.SqlClient.SqlDataReader
Imports System.Data.SqlClient
Imports Class_Library
Imports الماس.clsGeneralModule

Partial Public Class strMoshtaris
    Inherits clsForm
    ''' <summary>
    ''' Saves the customer or supplier on the form. A new record goes to MOSHTARI, MoshtariTkmili
    ''' and the ledger account, all inside one transaction on DBYear. An edit updates them, taking
    ''' one of two paths depending on whether the account codes changed. Afterwards the form is
    ''' reloaded and locked once the save is committed.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Runs the leave handler of txtCodeT before anything else, so whatever it does to that box
        ' is in place before the checks and comparisons below read txtCodeT.Text.
        Me.txtCodeT_Leave(Nothing, Nothing)
        ' When validation fails, nothing is written and no transaction has been opened yet.
        If CheckInformation() = False Then
            Exit Sub
        End If
        ' The group and the moein code are compared as numbers, so "05" and "5" both give 5 and
        ' raise no question. Choosing Cancel in the dialog ends the save before any database work.
        If Int(cmbtp2GrpMoshtari.Text) <> Int(txtCodeM.Text) Then
            If MessageBox.ShowMessage(" خطا :--> گروه شخص با کد معین مغایرت دارد. اطلاعات شخص ثبت گردد؟", MessageBox.MessageDlgType.Question) = Windows.Forms.DialogResult.Cancel Then Return
        End If
        ' This comparison is on text, so "5" against "0005" counts as a mismatch even though the
        ' numbers are equal.
        If txtCode.Text <> txtCodeT.Text Then
            If MessageBox.ShowMessage("  خطا :-->  کد شخص با کد تفصیلی مغایرت دارد. اطلاعات شخص ثبت گردد؟", MessageBox.MessageDlgType.Question) = Windows.Forms.DialogResult.Cancel Then Return
        End If

        ' The mismatch test is repeated because the user may have accepted it above. When the
        ' PM_F40 setting in Prn_Msg is on, the save is refused anyway.
        If Int(cmbtp2GrpMoshtari.Text) <> Int(txtCodeM.Text) Or txtCode.Text <> txtCodeT.Text Then
            If Prn_Msg.rowStr("PM_F40") Then
                Class_Library.MessageBox.ShowMessage("به دلیل مغایرت کد حسابداری(معین یا تفصیلی) نمیتوان ثبت نمود", Class_Library.MessageBox.MessageDlgType.Question)
                Exit Sub
            End If
        End If

        ' Show_PM gets the full key (group text followed by code text) and the trimmed name with
        ' Arabic yeh replaced by Persian yeh. A True result stops the save before the transaction
        ' begins.
        If Show_PM(cmbtp2GrpMoshtari.Text + txtCode.Text, Trim(txtName.Text.Replace("ي", "ی"))) = True Then
            Exit Sub
        End If
        ' This command is run only on the edit path. It shares the DBYear connection, and its
        ' Parameters collection grows as it is reused for several statements.
        Dim command As New SqlClient.SqlCommand("", الماس.clsGeneralModule.DBYear)
        Dim trans As System.Data.SqlClient.SqlTransaction
        ' While a local transaction is pending on the connection, SqlClient refuses to run any
        ' command on it whose Transaction property is unset. For that reason, every command used
        ' below is given trans before it runs.
        trans = DBYear.BeginTransaction
        cmdIns2Moshtari.Transaction = trans
        cmdEditMoshtari.Transaction = trans
        command.Transaction = trans

        Try
            ' ms and arrImage are fields of the class. With no picture, the stream stays empty and
            ' arrImage becomes a zero-length array.
            ms = New System.IO.MemoryStream()
            If txtPic.Image IsNot Nothing Then txtPic.Image.Save(ms, txtPic.Image.RawFormat)
            arrImage = ms.ToArray()
            ms.Close()

            ' These flags are inverted: a checked box stores 0 and an unchecked box stores 1.
            log = CInt(IIf(chAct.Checked, 0, 1))
            LogHsb = CInt(IIf(chHsb.Checked, 0, 1))
            Hamkar = GetTypeMab()
            If status = Type.New Then
                With cmdIns2Moshtari
                    .Connection = DBYear
                    ' An empty detail code is derived from txtCode through SetCode with width 4,
                    ' before any parameter uses it.
                    If txtCodeT.Text = "" Then
                        txtCodeT.Text = SetCode(txtCode.Text, 4)
                    End If
                    ' @Acc joins the raw text of the three code boxes, while @Kol, @Mon and @Taf
                    ' go through SetCode. The two can differ if a box holds fewer digits than its
                    ' width.
                    .Parameters("@Acc").Value = txtCodeK.Text + txtCodeM.Text + txtCodeT.Text
                    .Parameters("@Code").Value = cmbtp2GrpMoshtari.Text + txtCode.Text
                    .Parameters("@Grp").Value = cmbtp2GrpMoshtari.Text

                    .Parameters("@name").Value = Trim(txtName.Text.Replace("ي", "ی"))
                    .Parameters("@Atbar").Value = txtAtbar.ValueOfMoney
                    .Parameters("@Tel1").Value = Trim(txtTel1.Text)
                    .Parameters("@Tel2").Value = Trim(txtTel2.Text)
                    .Parameters("@mob").Value = Trim(txtMobil.Text)
                    .Parameters("@Tel3").Value = Trim(txtTel3.Text)
                    .Parameters("@Tel4").Value = Trim(txtTel4.Text)
                    .Parameters("@mob2").Value = Trim(txtMobil2.Text)
                    .Parameters("@meli").Value = Trim(txtMeli.Text)

                    .Parameters("@log").Value = log
                    .Parameters("@loghsb").Value = LogHsb
                    .Parameters("@hamkar").Value = Hamkar
                    .Parameters("@Kol").Value = SetCode(txtCodeK.Text, 2)
                    .Parameters("@Mon").Value = SetCode(txtCodeM.Text, 2)
                    .Parameters("@Taf").Value = SetCode(txtCodeT.Text, 4)
                    .Parameters("@Title").Value = Trim(txtTitleT.Text.Replace("ي", "ی"))
                    .Parameters("@Adress").Value = Trim(txtAdress.Text)
                    .Parameters("@Sharh").Value = Trim(txtSharh.Text)
                    .Parameters("@Picture").Value = IIf(txtPic.Image Is Nothing, DBNull.Value, arrImage)
                    .Parameters("@GrpHsb").Value = O_Goroh
                    .Parameters("@Kind").Value = O_Kind

                    .Parameters("@Lan").Value = txtLan.SelectedIndex
                    .Parameters("@NameL").Value = txtNameL.Text
                    .Parameters("@Onvan").Value = cmbOnvan.SelectedIndex
                    .Parameters("@SMS").Value = IIf(chSMS.Checked, 1, 0)

                    ' After execution, @CodeTaf and @TitleTaf are read back as results, and the
                    ' form takes the detail code and title the command returned. Because this
                    ' happens before the MOSHTARI insert, @Tfzili and @Acc there use the returned
                    ' code.
                    .ExecuteNonQuery()
                    txtCodeT.Text = SetCode(.Parameters("@CodeTaf").Value, 4)
                    txtTitleT.Text = .Parameters("@TitleTaf").Value

                    ' A separate command inserts the MOSHTARI row in the same transaction. If it
                    ' fails, the cmdIns2Moshtari work is rolled back with it.
                    Dim comm As New SqlClient.SqlCommand
                    comm.Transaction = trans
                    comm.Connection = DBYear

                    ' Some values are joined into the SQL text and the rest are passed as
                    ' parameters. Val gives 0 when PopupComboBox1 is empty or not numeric, and the
                    ' IIf values become 1 or 0.
                    comm.CommandText = " INSERT INTO MOSHTARI (M_codeMantagh, M_Code, M_Goroh, M_Name, M_Atbar, " & _
                           "M_Tel1, M_Tel2, M_Mobil, M_Tel3, M_Tel4, M_Mobile2, M_Meli, M_Economy, M_Log,   M_LogHsab, M_TelSMS, M_Kol, M_Moein, M_Tfzili, " & _
                           "M_Address ,M_Hmkar,M_Lan, M_NameL,  M_Acc, M_Onvan, M_City, M_Ostan, M_Post, M_Email, M_Txt " & _
                           ",M_Pic,M_Sabt ,M_Modir ) VALUES ( " & _
                       Val(PopupComboBox1.Text) & _
                           ",@Code," & _
                           "@Goroh , @Name," & _
                           "" & txtAtbar.ValueOfMoney() & ",@Tel1,@Tel2," & _
                           "@Mobil,@Tel3,@Tel4," & _
                           "@Mobile2,@Meli,@Economy," & _
                           "" & log & "," & LogHsb & ", " & IIf(chSMS.Checked, 1, 0) _
                            & ", @Kol,@Moein,@Tfzili" _
                            & " , @Address" _
                            & "," & Hamkar & "," & txtLan.SelectedIndex & ",@NameL" _
                            & ",@Acc," & cmbOnvan.SelectedIndex _
                            & ", @City, @Ostan, @Post,@Email, @Txt," _
                            & " @picture" & ",@Sabt," & IIf(Checkmodir.Checked, 1, 0) & ")"

                    comm.Parameters.AddWithValue("@Code", cmbtp2GrpMoshtari.Text + txtCode.Text)
                    comm.Parameters.AddWithValue("@Goroh", Val(cmbtp2GrpMoshtari.Text))
                    comm.Parameters.AddWithValue("@Name", Trim(txtName.Text.Replace("ي", "ی")))
                    comm.Parameters.AddWithValue("@Tel1", Trim(txtTel1.Text))
                    comm.Parameters.AddWithValue("@Tel2", Trim(txtTel2.Text))
                    comm.Parameters.AddWithValue("@Mobil", Trim(txtMobil.Text))
                    comm.Parameters.AddWithValue("@Tel3", Trim(txtTel3.Text))
                    comm.Parameters.AddWithValue("@Tel4", Trim(txtTel4.Text))
                    comm.Parameters.AddWithValue("@Mobile2", Trim(txtMobil2.Text))
                    comm.Parameters.AddWithValue("@Meli", Trim(txtMeli.Text))
                    comm.Parameters.AddWithValue("@Economy", Trim(txtEconomy.Text))
                    comm.Parameters.AddWithValue("@Kol", SetCode(txtCodeK.Text, 2))
                    comm.Parameters.AddWithValue("@Moein", SetCode(txtCodeM.Text, 2))
                    comm.Parameters.AddWithValue("@Tfzili", SetCode(txtCodeT.Text, 4))
                    comm.Parameters.AddWithValue("@Address", Trim(txtAdress.Text))
                    comm.Parameters.AddWithValue("@NameL", txtNameL.Text)
                    comm.Parameters.AddWithValue("@Acc", txtCodeK.Text & txtCodeM.Text & txtCodeT.Text)
                    comm.Parameters.AddWithValue("@City", txtCity.Text)
                    comm.Parameters.AddWithValue("@Ostan", txtOstan.Text)
                    comm.Parameters.AddWithValue("@Post", txtPost.Text)
                    comm.Parameters.AddWithValue("@Email", txtEmail.Text)
                    comm.Parameters.AddWithValue("@Txt", Trim(txtSharh.Text))
                    comm.Parameters.AddWithValue("@Sabt", txtSabt.Text)
                    ' The picture parameter is typed as Image explicitly. With no picture, it
                    ' receives the zero-length arrImage, whereas cmdIns2Moshtari receives DBNull.
                    comm.Parameters.Add(New SqlClient.SqlParameter("@picture", SqlDbType.Image)).Value = arrImage
                    comm.ExecuteNonQuery()

                    'insert to MoshtarTkmili
                    comm.CommandText = " Insert Into MoshtariTkmili (M_CodeM, M_Father, M_Tavalod, M_Sadere, M_Shnasnameh, M_AddressMnzl, M_AddressKar, M_Vsighe, " & _
                                       "M_DateFirst, M_DateEnd, M_Zmn1, M_Zmn1CodeMli, M_Zmn1Tel, M_Zmn1Address, M_Zmn1Vsighe, " & _
                                       "M_Zmn2, M_Zmn2CodeMli, M_Zmn2Tel, M_Zmn2Address, M_Zmn2Vsighe, M_Zmn3, M_Zmn3CodeMli, M_Zmn3Tel, M_Zmn3Address, M_Zmn3Vsighe) " & _
                                       "Values (@Code, @Father, @Tavalod, @Sadere, @Shnasnameh, @AddressMnzl, @AddressKar, '" & IIf(rbCheck.Checked, "1", IIf(rbSfte.Checked, "2", IIf(rbMlk.Checked, "3", IIf(rbHesab.Checked, "4", 5)))) & "', @DateFirst, @DateEnd, @Zmn1, @Zmn1CodeMli, @Zmn1Tel, @Zmn1Address, '" & IIf(rb1Check.Checked, "1", IIf(rb1Sfte.Checked, "2", IIf(rb1Mlk.Checked, "3", IIf(rb1Hesab.Checked, "4", 5)))) & "', @Zmn2, @Zmn2CodeMli, @Zmn2Tel, @Zmn2Address, '" & IIf(rb2Check.Checked, "1", IIf(rb2Sfte.Checked, "2", IIf(rb2Mlk.Checked, "3", IIf(rb2Hesab.Checked, "4", 5)))) & "', @Zmn3, @Zmn3CodeMli, @Zmn3Tel, @Zmn3Address, '" & IIf(rb3Check.Checked, "1", IIf(rb3Sfte.Checked, "2", IIf(rb3Mlk.Checked, "3", IIf(rb3Hesab.Checked, "4", 5)))) & "')"
                    ' comm is reused with new text, so the parameters from the MOSHTARI insert
                    ' stay attached. @Code from that insert supplies M_CodeM here. Each nested IIf
                    ' maps the chosen option to a code: rbCheck gives 1, rbSfte 2, rbMlk 3,
                    ' rbHesab 4, and no choice gives 5.
                    comm.Parameters.AddWithValue("@Father", txtFather.Text)
                    comm.Parameters.AddWithValue("@Tavalod", txtTavalod.Text)
                    comm.Parameters.AddWithValue("@Sadere", txtSadere.Text)
                    comm.Parameters.AddWithValue("@Shnasnameh", txtShnasnameh.Text)
                    comm.Parameters.AddWithValue("@AddressMnzl", txtAddressMnzl.Text)
                    comm.Parameters.AddWithValue("@AddressKar", txtAddressKar.Text)
                    comm.Parameters.AddWithValue("@DateFirst", txtDateFirst.Text)
                    comm.Parameters.AddWithValue("@DateEnd", txtDateEnd.Text)
                    comm.Parameters.AddWithValue("@Zmn1", txtZmn1.Text)
                    comm.Parameters.AddWithValue("@Zmn1CodeMli", txtZmn1CodeMli.Text)
                    comm.Parameters.AddWithValue("@Zmn1Tel", txtZmn1Tel.Text)
                    comm.Parameters.AddWithValue("@Zmn1Address", txtZmn1Address.Text)
                    comm.Parameters.AddWithValue("@Zmn2", txtZmn2.Text)
                    comm.Parameters.AddWithValue("@Zmn2CodeMli", txtZmn2CodeMli.Text)
                    comm.Parameters.AddWithValue("@Zmn2Tel", txtZmn2Tel.Text)
                    comm.Parameters.AddWithValue("@Zmn2Address", txtZmn2Address.Text)
                    comm.Parameters.AddWithValue("@Zmn3", txtZmn3.Text)
                    comm.Parameters.AddWithValue("@Zmn3CodeMli", txtZmn3CodeMli.Text)
                    comm.Parameters.AddWithValue("@Zmn3Tel", txtZmn3Tel.Text)
                    comm.Parameters.AddWithValue("@Zmn3Address", txtZmn3Address.Text)
                    comm.ExecuteNonQuery()
                    ' These Tags record what was just saved. The edit path compares the code boxes
                    ' against them to decide whether the account codes changed.
                    txtName.Tag = txtName.Text
                    txtCodeK.Tag = txtCodeK.Text
                    txtCodeM.Tag = txtCodeM.Text
                    txtCodeT.Tag = txtCodeT.Text
                End With
            Else
                ' strCode holds the M_CodeM key for the MoshtariTkmili update at the end. Each
                ' branch sets it differently.
                Dim strCode As String
                ' When no earlier key is held in the Tag, the current group plus code is used.
                ' With "12" and "0034", for example, the Tag becomes "120034".
                If txtCode.Tag = "" Then
                    txtCode.Tag = cmbtp2GrpMoshtari.Text + txtCode.Text
                End If
                ' If all three account codes still match their Tags, the direct update path runs.
                ' Otherwise cmdEditMoshtari handles the change. And evaluates all three
                ' comparisons.
                If txtCodeK.Tag = txtCodeK.Text And txtCodeM.Tag = txtCodeM.Text And txtCodeT.Tag = txtCodeT.Text Then
                    ' M_Code is not in the SET list, and the WHERE clause uses txtCode.Tag. This
                    ' path therefore keeps the row under the key it had before the edit.
                    command.CommandText = "UPDATE MOSHTARI SET " & _
                        " M_Name = @Name, M_Atbar = " & txtAtbar.ValueOfMoney() & ", M_Tel1 =@Tel1," & _
                        " M_Tel2=@Tel2 , M_Mobil = @Mobil, M_Tel3 =@Tel3," & _
                        " M_Tel4=@Tel4 , M_Mobile2 = @Mobile2, M_Meli =@Meli," & _
                        " M_Economy =@Economy, M_Sabt =@Sabt, M_Log =" & log & ", M_LogHsab= " & LogHsb & _
                        ", M_TelSMS = " & IIf(chSMS.Checked, 1, 0) & _
                        ", M_Hmkar = " & Hamkar & _
                        ", M_Address =@Address ,M_Txt =@Txt,M_Lan = " & txtLan.SelectedIndex & ",M_NameL = @NameL" & _
                        ", M_Onvan = " & cmbOnvan.SelectedIndex & _
                        ", M_Kol = @Kol ,M_Moein = @Moein ,M_Tfzili = @Tfzili ,M_Acc = @Acc" & _
                        ", M_City = @City,M_CodeMantagh=" & Val(PopupComboBox1.Text) & ", M_Ostan = @Ostan, M_Post = @Post" & _
                        ", M_Email = @Email,M_Modir=" & IIf(Checkmodir.Checked, 1, 0) & " , M_Pic = @picture " & _
                        " WHERE M_Code = @Code"
                    ' On this path the code parameters use the box text as it is, without SetCode,
                    ' and @Acc joins the same three texts.
                    command.Parameters.AddWithValue("@Name", txtName.Text)
                    command.Parameters.AddWithValue("@Tel1", txtTel1.Text)
                    command.Parameters.AddWithValue("@Tel2", txtTel2.Text)
                    command.Parameters.AddWithValue("@Mobil", txtMobil.Text)
                    command.Parameters.AddWithValue("@Tel3", txtTel3.Text)
                    command.Parameters.AddWithValue("@Tel4", txtTel4.Text)
                    command.Parameters.AddWithValue("@Mobile2", txtMobil2.Text)
                    command.Parameters.AddWithValue("@Meli", Trim(txtMeli.Text))
                    command.Parameters.AddWithValue("@Economy", Trim(txtEconomy.Text))
                    command.Parameters.AddWithValue("@Sabt", Trim(txtSabt.Text))
                    command.Parameters.AddWithValue("@Address", txtAdress.Text)
                    command.Parameters.AddWithValue("@Txt", txtSharh.Text)
                    command.Parameters.AddWithValue("@NameL", txtNameL.Text)
                    command.Parameters.AddWithValue("@Kol", txtCodeK.Text)
                    command.Parameters.AddWithValue("@Moein", txtCodeM.Text)
                    command.Parameters.AddWithValue("@Tfzili", txtCodeT.Text)
                    command.Parameters.AddWithValue("@Acc", txtCodeK.Text & txtCodeM.Text & txtCodeT.Text)
                    command.Parameters.AddWithValue("@City", txtCity.Text)
                    command.Parameters.AddWithValue("@Ostan", txtOstan.Text)
                    command.Parameters.AddWithValue("@Post", txtPost.Text)
                    command.Parameters.AddWithValue("@Email", txtEmail.Text)
                    command.Parameters.AddWithValue("@Code", txtCode.Tag)
                    command.Parameters.Add(New SqlClient.SqlParameter("@picture", SqlDbType.Image)).Value = arrImage
                    command.ExecuteNonQuery()
                    ' The title box follows the name because the Onvan row updated next takes its
                    ' O_Name from the same @Name parameter.
                    txtTitleT.Text = txtName.Text

                    ' The command is reused, so @Name from the MOSHTARI update is still attached
                    ' and supplies O_Name. On this path the Tags equal the current codes, so @OAcc
                    ' is the unchanged account.
                    command.CommandText = "UPDATE Onvan SET O_Name = @Name WHERE O_Acc = @OAcc"
                    command.Parameters.AddWithValue("@OAcc", txtCodeK.Tag & txtCodeM.Tag & txtCodeT.Tag)
                    command.ExecuteNonQuery()
                    ' The key left in the Tag is the one used in the MOSHTARI WHERE clause above,
                    ' so MoshtariTkmili is matched on that same key.
                    strCode = CStr(txtCode.Tag)
                Else
                    ' The account codes changed, so cmdEditMoshtari takes the new key, the codes
                    ' and the fields, and returns @CodeTaf and @TitleTaf as on the insert path.
                    With cmdEditMoshtari
                        .Connection = DBYear
                        .Parameters("@Acc").Value = txtCodeK.Text + txtCodeM.Text + txtCodeT.Text
                        .Parameters("@Code").Value = cmbtp2GrpMoshtari.Text + txtCode.Text
                        .Parameters("@Grp").Value = cmbtp2GrpMoshtari.Text
                        .Parameters("@name").Value = Trim(txtName.Text.Replace("ي", "ی"))
                        .Parameters("@Atbar").Value = txtAtbar.ValueOfMoney
                        .Parameters("@Tel1").Value = Trim(txtTel1.Text)
                        .Parameters("@Tel2").Value = Trim(txtTel2.Text)
                        .Parameters("@mob").Value = Trim(txtMobil.Text)
                        .Parameters("@Tel3").Value = Trim(txtTel3.Text)
                        .Parameters("@Tel4").Value = Trim(txtTel4.Text)
                        .Parameters("@mob2").Value = Trim(txtMobil2.Text)
                        .Parameters("@meli").Value = Trim(txtMeli.Text)
                        .Parameters("@Economy").Value = Trim(txtEconomy.Text)
                        .Parameters("@log").Value = log
                        .Parameters("@loghsb").Value = LogHsb
                        .Parameters("@hamkar").Value = Hamkar
                        .Parameters("@Kol").Value = SetCode(txtCodeK.Text, 2)
                        .Parameters("@Mon").Value = SetCode(txtCodeM.Text, 2)
                        .Parameters("@Taf").Value = SetCode(txtCodeT.Text, 4)
                        .Parameters("@Title").Value = Trim(txtTitleT.Text)
                        .Parameters("@Adress").Value = Trim(txtAdress.Text)
                        .Parameters("@Sharh").Value = Trim(txtSharh.Text)
                        .Parameters("@Picture").Value = IIf(txtPic.Image Is Nothing, DBNull.Value, arrImage)
                        .Parameters("@GrpHsb").Value = O_Goroh
                        .Parameters("@Kind").Value = O_Kind

                        .Parameters("@Lan").Value = txtLan.SelectedIndex
                        .Parameters("@NameL").Value = Trim(txtNameL.Text)
                        .Parameters("@Onvan").Value = cmbOnvan.SelectedIndex
                        .Parameters("@SMS").Value = IIf(chSMS.Checked, 1, 0)
                        .Parameters("@Sabt").Value = Trim(txtSabt.Text)

                        .ExecuteNonQuery()
                        ' The detail code and title shown on the form are taken from what the
                        ' command returned, not from what was typed.
                        txtCodeT.Text = SetCode(.Parameters("@CodeTaf").Value, 4)
                        txtTitleT.Text = .Parameters("@TitleTaf").Value
                        ' The Onvan row for the old account is removed using the codes held in the
                        ' Tags. Any exception here is caught and ignored, so the save goes on to
                        ' the MoshtariTkmili update.
                        Try
                            Dim Comm As New SqlClient.SqlCommand("", الماس.clsGeneralModule.DBYear)
                            Comm.Transaction = trans
                            Comm.CommandText = " DeLete From Onvan Where O_Acc = @OAcc"
                            Comm.Parameters.AddWithValue("@OAcc", txtCodeK.Tag & txtCodeM.Tag & txtCodeT.Tag)
                            Comm.ExecuteNonQuery()
                        Catch ex As Exception
                        End Try
                        ' On this path the new group plus code becomes the MoshtariTkmili key.
                        strCode = cmbtp2GrpMoshtari.Text + txtCode.Text
                    End With
                End If
                command.CommandText = "Update MoshtariTkmili Set M_Father = @Father, M_Tavalod = @Tavalod, M_Sadere = @Sadere, M_Shnasnameh = @Shnasnameh, M_AddressMnzl = @AddressMnzl" & _
                                      ", M_AddressKar = @AddressKar, M_Vsighe = '" & IIf(rbCheck.Checked, "1", IIf(rbSfte.Checked, "2", IIf(rbMlk.Checked, "3", IIf(rbHesab.Checked, "4", 5)))) & "', M_DateFirst = @DateFirst, M_DateEnd = @DateEnd, " & _
                                      "M_Zmn1 = @Zmn1, M_Zmn1CodeMli = @Zmn1CodeMli, M_Zmn1Tel = @Zmn1Tel, M_Zmn1Address = @Zmn1Address, M_Zmn1Vsighe = '" & IIf(rb1Check.Checked, "1", IIf(rb1Sfte.Checked, "2", IIf(rb1Mlk.Checked, "3", IIf(rb1Hesab.Checked, "4", 5)))) & "', " & _
                                      "M_Zmn2 = @Zmn2, M_Zmn2CodeMli = @Zmn2CodeMli, M_Zmn2Tel = @Zmn2Tel, M_Zmn2Address = @Zmn2Address, M_Zmn2Vsighe = '" & IIf(rb2Check.Checked, "1", IIf(rb2Sfte.Checked, "2", IIf(rb2Mlk.Checked, "3", IIf(rb2Hesab.Checked, "4", 5)))) & "', " & _
                                      "M_Zmn3 = @Zmn3, M_Zmn3CodeMli = @Zmn3CodeMli, M_Zmn3Tel = @Zmn3Tel, M_Zmn3Address = @Zmn3Address, M_Zmn3Vsighe = '" & IIf(rb3Check.Checked, "1", IIf(rb3Sfte.Checked, "2", IIf(rb3Mlk.Checked, "3", IIf(rb3Hesab.Checked, "4", 5)))) & "' Where M_CodeM = @CodeM"
                ' These parameter names do not overlap the ones the direct path already attached
                ' to command, so reusing the command works on both edit paths.
                command.Parameters.AddWithValue("@Father", txtFather.Text)
                command.Parameters.AddWithValue("@Tavalod", txtTavalod.Text)
                command.Parameters.AddWithValue("@Sadere", txtSadere.Text)
                command.Parameters.AddWithValue("@Shnasnameh", txtShnasnameh.Text)
                command.Parameters.AddWithValue("@AddressMnzl", txtAddressMnzl.Text)
                command.Parameters.AddWithValue("@AddressKar", txtAddressKar.Text)
                command.Parameters.AddWithValue("@DateFirst", txtDateFirst.Text)
                command.Parameters.AddWithValue("@DateEnd", txtDateEnd.Text)
                command.Parameters.AddWithValue("@Zmn1", txtZmn1.Text)
                command.Parameters.AddWithValue("@Zmn1CodeMli", txtZmn1CodeMli.Text)
                command.Parameters.AddWithValue("@Zmn1Tel", txtZmn1Tel.Text)
                command.Parameters.AddWithValue("@Zmn1Address", txtZmn1Address.Text)
                command.Parameters.AddWithValue("@Zmn2", txtZmn2.Text)
                command.Parameters.AddWithValue("@Zmn2CodeMli", txtZmn2CodeMli.Text)
                command.Parameters.AddWithValue("@Zmn2Tel", txtZmn2Tel.Text)
                command.Parameters.AddWithValue("@Zmn2Address", txtZmn2Address.Text)
                command.Parameters.AddWithValue("@Zmn3", txtZmn3.Text)
                command.Parameters.AddWithValue("@Zmn3CodeMli", txtZmn3CodeMli.Text)
                command.Parameters.AddWithValue("@Zmn3Tel", txtZmn3Tel.Text)
                command.Parameters.AddWithValue("@Zmn3Address", txtZmn3Address.Text)
                ' strCode decides which MoshtariTkmili row is updated. It is the old key from the
                ' Tag on the direct path and the new key on the cmdEditMoshtari path.
                command.Parameters.AddWithValue("@CodeM", strCode)
                command.ExecuteNonQuery()
            End If
            ' Commit runs only after every statement has succeeded. SW = 1 records the success for
            ' other code that reads it.
            trans.Commit()
            SW = 1
            ' txtCode.Text is passed without the group prefix, unlike the keys written above.
            serch_MoshtatiTakmili(txtCode.Text)
        Catch ex As Exception
            ' Rollback can itself throw, for example if the connection has gone. That error is
            ' caught so the original message is still shown.
            Try
                trans.Rollback()
            Catch ex1 As Exception
                SW = 0
            End Try
            SW = 0
            ' Returning here skips the reload and lock below, so the form keeps its edit state and
            ' the values the user entered.
            MessageBox.ShowMessage(" خطا :--> " & ex.Message, MessageBox.MessageDlgType.Error)
            Return
        End Try
        ' These steps run after a commit. They return the form to show mode,
        ' reload it, rebuild the tree and lock the fields.
        status = Type.Show
        ' SetData and CreateTree run only after a successful commit, so they read the rows just
        ' written.
        SetData()
        CreateTree()

        EnabledForm(False)
        ' The Tags are reset to the current codes, so the next save compares
        ' against what the boxes now show.
        txtCodeK.Tag = txtCodeK.Text
        txtCodeM.Tag = txtCodeM.Text
        txtCodeT.Tag = txtCodeT.Text
        ' AddToPhone runs last, after the Tags have been reset to the saved codes.
        AddToPhone()
    End Sub

End Class
