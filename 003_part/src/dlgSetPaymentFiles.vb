''' <summary>
''' Rebuilds one month's payment records for every active employee who has a record for the active
''' year and month, all inside one transaction on the shared employee connection. When the dialog
''' appears, it loads the employee list, deletes that month's Payment1 rows and their Payment2
''' children, and then runs a stored procedure for each employee. Codes whose call raises a SQL
''' error are collected instead of stopping the run. A timer advances the progress bar, and DoEvents
''' calls let the label and bar repaint while the work runs.
''' </summary>
Public Class dlgSetPaymentFiles
    ''' <summary>
    ''' Adds the per-employee step set when the list loads, and stops once Value reaches Maximum.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ProgressBar1.Value <> ProgressBar1.Maximum Then
            ProgressBar1.PerformStep()
        End If
    End Sub

    ''' <summary>
    ''' Makes the work run only once, because the handler is wired to both Activated and Shown, and
    ''' Activated fires again whenever the dialog regains focus.
    ''' </summary>
    Private sw As Boolean = False
    ''' <summary>
    ''' Collects failing codes as "code, " pieces; it starts as Nothing, which VB treats as equal to
    ''' an empty string at the final check.
    ''' </summary>
    Private errorList As String
    Private Sub dlgSetPaymentFiles_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Shown
        If sw = True Then Exit Sub
        sw = True
        Timer1.Enabled = True
        Dim da As New SqlClient.SqlDataAdapter(" Select P_Code, P_Family + ' ' + P_Name As [Name] " & _
                                                "From Personly Join Karkrd1 On K_Code = P_Code " & _
                                                " Where P_Active = 1 and K_Year = @Year and K_Mon = @Mon Order By P_Code", الماس.clsGeneralModule.DBEMP)
        da.SelectCommand.Parameters.AddWithValue("@Year", YearEmpActive)
        da.SelectCommand.Parameters.AddWithValue("@Mon", MonthEmpActive)
        Dim cmd As New SqlClient.SqlCommand("", الماس.clsGeneralModule.DBEMP)
        Dim dt As New DataTable
        ' The adapter and the command must both carry this transaction, because SqlClient rejects
        ' commands on a connection with an open transaction unless they are enlisted in it.
        Dim Trn As SqlClient.SqlTransaction = الماس.clsGeneralModule.DBEMP.BeginTransaction

        da.SelectCommand.Transaction = Trn
        cmd.Transaction = Trn

        Try
            Application.DoEvents()
            da.Fill(dt)
            ' For example, a Maximum of 100 with 3 rows gives 33.33, which is stored as a step of
            ' 33.
            If dt.Rows.Count > 0 Then ProgressBar1.Step = ProgressBar1.Maximum / dt.Rows.Count
            With cmd
                ' Payment2 rows are deleted first, because they are located through the month's
                ' Payment1 numbers.
                .CommandText = "Delete From Payment2 Where P2_Payment In ( Select P1_No From Payment1 Where P1_Year = @Year and P1_Mon = @Mon) " & _
                                " Delete From Payment1 Where P1_Year = @Year and P1_Mon = @Mon"
                .Parameters.AddWithValue("@Year", YearEmpActive)
                .Parameters.AddWithValue("@Mon", MonthEmpActive)
                .ExecuteNonQuery()
            End With

            For Each dr As DataRow In dt.Rows
                lblPerson.Text = dr("Name").ToString
                Application.DoEvents()
                cmd.CommandText = "exec dbo.emp_SetPaymentFiles @Code, @Year, @Mon"
                ' Clears the parameters left by the delete or by the previous employee, so the
                ' names are not added twice.
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Code", dr("P_Code"))
                cmd.Parameters.AddWithValue("@Year", YearEmpActive)
                cmd.Parameters.AddWithValue("@Mon", MonthEmpActive)
                ' Swallows a SQL error for a single employee and records the code, so the loop
                ' continues and the other results still commit.
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As SqlClient.SqlException
                    errorList += dr("P_Code") & ", "
                End Try
            Next
            lblPerson.Text = ""
            lblTitle.Text = ""
            Timer1.Enabled = False
            Trn.Commit()
            Class_Library.MessageBox.ShowMessage(".حقوق کلیه پرسنل محاسبه شد", Class_Library.MessageBox.MessageDlgType.Information)
            If errorList <> "" Then
                ' Substring drops the trailing ", " left after the last code.
                Class_Library.MessageBox.ShowMessage(".حقوق پرسنل با شماره های '" & errorList.Substring(0, errorList.Length - 2) & "'منفی می باشد", Class_Library.MessageBox.MessageDlgType.Warning)
            End If
            Me.Close()
        Catch ex As System.Exception
            ' Undoes the deletes and all procedure results when a failure occurs outside the
            ' per-employee call.
            Trn.Rollback()
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
        Finally
            Timer1.Enabled = False
            Trn.Dispose()
            Me.Close()
        End Try
    End Sub
End Class
