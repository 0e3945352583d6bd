' Shows one of three checking reports on the year database, chosen by the mode passed to the
' constructor: document numbers in sequence, documents that have no accounting document, and
' mismatches between documents and their accounting items. Load, the refresh button and F5 all use
' the mode to pick one fill method. That method clears its list views and refills them, with one
' ListView group per document kind, and a group's Name becomes the kind value in that group's
' query. Groups for orders and service sheets are added at runtime, removed before each refill,
' and added again only when rows come back.
Imports الماس

Public Class sysInSanads
    Inherits clsForm
    ''' <summary>
    ''' The mode picks the panel, title, fill method and help page; load and refresh treat any value
    ''' other than InSanads and HaveNotSanad as Moghayerat.
    ''' </summary>
    Enum frmName
        InSanads
        HaveNotSanad
        Moghayerat
    End Enum
    ''' <summary>
    ''' Set in the constructor and read by load, refresh and help; changing it after load does not
    ''' switch the visible panel or the title.
    ''' </summary>
    Public mformName As frmName
    Public Sub New(ByVal formName As frmName)
        
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Stored before Load runs, so the first fill in Load sees the chosen mode.
        mformName = formName
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private Sub sysInSanads_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F5 gives the same refill as the refresh button.
        If e.KeyCode = Keys.F5 Then
            btnRefresh_Click()
        End If
    End Sub
    ''' <summary>
    ''' Refills only the lists of the current mode; the title and panel visibility set in Load stay
    ''' as they are.
    ''' </summary>
    Public Overrides Sub btnRefresh_Click()
        If mformName = frmName.InSanads Then
            SetDataInSanads()
        ElseIf mformName = frmName.HaveNotSanad Then
            SetDataHaveNotSanad()
        Else
            SetDataMoghayerat()
        End If
    End Sub
    Private Sub sysInSanads_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first fill runs synchronously inside Load, so the wait cursor covers it, and the
        ' window is maximized only after the data is in.
        UseWaitCursor = True
        btnRefreshEnabled = True
        btnPrintEnabled = False

        ' InSanads keeps the designer's title, while the other two modes replace the label and
        ' copy it to the window caption.
        If mformName = frmName.InSanads Then
            SetDataInSanads()
            tlpInSanads.Visible = True
        ElseIf mformName = frmName.HaveNotSanad Then
            lblTitle.Text = "اسناد بدون سند حسابداری"
            Me.Text = lblTitle.Text
            SetDataHaveNotSanad()
            tlpHaveNotSanad.Visible = True
        Else
            lblTitle.Text = "مغایرت گیری"
            Me.Text = lblTitle.Text
            SetDataMoghayerat()
            tlpMoghayerat.Visible = True
        End If
        WindowState = FormWindowState.Maximized
        UseWaitCursor = False
    End Sub
    Private Sub SetDataInSanads()
        ' A failed query stops the fill, shows its message and leaves the
        ' lists cleared or partly filled.
        Try
            lstSanad.Items.Clear()
            lstFactor.Items.Clear()
            lstPayment.Items.Clear()
            ' Groups "30" and "10" are created further down only when orders or service sheets
            ' exist; dropping them first stops duplicate groups on refresh and keeps the per-kind
            ' loops below from querying them as factor or payment kinds.
            If lstFactor.Groups.Item("30") IsNot Nothing Then lstFactor.Groups.Remove(lstFactor.Groups.Item("30"))
            If lstPayment.Groups.Item("10") IsNot Nothing Then lstPayment.Groups.Remove(lstPayment.Groups.Item("10"))
            ' One adapter and one table serve every query in turn; dt.Clear empties the rows
            ' before each fill, and each row's first column is the number shown.
            Dim dt As New DataTable
            ' Fill opens DBYear when it is closed and closes it again after each query.
            Dim da As New SqlClient.SqlDataAdapter("", DBYear)

            Dim excute As Object
            Dim dr As DataRow
            Dim lvi As ListViewItem

            ' sys_TavaliAsnad gets a table name, a column name and a where clause as text; all its
            ' rows go into the first group of lstSanad.
            da.SelectCommand.CommandText = "exec sys_TavaliAsnad 'Sanad', 'S_Sanad', ''"
            da.Fill(dt)
            For Each dr In dt.Rows
                lvi = New ListViewItem()
                lvi.Text = dr(0).ToString
                lvi.Group = lstSanad.Groups(0)
                lstSanad.Items.Add(lvi)
            Next
            'Column name not equal group name in For bellow. 
            'In this change factor column name from F_Kind to F_No
            'So it have not rename this column . 
            For Each excute In lstFactor.Groups
                ' The group Name is pasted in as the F_Kind value, so a group named "6" runs the
                ' procedure with 'Where F_Kind = 6' and its numbers land back in that same group.
                da.SelectCommand.CommandText = "exec sys_TavaliAsnad 'Factor1', 'F_No', 'Where F_Kind = " & excute.name & "'"
                dt.Clear()
                da.Fill(dt)
                For Each dr In dt.Rows
                    lvi = New ListViewItem()
                    lvi.Text = dr(0).ToString
                    lvi.Group = lstFactor.Groups.Item(excute.name)
                    lstFactor.Items.Add(lvi)
                Next
            Next

            'this section for show sefaresh kharid 
            da.SelectCommand.CommandText = "exec sys_TavaliAsnad 'Sefaresh1', 'S1_No', ''"
            dt.Clear()
            da.Fill(dt)
            ' Order rows go into the factor list under group "30", which is created only when at
            ' least one row exists, so an empty result adds no empty group.
            If dt.Rows.Count > 0 Then 'if exist any Sefaresh in DataBase add group 
                lstFactor.Groups.Add("30", "درخواست سفارش")
                For Each dr In dt.Rows
                    lvi = New ListViewItem()
                    lvi.Text = dr(0).ToString
                    lvi.Group = lstFactor.Groups.Item("30")
                    lstFactor.Items.Add(lvi)
                Next
            End If


            ' Same per-kind pattern as the factors, filtered on P1_Kind.
            For Each excute In lstPayment.Groups
                da.SelectCommand.CommandText = "exec sys_TavaliAsnad 'Payment1', 'P1_No', 'Where P1_Kind = " & excute.name & "'"
                dt.Clear()
                da.Fill(dt)
                For Each dr In dt.Rows
                    lvi = New ListViewItem()
                    lvi.Text = dr(0).ToString
                    lvi.Group = lstPayment.Groups.Item(excute.name)
                    lstPayment.Items.Add(lvi)
                Next
            Next

            'this section for show khadamat
            da.SelectCommand.CommandText = "exec sys_TavaliAsnad 'Khadamat', 'Kh_No', ''"
            dt.Clear()
            da.Fill(dt)
            If dt.Rows.Count > 0 Then 'if exist any khadamat in DataBase add group 
                ' Service sheets share the payment list under group "10", added after the kind
                ' loop has run.
                lstPayment.Groups.Add("10", "برگه خدمات")
                For Each dr In dt.Rows
                    lvi = New ListViewItem()
                    lvi.Text = dr(0).ToString
                    lvi.Group = lstPayment.Groups.Item("10")
                    lstPayment.Items.Add(lvi)
                Next
            End If

        Catch ex As Exception
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
        End Try
    End Sub
    Private Sub SetDataHaveNotSanad()
        Try
            ' lstFactor2 has no runtime group to drop; only lstPayment2 gets one, for service
            ' sheets.
            lstFactor2.Items.Clear()
            lstPayment2.Items.Clear()
            If lstPayment2.Groups.Item("10") IsNot Nothing Then lstPayment2.Groups.Remove(lstPayment2.Groups.Item("10"))
            Dim dt As New DataTable
            Dim da As New SqlClient.SqlDataAdapter("", DBYear)

            Dim excute As Object
            Dim dr As DataRow
            Dim lvi As ListViewItem

            Dim str As String
            'Column name not equal group name in For bellow. 
            'In this change factor column name from F_Kind to F_No
            'So it have not rename this column . 
            For Each excute In lstFactor2.Groups
                str = excute.name.ToString
                ' Only these factor kinds are checked, and the other groups in lstFactor2 stay
                ' empty; for example a group named "3" is queried and a group named "2" is
                ' skipped.
                If str = "1" OrElse str = "3" OrElse str = "6" OrElse str = "10" OrElse str = "12" OrElse str = "14" OrElse str = "15" Then
                    ' A factor counts as having no accounting document when F_Sanad is NULL.
                    da.SelectCommand.CommandText = "Select F_No As 'شماره برگه' From Factor1 Where F_Sanad IS NULL and F_Kind = " & excute.name
                    dt.Clear()
                    da.Fill(dt)
                    For Each dr In dt.Rows
                        lvi = New ListViewItem()
                        lvi.Text = dr(0).ToString
                        lvi.Group = lstFactor2.Groups.Item(excute.name)
                        lstFactor2.Items.Add(lvi)
                    Next
                End If
            Next
            For Each excute In lstPayment2.Groups
                ' Every payment group is queried for rows whose P1_Sanad is NULL, with no list of
                ' allowed kinds.
                da.SelectCommand.CommandText = "Select P1_No AS 'شماره برگه'" & _
                                                "From Payment1 " & _
                                                "Where P1_Sanad IS NULL and P1_Kind = " & excute.name
                dt.Clear()
                da.Fill(dt)
                For Each dr In dt.Rows
                    lvi = New ListViewItem()
                    lvi.Text = dr(0).ToString
                    lvi.Group = lstPayment2.Groups.Item(excute.name)
                    lstPayment2.Items.Add(lvi)
                Next
            Next


            ' Service sheets with a NULL Kh_Sanad go into group "10", which is created only when
            ' some exist.
            da.SelectCommand.CommandText = "Select Kh_No AS 'شماره برگه'" & _
                                                "From Khadamat " & _
                                                "Where Kh_Sanad IS NULL "
            dt.Clear()
            da.Fill(dt)
            If dt.Rows.Count > 0 Then 'if exist any khadamat in DataBase add group 
                lstPayment2.Groups.Add("10", "برگه خدمات")
                For Each dr In dt.Rows
                    lvi = New ListViewItem()
                    lvi.Text = dr(0).ToString
                    lvi.Group = lstPayment2.Groups.Item("10")
                    lstPayment2.Items.Add(lvi)
                Next

            End If
        Catch ex As Exception
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
        End Try
    End Sub
    ''' <summary>
    ''' Errors in this mode are shown to the user.
    ''' </summary>
    Private Sub SetDataMoghayerat()
        Try
            lstFactor3.Items.Clear()
            lstPayment3.Items.Clear()
            lstMoshtari.Items.Clear()
            Dim dt As New DataTable
            Dim da As New SqlClient.SqlDataAdapter("", DBYear)

            Dim excute As Object
            Dim dr As DataRow
            Dim lvi As ListViewItem

            Dim str As String  'payment 3 6 1 15 4 8
            'Column name not equal group name in For bellow. 
            'In this change factor column name from F_Kind to F_No
            'So it have not rename this column . 
            For Each excute In lstFactor3.Groups
                str = excute.name.ToString
                ' Only these kinds are checked, and the set differs from the one used in the
                ' no-document mode.
                If str = "10" OrElse str = "6" OrElse str = "15" OrElse str = "1" OrElse str = "14" OrElse str = "16" OrElse str = "7" Then


                    ' Each UNION branch is one mismatch test, and UNION drops duplicates, so a
                    ' factor failing several tests is listed once. A factor is flagged when the
                    ' customer account is missing from its items, F_Mab or a positive L_Sabet
                    ' matches no item's Bed+Bes, it has positive Kosor and Ezafat with under 6
                    ' items, it has one of them with under 4 items, its items don't balance, it
                    ' has no Factor2 lines, it has no additions yet posts to a KAFactor account,
                    ' or it has a positive L_Darsad line without Kosor or Ezafat. A factor with no
                    ' items at all fails the first test, because NOT IN over an empty set is true.
                    da.SelectCommand.CommandText = _
                           "Select F_No As 'شماره برگه' " & _
                           " From Factor1 Inner Join Moshtari On M_Code = F_Moshtari " & _
                           " Where F_Kind = " & excute.name & " and " & _
                           " not M_Acc in ( Select Acc From SanadITM Where SanadITM.F_Factor = Factor1.F_Factor)" & _
                           " Union " & _
                           " Select F_No As 'شماره برگه' From Factor1 " & _
                           " Where F_Kind = " & excute.name & " and " & _
                           " not F_Mab in ( Select Bed + Bes From SanadITM Where SanadITM.F_Factor = Factor1.F_Factor)" & _
                           " Union " & _
                           " Select F_No As 'شماره برگه' From Factor1 Join KAFactorL On L_Factor = F_Factor " & _
                           " Where F_Kind = " & excute.name & " and " & _
                           " L_Sabet > 0 and Not L_Sabet In (Select (Bed + Bes) From SanadITM Where SanadITM.F_Factor = Factor1.F_Factor) " & _
                           " Union " & _
                           " Select F_No As 'شماره برگه' From Factor1 " & _
                           " Where F_Kind = " & excute.name & " and " & _
                           " F_Kosor > 0 and F_Ezafat > 0 and (Select Count(*) From SanadITM Where SanadITM.F_Factor = Factor1.F_Factor) < 6 " & _
                           " Union " & _
                           " Select F_No As 'شماره برگه' From Factor1 " & _
                           " Where F_Kind = " & excute.name & " and " & _
                           " ( F_Kosor > 0 Or F_Ezafat > 0 ) and (Select Count(*) From SanadITM Where SanadITM.F_Factor = Factor1.F_Factor) < 4 " & _
                           " Union " & _
                           " Select F_No As 'شماره برگه' From Factor1 Join SanadITM On SanadITM.F_Factor = Factor1.F_Factor " & _
                           " Where F_Kind = " & excute.name & " Group By F_No Having SUM(Bed - Bes) <> 0 " & _
                           " Union " & _
                           " Select F_No As 'شماره برگه' From Factor1 Left Outer Join Factor2 On F_Factor = FK_Factor " & _
                           " Where F_Kind = " & excute.name & " Group By F_No Having Count(FK_Factor) = 0 " & _
                           " Union " & _
                           " Select F_No As 'شماره برگه' From Factor1 As F Join SanadITM On F.F_Factor = SanadITM.F_Factor " & _
                           " Where F_Kind = " & excute.name & " and " & _
                           " F_Kosor = 0 and F_Ezafat = 0 and F_Maliat = 0 and F_Avarez = 0 and Acc In (Select KA_Acc From KAFactor Where KA_Acc = Acc)" & _
                           " Union " & _
                           " Select F_No As 'شماره برگه' From Factor1 Join KAFactorL On L_Factor = F_Factor " & _
                           " Where F_Kind = " & excute.name & " and " & _
                           " F_Kosor = 0 and F_Ezafat = 0 and L_Darsad > 0"
                    dt.Clear()
                    da.Fill(dt)
                    For Each dr In dt.Rows
                        lvi = New ListViewItem()
                        lvi.Text = dr(0).ToString
                        lvi.Group = lstFactor3.Groups.Item(excute.name)
                        lstFactor3.Items.Add(lvi)
                    Next
                End If
            Next
            For Each excute In lstPayment3.Groups
                ' A payment is flagged when its SanadITM items, matched on number and kind, don't
                ' balance, or when no Payment2 row exists for it; each number appears once.
                da.SelectCommand.CommandText = _
                                        " Select P1_No As 'شماره برگه' " & _
                                        " From Payment1 Join SanadITM On P_Payment = P1_No and P_Kind = P1_Kind " & _
                                        " Where P1_Kind = " & excute.name & " Group By P1_No Having SUM(Bed - Bes) <> 0 " & _
                                        " Union " & _
                                        " Select P1_No As 'شماره برگه' From Payment1 Left Outer Join Payment2 On P1_Kind = P2_Kind and P1_No = P2_No " & _
                                        " Where P1_Kind = " & excute.name & " Group By P1_No Having Count(P2_No) = 0 "
                dt.Clear()
                da.Fill(dt)
                For Each dr In dt.Rows
                    lvi = New ListViewItem()
                    lvi.Text = dr(0).ToString
                    lvi.Group = lstPayment3.Groups.Item(excute.name)
                    lstPayment3.Items.Add(lvi)
                Next
            Next
            ' Lists customers whose M_Code differs from M_Moein+M_Tfzili, with the balance worked
            ' out as Bes minus Bed over all SanadITM items on M_Acc; a customer with no items gets
            ' NULL.
            da.SelectCommand.CommandText = " Select M_Name As 'نام شخص', M_Code As 'کد شخص', M_Acc As 'کد حسابداری', " & _
                                                "(Select Sum(Bes-Bed) From SanadITM Where Acc = M_Acc) As 'مانده' " & _
                                                "From Moshtari " & _
                                                " Where M_Code <> M_Moein+M_Tfzili "
            dt.Clear()
            da.Fill(dt)
            For Each dr In dt.Rows
                lvi = New ListViewItem()
                ' Subitems follow the order name, code, account, then balance.
                lvi.Text = dr(0).ToString
                lvi.Group = lstMoshtari.Groups.Item(0)
                lvi.SubItems.Add(dr(1).ToString)
                lvi.SubItems.Add(dr(2).ToString)
                ' A NULL balance (which reads as "") or a zero balance shows 0. Otherwise the sign
                ' picks the suffix: Bes 700 against Bed 200 gives 500, shown as "500 بس", and a
                ' negative sum takes "بد".
                If dr(3).ToString = "" Or dr(3).ToString = "0" Then
                    lvi.SubItems.Add(0)
                Else
                    If dr(3) < 0 Then
                        lvi.SubItems.Add(dr(3) * 1 & " بد")
                    Else
                        lvi.SubItems.Add(dr(3).ToString & " بس")
                    End If
                End If
                lstMoshtari.Items.Add(lvi)
            Next
        Catch ex As Exception
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
        End Try
    End Sub
    Public Overrides Sub btnHelp_Click()
        ' Each mode opens its own page under HelpURL; there is no Case Else, so any other value
        ' opens nothing.
        Select Case mformName
            Case frmName.InSanads
                Help.ShowHelp(Me, HelpURL, "URL/امکانات/بررسي%20اسناد/بررسي%20توالي%20اسناد.htm")
            Case frmName.HaveNotSanad
                Help.ShowHelp(Me, HelpURL, "URL/امکانات/بررسي%20اسناد/اسناد%20بدون%20سند%20حسابداري.htm")
            Case frmName.Moghayerat
                Help.ShowHelp(Me, HelpURL, "URL/امکانات/بررسي%20اسناد/مغايرت%20گيري.htm")
        End Select
    End Sub

End Class
