' Lets the user pick a warehouse and an item, then view and save that pair's stock row in KALAM.
' Leaving the warehouse box looks up its name in Anbar. Leaving the item box reads the item's
' name, units and factor from KALA. Each lookup then calls SetInf to load the saved value,
' quantities, order amount and row; the warehouse lookup does so only when an item code is
' present. The name boxes, filled by these lookups or by the popup pickers, are what
' CheckInformation tests before btnOK writes the row on the shared DBYear connection.
Imports Class_Library
Imports الماس

Public Class dlgMojodiKala

    ''' <summary>
    ''' Locks or unlocks only the two key boxes, warehouse and item code, leaving the other fields
    ''' as they are.
    ''' </summary>
    Private Sub EnabledForm(ByVal b As Boolean)
        cmbtp2Anbar.Enabled = b
        txtCode.Enabled = b
    End Sub

    ''' <summary>
    ''' Empties every field, including the looked-up names and unit label, then moves focus to the
    ''' item code and re-enables grpInf so a new entry can start.
    ''' </summary>
    Private Sub ClearForm()
        cmbtp2Anbar.Text = ""
        txttp2NameAnbar.Text = ""
        lblvahed.Text = ""
        txtCode.Text = ""
        txtAdress.Text = ""
        txtName.Text = ""
        txtArzesh.Text = ""
        txtSefaresh.Text = ""
        txtMojKoli.Text = ""
        txtVahedKoli.Text = ""
        txtMoj.Text = ""
        txtCode.Focus()
        grpInf.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads the stock row for the current item code and warehouse text. Fields are cleared first
    ''' so a missing row leaves them blank rather than showing the previous item's figures.
    ''' </summary>
    Private Sub SetInf()
        Dim cmd As New SqlClient.SqlCommand("SELECT KM_Arzesh, Km_MojKol ,KM_moj , KM_sefaresh, KM_Radif FROM KALAM WHERE  KM_Code = @Code and KM_Anbar = @Anbar", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtCode.Text)
        cmd.Parameters.AddWithValue("@Anbar", cmbtp2Anbar.Text)
        Dim dataread As SqlClient.SqlDataReader

        dataread = cmd.ExecuteReader

        Try
            txtArzesh.Text = ""
            txtMojKoli.Text = ""
            txtMoj.Text = ""
            txtSefaresh.Text = ""
            txtAdress.Text = ""
            ' With no matching row, Read returns False, the indexer below throws, and the Catch
            ' blanks the figures.
            dataread.Read()
            ' A null column reads as an empty string and is replaced by 0 before formatting, so a
            ' present row with nulls shows zeros.
            txtArzesh.Text = Int2Money(IIf(dataread(0).ToString = "", 0, dataread(0).ToString))
            txtMojKoli.Text = Float2Money(IIf(dataread(1).ToString = "", 0, dataread(1).ToString))
            txtMoj.Text = Float2Money(IIf(dataread(2).ToString = "", 0, dataread(2).ToString))
            txtSefaresh.Text = Float2Money(IIf(dataread(3).ToString = "", 0, dataread(3).ToString))
            ' Read by column name, and the only value here shown without money formatting.
            txtAdress.Text = dataread("KM_Radif").ToString
        Catch
            txtArzesh.Text = ""
            txtMojKoli.Text = ""
            txtMoj.Text = ""
            txtSefaresh.Text = ""
        End Try
        dataread.Close()
    End Sub

