' Dialog that creates or edits one VamPerson1 record and rebuilds its VamPerson2 rows, which hold
' a monthly schedule that splits the total amount across the entered count. The constructor
' receives the owning empVamPerson form and a code; an empty code means add mode, otherwise Load
' fills the fields from that form's dtVam1 row. OK runs CheckInformation, then AddRecord or
' EditRecord, each inside one transaction on clsGeneralModule.DBEMP. After a commit, the owning
' form's refresh is called. The two code boxes are resolved to names either by the popup pickers
' or by a lookup in their Leave handlers, and each box's Tag caches the code last resolved.
Imports الماس

Public Class dlgEmpVamPerson
   ''' <summary>
   ''' The owning form supplies dtVam1 for edit mode and is refreshed after a successful save.
   ''' </summary>
   Private WithEvents frmVamPerson As empVamPerson

   ''' <summary>
   ''' An empty value selects add mode in both Load and btnOK_Click; otherwise it is the Vam1 key of
   ''' the record being edited.
   ''' </summary>
   Private _code As String
   Public Sub New(ByVal Form As empVamPerson, ByVal code As String)
      MyBase.New()
      _code = code
      Me.frmVamPerson = Form
      Me.InitializeComponent()
   End Sub
   Private Sub dlgEmpVamPerson_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
      If _code <> "" Then
         Dim ItemRows() As DataRow
         ' The code is concatenated straight into the DataTable filter, so it is compared as a
         ' numeric literal, and only the first matching row is used.
         ItemRows = frmVamPerson.dtVam1.Select("Vam1 = " & _code)
         txtVCode.Text = ItemRows(0)("V_Code").ToString
         txtVName.Text = ItemRows(0)("V_Name").ToString
         txtPCode.Text = ItemRows(0)("P_Code").ToString
         txtPName.Text = ItemRows(0)("PName").ToString
         txtDate.Text = ItemRows(0)("Vam1_Date").ToString
         txtMabKol.Text = ItemRows(0)("Vam1_MabKol").ToString
         txtNo.Text = ItemRows(0)("Vam1_No").ToString
         txtDateS.Text = ItemRows(0)("Vam1_DateS").ToString
      End If
   End Sub
   ''' <summary>
   ''' Fields are checked in screen order; the first failure shows a message, moves focus to that
   ''' box and returns False. An empty name box means its code was never resolved by a Leave lookup
   ''' or popup.
   ''' </summary>
   Private Function CheckInformation() As Boolean
      If txtVCode.Text = "" Then
         Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("کد وام"))
         txtVCode.Focus()
      ElseIf txtVName.Text = "" Then
         Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("کد وام"))
         txtVName.Focus()
      ElseIf txtPCode.Text = "" Then
         Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("کد پرسنل"))
         txtPCode.Focus()
      ElseIf txtPName.Text = "" Then
         Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("کد پرسنل"))
         txtPName.Focus()
      ElseIf InStr(txtDate.Text, "_") > 0 Or InStr(txtDate.Text, "/00") > 0 Then
         Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ وام"))
         txtDate.Focus()
      ElseIf txtMabKol.ValueOfMoney() = 0 Then
         Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("مبلغ کل وام"))
         txtMabKol.Focus()
      ElseIf txtNo.ValueOfMoney() = 0 Then
         Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تعداد قسط"))
         txtNo.Focus()
      ElseIf InStr(txtDateS.Text, "_") > 0 Or InStr(txtDateS.Text, "/00") > 0 Then
         Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ شروع قسط"))
         txtDateS.Focus()
      Else
         Return True
      End If
      Return False
   End Function
   Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
      ' The dialog closes only when validation and the save both succeed, so the user can correct
      ' the input after a failure.
      If Not CheckInformation() Then Exit Sub
      If _code = "" Then
         If Not AddRecord() Then Exit Sub
      Else
         If Not EditRecord() Then Exit Sub
      End If
      Me.Close()
   End Sub
   Private Function AddRecord() As Boolean
      Dim Cmd As New SqlClient.SqlCommand("", clsGeneralModule.DBEMP)
      Dim Trn As SqlClient.SqlTransaction
      Dim i As Integer
      ' The header and all schedule rows are written under one transaction, so a failure in either
      ' batch rolls back both.
      Trn = clsGeneralModule.DBEMP.BeginTransaction
      Cmd.Transaction = Trn
      Try
         Cmd.CommandText = "Insert Into VamPerson1 (Vam1_Kind, Vam1_Code, Vam1_Date, Vam1_Year, Vam1_Mon, Vam1_No, Vam1_MabKol, Vam1_DateS) values ( " & _
                  "@Kind, @PCode, @Date, @Year, @Mon" & _
                  ", @No, @MabKol, @DateS ); SELECT CAST(scope_identity() AS int);"
         Cmd.Parameters.AddWithValue("@No", CInt(txtNo.Text))
         Cmd.Parameters.AddWithValue("@MabKol", txtMabKol.ValueOfMoney())
         Cmd.Parameters.AddWithValue("@Kind", CInt(txtVCode.Text))
         Cmd.Parameters.AddWithValue("@PCode", CInt(txtPCode.Text))
         Cmd.Parameters.AddWithValue("@Date", txtDate.Text)
         ' Year is read from characters 2-3 and month from characters 5-6, so "1403/07/15" gives
         ' Year 3 and Mon 7.
         Cmd.Parameters.AddWithValue("@Year", CInt(txtDate.Text.Substring(2, 2)))
         Cmd.Parameters.AddWithValue("@Mon", CInt(txtDate.Text.Substring(5, 2)))
         Cmd.Parameters.AddWithValue("@DateS", txtDateS.Text)
         ' The trailing scope_identity SELECT makes ExecuteScalar return the new VamPerson1
         ' identity, which then keys every VamPerson2 row.
         Dim _No As Integer = CInt(Cmd.ExecuteScalar)
         Dim Dates As String = txtDateS.Text
         ' The same command is reused, so @DateS, @MabKol and @No from the header insert stay
         ' bound. Row 1 takes the remainder: if the amount is an integer, 1000 over 3 gives 333
         ' for rows 2 and 3 and 1000 - 2*333 = 334 for row 1, so the rows sum to the total. With a
         ' count of 1, the loop is skipped and row 1 gets the whole amount.
         Cmd.CommandText = "Insert Into VamPerson2 (Vam2, Vam2_Radif, Vam2_Date, Vam2_Mab) values (" & _
         _No & ", 1, @DateS, @MabKol - (@No - 1) * (@MabKol / @No) );"
         ' Each following row gets its own @Inst parameter holding the month after the previous
         ' row's date, as returned by GetNextMonth. All statements run in a single ExecuteNonQuery
         ' batch.
         For i = 1 To txtNo.Text - 1
            Dates = clsGeneralModule.GetNextMonth(Dates)
            Cmd.CommandText = Cmd.CommandText & "Insert Into VamPerson2 (Vam2, Vam2_Radif, Vam2_Date, Vam2_Mab) values (" & _
            _No & ", " & i + 1 & ", @Inst" & (i + 1) & ", @MabKol / @No );"
            Cmd.Parameters.AddWithValue("@Inst" & (i + 1), Dates)
         Next

         Cmd.ExecuteNonQuery()
         Trn.Commit()
         frmVamPerson.btnRefresh_Click()
         Return True
      Catch Ex As SqlClient.SqlException
         Select Case Ex.Number
            ' 2627 is SQL Server's unique-key violation number.
            Case 2627
               Class_Library.MessageBox.ShowMessage(".اطلاعات وام تکراری می باشد")
            Case Else
               Class_Library.MessageBox.ShowMessage(Ex.Number & ":" & Ex.Message)
         End Select
         Trn.Rollback()
         Return False
      Finally
         Trn.Dispose()
      End Try
   End Function
   Private Function EditRecord() As Boolean
      Dim Cmd As New SqlClient.SqlCommand("", clsGeneralModule.DBEMP)
      Dim Trn As SqlClient.SqlTransaction
      Trn = clsGeneralModule.DBEMP.BeginTransaction
      Cmd.Transaction = Trn
      Dim i As Integer
      Dim Dates As String
      Try
         ' The existing schedule is deleted before the header update so that the regenerated rows
         ' replace it completely rather than adding to it.
         Cmd.CommandText = "Delete From VamPerson2 Where Vam2 = @Code; Update VamPerson1 Set Vam1_Kind = @Kind, Vam1_Code = @PCode" & _
                  ", Vam1_Date = @Date, Vam1_Year = @Year, Vam1_Mon = @Mon" & _
                  ", Vam1_No = @No, Vam1_MabKol = @MabKol, Vam1_DateS = @DateS " & _
                  " Where Vam1 = @Code"
         Cmd.Parameters.AddWithValue("@Code", CInt(_code))
         Cmd.Parameters.AddWithValue("@No", CInt(txtNo.Text))
         Cmd.Parameters.AddWithValue("@MabKol", txtMabKol.ValueOfMoney())
         Cmd.Parameters.AddWithValue("@Kind", CInt(txtVCode.Text))
         Cmd.Parameters.AddWithValue("@PCode", CInt(txtPCode.Text))
         Cmd.Parameters.AddWithValue("@Date", txtDate.Text)
         Cmd.Parameters.AddWithValue("@Year", CInt(txtDate.Text.Substring(2, 2)))
         Cmd.Parameters.AddWithValue("@Mon", CInt(txtDate.Text.Substring(5, 2)))
         Cmd.Parameters.AddWithValue("@DateS", txtDateS.Text)
         Cmd.ExecuteNonQuery()
         ' The schedule is rebuilt with the same remainder-on-row-1 formula as AddRecord, keyed by
         ' @Code instead of a new identity.
         Cmd.CommandText = "Insert Into VamPerson2 (Vam2, Vam2_Radif, Vam2_Date, Vam2_Mab) values (" & _
         "@Code, 1, @DateS, @MabKol - (@No - 1) * (@MabKol / @No) );"
         Dates = txtDateS.Text
         For i = 1 To txtNo.Text - 1
            Dates = clsGeneralModule.GetNextMonth(Dates)
            Cmd.CommandText = Cmd.CommandText & "Insert Into VamPerson2 (Vam2, Vam2_Radif, Vam2_Date, Vam2_Mab) values (" & _
            "@Code, " & i + 1 & ", @Inst" & (i + 1) & ", @MabKol / @No );"
            Cmd.Parameters.AddWithValue("@Inst" & (i + 1), Dates)
         Next
         Cmd.ExecuteNonQuery()
         Trn.Commit()
         frmVamPerson.btnRefresh_Click()
         Return True
      Catch Ex As SqlClient.SqlException
         Select Case Ex.Number
            Case 2627
               Class_Library.MessageBox.ShowMessage(".اطلاعات وام تکراری می باشد")
            Case Else
               Class_Library.MessageBox.ShowMessage(Ex.Number & ":" & Ex.Message)
         End Select
         Trn.Rollback()
         Return False
      Finally
         Trn.Dispose()
      End Try
   End Function
