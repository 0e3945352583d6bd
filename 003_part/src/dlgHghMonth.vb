' Dialog that changes one of two global year/month pairs, chosen by the mode given to the
' constructor. In ActiveMonth mode it proposes the month after the active one and locks the
' inputs. On OK it checks that Filed has rows for that year, then runs emp_ExportDataMon in a
' transaction. In InMonth mode it lets the user pick a month. If the choice differs from the
' current one and a MonthHgh row exists, it moves the InMonth flag to that row. Each path updates
' the globals only after its database writes succeed.
Imports System.Data.SqlClient

Public Class dlgHghMonth

#Region "Enum"
    Public Enum frmName
        ActiveMonth
        InMonth
    End Enum
#End Region

#Region "Fields"
    ''' <summary>
    ''' Set once in the constructor; Load and btnOK_Click branch on it.
    ''' </summary>
    Dim fName As frmName
#End Region

#Region "Constructors"

    ''' <summary>
    ''' The mode is stored before InitializeComponent, so it is already in place when the Load
    ''' handler reads it.
    ''' </summary>
    Sub New(ByVal formName As frmName)
        Me.fName = formName

        InitializeComponent()
    End Sub

#End Region


#Region "Controls Events"

    Private Sub dlgHghMonth_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If fName = frmName.ActiveMonth Then
            txtYear.Value = YearEmpActive
            ' Months are zero-based indexes into cmbMonth, so index 11 wraps around. For example,
            ' month 11 of 2023 becomes index 0 of 2024.
            If MonthEmpActive = 11 Then
                cmbMonth.SelectedIndex = 0
                txtYear.Value += 1
            Else
                cmbMonth.SelectedIndex = MonthEmpActive + 1
            End If

            Me.Text = "انتقال اطلاعات به ماه بعد"
            Me.txtYear.Enabled = False
            Me.cmbMonth.Enabled = False
        Else
            txtYear.Value = YearEmpIn
            cmbMonth.SelectedIndex = MonthEmpIn
        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If fName = frmName.ActiveMonth Then
            ' A count of zero for the target year stops the transfer with a warning, before any
            ' export runs.
            Dim mCommand As New SqlClient.SqlCommand( _
                "Select Count(*) From Filed Where Fil_Year = @Year", الماس.clsGeneralModule.DBEMP)
            mCommand.Parameters.AddWithValue("@Year", CInt(GetYear()))
            Dim myReader As SqlDataReader
            Try
                myReader = mCommand.ExecuteReader()
                myReader.Read()
                If myReader(0) = 0 Then
                    Class_Library.MessageBox.ShowMessage(".قبل از انتقال اطلاعات، فیلدهای حقوق را به سال بعد انتقال دهید", Class_Library.MessageBox.MessageDlgType.OK)
                    Exit Sub
                End If
            Catch exp As SqlException
                Class_Library.MessageBox.ShowMessage(exp.Message, Class_Library.MessageBox.MessageDlgType.OK)
            Finally
                If myReader IsNot Nothing Then myReader.Close()
            End Try
            SetActiveMonth()
        Else
            SetInMonth()
        End If

    End Sub

    Private Sub SetActiveMonth()
        Dim mCommand As New SqlClient.SqlCommand( _
                    "exec emp_ExportDataMon @Year, @Month", الماس.clsGeneralModule.DBEMP)
        mCommand.Parameters.AddWithValue("@Year", CInt(GetYear()))
        mCommand.Parameters.AddWithValue("@Month", cmbMonth.SelectedIndex)
        ' The command must be enlisted in the transaction on the shared connection. Without that,
        ' SqlClient rejects ExecuteNonQuery while a local transaction is pending.
        Dim mTransaction As SqlTransaction = الماس.clsGeneralModule.DBEMP.BeginTransaction
        mCommand.Transaction = mTransaction
        Try
            mCommand.ExecuteNonQuery()
            mTransaction.Commit()
            ' The globals change only after Commit, so a failed export leaves the active month as
            ' it was.
            YearEmpActive = GetYear()
            MonthEmpActive = cmbMonth.SelectedIndex
            Class_Library.MessageBox.ShowMessage(".اطلاعات به ماه انتقال یافت", Class_Library.MessageBox.MessageDlgType.Information)
            Me.Close()
        Catch exp As SqlException
            Select Case exp.Number
                ' 2627 is SQL Server's unique-key violation, which is reported to the user as a
                ' repeated year.
                Case 2627
                    Class_Library.MessageBox.ShowMessage(".سال وارد شده، تکراری می باشد", Class_Library.MessageBox.MessageDlgType.OK)
                    txtYear.Focus()
                Case Else
                    Class_Library.MessageBox.ShowMessage(exp.Number & ":" & exp.Message, Class_Library.MessageBox.MessageDlgType.OK)
            End Select
            mTransaction.Rollback()
        Finally
            mTransaction.Dispose()
        End Try
    End Sub

    Private Sub SetInMonth()
        ' If the selection equals the current execution month, the dialog simply closes without
        ' touching the database.
        If GetYear() <> YearEmpIn Or cmbMonth.SelectedIndex <> MonthEmpIn Then
            Dim mCommand As New SqlClient.SqlCommand( _
                "Select * From MonthHgh Where [Year] = @Year and Month = @Month", الماس.clsGeneralModule.DBEMP)
            mCommand.Parameters.AddWithValue("@Year", CInt(GetYear()))
            mCommand.Parameters.AddWithValue("@Month", cmbMonth.SelectedIndex)
            Dim myReader As SqlDataReader
            Try
                myReader = mCommand.ExecuteReader()
                If myReader.Read Then
                    ' The reader is closed before the same command and connection run the update,
                    ' because an open reader blocks further commands on that connection.
                    myReader.Close()
                    ' Clearing every row first and then flagging only the matching year and month
                    ' leaves no other month marked.
                    mCommand.CommandText = "Update MonthHgh Set InMonth = 0; Update MonthHgh Set InMonth = 1 Where [Year] = @Year and Month = @Month"
                    mCommand.ExecuteNonQuery()
                    YearEmpIn = GetYear()
                    MonthEmpIn = cmbMonth.SelectedIndex
                    Class_Library.MessageBox.ShowMessage("!ماه اجرای حقوق تغییر یافت", Class_Library.MessageBox.MessageDlgType.Information)
                    Me.Close()
                Else
                    Class_Library.MessageBox.ShowMessage(".برای ماه انتخاب شده، اطلاعاتی وجود ندارد", Class_Library.MessageBox.MessageDlgType.Information)
                    myReader.Close()
                End If
            Catch exp As SqlException
                Class_Library.MessageBox.ShowMessage(exp.Message, Class_Library.MessageBox.MessageDlgType.OK)
            End Try
        Else
            Me.Close()
        End If

    End Sub
#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Takes the first four characters of the numeric value. The value must have at least four
    ''' digits, or Substring throws.
    ''' </summary>
    Private Function GetYear()
        Return txtYear.Value.ToString.Substring(0, 4)
    End Function

#End Region

    Private Sub txtYear_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYear.ValueChanged

    End Sub
End Class