#Region " txtAnbar "
    Private WithEvents PopupMenuAnbar As dlgAccMenuCode
    ''' <summary>
    ''' A new picker is built on each drop-down and disposed in its Closed handler, so
    ''' PopupMenuAnbar refers to the one just opened.
    ''' </summary>
    Private Sub txtAnbar_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cmbtp2Anbar.DropDown
        PopupMenuAnbar = New dlgAccMenuCode(dlgAccMenuCode.BankName.tblAnbar, "", 2, Me.cmbtp2Anbar)
    End Sub

    Private Sub PopupMenuAnbar_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuAnbar.Closed
        ' An empty return code means nothing was picked, so whatever was typed stays.
        If PopupMenuAnbar.returnCode <> "" Then
            cmbtp2Anbar.Text = PopupMenuAnbar.returnCode
            txttp2NameAnbar.Text = PopupMenuAnbar.returnTitle
        End If
        PopupMenuAnbar.Dispose()
    End Sub

    ''' <summary>
    ''' Checks a typed warehouse code against Anbar. The name box is filled only when a row is
    ''' found, and CheckInformation relies on that name to accept the warehouse.
    ''' </summary>
    Private Sub cmbtp2Anbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtp2Anbar.Leave
        If cmbtp2Anbar.Text = "" Then
            txttp2NameAnbar.Text = ""
        Else
            Dim cmd As New SqlClient.SqlCommand("SELECT A_Code, A_Name FROM Anbar WHERE A_Code = @Code", DBYear)
            cmd.Parameters.AddWithValue("@Code", cmbtp2Anbar.Text)
            Dim dataread As SqlClient.SqlDataReader

            dataread = cmd.ExecuteReader

            Try
                txttp2NameAnbar.Text = ""
                dataread.Read()
                txttp2NameAnbar.Text = dataread(1)
                dataread.Close()
                ' Stock figures need both keys, so they load here only if an item code is already
                ' entered; otherwise txtcode_Leave loads them later.
                If txtCode.Text <> "" Then
                    Call SetInf()
                End If
            Catch
                txttp2NameAnbar.Text = ""
                dataread.Close()
            End Try

        End If
    End Sub

#End Region

#Region " txtCode "

    Private WithEvents PopupMenuKala As dlgStrMenuKala
    Private Sub txtCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.DropDown
        ' An empty warehouse code gives 0, as in strMojodi, so the item list opens before a
        ' warehouse is chosen.
        PopupMenuKala = New dlgStrMenuKala(dlgStrMenuKala.BankName.Kala, "", Money2Int(cmbtp2Anbar.Text), txtCode)
    End Sub

    ''' <summary>
    ''' Same pattern as the warehouse picker: copy code and title only when a choice was made, then
    ''' dispose.
    ''' </summary>
    Private Sub PopupMenuKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuKala.Closed
        If PopupMenuKala.returnCode <> "" Then
            txtCode.Text = PopupMenuKala.returnCode
            txtName.Text = PopupMenuKala.returnTitle
        End If
        PopupMenuKala.Dispose()
    End Sub

    ''' <summary>
    ''' Public, so it can be called directly as well as on Leave. Fills name, unit label, bulk unit
    ''' and factor from KALA, then loads stock with SetInf.
    ''' </summary>
    Public Sub txtcode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.Leave
        If txtCode.Text = "" Then
            txtName.Text = ""
            txtVahedKoli.Text = ""
            txtZarib.Text = ""
        Else
            Dim cmd As New SqlClient.SqlCommand("SELECT K_Code, K_Name ,K_Vahed ,K_Vahedkoli, k_Zarib  FROM KALA WHERE  K_Code = @Code", DBYear)
            cmd.Parameters.AddWithValue("@Code", txtCode.Text)
            Dim dataread As SqlClient.SqlDataReader
            dataread = cmd.ExecuteReader

            Try
                txtName.Text = ""
                dataread.Read()
                txtName.Text = dataread(1)
                lblvahed.Text = dataread(2)
                ' A null bulk unit or factor becomes an empty string; txtMojKoli_Leave treats an
                ' empty factor as 0.
                txtVahedKoli.Text = IIf(dataread(3) Is DBNull.Value, "", dataread(3))
                txtZarib.Text = IIf(dataread(4) Is DBNull.Value, "", dataread(4))

                dataread.Close()
                ' SetInf runs only after the KALA row was read; an unknown code throws above,
                ' jumps to the Catch and skips it.
                Call SetInf()
            Catch
                dataread.Close()
            End Try

        End If
    End Sub

