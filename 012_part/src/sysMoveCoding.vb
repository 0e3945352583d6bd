' Lets the user move an account, item or customer code to a new code, with the kind chosen by the
' mode passed to the constructor. A stored procedure does the move inside a transaction. Each of
' the two code boxes can be filled in one of two ways: from a lookup popup, whose Closed handler
' copies back the chosen code and title, or by typing, after which the Leave handler reads the
' name from the database. An empty name box means the code is not valid, so CheckInformation
' depends on those handlers having run first. In customer mode the Leave handlers also keep the
' linked account code in each box's Tag, and the OK handler moves that account code too.
Imports System.Data.SqlClient
Imports الماس

Public Class sysMoveCoding

    ''' <summary>
    ''' Popups ending in 1, 12 and 13 serve the first box, and those ending in 2, 22 and 23 serve
    ''' the second. Only the one that matches mformName is ever created, and WithEvents lets its
    ''' Closed handler run.
    ''' </summary>
    Private WithEvents PopupCode1 As الماس.dlgAccMenuAcc
    Private WithEvents PopupCode2 As الماس.dlgAccMenuAcc
    Private WithEvents PopupCode12 As الماس.dlgStrMenuKala
    Private WithEvents PopupCode22 As الماس.dlgStrMenuKala
    Private WithEvents PopupCode13 As الماس.dlgAccMenuCode
    Private WithEvents PopupCode23 As الماس.dlgAccMenuCode

    ''' <summary>
    ''' Decides which table, column, popup, help page and queries every handler below uses.
    ''' </summary>
    Enum frmName
        Hsab
        Kala
        Moshtari
    End Enum
    Public mformName As frmName

    ''' <summary>
    ''' The mode is set once here and stays fixed for the life of the form; every handler branches
    ''' on it.
    ''' </summary>
    Public Sub New(ByVal formName As frmName)
        mformName = formName
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' F1 opens a help page chosen by mode, found under the base address in
    ''' clsGeneralModule.HelpURL.
    ''' </summary>
    Private Sub sysMoveCoding_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Windows.Forms.Keys.F1 Then
            Select Case mformName
                Case frmName.Hsab
                    Help.ShowHelp(Me, الماس.clsGeneralModule.HelpURL, "URL/امکانات/عمليات%20جابجايي%20کدينگ/کدينگ%20حسابداري.htm")
                Case frmName.Kala
                    Help.ShowHelp(Me, الماس.clsGeneralModule.HelpURL, "URL/امکانات/عمليات%20جابجايي%20کدينگ/کدينگ%20کالا.htm")
                Case frmName.Moshtari
                    Help.ShowHelp(Me, الماس.clsGeneralModule.HelpURL, "URL/امکانات/عمليات%20جابجايي%20کدينگ/کدينگ%20مشتري.htm")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Appends a mode-specific word to the designer title. Item and customer modes also relabel the
    ''' first code label, while account mode keeps the designer's label text.
    ''' </summary>
    Private Sub sysMoveCoding_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case mformName
            Case frmName.Hsab
                Me.Text &= "حساب"
            Case frmName.Kala
                Me.Text &= "کالا"
                lblAcc1.Text = "کد کالا:"
            Case frmName.Moshtari
                Me.Text &= "مشتری"
                lblAcc1.Text = "کد مشتری:"
        End Select
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each drop-down creates a fresh popup and replaces the field's reference; the previous popup
    ''' was already disposed in its Closed handler. The sender box is passed to the dialog.
    ''' </summary>
    Private Sub txtAcc1_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAcc1.DropDown
        Select Case mformName
            Case frmName.Hsab
                PopupCode1 = New dlgAccMenuAcc(dlgAccMenuAcc.BankName.AccSanad, "", 0, sender)
            Case frmName.Kala
                PopupCode12 = New dlgStrMenuKala(dlgStrMenuKala.BankName.Kala_Karkerd, sender)
            Case frmName.Moshtari
                PopupCode13 = New dlgAccMenuCode(dlgAccMenuCode.BankName.AllMoshtari, "", 0, sender)
        End Select
    End Sub

    Private Sub txtAcc2_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAcc2.DropDown
        Select Case mformName
            Case frmName.Hsab
                PopupCode2 = New dlgAccMenuAcc(dlgAccMenuAcc.BankName.AccSanad, "", 0, sender)
            Case frmName.Kala
                PopupCode22 = New dlgStrMenuKala(dlgStrMenuKala.BankName.Kala_Karkerd, sender)
            Case frmName.Moshtari
                PopupCode23 = New dlgAccMenuCode(dlgAccMenuCode.BankName.AllMoshtari, "", 0, sender)
        End Select
    End Sub

    ''' <summary>
    ''' An empty returnTitle means nothing was picked, so both boxes keep their current text. The
    ''' popup is disposed either way, and the next DropDown builds a new one.
    ''' </summary>
    Private Sub PopopCode1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCode1.Closed
        If PopupCode1.returnTitle <> "" Then
            txtAccName1.Text = PopupCode1.returnTitle
            txtAcc1.Text = PopupCode1.returnCode
        End If
        Me.PopupCode1.Dispose()
    End Sub

    Private Sub PopopCode2_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCode2.Closed
        If PopupCode2.returnTitle <> "" Then
            txtAccName2.Text = PopupCode2.returnTitle
            txtAcc2.Text = PopupCode2.returnCode
        End If
        Me.PopupCode2.Dispose()
    End Sub

    Private Sub PopopCode13_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCode13.Closed
        If PopupCode13.returnTitle <> "" Then
            txtAccName1.Text = PopupCode13.returnTitle
            txtAcc1.Text = PopupCode13.returnCode
        End If
        Me.PopupCode13.Dispose()
    End Sub

    Private Sub PopopCode23_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCode23.Closed
        If PopupCode23.returnTitle <> "" Then
            txtAccName2.Text = PopupCode23.returnTitle
            txtAcc2.Text = PopupCode23.returnCode
        End If
        Me.PopupCode23.Dispose()
    End Sub

    Private Sub PopopCode12_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCode12.Closed
        If PopupCode12.returnTitle <> "" Then
            txtAccName1.Text = PopupCode12.returnTitle
            txtAcc1.Text = PopupCode12.returnCode
        End If
        Me.PopupCode12.Dispose()
    End Sub

    Private Sub PopopCode22_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCode22.Closed
        If PopupCode22.returnTitle <> "" Then
            txtAccName2.Text = PopupCode22.returnTitle
            txtAcc2.Text = PopupCode22.returnCode
        End If
        Me.PopupCode22.Dispose()
    End Sub

    ''' <summary>
    ''' Looks up the name of the typed code. The name box is cleared first so that a failed lookup
    ''' leaves it empty. For example, with a code that has no row, Read returns False, dastresi(0)
    ''' throws, the empty Catch swallows it, and txtAccName1 stays "", which CheckInformation then
    ''' reports as invalid. Account mode matches only rows with O_Sub '0'; item and customer modes
    ''' match only rows whose log flag is 1.
    ''' </summary>
    Private Sub txtAcc1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcc1.Leave
        Dim cmd As New SqlCommand("", الماس.clsGeneralModule.DBYear)
        Select Case mformName
            Case frmName.Hsab
                cmd.CommandText = "SELECT O_Name FROM Onvan WHERE O_Acc = @Code and O_Sub = '0'"
            Case frmName.Kala
                cmd.CommandText = "Select K_Name From Kala Where K_Log = 1 and K_Code = @Code"
            Case frmName.Moshtari
                cmd.CommandText = "Select M_Name, M_Acc From Moshtari Where M_Log = 1 and M_Code = @Code"
        End Select
        cmd.Parameters.AddWithValue("@Code", txtAcc1.Text)
        Dim dastresi As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            txtAccName1.Text = ""
            dastresi.Read()
            txtAccName1.Text = dastresi(0)
            ' In customer mode the second column, the linked account code, is kept in Tag so that
            ' btnOK_Click can move it as well.
            If mformName = frmName.Moshtari Then txtAcc1.Tag = dastresi(1)
        Catch
        End Try
        ' The reader is closed outside the Try, so it is closed even when the lookup threw.
        dastresi.Close()
    End Sub

    ''' <summary>
    ''' Mirrors txtAcc1_Leave for the new code, filling txtAccName2 and, in customer mode,
    ''' txtAcc2.Tag.
    ''' </summary>
    Private Sub txtAcc2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcc2.Leave
        Dim cmd As New SqlCommand("", الماس.clsGeneralModule.DBYear)
        Select Case mformName
            Case frmName.Hsab
                cmd.CommandText = "SELECT O_Name FROM Onvan WHERE O_Acc = @Code and O_Sub = '0'"
            Case frmName.Kala
                cmd.CommandText = "Select K_Name From Kala Where K_Log = 1 and K_Code = @Code"
            Case frmName.Moshtari
                cmd.CommandText = "Select M_Name, M_Acc From Moshtari Where M_Log = 1 and M_Code = @Code"
        End Select
        cmd.Parameters.AddWithValue("@Code", txtAcc2.Text)
        Dim dastresi As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            txtAccName2.Text = ""
            dastresi.Read()
            txtAccName2.Text = dastresi(0)
            If mformName = frmName.Moshtari Then txtAcc2.Tag = dastresi(1)
        Catch
        End Try
        dastresi.Close()
    End Sub

    ''' <summary>
    ''' Checks the old code, its name, the new code and its name, in that order. The first failure
    ''' shows an error, moves focus to the box involved and returns False. True is returned only
    ''' when all four boxes are filled.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txtAcc1.Text = "" Then
            Class_Library.MessageBox.ShowMessage(IIf(mformName = frmName.Hsab, ".کد حساب را وارد نمایید", ".كد كالا را وارد نمایید"), Class_Library.MessageBox.MessageDlgType.Error)
            txtAcc1.Focus()
        ElseIf txtAccName1.Text = "" Then
            Class_Library.MessageBox.ShowMessage(IIf(mformName = frmName.Hsab, ".کد حساب معتبر نمی باشد", clsMessages.NotValidX("کد کالا")), Class_Library.MessageBox.MessageDlgType.Error)
            txtAcc1.Focus()
        ElseIf txtAcc2.Text = "" Then
            Class_Library.MessageBox.ShowMessage(IIf(mformName = frmName.Hsab, ".کد حساب را وارد نمایید", ".كد كالا را وارد نمایید"), Class_Library.MessageBox.MessageDlgType.Error)
            txtAcc2.Focus()
        ElseIf txtAccName2.Text = "" Then
            Class_Library.MessageBox.ShowMessage(IIf(mformName = frmName.Hsab, ".کد حساب معتبر نمی باشد", IIf(mformName = frmName.Kala, clsMessages.NotValidX("کد کالا"), clsMessages.NotValidX("کد مشتری"))), Class_Library.MessageBox.MessageDlgType.Error)
            txtAcc2.Focus()
        Else
            Return True
        End If
        Return False
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not CheckInformation() Then
            Exit Sub
        End If
        ' If the user cancels the confirmation question, the method returns before any command is
        ' built, so nothing is written.
        If Class_Library.MessageBox.ShowMessage("با تغییر کد حساب، شماره این کد در جدول اطلاعات سند حسابداری، چک، انبار، فاکتور، اشخاص و نقدوبانک، تغییر می نماید. آیا مایل به ادامه کار هستید؟", Class_Library.MessageBox.MessageDlgType.Question) = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        Dim cmd As New SqlCommand("", الماس.clsGeneralModule.DBYear)
        Select Case mformName
            Case frmName.Hsab
                cmd.CommandText = "Exec [dbo].[sys_MoveCoding] 'Onvan', 'O_Acc', @OldCode, @NewCode"
            Case frmName.Kala
                cmd.CommandText = "Exec [dbo].[sys_MoveCoding] 'Kala', 'K_Code', @OldCode, @NewCode"
            Case frmName.Moshtari
                ' Customer mode sends three statements in one batch. The first moves the customer
                ' code, the second moves the linked account code from @OldAcc to @NewAcc, and the
                ' third writes @OldAcc into M_Acc of rows whose M_Code equals @OldCode.
                ' Concatenating "" with Tag turns an unset Tag into an empty string rather than
                ' Nothing.
                cmd.CommandText = "Exec [dbo].[sys_MoveCoding] 'Moshtari', 'M_Code', @OldCode, @NewCode" & _
                         "; Exec [dbo].[sys_MoveCoding] 'Onvan', 'O_Acc', @OldAcc, @NewAcc" & _
                       "; Update Moshtari Set M_Acc = @OldAcc Where M_Code = @OldCode"
                cmd.Parameters.AddWithValue("@OldAcc", "" & txtAcc1.Tag)
                cmd.Parameters.AddWithValue("@NewAcc", "" & txtAcc2.Tag)
        End Select
        cmd.Parameters.AddWithValue("@OldCode", txtAcc1.Text)
        cmd.Parameters.AddWithValue("@NewCode", txtAcc2.Text)

        ' The transaction is started on the shared DBYear connection. SqlClient requires a command
        ' on a connection with a pending local transaction to be enlisted through its Transaction
        ' property, which the next line does.
        Dim tr As SqlTransaction = الماس.clsGeneralModule.DBYear.BeginTransaction
        cmd.Transaction = tr
        Try
            ' All statements in the batch commit together or roll back together. On an error the
            ' message is shown and the form stays open so the user can try again; the transaction
            ' is disposed in Finally on both paths.
            cmd.ExecuteNonQuery()
            tr.Commit()
            Class_Library.MessageBox.ShowMessage(".اطلاعات تغییر یافت", Class_Library.MessageBox.MessageDlgType.Information)
            Me.Close()
        Catch ex As Exception
            tr.Rollback()
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
        Finally
            tr.Dispose()
        End Try
    End Sub

End Class
