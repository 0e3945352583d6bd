' Builds a period-end stock form: on load it reads one row per KM_Code/KM_Anbar pair from KalaM,
' Kala and Anbar, with the stock at data.ToDate and two unit values. It fills row numbers and line
' totals and shows the overall sums. Editing the quantity or value columns recomputes the totals
' from the grid cells. OK saves the values back to KalaM and posts a document, a header through
' cmdInsHdr plus SanadITM lines, in one transaction. The caller must fill the public data
' structure before Load, because SetForm, SetDataTable and btnOK_Click all read it.
Imports Class_Library
Imports الماس

Public Class strCalcMojEnd
    ''' <summary>
    ''' Shared by loading, grid recalculation and saving; each row is one KM_Code/KM_Anbar pair.
    ''' </summary>
    Dim dt As New DataTable("tblMojEnd")
    Dim dv As New DataView
    ''' <summary>
    ''' AnbarCode "-1" selects rows for every Anbar and switches account choice to each Anbar row's
    ''' own A_Acc9/A_Acc19 instead of accFirst/accEnd.
    ''' </summary>
    Public data As New _Data
#Region "Const"
    ''' <summary>
    ''' Grid column positions that CalcSum_txtLeave reads by index, so they must match the active
    ''' table style's column order.
    ''' </summary>
    Const nNum As Integer = 4
    Const nMab As Integer = 5
#End Region
    Public Structure _Data
        Dim AnbarCode As String
        Dim AnbarName As String
        Dim accSodZian As String
        Dim accFirst As String
        Dim accEnd As String
        Dim IsLastKharid As Boolean
        Dim ToDate As String
        Dim shrh As String
    End Structure

    Private Sub SetForm()
        If data.AnbarCode = "-1" Then
            lblTitle.Text = "موجودي پايان دوره کليه انبارها "
        Else
            lblTitle.Text = "موجودي پايان دوره انبار " & data.AnbarName
        End If
        ' Putting cmdInsHdr on the DBYear connection lets it join the transaction that btnOK_Click
        ' begins on that same connection.
        cmdInsHdr.Connection = الماس.clsGeneralModule.DBYear
    End Sub
    Private Sub SetDataTable()
        With dt
            .Columns.Add("Radif")
            .Columns.Add("KM_Anbar")
            .Columns.Add("A_Name")
            .Columns.Add("K_Code")
            .Columns.Add("K_Name")
            .Columns.Add("KM_EndMoj")
            .Columns.Add("KM_EndArzesh")
            .Columns.Add("KM_EndArzeshKol")
        End With

        dv.Table = dt
        dv.AllowDelete = False
        dv.AllowNew = False
        grd.DataSource = dv
        ' K_Vahed is 1-based, so subtracting 1 gives the zero-based style index.
        grd.TableStylesIndex = الماس.clsGeneralModule.KindVahed.K_Vahed - 1
        grd.TableStyles(0).MappingName = dv.Table.TableName
        grd.SetColumnSize = 0
        grd.Width -= 1
        Try
            ' IIf swaps the two functions, so KM_EndArzesh always holds the method picked by
            ' IsLastKharid and KM_EndArzesh2 holds the other one, keeping both for saving. The
            ' Where clause is added only when AnbarCode is not "-1"; otherwise @AnbarCode is still
            ' passed but goes unused.
            Dim da As New SqlClient.SqlDataAdapter("Select 0 As Radif, KM_Anbar, A_Name, K_Code, K_Name, " & _
                                                   "Round(dbo.GetMojodi(KM_Code, KM_Anbar, @ToDate), " & الماس.clsGeneralModule.KindVahed.K_RGHM & ") As KM_EndMoj, " & _
                                                   "Round(" & IIf(data.IsLastKharid, "dbo.GetLastKharid", "dbo.AvgVazni") & "(KM_Code, KM_Anbar" & _
                                                   ", @ToDate), " & الماس.clsGeneralModule.KindVahed.K_Float & ") As KM_EndArzesh, " & _
                                                   "Round(" & IIf(data.IsLastKharid, "dbo.AvgVazni", "dbo.GetLastKharid") & "(KM_Code, KM_Anbar" & _
                                                    ", @ToDate), " & الماس.clsGeneralModule.KindVahed.K_Float & ") As KM_EndArzesh2, " & _
                                                   "Case When K_Zarib is null Then 0 Else K_Zarib End As K_Zarib " & _
                                                   " From KalaM Inner Join Kala On KM_Code = K_Code Inner Join Anbar On KM_Anbar = A_Code " & _
                                                   IIf(data.AnbarCode = "-1", "", " Where KM_Anbar = @AnbarCode"), الماس.clsGeneralModule.DBYear)
            ' Null ToDate or AnbarCode values are sent as empty strings.
            da.SelectCommand.Parameters.AddWithValue("@ToDate", If(data.ToDate, ""))
            da.SelectCommand.Parameters.AddWithValue("@AnbarCode", If(data.AnbarCode, ""))
            ' Ten minutes, because the scalar functions run once per returned row.
            da.SelectCommand.CommandTimeout = 10 * 60
            ' Fill adds the extra columns KM_EndArzesh2 and K_Zarib that SetDataTable did not
            ' declare, and btnOK_Click relies on them.
            da.Fill(dt)
            Dim radif As Integer = 1, sum As Double, sumMoj As Double
            For Each dr As DataRow In dt.Rows
                ' A null value counts as 0. For example, a value of 1500 with KM_EndMoj 3 gives a
                ' line total of 4500.
                Dim mab As Double = (IIf(dr.Item("KM_EndArzesh") Is DBNull.Value, 0, dr.Item("KM_EndArzesh")) * dr.Item("KM_EndMoj"))
                dr.Item("KM_EndArzeshKol") = mab
                dr.Item("Radif") = radif
                radif += 1
                sum += dr.Item("KM_EndArzeshKol")
                sumMoj += dr.Item("KM_EndMoj")
            Next
            lblSumArzesh.Text = Float2Money(Math.Round(sum, الماس.clsGeneralModule.KindVahed.K_Float))
            lblMoj.Text = Math.Round(sumMoj, الماس.clsGeneralModule.KindVahed.K_RGHM)
        Catch ex As Exception
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Error)
        End Try
        colEndMoj.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_RGHM
        ' K_Float works as a flag here: any nonzero count of decimals switches both value columns
        ' to a float mask.
        If الماس.clsGeneralModule.KindVahed.K_Float Then
            colEndArzesh.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Float
            colArzeshKol.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Float
            colEndArzesh.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
            colArzeshKol.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float

        End If
    End Sub
    Private Sub strCalcMojEnd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        SetForm()
        SetDataTable()
        grd.Tip = الماس.clsGeneralModule.Tip
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs when the user leaves an edited quantity or value cell. Empty cells are first set to 0,
    ''' then every line total and the overall sum are rebuilt. For example, 1200 × 3 gives 3600.
    ''' </summary>
    Private Sub CalcSum_txtLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colEndMoj.txtLeave, colEndArzesh.txtLeave
        With dt
            Dim sum As Long = 0
            For i As Long = 0 To .Rows.Count - 1
                If grd.Item(i, nMab) Is DBNull.Value Then grd.Item(i, nMab) = 0
                If grd.Item(i, nNum) Is DBNull.Value Then grd.Item(i, nNum) = 0
                Dim mab As Long = Money2Float(grd.Item(i, nMab)) * Money2Float(grd.Item(i, nNum))
                dt.Rows(i).Item("KM_EndArzeshKol") = Int2Money(mab)
                sum += Money2Float(grd.Item(i, nMab)) * Money2Float(grd.Item(i, nNum))
            Next
            lblSumArzesh.Text = Int2Money(sum)
        End With
    End Sub

    Private Sub lblTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTitle.TextChanged
        Me.Text = lblTitle.Text
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' An empty table saves nothing and leaves the form open.
        If dt.Rows.Count = 0 Then

        Else
            Dim dtAnbar As New DataTable
            ' Adds to each Anbar row its opening balance, Sum(Bed-Bes) of the SanadITM lines on
            ' A_Acc9. This balance is null when there are no such lines.
            Dim da As New SqlClient.SqlDataAdapter("Select *, (Select Sum(Bed-Bes) From SanadITM Where Acc = A_Acc9) As sumMabAccAvalDore From Anbar " & IIf(data.AnbarCode = "-1", "", " Where A_Code = @AnbarCode"), الماس.clsGeneralModule.DBYear)
            da.SelectCommand.Parameters.AddWithValue("@AnbarCode", If(data.AnbarCode, ""))
            da.Fill(dtAnbar)
            Dim cmd As New SqlClient.SqlCommand("", الماس.clsGeneralModule.DBYear)
            ' The header insert, the KalaM updates and the batched SanadITM inserts either all
            ' commit or all roll back.
            Dim tr As SqlClient.SqlTransaction = الماس.clsGeneralModule.DBYear.BeginTransaction
            cmd.Transaction = tr
            cmdInsHdr.Transaction = tr
            Try
                cmdInsHdr.Parameters("@S_Date").Value = الماس.clsGeneralModule.sysLogin.DateE
                cmdInsHdr.Parameters("@S_Markz").Value = الماس.clsGeneralModule.sysLogin.MarkzCode
                cmdInsHdr.Parameters("@S_User").Value = الماس.clsGeneralModule.sysLogin.UserID
                cmdInsHdr.ExecuteNonQuery()
                ' The first parameter of cmdInsHdr is read after execution as the new document
                ' number, and it keys every SanadITM line.
                Dim s_sanad As Integer = cmdInsHdr.Parameters(0).Value

                Dim cmdUpd As New SqlClient.SqlCommand("Update KalaM Set KM_EndMoj = @EndMoj, KM_EndArzesh = @EndArzesh, " & _
                                                       "KM_LastArzesh = @LastArzesh, KM_EndMojKol = @EndMojKol " & _
                                                       "Where KM_Code = @Code and KM_Anbar = @Anbar", الماس.clsGeneralModule.DBYear, tr)
                For Each dr As DataRow In dt.Rows
                    cmdUpd.Parameters.Clear()
                    cmdUpd.Parameters.AddWithValue("@EndMoj", dr.Item("KM_EndMoj"))
                    cmdUpd.Parameters.AddWithValue("@EndArzesh", IIf(data.IsLastKharid, IIf(dr.Item("KM_EndArzesh2") Is DBNull.Value, 0, dr.Item("KM_EndArzesh2")), IIf(dr.Item("KM_EndArzesh") Is DBNull.Value, 0, dr.Item("KM_EndArzesh"))))
                    cmdUpd.Parameters.AddWithValue("@LastArzesh", IIf(data.IsLastKharid, dr.Item("KM_EndArzesh"), dr.Item("KM_EndArzesh2")))
                    ' This runs only when K_Vahed is 2 and K_Zarib is nonzero. For example, 25 /
                    ' 12 rounds to 2, and otherwise "0" is stored. K_Zarib can never be null here
                    ' because the query maps null to 0.
                    cmdUpd.Parameters.AddWithValue("@EndMojKol", IIf(الماس.clsGeneralModule.KindVahed.K_Vahed = 2 And dr.Item("K_Zarib") <> 0, Math.Round(dr.Item("KM_EndMoj") / dr.Item("K_Zarib"), 0), "0"))
                    cmdUpd.Parameters.AddWithValue("@Code", dr.Item("K_Code"))
                    cmdUpd.Parameters.AddWithValue("@Anbar", dr.Item("KM_Anbar"))
                    cmdUpd.ExecuteNonQuery()
                Next
                cmd.CommandText = ""
                ' radif starts at 0 and keeps counting across all Anbar rows, so the lines are
                ' numbered 1, 2, 3 and on through the whole document.
                Dim radif As Integer, mabBed As Long, mabBes As Long
                For Each dr As DataRow In dtAnbar.Rows
                    mabBed = IIf(dr.Item("sumMabAccAvalDore") Is DBNull.Value, 0, dr.Item("sumMabAccAvalDore"))
                    mabBes = 0
                    ' Null line totals are set to 0 in dt before being added to this Anbar's
                    ' closing amount mabBes.
                    For Each drItem As DataRow In dt.Select("KM_Anbar = " & dr.Item("A_Code"))
                        If drItem.Item("KM_EndArzeshKol") Is DBNull.Value Then drItem.Item("KM_EndArzeshKol") = 0
                        mabBes += drItem.Item("KM_EndArzeshKol")
                    Next
                    If dt.Select("KM_Anbar = " & dr.Item("A_Code")).Length > 0 Then
                        ' The opening balance is credited to A_Acc9/accFirst and debited to
                        ' accSodZian. Each pair has equal debit and credit.
                        If mabBed <> 0 Then
                            cmd.CommandText += InsertInto(s_sanad, radif + 1, IIf(data.AnbarCode = "-1", dr.Item("A_Acc9"), data.accFirst), data.shrh, 0, mabBed) & ";"
                            cmd.CommandText += InsertInto(s_sanad, radif + 2, data.accSodZian, data.shrh, mabBed, 0) & ";"
                            radif += 2
                        End If
                        ' The closing amount is debited to A_Acc19/accEnd and credited to
                        ' accSodZian. The next block then moves the same amount from
                        ' A_Acc19/accEnd to A_Acc9/accFirst. For example, mabBed 1000 and mabBes
                        ' 800 produce six lines numbered 1 to 6.
                        If mabBes <> 0 Then
                            cmd.CommandText += InsertInto(s_sanad, radif + 1, IIf(data.AnbarCode = "-1", dr.Item("A_Acc19"), data.accEnd), data.shrh, mabBes, 0) & ";"
                            cmd.CommandText += InsertInto(s_sanad, radif + 2, data.accSodZian, data.shrh, 0, mabBes) & ";"
                            radif += 2
                        End If
                        If mabBes <> 0 Then
                            cmd.CommandText += InsertInto(s_sanad, radif + 1, IIf(data.AnbarCode = "-1", dr.Item("A_Acc9"), data.accFirst), data.shrh, mabBes, 0) & ";"
                            cmd.CommandText += InsertInto(s_sanad, radif + 2, IIf(data.AnbarCode = "-1", dr.Item("A_Acc19"), data.accEnd), data.shrh, 0, mabBes) & ";"
                            radif += 2
                        End If
                    End If
                Next
                ' All lines run as one semicolon-separated batch. The batch is skipped when no
                ' Anbar row had a nonzero amount.
                If cmd.CommandText <> "" Then cmd.ExecuteNonQuery()
                tr.Commit()
                MessageBox.ShowMessage(".موجودی پایان دوره ذخیره شد", MessageBox.MessageDlgType.Information)
                MessageBox.ShowMessage("!سند حسابداری با شماره سند " & s_sanad & " زده شد", MessageBox.MessageDlgType.Information)
                Me.Close()
            Catch ex As SqlClient.SqlException
                tr.Rollback()
                Class_Library.MessageBox.ShowMessage(ex.Number & " : " & ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
            Finally
                tr.Dispose()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Builds a literal SQL insert. Single quotes in acc and shrh are doubled, Sharh is written as
    ''' an N'' Unicode literal, and both amounts go through Money2Int. With no As clause, the
    ''' function returns Object.
    ''' </summary>
    Private Function InsertInto(ByVal s_sanad As Integer, ByVal radif As Integer, ByVal acc As String, ByVal shrh As String, ByVal mabBed As String, ByVal mabBes As String)
        Return "Insert Into SanadITM (S_Sanad, Radif, Acc, Sharh, Bed, Bes) Values (" & _
                                    s_sanad & ", " & radif & ", '" & Replace(acc, "'", "''") & "', N'" & Replace(shrh, "'", "''") & "', " & _
                                    Money2Int(mabBed) & ", " & Money2Int(mabBes) & ") "
    End Function



End Class
