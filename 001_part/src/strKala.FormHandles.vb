' Loads goods (Kala rows joined to their group names) into dsKala and dvKala, shows them in a grid
' and in a tree of groups, and runs the new, edit and delete commands. Load calls SetData first
' because both the currency manager cm and the tree built by CreateTree read the data SetData
' fills. The status field (Show, New, Edit) decides which command buttons EnabledForm shows, so
' btnNew and btnEdit set it before enabling the form. Delete asks ExistsCode whether the item
' appears in five movement tables, and after deleting it reloads the data, the detail page and the
' tree. Settings in clsGeneralModule.KindVahed set the decimal places of the price, quantity and
' factor boxes.
Imports System.Data.SqlClient


Partial Public Class strKala
    Inherits clsForm


#Region "Form handles"

    ''' <summary>
    ''' SetData must run before BindingContext(dvKala) is read, so that cm tracks a view that
    ''' already has its table. It must also run before CreateTree, because PopulateTree reads
    ''' dsKala.Tables(0).
    ''' </summary>
    Private Sub frmKala_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UseWaitCursor = True
        grdKala.Tip = الماس.clsGeneralModule.Tip
        SetData()
        status = Type.Show
        DefineZarib()
        cm = Me.BindingContext(dvKala)

        ' When K_Float is 0 the eight boxes keep their designer masks. Any other value makes them
        ' money boxes with that many decimals: K_Float = 2 lets txtOmde accept 12.50.
        If الماس.clsGeneralModule.KindVahed.K_Float <> 0 Then
            Me.txtForoshH.MaskType = Component_Library.MaskTextBox.Type.MoneyNumeric
            Me.txtForoshM.MaskType = Component_Library.MaskTextBox.Type.MoneyNumeric
            Me.txtOmde.MaskType = Component_Library.MaskTextBox.Type.MoneyNumeric
            Me.txtForoshN.MaskType = Component_Library.MaskTextBox.Type.MoneyNumeric
            Me.txtForoshMd.MaskType = Component_Library.MaskTextBox.Type.MoneyNumeric
            Me.txtForoshMsrf.MaskType = Component_Library.MaskTextBox.Type.MoneyNumeric
            Me.txtMax.MaskType = Component_Library.MaskTextBox.Type.MoneyNumeric
            Me.txtMin.MaskType = Component_Library.MaskTextBox.Type.MoneyNumeric

            Me.txtForoshH.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
            Me.txtForoshM.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
            Me.txtOmde.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
            Me.txtForoshN.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
            Me.txtForoshMd.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
            Me.txtForoshMsrf.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
            Me.txtMax.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
            Me.txtMin.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
        End If

        CreateTree()
        Me.WindowState = FormWindowState.Maximized
        UseWaitCursor = False
    End Sub
    ''' <summary>
    ''' K_RGHM sets the decimals of the factor box, and MaxLength grows with it: 0 gives 5 digits
    ''' and no decimals, 1 gives 7 and one, 2 gives 8 and two, 3 gives 9 and three. Any other value
    ''' leaves txtZarib as it was before the call.
    ''' </summary>
    Private Sub DefineZarib()
        If الماس.clsGeneralModule.KindVahed.K_RGHM = 0 Then
            Me.txtZarib.MaxLength = 5
            Me.txtZarib.MaxFloatLength = 0
            Me.txtZarib.MaskType = Component_Library.MaskTextBox.Type.Numeric
        ElseIf الماس.clsGeneralModule.KindVahed.K_RGHM = 1 Then
            Me.txtZarib.MaxLength = 7
            Me.txtZarib.MaxFloatLength = 1
            Me.txtZarib.MaskType = Component_Library.MaskTextBox.Type.Numeric
        ElseIf الماس.clsGeneralModule.KindVahed.K_RGHM = 2 Then
            Me.txtZarib.MaxLength = 8
            Me.txtZarib.MaxFloatLength = 2
            Me.txtZarib.MaskType = Component_Library.MaskTextBox.Type.Numeric
        ElseIf الماس.clsGeneralModule.KindVahed.K_RGHM = 3 Then
            Me.txtZarib.MaxLength = 9
            Me.txtZarib.MaxFloatLength = 3
            Me.txtZarib.MaskType = Component_Library.MaskTextBox.Type.Numeric
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the whole list from the database. Because the query uses an INNER JOIN, an item
    ''' whose K_Goroh has no matching GorohK row is not loaded, so it also never reaches the grid or
    ''' the tree.
    ''' </summary>
    Private Sub SetData()
        Me.adKala.SelectCommand.CommandText = "SELECT GorohK.GK_Name, K_Code as K_Code,K_Goroh, " & _
                                              "K_NAme, K_Fani ,K_Fani2 ,K_ForoshM," & _
                                              "K_ForoshH,K_Vahed ,K_VahedKoli,K_Zarib, * " & _
                                              "FROM Kala INNER JOIN GorohK ON Kala.K_Goroh = GorohK.GK_Code "
        ' The dataset is cleared first so a reload replaces the rows from the previous fill
        ' instead of adding to them.
        Me.dsKala.Clear()

        Me.adKala.Fill(Me.dsKala)

        Me.dvKala.Table = Me.dsKala.Tables(0)
        ' K_Vahed = 2 selects the table style with second-unit columns. A DataGrid table style
        ' applies only when its MappingName equals the table name.
        ' DGrdTbst2 has a name of its own in the designer: Mono's grid takes a style named "" for
        ' the view before it has a table, and empties that style's columns when the table comes.
        If الماس.clsGeneralModule.KindVahed.K_Vahed = 2 Then
            Me.grdKala.SetColumnSize = 1
            Me.DGrdTbst2.MappingName = Me.dvKala.Table.TableName
        Else
            Me.grdKala.SetColumnSize = 0
            Me.DGrdTbSt.MappingName = Me.dvKala.Table.TableName
        End If

        ' An empty group title shows every loaded item. Otherwise the group code in cmbtp1GrpKala
        ' is appended unquoted, so code 12 gives the filter "K_Goroh = 12"; text that is not a
        ' number makes the assignment throw.
        Select Case txtNameGrp.Text
            Case ""
                Me.dvKala.RowFilter = ""
            Case Else
                Me.dvKala.RowFilter = " K_Goroh = " & cmbtp1GrpKala.Text
        End Select
        ' Restores three search options saved under section "InTxT" with keys "0", "1" and "2".
        ' Each call passes the control's current value as the default, so a missing key leaves the
        ' control unchanged.
        Me.chkInText.Checked = GetSetting(الماس.clsGeneralModule.ProgramRegEdit, "InTxT", "0", CStr(chkInText.Checked))
        Me.cmbSearch.SelectedIndex = GetSetting(الماس.clsGeneralModule.ProgramRegEdit, "InTxT", "1", CStr(cmbSearch.SelectedIndex))

        Me.chlFilter.Checked = GetSetting(الماس.clsGeneralModule.ProgramRegEdit, "InTxT", "2", CStr(chlFilter.Checked))
        i = 0
        SetAvarezMaliat()
    End Sub
#End Region


    ''' <summary>
    ''' Reads the levy and tax rates for the logged-in office and fiscal year from SysYear on the
    ''' DBBase connection. Both boxes are blanked first, so when no row exists the Read/Item failure
    ''' drops into the Catch and the boxes stay empty. If only the second Item fails, txtAvarez
    ''' keeps its value. The reader is closed on both paths.
    ''' </summary>
    Private Sub SetAvarezMaliat()
        Dim cmd1 As New SqlClient.SqlCommand("SELECT Y_Maliat, Y_Avarez FROM SysYear WHERE Y_Daftar = @Daftar and Y_Year = @Year", الماس.clsGeneralModule.DBBase)
        cmd1.Parameters.AddWithValue("@Daftar", الماس.clsGeneralModule.sysLogin.DaftarCode)
        cmd1.Parameters.AddWithValue("@Year", الماس.clsGeneralModule.sysLogin.YearMali)
        Dim dr1 As SqlClient.SqlDataReader = cmd1.ExecuteReader
        Try
            Me.txtAvarez.Text = ""
            Me.txtMaliat.Text = ""
            dr1.Read()
            Me.txtAvarez.Text = dr1.Item("Y_Avarez")
            Me.txtMaliat.Text = dr1.Item("Y_Maliat")
            dr1.Close()
        Catch
            dr1.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Builds one root node per GorohK row, tagged with the group code, and then adds its items
    ''' under it. Groups are read from DBYear, but the items come from dsKala, so the tree holds
    ''' only the items loaded by the last SetData.
    ''' </summary>
    Sub CreateTree()
        Dim adpGrph1 As New SqlClient.SqlDataAdapter("Select * From GorohK", الماس.clsGeneralModule.DBYear)
        Dim GrTable As New DataTable("GorohK")
        adpGrph1.Fill(GrTable)
        Me.TreeView1.Nodes.Clear()
        For Each Row As DataRow In GrTable.Rows
            Dim NewNode As New TreeNode
            NewNode.Tag = Row.Item("GK_Code")
            NewNode.Text = Row.Item("GK_Name")
            NewNode.ForeColor = Color.DarkGreen
            Me.TreeView1.Nodes.Add(NewNode)
            PopulateTree(Row.Item("GK_Code"), NewNode)
        Next
    End Sub
    ''' <summary>
    ''' The group code is inserted into the Select filter as a number. Each child node is tagged
    ''' with K_Code so a click on it can identify the item. Any exception is swallowed, so that
    ''' group simply keeps the children added before the error.
    ''' </summary>
    Private Sub PopulateTree(ByVal inParentId As Integer, ByVal inTreeNode As TreeNode)
        Try
            ' retrieve all goods of the group using its code (K_Goroh)
            Dim dataRows As DataRow() = Me.dsKala.Tables(0).[Select]("K_Goroh = " & inParentId)
            Dim dataRow As DataRow
            For Each dataRow In dataRows
                ' create new child node
                Dim newChildNode As TreeNode
                newChildNode = New TreeNode(CStr(dataRow("K_Name")))
                newChildNode.Tag = dataRow("K_Code")

                ' add child to its parent node
                inTreeNode.Nodes.Add(newChildNode)
            Next dataRow
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Requires add permission. Besides the fields ClearForm empties, the new record must also
    ''' reset the monthly forecast fields and the barcode, because ClearForm does not touch them.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        If Not الماس.clsGeneralModule.sysAccess.U_ADD Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ClearForm()
        ' A new item starts with no monthly forecasts and no barcode, not with those SetInf loaded for the item shown last.
        fMonth1 = 0 : fMonth2 = 0 : fMonth3 = 0 : fMonth4 = 0 : fMonth5 = 0 : fMonth6 = 0 : fMonth7 = 0 : fMonth8 = 0 : fMonth9 = 0 : fMonth10 = 0 : fMonth11 = 0 : fMonth12 = 0
        txtBarcode.Text = "" : BarCodeCtrl1.BarCode = ""
        status = Type.[New]
        ' Page 1 is the detail page; page 0 holds the grid.
        tabpage.SelectedIndex = 1
        EnabledForm(True)
        ' When a group is selected on the list page, its code is copied into cmbGrp and
        ' cmbGrp_Leave runs as if the user had left that box. Focus can then go straight to the
        ' item code.
        If txtNameGrp.Text <> "" Then
            cmbGrp.Text = Me.cmbtp1GrpKala.Text
            cmbGrp_Leave(Nothing, Nothing)
            Me.txtCode.Focus()
        Else
            Me.cmbGrp.Focus()
        End If
    End Sub
    ''' <summary>
    ''' If the detail page is empty or the grid page is showing, SetInf loads the current item
    ''' first. Code and group are then locked, because together they identify the row being updated.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If Not الماس.clsGeneralModule.sysAccess.U_Edit Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        status = Type.Edit
        If Me.txtCode.Text = "" Then SetInf()
        If TabPage.SelectedIndex = 0 Then
            TabPage.SelectedIndex = 1
            SetInf()
        End If
        EnabledForm(True)
        Me.txtCode.ReadOnly = True
        Me.cmbGrp.Enabled = False
        Me.txtName.Focus()
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim Id As Integer
        If Not الماس.clsGeneralModule.sysAccess.U_Del Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If

        ' On the grid page the code comes from the current grid row. On the detail page a code
        ' longer than three characters is taken as the full code; otherwise the group is prefixed,
        ' so group "12" and code "034" give 12034. The result is converted to Integer when stored
        ' in Id.
        If tabpage.SelectedIndex = 0 Then
            Id = dvKala.Item(Me.grdKala.CurrentCell.RowNumber).Item("K_Code")
        Else
            Id = IIf(Me.txtCode.Text.Length > 3, Me.txtCode.Text, Me.cmbGrp.Text & Me.txtCode.Text)
        End If

        If Class_Library.MessageBox.ShowMessage(الماس.clsMessages.Question_DelKala(Id), Class_Library.MessageBox.MessageDlgType.Question) = System.Windows.Forms.DialogResult.OK Then
            Try
                ' The row is deleted only when ExistsCode finds no movement. Any exception from
                ' the check or the delete shows the same "item has movement" message. Reload
                ' errors are caught separately, so a completed delete is never reported as
                ' refused.
                If Not ExistsCode(Id) Then
                    Dim cmd As New SqlClient.SqlCommand("Delete From KALA Where K_Code = @Code", الماس.clsGeneralModule.DBYear)
                    cmd.Parameters.AddWithValue("@Code", Id)
                    cmd.ExecuteNonQuery()
                    Try
                        SetData()
                        SetInf()
                        CreateTree()
                    Catch exReload As Exception
                        Class_Library.MessageBox.ShowMessage(exReload.Message, Class_Library.MessageBox.MessageDlgType.Information)
                    End Try
                Else
                    Class_Library.MessageBox.ShowMessage("!کالا دارای گردش می باشد، نمی توان آن را حذف نمود", Class_Library.MessageBox.MessageDlgType.Information)
                End If
            Catch ex As Exception
                Class_Library.MessageBox.ShowMessage("!کالا دارای گردش می باشد، نمی توان آن را حذف نمود", Class_Library.MessageBox.MessageDlgType.Information)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' True when the code appears in any of kalam, kalat, factor2, sefaresh2 or tashaboh. All five
    ''' queries always run. A failed query counts as not found.
    ''' </summary>
    Public Function ExistsCode(ByVal code As String) As Boolean
        Dim rslt As Boolean = False
        ' Each IIf can only turn rslt to True and never back to False, so a match in any one table
        ' decides the result.
        rslt = IIf(ExistsCodeIn("count(km_code)", "kalam", "km_code", code), True, rslt)
        rslt = IIf(ExistsCodeIn("count(t_kala)", "kalat", "t_kala", code), True, rslt)
        rslt = IIf(ExistsCodeIn("count(fk_kala)", "factor2", "fk_kala", code), True, rslt)
        rslt = IIf(ExistsCodeIn("count(s2_kala)", "sefaresh2", "s2_kala", code), True, rslt)
        rslt = IIf(ExistsCodeIn("count(k_code)", "tashaboh", "k_code", code), True, rslt)

        Return rslt
    End Function
    ''' <summary>
    ''' The table and column names are concatenated into the SQL; only the code is passed as a
    ''' parameter. The first column of the first row counts as found when Val of it is above 0. A
    ''' count returns one row, so a missing code gives 0 and False. A failed read returns False, and
    ''' so does a failure to build or run the command.
    ''' </summary>
    Private Function ExistsCodeIn(ByVal fild As String, ByVal table As String, ByVal column As String, ByVal code As String) As Boolean
        Dim Rslt As Boolean = False
        Try
            Dim cmd As New SqlClient.SqlCommand("select " & fild & " from " & table & " where " & column & " = @Code", الماس.clsGeneralModule.DBYear)
            cmd.Parameters.AddWithValue("@Code", code)
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            Try
                dr.Read()
                Rslt = IIf(Val(dr(0)) > 0, True, False)
                dr.Close()
            Catch ex As Exception
                Rslt = False
                dr.Close()
            End Try
            Return Rslt
        Catch ex As Exception
            Return Rslt
        End Try
    End Function
    ''' <summary>
    ''' Works like ExistsCodeIn, but the where text is used exactly as given with no parameters, so
    ''' the caller must supply a complete condition with its values already in it.
    ''' </summary>
    Public Function ExistsCode1(ByVal fild As String, ByVal table As String, ByVal where As String) As Boolean
        Dim Rslt As Boolean = False
        Try
            Dim cmd As New SqlClient.SqlCommand("select " & fild & " from " & table & " where " & where, الماس.clsGeneralModule.DBYear)
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            Try
                dr.Read()
                Rslt = IIf(Val(dr(0)) > 0, True, False)
                dr.Close()
            Catch ex As Exception
                Rslt = False
                dr.Close()
            End Try
            Return Rslt
        Catch ex As Exception
            Return Rslt
        End Try
    End Function
    ''' <summary>
    ''' Empties the detail fields for a new entry. The barcode, txtVazn and the rate boxes txtAvarez
    ''' and txtMaliat are left as they are.
    ''' </summary>
    Private Sub ClearForm()
        Me.txttp2TitleGrp.Text = ""
        Me.cmbGrp.Text = ""
        Me.txtCode.Text = ""
        Me.txtName.Text = ""
        Me.txtMali.Text = ""
        Me.txtDarsad.Text = ""
        Me.txtPorsant.Text = ""
        Me.txtArz.Text = ""
        Me.txtArzMab.Text = ""
        Me.cmbArz.Text = ""
        Me.txtSharh.Text = ""
        Me.txtFani.Text = ""
        Me.txtFani2.Text = ""
        Me.txtForoshM.Text = ""
        Me.txtForoshH.Text = ""
        Me.txtPorsant.Text = ""
        Me.txtOmde.Text = ""
        Me.txtPic.Image = Nothing
        Me.txtForoshN.Text = ""
        Me.txtForoshMd.Text = ""
        Me.txtForoshMsrf.Text = ""
        Me.txtMin.Text = ""
        Me.txtMax.Text = ""
        Me.cmbVahed2.Text = ""
        Me.txtZarib.Text = ""
        Me.txtNameL.Text = ""
        Me.cmbVahed.Text = ""
        Me.chkAvarez.Checked = False
        Me.chkMaliat.Checked = False
        Me.chAct.Checked = False
        Me.chkBarcode.Checked = False

        Me.cmbGrp.Focus()
        ' The picture group takes whatever enabled state the info group has at this moment.
        grpPic.Enabled = grpInf.Enabled
    End Sub
    ''' <summary>
    ''' Runs the checks in order and stops at the first failure, showing a message and focusing the
    ''' offending control; it returns True only when every check passes.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txttp2TitleGrp.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".كد گروه كالا را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Information)
            Me.cmbGrp.Focus()
            Return False
        ElseIf Me.txtCode.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".كد كالا را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtCode.Focus()
            Return False
        ElseIf Me.txtName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".عنوان كالا را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtName.Focus()
            Return False
        ElseIf Me.chkBarcode.Checked And Me.txtBarcode.Text.Length > 0 And Me.txtBarcode.Text.Length < 19 Then
            Class_Library.MessageBox.ShowMessage(".طول بارکد معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtBarcode.Focus()
            Return False
        ElseIf Me.chkBarcode.Checked AndAlso _
            Me.txtBarcode.Text <> "" AndAlso Me.txtBarcode.Text > 0 AndAlso _
             Me.txtBarcode.Text.Substring(الماس.clsGeneralModule.barcode.CodeStart, الماس.clsGeneralModule.barcode.CodeLen) <> Class_Library.Functions.SetCode(IIf(Me.txtCode.Text.Length > 3, Me.txtCode.Text, Me.cmbGrp.Text & Me.txtCode.Text), 6) Then
            Class_Library.MessageBox.ShowMessage(".کدکالای بارکد معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtBarcode.Focus()
            Return False
        ElseIf Me.cmbVahed.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".عنوان واحد را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Information)
            Me.cmbVahed.Focus()
            Return False
        ElseIf Me.txtForoshM.ValueOfMoney <> 0 Then
            ' A minimum or maximum of 0 means "not set". With both set, minimum 50 and maximum 40
            ' is rejected. Values are rounded by CInt before comparing.
            If (CInt(Me.txtMin.ValueOfMoney) <> 0 And CInt(Me.txtMax.ValueOfMoney) <> 0) And CInt(Me.txtMin.ValueOfMoney) > CInt(Me.txtMax.ValueOfMoney) Then
                Class_Library.MessageBox.ShowMessage(".حداكثر مقدار باید از حداقل مقدار بیشتر باشد", Class_Library.MessageBox.MessageDlgType.Information)
                Me.txtMax.Focus()
                Return False
            ElseIf (CInt(Me.txtMin.ValueOfMoney) <> 0 And CInt(Me.txtMin.ValueOfMoney) > CInt(Me.txtForoshM.ValueOfMoney)) Or _
                    (CInt(Me.txtMax.ValueOfMoney) And CInt(Me.txtMax.ValueOfMoney) < CInt(Me.txtForoshM.ValueOfMoney)) Then
                Class_Library.MessageBox.ShowMessage(".بازه حداقل و حداکثر می بایست در رنج قیمتها قرار داشته باشد", Class_Library.MessageBox.MessageDlgType.Information)
                Me.txtForoshM.Focus()
                Return False
            End If


            Return True
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Text boxes are toggled through ReadOnly and the other controls through Enabled, so read-only
    ''' text can still be selected and copied in Show mode.
    ''' </summary>
    Private Sub EnabledForm(ByVal b As Boolean)
        Me.cmbGrp.Enabled = b
        Me.btnOpenPic.Enabled = b
        Me.btnDelPic.Enabled = b
        Me.txtPic.Enabled = b
        Me.txtOmde.ReadOnly = Not b
        Me.txtCode.ReadOnly = Not b
        Me.txtName.ReadOnly = Not b
        Me.cmbVahed.Enabled = b
        Me.cmbVahed2.Enabled = b
        Me.txtZarib.ReadOnly = Not b
        Me.txtForoshM.ReadOnly = Not b
        Me.txtForoshH.ReadOnly = Not b
        Me.txtForoshN.ReadOnly = Not b
        Me.txtForoshMd.ReadOnly = Not b
        Me.txtForoshMsrf.ReadOnly = Not b
        Me.cmbArz.Enabled = b
        Me.txtArzMab.ReadOnly = Not b
        Me.txtSharh.ReadOnly = Not b
        Me.txtNameL.ReadOnly = Not b
        Me.txtFani.ReadOnly = Not b
        Me.txtFani2.ReadOnly = Not b
        Me.chAct.Enabled = b
        Me.txtMin.ReadOnly = Not b
        Me.txtMax.ReadOnly = Not b

        Me.txtBarcode.Enabled = b
        Me.chkBarcode.Enabled = b

        Me.txtVazn.Enabled = b
        Me.txtDarsad.Enabled = b
        Me.txtPorsant.Enabled = b

        Me.chkAvarez.Enabled = b
        Me.txtAvarez.Enabled = b
        Me.chkMaliat.Enabled = b
        Me.txtMaliat.Enabled = b

        Me.txtMali.Enabled = b

        ' The two checkbox handlers are re-run after the blanket enable, so the rate boxes end up
        ' in whatever state those handlers give them for the current checkbox values.
        Me.chkAvarez_CheckedChanged(Nothing, Nothing)
        Me.chkMaliat_CheckedChanged(Nothing, Nothing)

        ' Show mode offers New, Edit and Delete; New and Edit modes offer only OK and Cancel. Any
        ' other status leaves the buttons as they were.
        If status = Type.Show Then
            Me.btnOK.Visible = False
            Me.btnCancel.Visible = False
            Me.btnNew.Visible = True
            Me.btnEdit.Visible = True
            Me.btnDelete.Visible = True
        ElseIf status = Type.[New] Or status = Type.Edit Then
            Me.btnOK.Visible = True
            Me.btnCancel.Visible = True
            Me.btnNew.Visible = False
            Me.btnEdit.Visible = False
            Me.btnDelete.Visible = False
        End If
    End Sub

End Class