#End Region


    ''' <summary>
    ''' Returns True only when both looked-up names are filled. Otherwise it warns, focuses the
    ''' first missing key and returns False, checking the warehouse before the item.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txttp2NameAnbar.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".كد انبار را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Warning)
            cmbtp2Anbar.Focus()
        ElseIf txtName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".كد كالا را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Warning)
            txtCode.Focus()
        Else
            Return True
        End If
        Return False
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not CheckInformation() Then Exit Sub
        ' One command carries all parameters for both the insert and the fallback update; only
        ' CommandText changes between them.
        Dim cmd As New SqlClient.SqlCommand("", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtCode.Text)
        cmd.Parameters.AddWithValue("@Anbar", cmbtp2Anbar.Text)
        cmd.Parameters.AddWithValue("@Arzesh", txtArzesh.ValueOfMoney)
        cmd.Parameters.AddWithValue("@Sefaresh", txtSefaresh.ValueOfMoney)
        cmd.Parameters.AddWithValue("@MojKol", txtMojKoli.ValueOfMoney)
        cmd.Parameters.AddWithValue("@Moj", txtMoj.ValueOfMoney)
        cmd.Parameters.AddWithValue("@Radif", txtAdress.Text)
        ' The insert is tried first, and any exception from it leads to an update of the row with
        ' the same code and warehouse. If the update also fails, the error is shown and the
        ' dialog stays open.
        Try
            ' When K_Vahed is 2, the bulk quantity KM_MojKol is written too; otherwise it is left
            ' out and @MojKol goes unused. Both inserts store an empty string in KM_MinMoj.
            If KindVahed.K_Vahed = 2 Then

                cmd.CommandText = "Insert Into KalaM(KM_Code, KM_Anbar, KM_Arzesh, KM_Sefaresh, KM_MojKol, KM_Moj, KM_MinMoj, KM_Radif) Values (@Code, @Anbar, " & _
                                                   "@Arzesh, @Sefaresh, @MojKol, @Moj, '', @Radif)"
            Else
                cmd.CommandText = "INSERT INTO KALAM ( KM_Code, KM_Anbar, KM_Arzesh, KM_Sefaresh, KM_Moj, KM_MinMoj, KM_Radif ) " & _
                                  "Values (@Code, @Anbar, @Arzesh, " & _
                                  "@Sefaresh, @Moj, '', @Radif)"
            End If
            cmd.ExecuteNonQuery()
        Catch
            Try
                ' The update mirrors the insert's choice, changing KM_MojKol only in the K_Vahed =
                ' 2 case and leaving KM_MinMoj untouched.
                If KindVahed.K_Vahed = 2 Then

                    cmd.CommandText = "UPDATE KALAM SET   KM_MojKol = @MojKol,  KM_Moj= @Moj, " & _
                                      "KM_Arzesh = @Arzesh, KM_Sefaresh = " & _
                                      "@Sefaresh, KM_Radif = @Radif  WHERE Km_Code = @Code" & _
                                      " and Km_Anbar = @Anbar"
                Else
                    cmd.CommandText = "UPDATE KALAM SET   KM_Moj= @Moj, " & _
                                      "KM_Arzesh = @Arzesh, KM_Sefaresh = " & _
                                      "@Sefaresh, KM_Radif = @Radif  WHERE Km_Code = @Code" & _
                                      " and Km_Anbar = @Anbar"
                End If
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
                Exit Sub
            End Try
        End Try
        ' Reached only when the insert or the update succeeded.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the unit quantity from the bulk quantity only while txtMoj is zero, so a quantity
    ''' already entered is kept. For example, a factor of 12 and a bulk quantity of 3 give 36 in
    ''' txtMoj; an empty factor is first set to 0, giving 0.
    ''' </summary>
    Private Sub txtMojKoli_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMojKoli.Leave
        If txtMojKoli.Text <> "" Then
            If CDbl(txtMoj.ValueOfMoney) = 0 Then
                If txtZarib.Text = "" Then txtZarib.Text = 0
                If txtMojKoli.Text = "" Then txtMojKoli.Text = 0
                txtMoj.Text = Float2Money(txtZarib.Text * txtMojKoli.Text)
            End If
        End If
    End Sub

End Class
