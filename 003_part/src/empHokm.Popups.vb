' Fills the person code box, the lookup code boxes and the field column of the item grid on the
' empHokm form. Each value comes either from a dlgEmpMenuCode popup opened on drop-down or from a
' DBEMP lookup when the user leaves the box. Each box keeps its last confirmed code in its Tag, so
' a Leave handler queries only when Text differs from Tag, and a failed lookup leaves both Tag and
' the title box empty. Leaving the person code loads that person's lookup codes and runs every
' lookup Leave handler to fill their titles. The field column uses codeFil to mark a new entry and
' fills the current dtITM row from Filed and then, when one exists, from the person's Mazaya row.
Imports الماس.clsGeneralModule
Imports Class_Library.Functions

Partial Public Class empHokm
    Inherits clsForm

    ''' <summary>
    ''' Each drop-down builds a new popup for one code bank and passes it the box that asked,
    ''' replacing whatever popup the matching WithEvents field held before.
    ''' </summary>
    Private Sub txtPCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPCode.DropDown
        PopupPerson = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Person, sender)
    End Sub

    Private Sub txtKindE_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKindE.DropDown
        PopupKindE = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Estekhdam, sender)
    End Sub

    Private Sub txtMhart_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMhart.DropDown
        PopupMhart = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Maharat, sender)
    End Sub

    Private Sub txtMdrak_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMdrak.DropDown
        PopupMdrak = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Madrak, sender)
    End Sub

    Private Sub txtTkhsoss_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTkhsoss.DropDown
        PopupTkhsoss = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Takhasos, sender)
    End Sub

    Private Sub txtMarkz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMarkz.DropDown
        PopupMarkz = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Markz, sender)
    End Sub

    Private Sub txtVahed_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVahed.DropDown
        PopupVahed = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Vahed, sender)
    End Sub

    Private Sub txtPost_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPost.DropDown
        PopupPost = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Post, sender)
    End Sub

    Private Sub colFilCode_btnClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles colFilCode.btnClick
        ' The popup gets a condition limiting Fil_Year to YearEmpActive, the same year
        ' colFilCode_txtLeave uses when it reads Filed, and the grid cell's text box rather than
        ' the sender.
        PopupField = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Field, " Fil_Year =  " & YearEmpActive, colFilCode.TextBox)
    End Sub


    ''' <summary>
    ''' These are declared WithEvents so the Handles clauses on the Closed handlers below can attach
    ''' to whichever popup instance was last assigned.
    ''' </summary>
    Private WithEvents PopupMdrak As dlgEmpMenuCode
    Private WithEvents PopupTkhsoss As dlgEmpMenuCode
    Private WithEvents PopupMarkz As dlgEmpMenuCode
    Private WithEvents PopupVahed As dlgEmpMenuCode
    Private WithEvents PopupPost As dlgEmpMenuCode
    Private WithEvents PopupField As dlgEmpMenuCode

    Private Sub PopupPerson_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupPerson.Closed
        ' An empty returnTitle is treated as closing without a choice, so the boxes keep their
        ' values, and the popup is disposed in both cases.
        If PopupPerson.returnTitle <> "" Then
            ' Code and name are set and Tag is cleared, so the Leave call below looks the code up,
            ' loads the employee's codes and sets Tag itself.
            txtPCode.Text = PopupPerson.returnCode
            txtPCode.Tag = ""
            txtPName.Text = PopupPerson.returnTitle
            txtPCode_Leave(Nothing, Nothing)
        End If
        PopupPerson.Dispose()
    End Sub

    Private Sub PopupKindE_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupKindE.Closed
        If PopupKindE.returnTitle <> "" Then
            txtKindE.Text = PopupKindE.returnCode
            ' Tag is set to the code as well, so the next Leave sees Text equal to Tag and skips a
            ' query whose answer the popup already supplied; the other lookup Closed handlers
            ' below do the same.
            txtKindE.Tag = PopupKindE.returnCode
            txtKindEName.Text = PopupKindE.returnTitle
        End If
        PopupKindE.Dispose()
    End Sub

    Private Sub PopupMhart_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMhart.Closed
        If PopupMhart.returnTitle <> "" Then
            txtMhart.Text = PopupMhart.returnCode
            txtMhart.Tag = PopupMhart.returnCode
            txtMhartName.Text = PopupMhart.returnTitle
        End If
        PopupMhart.Dispose()
    End Sub

    Private Sub PopupMdrak_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMdrak.Closed
        If PopupMdrak.returnTitle <> "" Then
            txtMdrak.Text = PopupMdrak.returnCode
            txtMdrak.Tag = PopupMdrak.returnCode
            txtMdrakName.Text = PopupMdrak.returnTitle
        End If
        PopupMdrak.Dispose()
    End Sub

    Private Sub PopupTkhsoss_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupTkhsoss.Closed
        If PopupTkhsoss.returnTitle <> "" Then
            txtTkhsoss.Text = PopupTkhsoss.returnCode
            txtTkhsoss.Tag = PopupTkhsoss.returnCode
            txtTkhsossName.Text = PopupTkhsoss.returnTitle
        End If
        PopupTkhsoss.Dispose()
    End Sub

    Private Sub PopupMarkz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMarkz.Closed
        If PopupMarkz.returnTitle <> "" Then
            txtMarkz.Text = PopupMarkz.returnCode
            txtMarkz.Tag = PopupMarkz.returnCode
            txtMarkzName.Text = PopupMarkz.returnTitle
        End If
        PopupMarkz.Dispose()
    End Sub

    Private Sub PopupVahed_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupVahed.Closed
        If PopupVahed.returnTitle <> "" Then
            txtVahed.Text = PopupVahed.returnCode
            txtVahed.Tag = PopupVahed.returnCode
            txtVahedName.Text = PopupVahed.returnTitle
        End If
        PopupVahed.Dispose()
    End Sub

    Private Sub PopupPost_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupPost.Closed
        If PopupPost.returnTitle <> "" Then
            txtPost.Text = PopupPost.returnCode
            txtPost.Tag = PopupPost.returnCode
            txtPostName.Text = PopupPost.returnTitle
        End If
        PopupPost.Dispose()
    End Sub

    Private Sub PopupField_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupField.Closed
        If PopupField.returnTitle <> "" Then
            ' Setting codeFil marks the cell as newly chosen; without it colFilCode_txtLeave would
            ' skip the Filed lookup and leave the row's name and amount as they were.
            colFilCode.txt = PopupField.returnCode
            colFilName.txt = PopupField.returnTitle
            codeFil = colFilCode.txt
            colFilCode_txtLeave(Nothing, Nothing)
        End If
        PopupField.Dispose()
    End Sub

    ''' <summary>
    ''' Looks up the typed code in Personly, shows P_Name, confirms the code in Tag and copies the
    ''' person's seven lookup codes into their boxes. For example, if Tag is "105" and the user
    ''' types "107", the row is read, Tag takes the stored P_Code, and the seven Leave calls fill
    ''' each title. If no row matches, Read returns False, indexing the reader throws, and the Catch
    ''' leaves the name and Tag empty while the lookup boxes keep their earlier codes.
    ''' </summary>
    Private Sub txtPCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPCode.Leave
        Dim cmd As SqlClient.SqlCommand
        Dim drPerson As SqlClient.SqlDataReader

        If txtPCode.Text = "" Then
            txtPCode.Tag = ""
            txtPName.Text = ""
            Exit Sub
        End If

        ' The code is unchanged since the last successful lookup or popup choice, so no query is
        ' made; PopupPerson_Closed clears Tag to force this path.
        If txtPCode.Text = txtPCode.Tag Then Exit Sub

        cmd = New SqlClient.SqlCommand("SELECT * FROM Personly WHERE P_Code = @Code", DBEMP)
        cmd.Parameters.AddWithValue("@Code", txtPCode.Text)
        drPerson = cmd.ExecuteReader
        Try
            txtPName.Text = ""
            ' Both are cleared before reading so that a failure below leaves the box unconfirmed
            ' instead of showing the previous person's name.
            txtPCode.Tag = ""

            drPerson.Read()
            txtPName.Text = drPerson("P_Name")
            txtPCode.Tag = drPerson("P_Code")
            ' ToString turns a DBNull code into an empty string, which the lookup Leave handlers
            ' treat as no code, clearing that title.
            txtKindE.Text = drPerson("P_KindE").ToString
            txtMdrak.Text = drPerson("P_Mdrak").ToString
            txtTkhsoss.Text = drPerson("P_Tkhsoss").ToString
            txtMhart.Text = drPerson("P_Mhart").ToString
            txtMarkz.Text = drPerson("P_Markz").ToString
            txtVahed.Text = drPerson("P_Vhed").ToString
            txtPost.Text = drPerson("P_Post").ToString


            ' The reader is closed before the lookups below because each of them opens its own
            ' reader on the same DBEMP connection.
            drPerson.Close()

            ' Text was set without touching Tag, so each call queries unless the new code equals
            ' the code already confirmed in that box, in which case its title is kept as is.
            txtKindE_Leave(Nothing, Nothing)
            txtMdrak_Leave(Nothing, Nothing)
            txtTkhsoss_Leave(Nothing, Nothing)
            txtMhart_Leave(Nothing, Nothing)
            txtMarkz_Leave(Nothing, Nothing)
            txtVahed_Leave(Nothing, Nothing)
            txtPost_Leave(Nothing, Nothing)
        Catch
            drPerson.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Resolves the code to its ES_Name title, with the query's columns aliased to Code and Title
    ''' in the same shape as the other lookup handlers. When no row matches, Read returns False,
    ''' indexing the reader throws, and the empty Catch leaves Tag and the title blank, so the typed
    ''' code stays with no name beside it.
    ''' </summary>
    Private Sub txtKindE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKindE.Leave
        Dim cmd As SqlClient.SqlCommand
        Dim dr As SqlClient.SqlDataReader

        If txtKindE.Text = "" Then
            txtKindE.Tag = ""
            txtKindEName.Text = ""
            Exit Sub
        End If
        If txtKindE.Text = txtKindE.Tag Then Exit Sub
        cmd = New SqlClient.SqlCommand("SELECT ES_Code AS Code, ES_Name AS Title FROM Estekhdam WHERE ES_Code = @Code", DBEMP)
        cmd.Parameters.AddWithValue("@Code", txtKindE.Text)
        dr = cmd.ExecuteReader
        Try
            txtKindEName.Text = ""
            txtKindE.Tag = ""
            dr.Read()
            txtKindEName.Text = dr("Title")
            txtKindE.Tag = dr("Code")
        Catch

        End Try
        ' The reader is closed after the Try so it is released whether or not a row was found.
        dr.Close()

    End Sub

    ''' <summary>
    ''' This follows the pattern of txtKindE_Leave against Maharat by Mah_Code and also runs from
    ''' txtPCode_Leave after a person is loaded.
    ''' </summary>
    Private Sub txtMhart_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMhart.Leave
        Dim cmd As SqlClient.SqlCommand
        Dim dr As SqlClient.SqlDataReader

        If txtMhart.Text = "" Then
            txtMhart.Tag = ""
            txtMhartName.Text = ""
            Exit Sub
        End If
        If txtMhart.Text = txtMhart.Tag Then Exit Sub
        cmd = New SqlClient.SqlCommand("SELECT Mah_Code AS Code, Mah_Name AS Title FROM Maharat WHERE Mah_Code = @Code", DBEMP)
        cmd.Parameters.AddWithValue("@Code", txtMhart.Text)
        dr = cmd.ExecuteReader
        Try
            txtMhartName.Text = ""
            txtMhart.Tag = ""
            dr.Read()
            txtMhartName.Text = dr("Title")
            txtMhart.Tag = dr("Code")
        Catch

        End Try
        dr.Close()

    End Sub

    ''' <summary>
    ''' This follows the same pattern against Madrak by Mad_Code; a code matching no row keeps its
    ''' text but ends with an empty Tag and title.
    ''' </summary>
    Private Sub txtMdrak_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMdrak.Leave
        Dim cmd As SqlClient.SqlCommand
        Dim dr As SqlClient.SqlDataReader

        If txtMdrak.Text = "" Then
            txtMdrak.Tag = ""
            txtMdrakName.Text = ""
            Exit Sub
        End If
        If txtMdrak.Text = txtMdrak.Tag Then Exit Sub
        cmd = New SqlClient.SqlCommand("SELECT Mad_Code AS Code, Mad_Name AS Title FROM Madrak WHERE Mad_Code = @Code", DBEMP)
        cmd.Parameters.AddWithValue("@Code", txtMdrak.Text)
        dr = cmd.ExecuteReader
        Try
            txtMdrakName.Text = ""
            txtMdrak.Tag = ""
            dr.Read()
            txtMdrakName.Text = dr("Title")
            txtMdrak.Tag = dr("Code")
        Catch

        End Try
        dr.Close()

    End Sub

    ''' <summary>
    ''' This follows the same pattern against Takhasos by Tak_Code and is also called from
    ''' txtPCode_Leave.
    ''' </summary>
    Private Sub txtTkhsoss_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTkhsoss.Leave
        Dim cmd As SqlClient.SqlCommand
        Dim dr As SqlClient.SqlDataReader

        If txtTkhsoss.Text = "" Then
            txtTkhsoss.Tag = ""
            txtTkhsossName.Text = ""
            Exit Sub
        End If
        If txtTkhsoss.Text = txtTkhsoss.Tag Then Exit Sub
        cmd = New SqlClient.SqlCommand("SELECT Tak_Code AS Code, Tak_Name AS Title FROM Takhasos WHERE Tak_Code = @Code", DBEMP)
        cmd.Parameters.AddWithValue("@Code", txtTkhsoss.Text)
        dr = cmd.ExecuteReader
        Try
            txtTkhsossName.Text = ""
            txtTkhsoss.Tag = ""
            dr.Read()
            txtTkhsossName.Text = dr("Title")
            txtTkhsoss.Tag = dr("Code")
        Catch

        End Try
        dr.Close()

    End Sub

    ''' <summary>
    ''' This follows the same pattern against Markz by Mar_Code; Tag holds the database's Code
    ''' value, not the typed text.
    ''' </summary>
    Private Sub txtMarkz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMarkz.Leave
        Dim cmd As SqlClient.SqlCommand
        Dim dr As SqlClient.SqlDataReader

        If txtMarkz.Text = "" Then
            txtMarkz.Tag = ""
            txtMarkzName.Text = ""
            Exit Sub
        End If
        If txtMarkz.Text = txtMarkz.Tag Then Exit Sub
        cmd = New SqlClient.SqlCommand("SELECT Mar_Code AS Code, Mar_Name AS Title FROM Markz WHERE Mar_Code = @Code", DBEMP)
        cmd.Parameters.AddWithValue("@Code", txtMarkz.Text)
        dr = cmd.ExecuteReader
        Try
            txtMarkzName.Text = ""
            txtMarkz.Tag = ""
            dr.Read()
            txtMarkzName.Text = dr("Title")
            txtMarkz.Tag = dr("Code")
        Catch

        End Try
        dr.Close()

    End Sub

    ''' <summary>
    ''' This follows the same pattern against Vahed, matching the person's P_Vhed column through
    ''' Vah_Code.
    ''' </summary>
    Private Sub txtVahed_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVahed.Leave
        Dim cmd As SqlClient.SqlCommand
        Dim dr As SqlClient.SqlDataReader

        If txtVahed.Text = "" Then
            txtVahed.Tag = ""
            txtVahedName.Text = ""
            Exit Sub
        End If
        If txtVahed.Text = txtVahed.Tag Then Exit Sub
        cmd = New SqlClient.SqlCommand("SELECT Vah_Code AS Code, Vah_Name AS Title FROM Vahed WHERE Vah_Code = @Code", DBEMP)
        cmd.Parameters.AddWithValue("@Code", txtVahed.Text)
        dr = cmd.ExecuteReader
        Try
            txtVahedName.Text = ""
            txtVahed.Tag = ""
            dr.Read()
            txtVahedName.Text = dr("Title")
            txtVahed.Tag = dr("Code")
        Catch

        End Try
        dr.Close()

    End Sub

    ''' <summary>
    ''' This follows the same pattern against Post by Pos_Code and is the last lookup txtPCode_Leave
    ''' runs.
    ''' </summary>
    Private Sub txtPost_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPost.Leave
        Dim cmd As SqlClient.SqlCommand
        Dim dr As SqlClient.SqlDataReader

        If txtPost.Text = "" Then
            txtPost.Tag = ""
            txtPostName.Text = ""
            Exit Sub
        End If
        If txtPost.Text = txtPost.Tag Then Exit Sub
        cmd = New SqlClient.SqlCommand("SELECT Pos_Code AS Code, Pos_Name AS Title FROM Post WHERE Pos_Code = @Code", DBEMP)
        cmd.Parameters.AddWithValue("@Code", txtPost.Text)
        dr = cmd.ExecuteReader
        Try
            txtPostName.Text = ""
            txtPost.Tag = ""
            dr.Read()
            txtPostName.Text = dr("Title")
            txtPost.Tag = dr("Code")
        Catch

        End Try
        dr.Close()

    End Sub


    ''' <summary>
    ''' Writes the field named in the grid's code cell into the current dtITM row. With no rows
    ''' there is no current row to write to, so the method only clears codeFil.
    ''' </summary>
    Private Sub colFilCode_txtLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles colFilCode.txtLeave
        If (dtITM.Rows.Count = 0) Or (colFilCode.txt = "") Then
            codeFil = ""
            Exit Sub
        End If

        ' A code picked from the field popup (PopupField_Closed) or typed into the cell
        ' (column_txtKeyDown) sets codeFil, and it is reset below.
        If codeFil <> "" Then
            Dim dr As SqlClient.SqlDataReader
            Dim cmd As New SqlClient.SqlCommand("Select * FROM Filed Where Fil_Code = @FilCode and Fil_Year = @Year", DBEMP)
            cmd.Parameters.AddWithValue("@FilCode", colFilCode.txt)
            cmd.Parameters.AddWithValue("@Year", YearEmpActive)

            dr = cmd.ExecuteReader
            Try
                dr.Read()

                ' grdITM.CurrentRowIndex is used directly as an index into dtITM, so the grid's
                ' row order must match the table's.
                dtITM.Rows(grdITM.CurrentRowIndex)("Fil_Code") = dr("Fil_Code")
                dtITM.Rows(grdITM.CurrentRowIndex)("Fil_Name") = dr("Fil_Name")
                ' The Filed defaults go into the row: Fil_Mab passed through Int2Money, H2_Repet
                ' set on and H2_Del set to zero.
                dtITM.Rows(grdITM.CurrentRowIndex)("H2_Mab1") = Int2Money(dr("Fil_Mab"))
                dtITM.Rows(grdITM.CurrentRowIndex)("H2_Repet") = True
                dtITM.Rows(grdITM.CurrentRowIndex)("H2_Del") = 0
                ' The first reader is closed here because the same command and connection are
                ' reused for the Mazaya query.
                dr.Close()

                cmd.CommandText = "Select * From Mazaya Where Maz_Code = @Code and Maz_Year = @Year and " & _
                                  "Maz_No = @No"
                cmd.Parameters.Clear()
                ' When no person code is entered, -1 is sent so the parameter still has a value.
                cmd.Parameters.AddWithValue("@Code", IIf(txtPCode.Text = "", -1, txtPCode.Text))
                cmd.Parameters.AddWithValue("@Year", YearEmpActive)
                cmd.Parameters.AddWithValue("@No", dtITM.Rows(grdITM.CurrentRowIndex)("Fil_Code"))
                dr = cmd.ExecuteReader
                ' A Mazaya row for this person, year and field overrides the Filed amount and
                ' repeat flag; with no such row the Filed defaults stay.
                If dr.Read Then
                    dtITM.Rows(grdITM.CurrentRowIndex)("H2_Mab1") = Int2Money(dr("Maz_Mab"))
                    dtITM.Rows(grdITM.CurrentRowIndex)("H2_Repet") = dr("Maz_Repet")
                End If

            Catch ex As Exception
                ' This runs mainly when no Filed row matches, since reading after a False Read
                ' throws; the row is blanked so an unknown code does not stay in it.
                dtITM.Rows(grdITM.CurrentRowIndex)("Fil_Code") = ""
                dtITM.Rows(grdITM.CurrentRowIndex)("Fil_Name") = ""
                dtITM.Rows(grdITM.CurrentRowIndex)("H2_Mab1") = ""
            Finally
                ' dr refers to the reader opened last, so this one Close covers both the Filed and
                ' Mazaya readers.
                dr.Close()
            End Try
            ' codeFil is reset so that a later leave of the same cell, with no new entry, skips
            ' the database and runs only the check below.
            codeFil = ""
        End If

        ' This runs even when no lookup was made, so a row whose code is empty never keeps a stale
        ' name or amount.
        If dtITM.Rows(grdITM.CurrentRowIndex)("Fil_Code").ToString = "" Then
            dtITM.Rows(grdITM.CurrentRowIndex)("Fil_Name") = ""
            dtITM.Rows(grdITM.CurrentRowIndex)("H2_Mab1") = ""
        End If
    End Sub

End Class