#Region " Popup Menu Code "
   Private WithEvents PopupVam As dlgEmpMenuCode
   Private WithEvents PopupPerson As dlgEmpMenuCode
   ''' <summary>
   ''' Opening a code box's drop-down shows a dlgEmpMenuCode picker for that box. Its Closed event
   ''' copies the choice back into the form.
   ''' </summary>
   Private Sub txtVCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVCode.DropDown
      PopupVam = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Vam, txtVCode)
   End Sub
   Private Sub txtPCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPCode.DropDown
      PopupPerson = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Person, txtPCode)
   End Sub
   Private Sub PopupVam_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupVam.Closed
      ' An empty title means nothing was picked, and the fields are left unchanged. Setting Tag to
      ' the picked code stops the Leave handler from querying it again.
      If PopupVam.returnTitle <> "" Then
         txtVCode.Text = PopupVam.returnCode
         txtVCode.Tag = PopupVam.returnCode
         txtVName.Text = PopupVam.returnTitle
      End If
      PopupVam.Dispose()
   End Sub
   Private Sub PopupPerson_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupPerson.Closed
      If PopupPerson.returnTitle <> "" Then
         txtPCode.Text = PopupPerson.returnCode
         txtPCode.Tag = PopupPerson.returnCode
         txtPName.Text = PopupPerson.returnTitle
      End If
      PopupPerson.Dispose()
   End Sub
