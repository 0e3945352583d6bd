' Loads customers joined to their GorohM groups, optionally limited to one region, into a dataset
' that backs the grid, then builds a tree with one root per group and that group's customers
' beneath it. The form load runs SetData before CreateTree because the tree's child nodes are read
' from the already filled dsMoshtari table. Double-clicking the grid or pressing Enter opens the
' selected record on the second tab in read-only mode.
Imports System.Drawing.Color

Imports System.Data.SqlClient
Imports Component_Library
Imports الماس


Partial Public Class strMoshtaris
    Inherits clsForm

#Region "Declarations"
    Private WithEvents Popupmantaghe As dlgAccMenuCode

    Private WithEvents PopupMenuK As dlgAccMenuAcc
    Private WithEvents PopupMenuM As dlgAccMenuAcc
    Private WithEvents PopupMenuT As dlgAccMenuAcc
    Private WithEvents PopupMenu As dlgAccMenuCode
    Private WithEvents PopupMenuGrp As dlgAccMenuCode
#End Region
#Region "Form Handling"
    Private Sub sysUserAccess_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        UseWaitCursor = True
        ' A region code of 0 makes the first SetData call use the region-filtered query; the box
        ' is then emptied and start reset, so the second call loads every customer.
        txtmantaghFrom.Text = 0
        SetData()
        txtmantaghFrom.Text = ""
        start = 0
        SetData()
        status = Type.Show

        cm = BindingContext(dvMoshtari)

        CreateTree()
        grdMoshtari.Tip = الماس.clsGeneralModule.Tip
        WindowState = FormWindowState.Maximized
        UseWaitCursor = False
    End Sub
    Public Sub CreateTree()
        Dim dParentBrand As DataRow
        Dim daParent As New SqlDataAdapter("Select * From GorohM", الماس.clsGeneralModule.DBYear)
        Dim dParent As New DataTable("GorohM")

        daParent.Fill(dParent)

        ' Each group row becomes a dark green root node tagged with its GM_Code, and PopulateTree
        ' attaches that group's customers.
        For Each dParentBrand In dParent.Rows
            ' Add top level Root
            Dim thisTreeNode As New TreeNode
            thisTreeNode.Tag = dParentBrand("GM_Code")
            thisTreeNode.Text = CStr(dParentBrand("GM_Name"))
            thisTreeNode.ForeColor = Drawing.Color.DarkGreen
            TreeView1.Nodes.Add(thisTreeNode)
            PopulateTree(CInt(dParentBrand("GM_Code")), thisTreeNode)
        Next

    End Sub

    Private Sub PopulateTree(ByVal inParentId As Integer, ByVal inTreeNode As TreeNode)
        Dim dBrand As DataRow
        Dim dr() As DataRow
        Dim i As Integer

        ' Reads the dataset table rather than the filtered view, so a group with code 3 gets a
        ' child for every loaded row whose M_Goroh is 3.
        dr = dsMoshtari.Tables(0).Select("M_Goroh = " & inParentId)

        For i = 0 To dr.Length - 1
            dBrand = dr(i)
            Dim thisTreeNode As New TreeNode(CStr(dBrand("M_Name")))
            thisTreeNode.Tag = dBrand("M_Code")
            inTreeNode.Nodes.Add(thisTreeNode)
        Next
    End Sub

    Private Sub SetData()
        ' Parameters are cleared on each call so repeated loads don't stack duplicate @CodeMantagh
        ' entries.
        adMoshtari.SelectCommand.Parameters.Clear()
        If txtmantaghFrom.Text <> "" Or start = 1 Then
            adMoshtari.SelectCommand.CommandText = "SELECT GorohM.GM_Name,Name_Mantagh, M_Code as M_Code, Moshtari.* FROM Moshtari INNER JOIN dbo.GorohM ON dbo.Moshtari.M_Goroh = dbo.GorohM.GM_Code INNER JOIN dbo.Mantagh ON dbo.Moshtari.M_CodeMantagh = dbo.Mantagh.Code_Mantagh" _
              & " where dbo.Mantagh.Code_Mantagh = @CodeMantagh"
            adMoshtari.SelectCommand.Parameters.AddWithValue("@CodeMantagh", txtmantaghFrom.Text)

        Else
            adMoshtari.SelectCommand.CommandText = "SELECT GorohM.GM_Name, M_Code as M_Code, Moshtari.* FROM Moshtari INNER JOIN GorohM ON Moshtari.M_Goroh = GorohM.GM_Code "
        End If
        ' Clearing first keeps a refill from appending to the previous rows.
        dsMoshtari.Clear()
        adMoshtari.Fill(dsMoshtari)

        dvMoshtari.Table = dsMoshtari.Tables(0)

        ' Both style mapping names must equal the table name, or the grid won't apply its column
        ' styles.
        DGrdTbSt.MappingName = dvMoshtari.Table.TableName
        grdMoshtari.TableStyles(0).MappingName = dsMoshtari.Tables(0).TableName

        Dim oB As String = txtNameGrp.Text
        ' With no group name entered, all rows show; otherwise only customers whose M_Goroh equals
        ' the code in cmbtp1GrpMoshtari remain.
        If oB = "" Then
            dvMoshtari.RowFilter = ""
        Else
            dvMoshtari.RowFilter = " M_Goroh = " & cmbtp1GrpMoshtari.Text
        End If
        dvMoshtari.Sort = "M_Code"

        chkInText.Checked = CBool(GetSetting(الماس.clsGeneralModule.ProgramRegEdit, "InTxT", "2", False))

        i = 0

    End Sub
#End Region

#Region "Use Sp"

    Private Sub grdUser_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdMoshtari.DoubleClick
        ' Ignored while a record is being added or edited, so the input in progress isn't
        ' replaced.
        If status = Type.New Or status = Type.Edit Then Exit Sub
        tabpage.SelectedIndex = 1
        SetInf()
        EnabledForm(False)
    End Sub

    Private Sub grdUser_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdMoshtari.KeyDown
        ' Enter reuses the double-click path, passing Nothing because that handler reads neither
        ' argument.
        If e.KeyCode = Keys.Enter Then grdUser_DoubleClick(Nothing, Nothing)
    End Sub


#End Region

End Class
