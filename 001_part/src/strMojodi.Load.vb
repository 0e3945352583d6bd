' Lists stock rows from Kala joined to KalaM in grdMojodi, narrowed by the Anbar and item-group
' boxes, and fills a detail panel from the selected row. On load, SetData fills dsMojodi and binds
' dvMojodi with its table style and row filter, then SetNumArzesh shows the row count and total
' value for the same choices. DefineZarib sets the decimal places the quantity boxes accept from
' KindVahed.K_RGHM. CheckForAnbarCount pre-fills the Anbar boxes when only one active Anbar
' exists. SetInf copies the grid's current row into the detail boxes.
Imports الماس
Imports Component_Library
Imports Class_Library

Partial Public Class strMojodi
    Inherits clsForm

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the class handle these menus' events with Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents PopupMenuArz As dlgAccMenuCode
    Private WithEvents PopupMenutp2Anbar As dlgAccMenuCode
    Private WithEvents PopupMenu As dlgAccMenuCode
    Private WithEvents PopupMenuKala As dlgStrMenuKala
    Private WithEvents PopupMenuGrp As dlgAccMenuCode
    Private WithEvents PopupMenutp2Grp As dlgAccMenuCode

#Region " Form Code "

    ''' <summary>
    ''' Fills the code and name boxes on both tabs only when exactly one row comes back. With zero
    ''' or several rows, or any exception, the boxes stay as they were.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        'find if there is only one anbar, default it.
        Dim sqlAdapter As New SqlClient.SqlDataAdapter("SELECT A_Code, A_Name " & _
                    "FROM Anbar WHERE A_Flag = 1 ", الماس.clsGeneralModule.DBYear)
        Dim ds As New DataSet
        Try

            sqlAdapter.Fill(ds)
            If ds.Tables(0).Rows.Count = 1 Then

                Me.cmbtp1Anbar.Text = ds.Tables(0).Rows(0).Item(0)
                Me.cmbtp2Anbar.Text = ds.Tables(0).Rows(0).Item(0)
                Me.txttp1NameAnbar.Text = ds.Tables(0).Rows(0).Item(1)
                Me.txttp2NameAnbar.Text = ds.Tables(0).Rows(0).Item(1)

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Typing while txtSearch is unfocused still edits it. Chr(8) is backspace, so "ab" becomes
    ''' "a", and an empty box is left alone. Any other key is appended.
    ''' </summary>
    Private Sub strMojodi_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If txtSearch.Focused Then Exit Sub
        If e.KeyChar = Chr(8) Then
            If txtSearch.Text.Length > 0 Then _
            txtSearch.Text = txtSearch.Text.Substring(0, txtSearch.Text.Length - 1)
        Else
            txtSearch.Text &= e.KeyChar
        End If
        i = 0
    End Sub

    ''' <summary>
    ''' SetData runs before CheckForAnbarCount, so the first fill uses whatever Anbar text the boxes
    ''' already hold. A default Anbar filled in afterwards narrows the grid only when SetData runs
    ''' again. cm is read last, once dvMojodi has its table.
    ''' </summary>
    Private Sub frmMojodi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WindowState = FormWindowState.Maximized
        SetData()
        If الماس.clsGeneralModule.KindVahed.K_Float <> 0 Then
            txtArzesh.MaskType = MaskTextBox.Type.Numeric
            txtArzesh.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
        End If
        grdMojodi.Tip = الماس.clsGeneralModule.Tip
        status = Type.Show
        DefineZarib()
        CheckForAnbarCount()
        cm = CType(BindingContext(dvMojodi), CurrencyManager)

    End Sub


    ''' <summary>
    ''' K_RGHM picks the precision of the quantity boxes. 0 allows digits only, up to 10 characters.
    ''' 1 and 2 allow that many decimals, up to 12 and 13 characters. Any other value allows 3
    ''' decimals, up to 14. txtArzArzesh gets only the decimal count.
    ''' </summary>
    Private Sub DefineZarib()
        If الماس.clsGeneralModule.KindVahed.K_RGHM = 0 Then
            txtMojKoli.MaxLength = 10
            txtMojKoli.MaxFloatLength = 0
            txtMojKoli.MaskType = MaskTextBox.Type.Digit

            txtMoj.MaxLength = 10
            txtMoj.MaxFloatLength = 0
            txtMoj.MaskType = MaskTextBox.Type.Digit
            txtArzArzesh.MaxFloatLength = 0
            txtArzArzesh.MaskType = MaskTextBox.Type.Numeric

        ElseIf الماس.clsGeneralModule.KindVahed.K_RGHM = 1 Then
            txtMojKoli.MaxLength = 12
            txtMojKoli.MaxFloatLength = 1
            txtMojKoli.MaskType = MaskTextBox.Type.Money

            txtMoj.MaxLength = 12
            txtMoj.MaxFloatLength = 1
            txtMoj.MaskType = MaskTextBox.Type.Money
            txtArzArzesh.MaxFloatLength = 1
            txtArzArzesh.MaskType = MaskTextBox.Type.Numeric

        ElseIf الماس.clsGeneralModule.KindVahed.K_RGHM = 2 Then
            txtMojKoli.MaxLength = 13
            txtMojKoli.MaxFloatLength = 2
            txtMojKoli.MaskType = MaskTextBox.Type.Money

            txtMoj.MaxLength = 13
            txtMoj.MaxFloatLength = 2
            txtMoj.MaskType = MaskTextBox.Type.Money

            txtArzArzesh.MaxFloatLength = 2
            txtArzArzesh.MaskType = MaskTextBox.Type.Numeric

        Else
            txtMojKoli.MaxLength = 14
            txtMojKoli.MaxFloatLength = 3
            txtMojKoli.MaskType = MaskTextBox.Type.Money

            txtMoj.MaxLength = 14
            txtMoj.MaxFloatLength = 3
            txtMoj.MaskType = MaskTextBox.Type.Money
            txtArzArzesh.MaxFloatLength = 3
            txtArzArzesh.MaskType = MaskTextBox.Type.Numeric

        End If
    End Sub

    Private Sub SetData()
        adMojodi.SelectCommand.CommandText = "SELECT *,(KalaM.KM_Code) as KM_Code, Kala.K_Name, Kala.K_VahedKoli, KalaM.KM_MojKol, KalaM.KM_Moj, KalaM.KM_Arzesh ,  KalaM.KM_Sefaresh  , Kala.K_Goroh, K_Code As KCode  FROM Kala INNER JOIN KalaM ON Kala.K_Code = KalaM.KM_Code "

        If الماس.clsGeneralModule.KindVahed.K_Vahed = 2 Then
            grdMojodi.SetColumnSize = 1
            pnlVahed2.Visible = True
        Else
            grdMojodi.SetColumnSize = 0
            pnlVahed2.Visible = False
        End If
        ' Clearing before Fill keeps a repeated call from adding the same rows a second time.
        Me.dsMojodi.Clear()
        Me.adMojodi.Fill(Me.dsMojodi)

        ' A grid table style applies only when its MappingName equals the bound table's name.
        ' K_Vahed = 2 picks the style with the second unit.
        ' DGrdTbst2 has a name of its own in the designer: Mono's grid takes a style named "" for
        ' the view before it has a table, and empties that style's columns when the table comes.
        dvMojodi.Table = dsMojodi.Tables(0)
        Try

            If الماس.clsGeneralModule.KindVahed.K_Vahed = 2 Then
                DGrdTbst2.MappingName = dvMojodi.Table.TableName
            Else
                DGrdTbSt.MappingName = dvMojodi.Table.TableName
            End If
        Catch
        End Try
        ' The choice of filter depends on the name boxes, but the values come from the combo text.
        ' For example, group 12 and Anbar 3 give " K_Goroh = 12 and Km_Anbar = 3".
        If txttp1NameGrp.Text = "" Then
            If txttp1NameAnbar.Text = "" Then
                dvMojodi.RowFilter = ""
            Else
                dvMojodi.RowFilter = " Km_Anbar = " & cmbtp1Anbar.Text
            End If
        Else
            If txttp1NameAnbar.Text = "" Then
                dvMojodi.RowFilter = " K_Goroh = " & cmbtp1GrpKala.Text
            Else
                dvMojodi.RowFilter = " K_Goroh = " & cmbtp1GrpKala.Text & " and Km_Anbar = " & cmbtp1Anbar.Text
            End If

        End If

        SetNumArzesh()
    End Sub

    ''' <summary>
    ''' Counts matching rows and sums KM_Moj * KM_Arzesh, with a null sum returned as 0. The filter
    ''' here depends on the combo text, unlike SetData, which checks the name boxes.
    ''' </summary>
    Private Sub SetNumArzesh()
        Dim cmdNumArzesh As SqlClient.SqlCommand
        Dim rdrNumArzesh As SqlClient.SqlDataReader
        'گرفتن فيلدهاي لازمه
        Dim s As String
        s = " WHERE "
        s = s + IIf(cmbtp1Anbar.Text <> "", " KM_Anbar = @Anbar and", "")
        s = s + IIf(cmbtp1GrpKala.Text <> "", " K_Goroh = @Goroh", "")

        cmdNumArzesh = New SqlClient.SqlCommand("Select Count(*), case  when sum(KM_Moj * KM_Arzesh) is null then 0 else sum(KM_Moj * KM_Arzesh) end  From KalaM INNER Join Kala On K_Code = KM_Code ", الماس.clsGeneralModule.DBYear)

        ' With only Anbar set, the clause ends in " and", and those four characters are cut off.
        ' With both set, it becomes "KM_Anbar = @Anbar and K_Goroh = @Goroh". A parameter is added
        ' only for a placeholder that is in the text.
        If s <> " WHERE " Then
            If s.Substring(Len(s) - 4, 4) = " and" Then s = s.Substring(0, Len(s) - 4)
            cmdNumArzesh.CommandText += s
            If cmbtp1Anbar.Text <> "" Then cmdNumArzesh.Parameters.AddWithValue("@Anbar", cmbtp1Anbar.Text)
            If cmbtp1GrpKala.Text <> "" Then cmdNumArzesh.Parameters.AddWithValue("@Goroh", cmbtp1GrpKala.Text)
        End If

        ' The query returns one row, so a single Read is enough.
        rdrNumArzesh = cmdNumArzesh.ExecuteReader
        rdrNumArzesh.Read()
        Try
            lblNum.Text = rdrNumArzesh.Item(0)
            ' The total is rounded to K_Float places before formatting; with K_Float = 2, 1234.567
            ' becomes 1234.57. A failure here is swallowed, and the labels keep their old values.
            lblArzesh.Text = Functions.Float2Money(Math.Round(rdrNumArzesh.Item(1), الماس.clsGeneralModule.KindVahed.K_Float))
        Catch ex As Exception
        End Try


        rdrNumArzesh.Close()
    End Sub

    Private Sub SetInf()
        If dvMojodi.Count = 0 Then
            ClearForm()
        Else
            ' The row is read from dvMojodi by the grid's row number, so it follows the view's
            ' filter and order.
            With dvMojodi.Item((Me.grdMojodi.CurrentCell).RowNumber)
                Me.cmbtp2Anbar.Text = .Item("Km_Anbar").ToString

                Me.txtCode.Text = .Item("Km_Code").ToString
                ' Empty fields become 0 before formatting. Quantities and values go through
                ' Float2Money, and order, min and max amounts go through Int2Money.
                Me.txtArzesh.Text = Functions.Float2Money(IIf(.Item("KM_Arzesh").ToString = "", 0, .Item("KM_Arzesh").ToString))
                Me.txtMojKoli.Text = Functions.Float2Money(IIf(.Item("Km_MojKol").ToString = "", 0, .Item("KM_MojKol").ToString))
                Me.txtMoj.Text = Functions.Float2Money(IIf(.Item("KM_moj").ToString = "", 0, .Item("KM_Moj").ToString))
                Me.txtSefaresh.Text = Functions.Int2Money(IIf(.Item("KM_sefaresh").ToString = "", 0, .Item("KM_Sefaresh").ToString))
                Me.txtMin.Text = Functions.Int2Money(IIf(.Item("KM_MinMoj").ToString = "", 0, .Item("KM_MinMoj").ToString))
                Me.txtAdress.Text = .Item("KM_Radif").ToString
                Me.txtMax.Text = Functions.Int2Money(IIf(.Item("KM_MaxMoj").ToString = "", 0, .Item("KM_MaxMoj").ToString))
                Me.txtArzArzesh.Text = Functions.Float2Money(IIf(.Item("KM_ArzArzesh").ToString = "", 0, .Item("KM_ArzArzesh").ToString))
            End With
            ' The Leave handlers are called directly, with Nothing as arguments, so they act on
            ' the codes just loaded.
            Me.cmbtp2Anbar_Leave(Nothing, Nothing)
            Me.txtcode_Leave(Nothing, Nothing)
        End If
    End Sub


#End Region

End Class