#End Region
   ''' <summary>
   ''' Tag holds the last code resolved to a name, so the database is queried only when the text
   ''' differs from it.
   ''' </summary>
   Private Sub txtVCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVCode.Leave
      Dim Cmd As SqlClient.SqlCommand
      Dim Dr As SqlClient.SqlDataReader
      If txtVCode.Text = "" Then
         txtVCode.Tag = ""
         txtVName.Text = ""
      ElseIf txtVCode.Text <> txtVCode.Tag Then
         Cmd = New SqlClient.SqlCommand("SELECT V_Code AS Code, V_Name AS Title FROM Vam " & _
                                                    "WHERE V_Code = @Code", clsGeneralModule.DBEMP)
         Cmd.Parameters.AddWithValue("@Code", CInt(txtVCode.Text))
         Dr = Cmd.ExecuteReader

         Try
            ' Name and Tag are cleared before reading. When no row matches, the indexer throws,
            ' the empty Catch swallows it, and both stay blank, which CheckInformation then
            ' reports as an invalid code.
            txtVName.Text = ""
            txtVCode.Tag = ""
            Dr.Read()
            txtVName.Text = Dr("Title")
            txtVCode.Tag = Dr("Code")
         Catch
         End Try
         Dr.Close()
      End If
   End Sub
   Private Sub txtPCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPCode.Leave
      Dim Cmd As SqlClient.SqlCommand
      Dim Dr As SqlClient.SqlDataReader
      If txtPCode.Text = "" Then
         txtPCode.Tag = ""
         txtPName.Text = ""
      ElseIf txtPCode.Text <> txtPCode.Tag Then
         ' The title shown for a person is the family name and given name joined by a space.
         Cmd = New SqlClient.SqlCommand("SELECT P_Code AS Code, P_Family + ' ' + P_Name AS Title FROM Personly " & _
                                                    "WHERE P_Code = @Code", clsGeneralModule.DBEMP)
         Cmd.Parameters.AddWithValue("@Code", CInt(txtPCode.Text))
         Dr = Cmd.ExecuteReader
         Try
            txtPName.Text = ""
            txtPCode.Tag = ""
            Dr.Read()
            txtPName.Text = Dr("Title")
            txtPCode.Tag = Dr("Code")
         Catch
         End Try
         Dr.Close()
      End If
   End Sub
End Class
