' Builds and shows a Crystal sales summary report from invoice tables (Factor1, Factor2) joined to
' Moshtari, Mantagh and Kala, with an optional second report listing the matching invoices. Popup
' dialogs and Leave handlers fill each code box and its name box, looking names up through the
' shared DBYear connection. OpenReport chooses a query shape from the display radio buttons and
' adds range filters from the filter radio buttons. It then passes the filter through
' AddWhereParameters, fills a DataSet and sets the report's parameter fields. The WhereCluse field
' is shared: it holds the SQL filter, then the whole query, then a caption, and report2 rewrites
' it in the same way.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.data
Imports System.Data.SqlClient
Imports Class_Library
Imports الماس

Public Class rptfrmStrMantagh

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so PopupMenu_Closed can handle every dialog. Each DropDown creates a new
    ''' instance and replaces the field's previous one.
    ''' </summary>
    Private WithEvents PopupMenuAnbar As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuMarkz As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuGrpKala1 As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuGrpKala2 As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuKala1 As الماس.dlgStrMenuKala
    Private WithEvents PopupMenuKala2 As الماس.dlgStrMenuKala
    Private WithEvents PopupMenuGrpMoshtari1 As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuGrpMoshtari2 As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuMoshtari1 As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuMoshtari2 As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuGrp As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuKala As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuFGrp As الماس.dlgStrMenuKala
    Private WithEvents PopupMenuTGrp As الماس.dlgStrMenuKala

    ''' <summary>
    ''' Holds the item that frmMain.StartLoadReport returns. It is passed back to EndLoadReport once
    ''' a viewer is about to show or an error is caught, and then cleared.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As System.Threading.Thread
    ''' <summary>
    ''' Shared scratch string. OpenReport builds the SQL filter in it, then the full query, then a
    ''' caption for the sub_report parameter. report2 overwrites it again with the same caption.
    ''' </summary>
    Dim WhereCluse As String
    Dim JoinString As String
    Dim fromToKala As String
    Dim fromToMoshtari As String

    ''' <summary>
    ''' Opens a lookup dialog bound to the combo that raised DropDown. The From and To boxes for
    ''' Mantagh share PopupMenuGrp, and the vizitor pair shares PopupMenuKala, so that field always
    ''' holds the dialog opened last.
    ''' </summary>
    Private Sub txt_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoshtari1.DropDown, txtMoshtari2.DropDown, txtFromGrp.DropDown, txtToGrp.DropDown, txtvizitorTo.DropDown, txtvizitorFrom.DropDown, txtMantaghto.DropDown, txtmantaghFrom.DropDown
        Dim txt As Component_Library.PopupComboBox = CType(sender, Component_Library.PopupComboBox)
        Select Case txt.Name
            Case "txtmantaghFrom"
                ' Both Mantagh boxes open the acGroup bank with the argument 4. Both vizitor boxes
                ' below open the acKala bank with 2.
                PopupMenuGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.acGroup, "", 4, sender)
            Case "txtMantaghto"
                PopupMenuGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.acGroup, "", 4, sender)
            Case "txtvizitorFrom"
                PopupMenuKala = New dlgAccMenuCode(dlgAccMenuCode.BankName.acKala, "", 2, sender)
            Case "txtvizitorTo"
                PopupMenuKala = New dlgAccMenuCode(dlgAccMenuCode.BankName.acKala, "", 2, sender)
            Case "txtAnbar"
                PopupMenuAnbar = New dlgAccMenuCode(dlgAccMenuCode.BankName.prmAnbar, "", 0, sender)
            Case "txtMarkz"
                PopupMenuMarkz = New dlgAccMenuCode(dlgAccMenuCode.BankName.acMarkazHazinePleGroup, "", 0, sender)
            Case "txtGrpKala1"
                PopupMenuGrpKala1 = New dlgAccMenuCode(dlgAccMenuCode.BankName.acGroupKala, "", 0, sender)
            Case "txtGrpKala2"
                PopupMenuGrpKala2 = New dlgAccMenuCode(dlgAccMenuCode.BankName.acGroupKala, "", 0, sender)
            Case "txtFromGrp"
                ' These two boxes use the two-argument dlgStrMenuKala constructor. txtKala1 and
                ' txtKala2 use the four-argument one.
                PopupMenuFGrp = New dlgStrMenuKala(dlgStrMenuKala.BankName.CodeKala, sender)
            Case "txtToGrp"
                PopupMenuTGrp = New dlgStrMenuKala(dlgStrMenuKala.BankName.CodeKala, sender)
            Case "txtKala1"
                PopupMenuKala1 = New dlgStrMenuKala(dlgStrMenuKala.BankName.CodeKala, "", 0, sender)
            Case "txtKala2"
                PopupMenuKala2 = New dlgStrMenuKala(dlgStrMenuKala.BankName.CodeKala, "", 0, sender)
            Case "txtMoshtari1"
                PopupMenuMoshtari1 = New dlgAccMenuCode(dlgAccMenuCode.BankName.acMoshtari, "", 0, sender)
            Case "txtMoshtari2"
                PopupMenuMoshtari2 = New dlgAccMenuCode(dlgAccMenuCode.BankName.acMoshtari, "", 0, sender)
        End Select
    End Sub

    ''' <summary>
    ''' The cast requires the dialog to raise Closed with its owning PopupComboBox as sender, since
    ''' CType throws otherwise. The combo's Name then selects which pair of code and name boxes to
    ''' fill.
    ''' </summary>
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles PopupMenuAnbar.Closed, PopupMenuMarkz.Closed, PopupMenuGrpKala1.Closed, PopupMenuGrpKala2.Closed, PopupMenuKala1.Closed, PopupMenuKala2.Closed, PopupMenuGrpMoshtari1.Closed, PopupMenuGrpMoshtari2.Closed, PopupMenuMoshtari1.Closed, PopupMenuMoshtari2.Closed, PopupMenuGrp.Closed, PopupMenuKala.Closed, PopupMenuFGrp.Closed, PopupMenuTGrp.Closed
        Dim CmbName As Component_Library.PopupComboBox = CType(sender, Component_Library.PopupComboBox)
        Select Case CmbName.Name
            Case "txtmantaghFrom"
                ' Every statement joined by ":" belongs to the single-line If. The code, the title
                ' and the Dispose call therefore all happen only when a non-empty title came back.
                If PopupMenuGrp.returnTitle <> "" Then _
                    txtmantaghFrom.Text = PopupMenuGrp.returnCode : _
                        txtMantaghNamFrom.Text = PopupMenuGrp.returnTitle : PopupMenuGrp.Dispose()
            Case "txtMantaghto"
                If PopupMenuGrp.returnTitle <> "" Then _
                    txtMantaghto.Text = PopupMenuGrp.returnCode : _
                        txtMantaghNameTo.Text = PopupMenuGrp.returnTitle : PopupMenuGrp.Dispose()
            Case "txtvizitorFrom"
                If PopupMenuKala.returnTitle <> "" Then _
                    txtvizitorFrom.Text = PopupMenuKala.returnCode : _
                        txtVizitorNameFrom.Text = PopupMenuKala.returnTitle : PopupMenuKala.Dispose()
            Case "txtvizitorTo"
                If PopupMenuKala.returnTitle <> "" Then _
                    txtvizitorTo.Text = PopupMenuKala.returnCode : _
                        txtVizitorNameTo.Text = PopupMenuKala.returnTitle : PopupMenuKala.Dispose()
            Case "txtFromGrp"
                If PopupMenuFGrp.returnTitle <> "" Then _
                    txtFromGrp.Text = PopupMenuFGrp.returnCode : _
                        txtFromNameGrp.Text = PopupMenuFGrp.returnTitle : PopupMenuFGrp.Dispose()
            Case "txtToGrp"
                If PopupMenuTGrp.returnTitle <> "" Then _
                    txtToGrp.Text = PopupMenuTGrp.returnCode : _
                        txtToNameGrp.Text = PopupMenuTGrp.returnTitle : PopupMenuTGrp.Dispose()
            Case "txtMoshtari1"
                If PopupMenuMoshtari1.returnTitle <> "" Then _
                    txtMoshtari1.Text = PopupMenuMoshtari1.returnCode : _
                        txtMoshtariName1.Text = PopupMenuMoshtari1.returnTitle : PopupMenuMoshtari1.Dispose()
            Case "txtMoshtari2"
                If PopupMenuMoshtari2.returnTitle <> "" Then _
                    txtMoshtari2.Text = PopupMenuMoshtari2.returnCode : _
                        txtMoshtariName2.Text = PopupMenuMoshtari2.returnTitle : PopupMenuMoshtari2.Dispose()
        End Select
    End Sub

    ''' <summary>
    ''' Resolves the typed code to M_Name, but only for rows with M_Log = 1, and assumes DBYear is
    ''' open. The name box is cleared first. When no row matches, Read returns False and Reader(0)
    ''' throws; the exception is swallowed and the name stays empty.
    ''' </summary>
    Private Sub txtMoshtari1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoshtari1.Leave
        If txtMoshtari1.Text = "" Then txtMoshtariName1.Text = "" : Exit Sub
        Dim Sql As New SqlCommand("SELECT M_Name FROM Moshtari WHERE M_Log = 1 and M_code = @Code", DBYear)
        Sql.Parameters.AddWithValue("@Code", txtMoshtari1.Text)
        Dim Reader As SqlDataReader = Sql.ExecuteReader
        Try
            txtMoshtariName1.Text = ""
            Reader.Read()
            txtMoshtariName1.Text = Reader(0)
        Catch : End Try
        Reader.Close()
    End Sub

    ''' <summary>
    ''' Same lookup as txtMoshtari1_Leave, for the upper bound of the Moshtari range.
    ''' </summary>
    Private Sub txtMoshtari2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoshtari2.Leave
        If txtMoshtari2.Text = "" Then txtMoshtariName2.Text = "" : Exit Sub
        Dim Sql As New SqlCommand("SELECT M_Name FROM Moshtari WHERE M_Log = 1 and M_code = @Code", DBYear)
        Sql.Parameters.AddWithValue("@Code", txtMoshtari2.Text)
        Dim Reader As SqlDataReader = Sql.ExecuteReader
        Try
            txtMoshtariName2.Text = ""
            Reader.Read()
            txtMoshtariName2.Text = Reader(0)
        Catch : End Try
        Reader.Close()
    End Sub

    ''' <summary>
    ''' Handles txtFromGrp, the lower Kala bound, and looks the code up in Kala. On a match it also
    ''' writes K_Code back into the box, so the code is stored in the form the database holds. On a
    ''' miss the typed text stays and the name is cleared.
    ''' </summary>
    Private Sub txtGrpMoshtari1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then txtFromNameGrp.Text = "" : Exit Sub
        Dim Sql As New SqlCommand("SELECT K_Name ,K_Code FROM Kala WHERE K_Code = @Code", DBYear)
        Sql.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        Dim Reader As SqlDataReader = Sql.ExecuteReader
        Try
            txtFromNameGrp.Text = ""
            Reader.Read()
            txtFromNameGrp.Text = Reader(0)
            txtFromGrp.Text = Reader(1)
        Catch : End Try
        Reader.Close()
    End Sub

    ''' <summary>
    ''' Same lookup as the handler above, for txtToGrp, the upper Kala bound.
    ''' </summary>
    Private Sub txtGrpMoshtari2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then txtToNameGrp.Text = "" : Exit Sub
        Dim Sql As New SqlCommand("SELECT K_Name ,K_Code FROM Kala WHERE K_Code = @Code", DBYear)
        Sql.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim Reader As SqlDataReader = Sql.ExecuteReader
        Try
            txtToNameGrp.Text = ""
            Reader.Read()
            txtToNameGrp.Text = Reader(0)
            txtToGrp.Text = Reader(1)
        Catch : End Try
        Reader.Close()
    End Sub

    ''' <summary>
    ''' Maps the selected document-kind index to the F_kind value used in the filter. Examples:
    ''' index 3 gives 2, which lies in 0..6, so it returns 3. Index 9 gives 8, so it returns 2.
    ''' Index 15 returns 20 and index 16 returns 21. Index 8 gives 7, which falls to Else and
    ''' returns 10. The number comes back as a String because the return type is String.
    ''' </summary>
    Private Function GetKind() As String
        Select Case cmbKindSanad.SelectedIndex - 1
            Case 0, 1, 2, 3, 4, 5, 6
                Return cmbKindSanad.SelectedIndex
            Case 8
                Return 2
            Case 14
                Return 20
            Case 15
                Return 21
            Case Else
                Return cmbKindSanad.SelectedIndex + 2
        End Select
    End Function

    ''' <summary>
    ''' Returns False and moves focus to txtAnbar when txtAnbar has text but cmbAnbar is empty. It
    ''' returns True in every other case.
    ''' </summary>
    Private Function CheckInformation()
        If txtAnbar.Text <> "" And cmbAnbar.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".کد انبار معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
            txtAnbar.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Sends numeric text as a Decimal so SQL compares it as a number rather than as a string. For
    ''' example, "120" becomes 120D, while "A12" and "" fail TryParse and are sent as the original
    ''' text. Parsing follows the current culture.
    ''' </summary>
    Private Function SqlNumber(ByVal Text As String) As Object
        Dim Number As Decimal
        If Decimal.TryParse(Text, Number) Then Return Number
        Return Text
    End Function

    ''' <summary>
    ''' Adds all eleven parameters whether or not their placeholders appear in the command text, so
    ''' OpenReport and report2 can use any subset of them. The dates are sent as raw masked text.
    ''' </summary>
    Private Sub AddWhereParameters(ByVal Cmd As SqlCommand)
        Cmd.Parameters.AddWithValue("@MantaghFrom", SqlNumber(txtmantaghFrom.Text))
        Cmd.Parameters.AddWithValue("@MantaghTo", SqlNumber(txtMantaghto.Text))
        Cmd.Parameters.AddWithValue("@VizitorFrom", SqlNumber(txtvizitorFrom.Text))
        Cmd.Parameters.AddWithValue("@VizitorTo", SqlNumber(txtvizitorTo.Text))
        Cmd.Parameters.AddWithValue("@KalaFrom", SqlNumber(txtFromGrp.Text))
        Cmd.Parameters.AddWithValue("@KalaTo", SqlNumber(txtToGrp.Text))
        Cmd.Parameters.AddWithValue("@MoshtariFrom", SqlNumber(txtMoshtari1.Text))
        Cmd.Parameters.AddWithValue("@MoshtariTo", SqlNumber(txtMoshtari2.Text))
        Cmd.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
        Cmd.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
        Cmd.Parameters.AddWithValue("@Anbar", SqlNumber(cmbAnbar.Text))
    End Sub

    ''' <summary>
    ''' Starts the loading indicator, then builds and shows the report synchronously on the UI
    ''' thread.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        indxRpt = frmMain.StartLoadReport("فروش")
        OpenReport()
    End Sub

    ''' <summary>
    ''' Builds one GROUP BY query whose first three columns are always a sum named F_MabKol,
    ''' Name_Mantagh and Code_Mantagh, binds it to rptStrmantagh2, and shows it. When RaBaDOk is
    ''' checked it then calls report2 with the same filter. Any exception, including one from
    ''' report2, reaches the Catch below.
    ''' </summary>
    Private Sub OpenReport()
        Try
            Dim Adapter As New SqlClient.SqlDataAdapter("", DBYear)
            ' The summary shapes (by Fard, Mantagh or vizitor) add up whole invoices through
            ' Factor1.F_MabKol. They do not join Factor2 or Kala.
            If RaBaShowFard.Checked Or RaBaShowMantagh.Checked Or RaBaShowVizitor.Checked Then
                Adapter.SelectCommand.CommandText = "SELECT     SUM(dbo.Factor1.F_MabKol)AS F_MabKol"
                If RaBaShowFard.Checked Or RaBaShowVizitor.Checked Then
                    ' Moshtari name and code are aliased to Name_Mantagh and Code_Mantagh so the
                    ' same report layout binds whichever grouping is chosen.
                    Adapter.SelectCommand.CommandText += "  ,  dbo.Moshtari.M_Name as Name_Mantagh, dbo.Moshtari.M_Code as Code_Mantagh"
                Else
                    If RaBaShowMantagh.Checked Then
                        Adapter.SelectCommand.CommandText += ", dbo.Mantagh.Name_Mantagh , dbo.Mantagh.Code_Mantagh"
                    End If
                End If
                Adapter.SelectCommand.CommandText += _
                    " FROM         dbo.Mantagh INNER JOIN dbo.Moshtari ON dbo.Mantagh.Code_Mantagh = dbo.Moshtari.M_CodeMantagh  INNER  JOIN"
                ' Fard and Mantagh join invoices on F_Moshtari. The vizitor shape joins on
                ' F_Porsant, so totals go to the Moshtari recorded in F_Porsant. Every branch ends
                ' with "where" so the filter can be appended directly.
                If RaBaShowFard.Checked Or RaBaShowMantagh.Checked Then
                    Adapter.SelectCommand.CommandText += " dbo.Factor1 ON dbo.Moshtari.M_Code = dbo.Factor1.F_Moshtari where"
                Else
                    Adapter.SelectCommand.CommandText += " dbo.Factor1 ON dbo.Moshtari.M_Code = dbo.Factor1.F_Porsant where"
                End If
            Else
                If RaBaShowMantagh.Checked Then
                    Adapter.SelectCommand.CommandText = _
                    "  SELECT     SUM(dbo.Factor2.FK_Mab * dbo.Factor2.FK_Num) AS F_MabKol, " & _
                    " dbo.Mantagh.Name_Mantagh, dbo.Mantagh.Code_Mantagh, dbo.Factor1.F_MabKol, dbo.Moshtari.M_Code, " & _
                    "dbo.Moshtari.M_Goroh, dbo.Factor1.F_Porsant " & _
                    "FROM         dbo.Factor1 INNER JOIN   dbo.Moshtari ON " & _
                    "dbo.Factor1.F_Moshtari = dbo.Moshtari.M_Code AND dbo.Factor1.F_Porsant = dbo.Moshtari.M_Code INNER JOIN " & _
                    "  dbo.Mantagh ON dbo.Moshtari.M_CodeMantagh = dbo.Mantagh.Code_Mantagh INNER JOIN   dbo.Factor2 ON dbo.Factor1.F_Factor = dbo.Factor2.FK_Factor INNER JOIN" & _
                    "  dbo.Kala ON dbo.Factor2.FK_Kala = dbo.Kala.K_Code where"
                Else
                    ' The Kala shape adds up line amounts, FK_Mab × FK_Num, per Kala. It appends
                    ' the summed quantity to the name and aliases the columns to the Mantagh names
                    ' the report expects.
                    Adapter.SelectCommand.CommandText = _
                    "  SELECT     SUM(dbo.Factor2.FK_Mab * dbo.Factor2.FK_Num) AS F_MabKol, dbo.Kala.K_Name + ' تعداد=' + STR(SUM(dbo.Factor2.FK_Num)) AS Name_Mantagh,   " & _
                    "    dbo.Kala.K_Code AS Code_Mantagh  " & _
                        "FROM         dbo.Factor1 INNER JOIN     dbo.Moshtari ON " & _
                        "dbo.Factor1.F_Moshtari = dbo.Moshtari.M_Code INNER JOIN    " & _
                        "       dbo.Mantagh ON dbo.Moshtari.M_CodeMantagh = dbo.Mantagh.Code_Mantagh INNER JOIN   " & _
                        " dbo.Factor2 ON dbo.Factor1.F_Factor = dbo.Factor2.FK_Factor INNER JOIN   " & _
                        "dbo.Kala ON dbo.Factor2.FK_Kala = dbo.Kala.K_Code where"
                End If
            End If
            ' Starts with a space so the first condition is separated from the trailing "where".
            WhereCluse = " "
            ' A range filter applies only when its radio button is checked and that bound is not
            ' blank. Each piece ends with "and" so that pieces can be chained; the last "and" is
            ' trimmed below.
            If RaBuMantagh.Checked Then
                If txtmantaghFrom.Text.Trim <> "" Then WhereCluse += " dbo.Mantagh.Code_Mantagh >= @MantaghFrom and "
                If txtMantaghto.Text.Trim <> "" Then WhereCluse += " dbo.Mantagh.Code_Mantagh <= @MantaghTo and "
            End If
            If RaBaVizitor.Checked Then
                If txtvizitorFrom.Text.Trim <> "" Then WhereCluse += " dbo.Factor1.F_Porsant >= @VizitorFrom and "
                If txtvizitorTo.Text.Trim <> "" Then WhereCluse += " dbo.Factor1.F_Porsant <= @VizitorTo and "
            End If
            ' The summary shapes have no Factor2 join, so the Kala range goes through an EXISTS
            ' subquery. An invoice matches when any of its lines falls in range, and its whole
            ' F_MabKol is counted. Example: From=100 with To blank adds " EXISTS (SELECT * FROM
            ' dbo.Factor2 AS FK WHERE FK.FK_Factor = dbo.Factor1.F_Factor AND FK.FK_Kala >=
            ' @KalaFrom) and ".
            If RaBaGroup.Checked Then
                If RaBaShowFard.Checked Or RaBaShowMantagh.Checked Or RaBaShowVizitor.Checked Then
                    If txtFromGrp.Text.Trim <> "" Or txtToGrp.Text.Trim <> "" Then WhereCluse += " EXISTS (SELECT * FROM dbo.Factor2 AS FK WHERE FK.FK_Factor = dbo.Factor1.F_Factor" & IIf(txtFromGrp.Text.Trim <> "", " AND FK.FK_Kala >= @KalaFrom", "") & IIf(txtToGrp.Text.Trim <> "", " AND FK.FK_Kala <= @KalaTo", "") & ") and "
                Else
                    ' In the Kala shape, Kala is already joined, so the bounds apply directly to
                    ' K_Code.
                    If txtFromGrp.Text.Trim <> "" Then WhereCluse += "  dbo.Kala.K_Code  >= @KalaFrom and "
                    If txtToGrp.Text.Trim <> "" Then WhereCluse += " dbo.Kala.K_Code  <= @KalaTo and "
                End If
            End If
            If RaBaFard.Checked Then
                ' The Moshtari range applies to dbo.Moshtari.M_Code. In the vizitor shape that is
                ' the Moshtari joined through F_Porsant.
                If txtMoshtari1.Text.Trim <> "" Then WhereCluse += " dbo.Moshtari.M_Code  >= @MoshtariFrom and "
                If txtMoshtari2.Text.Trim <> "" Then WhereCluse += " dbo.Moshtari.M_Code  <= @MoshtariTo and "
            End If
            ' A date bound is used only when the masked text has no "_", the mask placeholder,
            ' left. A date filled in only partly adds no filter. Both dates are
            ' sent as text, so F_Date is compared as a string.
            WhereCluse += IIf(InStr(txtDateFrom.Text, "_") <> 0, "", "  F_Date >= @DateFrom and") + _
                    IIf(InStr(txtDateTo.Text, "_") <> 0, "", "  F_Date <= @DateTo and")
            ' The Anbar filter uses the code in cmbAnbar, not the name shown in txtAnbar.
            WhereCluse += IIf(cmbAnbar.Text <> "", "  F_Anbar = @Anbar and", "")
            ' F_kind is written into the SQL text from GetKind instead of being passed as a
            ' parameter. SelectedIndex 0, which Load sets, adds no filter.
            WhereCluse += IIf(cmbKindSanad.SelectedIndex > 0, "  F_kind=" & GetKind() & " and", "")
            ' Removes the last "and". Some pieces end with "and " and some with "and", and
            ' removing four characters works for both. "... >= @A and " keeps "... >= @A ". "...
            ' >= @DateFrom and" keeps "... >= @DateFrom".
            If Strings.Right(WhereCluse.Trim, 3) = "and" Then WhereCluse = Strings.Left(WhereCluse, Len(WhereCluse) - 4)
            ' With no conditions at all, drops " where" (six characters, including the space
            ' before it) so GROUP BY follows the FROM clause directly.
            If WhereCluse.Trim = "" Then If Strings.Right(Adapter.SelectCommand.CommandText, 5) = "where" Then Adapter.SelectCommand.CommandText = Strings.Left(Adapter.SelectCommand.CommandText, Len(Adapter.SelectCommand.CommandText) - 6)
            ' Keeps the bare filter, without GROUP BY, for the detail query in report2.
            Dim str = WhereCluse
            ' The first checked case wins. RaBaShowKala groups by Kala and RaBaShowMantagh by
            ' Mantagh. Every other choice, including no display option, groups by Mantagh plus
            ' Moshtari name and code.
            Select Case True
                Case RaBaShowKala.Checked
                    WhereCluse += " GROUP BY dbo.Kala.K_Name, dbo.Kala.K_Code"
                Case RaBaShowMantagh.Checked
                    WhereCluse += " GROUP BY dbo.Mantagh.Code_Mantagh, dbo.Mantagh.Name_Mantagh"
                Case Else
                    WhereCluse += " GROUP BY dbo.Mantagh.Code_Mantagh, dbo.Mantagh.Name_Mantagh, dbo.Moshtari.M_Name,M_Code"
            End Select

            ' The full query is the base SELECT, the filter and the GROUP BY, assembled in
            ' WhereCluse and then moved into the command.
            WhereCluse = Adapter.SelectCommand.CommandText + WhereCluse
            Adapter.SelectCommand.CommandText = WhereCluse
            AddWhereParameters(Adapter.SelectCommand)
            Dim MyDs As New DataSet
            ' Fill runs the query. The report's first table is then bound to the first DataTable
            ' returned.
            Adapter.Fill(MyDs)
            ' One ParameterValues and one ParameterDiscreteValue serve every field below. The
            ' value is overwritten and the same object is added again before each
            ' ApplyCurrentValues call.
            Dim myp As New ParameterValues
            Dim myDv As New ParameterDiscreteValue
            Dim MyRpt As New rptStrmantagh2
            MyRpt.Database.Tables(0).SetDataSource(MyDs.Tables(0))
            ' The Anbar caption is fixed text when no Anbar is chosen. Otherwise it shows the
            ' code, then " / ", then the name.
            myDv.Value = IIf(cmbAnbar.Text.Trim = "", "همه انبارها", "انبار:" & cmbAnbar.Text & " / " & txtAnbar.Text)
            myp.Add(myDv)
            MyRpt.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(myp)
            ' WhereCluse now becomes a readable caption of the active range. Each checked block
            ' assigns it afresh, so only the pair from the checked filter option is shown.
            WhereCluse = ""
            If RaBuMantagh.Checked Then
                WhereCluse = IIf(txtmantaghFrom.Text.Trim = "", "", " کد منطقه:  " & txtmantaghFrom.Text & "/" & txtMantaghNamFrom.Text)
                WhereCluse += "    " + IIf(txtMantaghto.Text.Trim = "", "", " تا " & txtMantaghto.Text & "/" & txtMantaghNameTo.Text)
            End If
            If RaBaVizitor.Checked Then
                WhereCluse = IIf(txtvizitorFrom.Text.Trim = "", "", " کد ویزیتور:  " & txtvizitorFrom.Text & "/" & txtVizitorNameFrom.Text)
                WhereCluse += "    " + IIf(txtvizitorTo.Text.Trim = "", "", " تا " & txtvizitorTo.Text & "/" & txtVizitorNameTo.Text)
            End If
            If RaBaGroup.Checked Then
                WhereCluse = IIf(txtFromGrp.Text.Trim = "", "", "کد کالا: " & txtFromGrp.Text & "/" & txtFromNameGrp.Text)
                WhereCluse += "    " + IIf(txtToGrp.Text.Trim = "", "", " تا " & txtToGrp.Text & "/" & txtToNameGrp.Text)
            End If
            If RaBaFard.Checked Then
                WhereCluse = IIf(txtMoshtari1.Text.Trim = "", "", " شخص: " & txtMoshtari1.Text & "/" & txtMoshtariName1.Text)
                WhereCluse += "    " + IIf(txtMoshtari2.Text.Trim = "", "", " تا " & txtMoshtari2.Text & "/" & txtMoshtariName2.Text)
            End If
            myDv.Value = WhereCluse
            myp.Add(myDv)
            MyRpt.DataDefinition.ParameterFields("sub_report").ApplyCurrentValues(myp)

            myDv.Value = cmbKindSanad.Text
            myp.Add(myDv)
            MyRpt.DataDefinition.ParameterFields("pvsanad").ApplyCurrentValues(myp)
            ' The title comes from whichever display radio button is checked. It is empty when
            ' none is.
            myDv.Value = IIf(RaBaShowFard.Checked, "گزارش بر اساس شخص", IIf(RaBaShowKala.Checked, "گزارش بر اساس کالا", IIf(RaBaShowVizitor.Checked, "گزارش بر اساس ویزیتور", IIf(RaBaShowMantagh.Checked, "گزارش بر اساس منطقه", ""))))
            myp.Add(myDv)
            MyRpt.DataDefinition.ParameterFields("pvtitle").ApplyCurrentValues(myp)
            ' The company name is printed only when the PM_Title setting of Prn_Msg is true.
            myDv.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, "")
            myp.Add(myDv)
            MyRpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(myp)
            ' A date that still holds the mask's "_" is shown as blank, which matches the rule
            ' that such a date adds no filter.
            myDv.Value = IIf(InStr(txtDateFrom.Text, "_") <> 0, "", txtDateFrom.Text)
            myp.Add(myDv)
            MyRpt.DataDefinition.ParameterFields("pvDateFrom").ApplyCurrentValues(myp)
            myDv.Value = IIf(InStr(txtDateTo.Text, "_") <> 0, "", txtDateTo.Text)
            myp.Add(myDv)
            MyRpt.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(myp)
            myDv.Value = IIf(InStr(txtDateTo.Text, "_") <> 0, "", txtDateTo.Text)
            myp.Add(myDv)
            ' K_Float is passed through to the report unchanged.
            myDv.Value = KindVahed.K_Float
            myp.Add(myDv)
            MyRpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(myp)

            ' The header text (pvBalanevis) and footer text (pvZirnevis) come from Prn_Msg when
            ' their flags are set. Otherwise each is a single space.
            If Prn_Msg.rowStr("PM_up_Yes") = True Then myDv.Value = Prn_Msg.rowStr("PM_up_txt") Else myDv.Value = " "
            myp.Add(myDv)
            MyRpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(myp)
            If Prn_Msg.rowStr("PM_dn_Yes") = True Then myDv.Value = Prn_Msg.rowStr("PM_dn_txt") Else myDv.Value = " "
            myp.Add(myDv)
            MyRpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(myp)

            ' The viewer opens modelessly. The loading indicator is ended just before it appears,
            ' and the local reference is dropped after Show.
            Dim SysView As New sysViewReport("")
            SysView.CrView.ReportSource = MyRpt
            SysView.Text = "گزارش منطقه"
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            SysView.Show()
            SysView = Nothing
            ' The optional detail report reuses the saved filter str. The vizitor shape joins
            ' Moshtari through F_Porsant, as the summary does; other shapes join through
            ' F_Moshtari. It joins Factor2 and Kala so that every filter column exists, and adds
            ' "where" only when str is not blank.
            If RaBaDOk.Checked Then
                If RaBaShowVizitor.Checked Then
                    report2("SELECT DISTINCT                       dbo.RevNameporasant(dbo.Factor1.F_Porsant) AS vizitor, dbo.RevNameporasant(dbo.Factor1.F_Moshtari) AS fard, dbo.Factor1.F_Date, dbo.Factor1.F_No  as f_faktor,dbo.Factor1.F_MabKol " & _
                            "  FROM         dbo.Mantagh INNER JOIN dbo.Moshtari ON dbo.Mantagh.Code_Mantagh = dbo.Moshtari.M_CodeMantagh INNER JOIN " & _
                            " dbo.Factor1 ON dbo.Moshtari.M_Code = dbo.Factor1.f_porsant " & _
                            " INNER JOIN  dbo.Factor2 ON dbo.Factor1.F_Factor = dbo.Factor2.FK_Factor " & _
                            " INNER JOIN  dbo.Kala ON dbo.Factor2.FK_Kala = dbo.Kala.K_Code " & _
                            IIf(Trim(str) <> "", "where " & str, ""))
                Else
                    report2("SELECT DISTINCT                       dbo.RevNameporasant(dbo.Factor1.F_Porsant) AS vizitor, dbo.RevNameporasant(dbo.Factor1.F_Moshtari) AS fard, dbo.Factor1.F_Date, dbo.Factor1.F_No  as f_faktor,dbo.Factor1.F_MabKol " & _
                            "  FROM         dbo.Mantagh INNER JOIN dbo.Moshtari ON dbo.Mantagh.Code_Mantagh = dbo.Moshtari.M_CodeMantagh INNER JOIN " & _
                            " dbo.Factor1 ON dbo.Moshtari.M_Code = dbo.Factor1.f_Moshtari " & _
                            " INNER JOIN  dbo.Factor2 ON dbo.Factor1.F_Factor = dbo.Factor2.FK_Factor " & _
                            " INNER JOIN  dbo.Kala ON dbo.Factor2.FK_Kala = dbo.Kala.K_Code " & _
                            IIf(Trim(str) <> "", "where " & str, ""))
                End If

            End If
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub
    ''' <summary>
    ''' Runs the invoice-list query, sorted by F_Date, and shows it in rptStrmantagh1 with the same
    ''' parameter fields as OpenReport. SELECT DISTINCT stops an invoice from appearing once per
    ''' line after the Factor2 join. The same parameters are added because str still refers to them
    ''' by name.
    ''' </summary>
    Private Sub report2(ByVal str As String)
        Dim Adapter As New SqlClient.SqlDataAdapter("", DBYear)
        Adapter.SelectCommand.CommandText = str + " ORDER BY dbo.Factor1.F_Date"
        AddWhereParameters(Adapter.SelectCommand)
        Dim MyDs As New DataSet
        Adapter.Fill(MyDs)
        Dim myp As New ParameterValues
        Dim myDv As New ParameterDiscreteValue
        Dim MyRpt As New rptStrmantagh1
        MyRpt.Database.Tables(0).SetDataSource(MyDs.Tables(0))
        myDv.Value = IIf(cmbAnbar.Text.Trim = "", "همه انبارها", "انبار:" & cmbAnbar.Text & " / " & txtAnbar.Text)
        myp.Add(myDv)
        MyRpt.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(myp)
        ' Overwrites the shared WhereCluse with the range caption, just as OpenReport does.
        WhereCluse = ""
        If RaBuMantagh.Checked Then
            WhereCluse = IIf(txtmantaghFrom.Text.Trim = "", "", " کد منطقه:  " & txtmantaghFrom.Text & "/" & txtMantaghNamFrom.Text)
            WhereCluse += "    " + IIf(txtMantaghto.Text.Trim = "", "", " تا " & txtMantaghto.Text & "/" & txtMantaghNameTo.Text)
        End If
        If RaBaVizitor.Checked Then
            WhereCluse = IIf(txtvizitorFrom.Text.Trim = "", "", " کد ویزیتور:  " & txtvizitorFrom.Text & "/" & txtVizitorNameFrom.Text)
            WhereCluse += "    " + IIf(txtvizitorTo.Text.Trim = "", "", " تا " & txtvizitorTo.Text & "/" & txtVizitorNameTo.Text)
        End If
        If RaBaGroup.Checked Then
            WhereCluse = IIf(txtFromGrp.Text.Trim = "", "", "کد کالا: " & txtFromGrp.Text & "/" & txtFromNameGrp.Text)
            WhereCluse += "    " + IIf(txtToGrp.Text.Trim = "", "", " تا " & txtToGrp.Text & "/" & txtToNameGrp.Text)
        End If
        If RaBaFard.Checked Then
            WhereCluse = IIf(txtMoshtari1.Text.Trim = "", "", " شخص: " & txtMoshtari1.Text & "/" & txtMoshtariName1.Text)
            WhereCluse += "    " + IIf(txtMoshtari2.Text.Trim = "", "", " تا " & txtMoshtari2.Text & "/" & txtMoshtariName2.Text)
        End If
        myDv.Value = WhereCluse
        myp.Add(myDv)
        MyRpt.DataDefinition.ParameterFields("sub_report").ApplyCurrentValues(myp)

        myDv.Value = cmbKindSanad.Text
        myp.Add(myDv)
        MyRpt.DataDefinition.ParameterFields("pvsanad").ApplyCurrentValues(myp)
        myDv.Value = IIf(RaBaShowFard.Checked, "گزارش بر اساس شخص", IIf(RaBaShowKala.Checked, "گزارش بر اساس کالا", IIf(RaBaShowVizitor.Checked, "گزارش بر اساس ویزیتور", IIf(RaBaShowMantagh.Checked, "گزارش بر اساس منطقه", ""))))
        myp.Add(myDv)
        MyRpt.DataDefinition.ParameterFields("pvtitle").ApplyCurrentValues(myp)
        myDv.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, "")
        myp.Add(myDv)
        MyRpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(myp)
        myDv.Value = IIf(InStr(txtDateFrom.Text, "_") <> 0, "", txtDateFrom.Text)
        myp.Add(myDv)
        MyRpt.DataDefinition.ParameterFields("pvDateFrom").ApplyCurrentValues(myp)
        myDv.Value = IIf(InStr(txtDateTo.Text, "_") <> 0, "", txtDateTo.Text)
        myp.Add(myDv)
        MyRpt.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(myp)
        myDv.Value = IIf(InStr(txtDateTo.Text, "_") <> 0, "", txtDateTo.Text)
        myp.Add(myDv)
        myDv.Value = KindVahed.K_Float
        myp.Add(myDv)
        MyRpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(myp)

        If Prn_Msg.rowStr("PM_up_Yes") = True Then myDv.Value = Prn_Msg.rowStr("PM_up_txt") Else myDv.Value = " "
        myp.Add(myDv)
        MyRpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(myp)
        If Prn_Msg.rowStr("PM_dn_Yes") = True Then myDv.Value = Prn_Msg.rowStr("PM_dn_txt") Else myDv.Value = " "
        myp.Add(myDv)
        MyRpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(myp)

        Dim SysView As New sysViewReport("")
        SysView.CrView.ReportSource = MyRpt
        SysView.Text = "گزارش اسناد منطقه"
        frmMain.EndLoadReport(indxRpt)
        indxRpt = Nothing
        SysView.Show()
        SysView = Nothing

    End Sub

    ''' <summary>
    ''' Disables all four filter group boxes. Each CheckedChanged handler below then enables only
    ''' its own box.
    ''' </summary>
    Private Sub SetGB()
        GBGroup.Enabled = False
        GBMantagh.Enabled = False
        GBVizitor.Enabled = False
        GBFard.Enabled = False
    End Sub

    ''' <summary>
    ''' Shows only the Mantagh range inputs when this filter option changes.
    ''' </summary>
    Private Sub RaBuMantagh_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaBuMantagh.CheckedChanged
        SetGB()
        GBMantagh.Enabled = True
    End Sub

    Private Sub RaBaVizitor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaBaVizitor.CheckedChanged
        SetGB()
        GBVizitor.Enabled = True
    End Sub

    Private Sub RaBaGroup_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaBaGroup.CheckedChanged
        SetGB()
        GBGroup.Enabled = True
    End Sub

    Private Sub RaBaFard_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaBaFard.CheckedChanged
        SetGB()
        GBFard.Enabled = True
    End Sub

    ''' <summary>
    ''' Shared by both Mantagh bounds. The control's Name decides which name box is cleared or
    ''' filled. The code goes through SqlNumber, and the name is read from column 1. When no row
    ''' matches, Reader(1) throws and the name stays empty.
    ''' </summary>
    Private Sub txtmantagh_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMantaghto.Leave, txtmantaghFrom.Leave
        Dim TxtName As Component_Library.PopupComboBox = CType(sender, Component_Library.PopupComboBox)
        If TxtName.Text = "" Then
            If TxtName.Name = "txtmantaghFrom" Then
                txtMantaghNamFrom.Text = ""
            Else
                txtMantaghNameTo.Text = ""
            End If
            Exit Sub
        End If
        Dim SqlCmnd As New SqlCommand("SELECT Code_mantagh, Name_mantagh FROM mantagh WHERE Code_mantagh = @Code", DBYear)
        SqlCmnd.Parameters.AddWithValue("@Code", SqlNumber(sender.Text))
        Dim Reader As SqlDataReader = SqlCmnd.ExecuteReader
        Try
            If TxtName.Name = "txtmantaghFrom" Then
                txtMantaghNamFrom.Text = ""
            Else
                txtMantaghNameTo.Text = ""
            End If
            Reader.Read()
            If TxtName.Name = "txtmantaghFrom" Then
                txtMantaghNamFrom.Text = Reader(1)
            Else
                txtMantaghNameTo.Text = Reader(1)
            End If
        Catch : End Try
        Reader.Close()
    End Sub

    ''' <summary>
    ''' Like the Mantagh lookup, but against Moshtari, and without the M_Log = 1 condition that the
    ''' Moshtari boxes use.
    ''' </summary>
    Private Sub txtvizitor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvizitorTo.Leave, txtvizitorFrom.Leave
        Dim TxtName As Component_Library.PopupComboBox = CType(sender, Component_Library.PopupComboBox)
        If TxtName.Text = "" Then
            If TxtName.Name = "txtvizitorFrom" Then
                txtVizitorNameFrom.Text = ""
            Else
                txtVizitorNameTo.Text = ""
            End If
            Exit Sub
        End If
        Dim SqlCmnd As New SqlCommand("SELECT M_Code, M_Name FROM Moshtari WHERE M_Code = @Code", DBYear)
        SqlCmnd.Parameters.AddWithValue("@Code", SqlNumber(sender.Text))
        Dim Reader As SqlDataReader = SqlCmnd.ExecuteReader
        Try
            If TxtName.Name = "txtvizitorFrom" Then
                txtVizitorNameFrom.Text = ""
            Else
                txtVizitorNameTo.Text = ""
            End If
            Reader.Read()
            If TxtName.Name = "txtvizitorFrom" Then
                txtVizitorNameFrom.Text = Reader(1)
            Else
                txtVizitorNameTo.Text = Reader(1)
            End If
        Catch : End Try
        Reader.Close()
    End Sub

    Private Sub txtGrpMoshtari1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromGrp.Load

    End Sub

    ''' <summary>
    ''' Opens the prmAnbar dialog with cmbAnbar as its owner. Both PopupMenuAnbar_Closed and
    ''' PopupMenu_Closed receive its Closed event, but the latter has no case for cmbAnbar.
    ''' </summary>
    Private Sub cmbAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenuAnbar = New dlgAccMenuCode(dlgAccMenuCode.BankName.prmAnbar, "", 2, cmbAnbar)
    End Sub

    ''' <summary>
    ''' On a match, writes A_Name into txtAnbar and the stored A_Code back into cmbAnbar. On a miss,
    ''' ReadAnbar(1) throws and the Catch clears txtAnbar.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then txtAnbar.Text = "" : Exit Sub
        Dim SqlAnbar As New SqlCommand("Select A_Code, A_Name From Anbar Where A_Code = @Code", DBYear)
        SqlAnbar.Parameters.AddWithValue("@Code", SqlNumber(cmbAnbar.Text))
        Dim ReadAnbar As SqlDataReader = SqlAnbar.ExecuteReader
        Try
            ReadAnbar.Read()
            txtAnbar.Text = ReadAnbar(1)
            cmbAnbar.Text = ReadAnbar(0)
        Catch
            txtAnbar.Text = ""
        End Try
        ReadAnbar.Close()
    End Sub

    ''' <summary>
    ''' Copies the code and title only when a code was chosen. Dispose runs in every case.
    ''' </summary>
    Private Sub PopupMenuAnbar_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuAnbar.Closed
        If PopupMenuAnbar.returnCode <> "" Then cmbAnbar.Text = PopupMenuAnbar.returnCode : txtAnbar.Text = PopupMenuAnbar.returnTitle
        PopupMenuAnbar.Dispose()
    End Sub

    ''' <summary>
    ''' Index 0 means no document-kind filter, because OpenReport adds F_kind only when
    ''' SelectedIndex is greater than 0.
    ''' </summary>
    Private Sub rptfrmStrMantagh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbKindSanad.SelectedIndex = 0
    End Sub

    Private Sub txtMantaghto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMantaghto.Load

    End Sub

    Private Sub txtvizitorFrom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvizitorFrom.Load

    End Sub

    Private Sub txtToGrp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToGrp.Load

    End Sub

    Private Sub txtmantaghFrom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmantaghFrom.Load

    End Sub
End Class
