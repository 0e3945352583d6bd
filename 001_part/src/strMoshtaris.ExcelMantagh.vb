' Exports the rows of a DataView to an Excel worksheet, fills region names for region codes typed
' or picked in popup combo boxes, and refilters the list by group afterwards. Region lookups read
' the mantagh table over the shared DBYear connection. A picker dialog is created on DropDown, and
' its Closed handler copies returnCode and returnTitle into the form. Both the Closed and Leave
' paths end in setmantaghe, which calls SetData and then applies the group filter to dvMoshtari.
Imports System.Data.SqlClient
Imports System.IO.File
Imports DataGridTextBoxExample
Imports System.Data.OleDb

Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Imports Microsoft
Imports الماس
Partial Public Class strMoshtaris
    Inherits clsForm

    ''' <summary>
    ''' The 17 header titles always go to row 1, columns 1 to 17, whatever nStartRow and nStartCol
    ''' are. View row i goes to sheet row nStartRow+i, in columns nStartCol+1 to nStartCol+18. For
    ''' example, with nStartRow=2 and nStartCol=0 the first record fills row 2, columns 1 to 18.
    ''' Each value is written with ToString, so a DBNull cell becomes an empty string and numbers
    ''' land as text. An empty view writes only the headers.
    ''' </summary>
    Public Sub DataTableToExcelSheet(ByVal dv As DataView, ByVal objSheet As Microsoft.Office.Interop.Excel.Worksheet, ByVal nStartRow As Integer, ByVal nStartCol As Integer)
        objSheet.Cells(1, 1) = "گروه شخص"
        objSheet.Cells(1, 2) = "کد شخص"
        objSheet.Cells(1, 3) = "نام شخص"
        objSheet.Cells(1, 4) = "حد اعتبار"
        objSheet.Cells(1, 5) = "کد اقتصادی"
        objSheet.Cells(1, 6) = "کد ملی"
        objSheet.Cells(1, 7) = "کد حسابداری"
        objSheet.Cells(1, 8) = "منطقه"
        objSheet.Cells(1, 9) = "نوع قیمت"
        objSheet.Cells(1, 10) = "تلفن 1"
        objSheet.Cells(1, 11) = "تلفن 2"
        objSheet.Cells(1, 12) = "تلفن 3"
        objSheet.Cells(1, 13) = "  فکس "
        objSheet.Cells(1, 14) = "تلفن همراه"
        objSheet.Cells(1, 15) = "تلفن همراه"
        objSheet.Cells(1, 16) = "کد پستی"
        objSheet.Cells(1, 17) = "آدرس"


        ' nRow goes up once per record, so it always equals the loop index i.
        Dim nRow As Integer = 0
        Dim i As Integer
        For i = 0 To dv.Count - 1
            objSheet.Cells(nStartRow + nRow, nStartCol + 1) = dv.Item(i).Item("M_Goroh").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 2) = dv.Item(i).Item("M_Code").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 3) = dv.Item(i).Item("M_Name").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 4) = dv.Item(i).Item("M_Atbar").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 5) = dv.Item(i).Item("M_Economy").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 6) = dv.Item(i).Item("M_Meli").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 7) = dv.Item(i).Item("M_Acc").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 8) = dv.Item(i).Item("Name_Mantagh").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 9) = dv.Item(i).Item("M_Hmkar").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 10) = dv.Item(i).Item("M_Tel1").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 11) = dv.Item(i).Item("M_Tel2").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 12) = dv.Item(i).Item("M_Tel3").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 13) = dv.Item(i).Item("M_Tel4").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 14) = dv.Item(i).Item("M_Mobil").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 15) = dv.Item(i).Item("M_Mobile2").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 16) = dv.Item(i).Item("M_Post").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 17) = dv.Item(i).Item("M_Address").ToString()
            objSheet.Cells(nStartRow + nRow, nStartCol + 18) = dv.Item(i).Item("M_Sabt").ToString()
            nRow += 1
        Next
    End Sub

    ''' <summary>
    ''' Sets mantagh_click and creates the region picker dialog, with PopupComboBox1 as the control
    ''' it works on.
    ''' </summary>
    Private Sub PopupComboBox1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupComboBox1.DropDown


        mantagh_click = True
        Me.PopupMenuGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Mantagh, "", 4, PopupComboBox1)
    End Sub


    ''' <summary>
    ''' An empty code clears the shown region name, and anything else is looked up.
    ''' </summary>
    Private Sub PopupComboBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupComboBox1.Leave

        If PopupComboBox1.Text = "" Then
            Label48.Text = ""
        Else
            Set_mantagh()
        End If

    End Sub

    ''' <summary>
    ''' Val turns the combo text into a number, so non-numeric text searches for code 0. The second
    ''' column of the first matching row (Name_mantagh) goes into Label48. ExecuteReader sits
    ''' outside the Try, so errors from opening the reader are not caught here.
    ''' </summary>
    Private Sub Set_mantagh()
        Dim cmd As New SqlCommand("SELECT Code_mantagh, Name_mantagh FROM mantagh WHERE Code_mantagh = " & Val(PopupComboBox1.Text), DBYear)


        Dim dr As SqlDataReader = cmd.ExecuteReader

        Try
            ' The label is cleared before reading. When no row matches, dr.Item throws, the Catch
            ' closes the reader and the label stays blank.
            Label48.Text = ""
            dr.Read()
            Label48.Text = dr.Item(1)
            dr.Close()
        Catch
            dr.Close()

        End Try
    End Sub



    Private Sub grdMoshtari_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles grdMoshtari.Navigate

    End Sub

    Private Sub chAct_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chAct.CheckedChanged

    End Sub

    Private Sub PopupComboBox1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupComboBox1.Load

    End Sub

    Private Sub Checkmodir_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Checkmodir.CheckedChanged

    End Sub

    Private Sub chHsb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chHsb.CheckedChanged

    End Sub

    Private Sub Checkmodir_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Checkmodir.Enter

    End Sub

    Private Sub txtCodeT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeT.Load

    End Sub

    Private Sub txtEconomy_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEconomy.TextChanged

    End Sub

    Private Sub tpMoshtariList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tpMoshtariList.Click

    End Sub

    ''' <summary>
    ''' The picker is bound to whichever control raised the event, through sender.
    ''' </summary>
    Private Sub txtmantaghFrom_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmantaghFrom.DropDown


        Me.Popupmantaghe = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Mantagh, "", 4, sender)
    End Sub

    ''' <summary>
    ''' An empty returnTitle leaves both text boxes unchanged and skips the refilter. Otherwise the
    ''' code and title are copied, the dialog is disposed and the list is refiltered.
    ''' </summary>
    Private Sub Popupmantaghe_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Popupmantaghe.Closed

        If Not Popupmantaghe.returnTitle = "" Then

            txtmantaghFrom.Text = Popupmantaghe.returnCode
            txtMantaghNamFrom.Text = Popupmantaghe.returnTitle
            Popupmantaghe.Dispose()
            setmantaghe()
        End If

    End Sub

    ''' <summary>
    ''' This lookup is parameterized and takes the late-bound sender.Text. When no row matches, the
    ''' exception is swallowed and the name box stays empty. The reader is closed after the Try in
    ''' both cases.
    ''' </summary>
    Private Sub txtmantaghFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmantaghFrom.Leave

        If txtmantaghFrom.Text = "" Then
            txtMantaghNamFrom.Text = ""
        Else


            Dim cmd As New SqlCommand("SELECT Code_mantagh, Name_mantagh FROM mantagh WHERE Code_mantagh = @Code_mantagh", DBYear)
            cmd.Parameters.AddWithValue("@Code_mantagh", sender.Text)
            Dim dr As SqlDataReader = cmd.ExecuteReader

            Try
                txtMantaghNamFrom.Text = ""
                dr.Read()
                txtMantaghNamFrom.Text = dr.Item(1)

            Catch
            End Try
            dr.Close()
        End If
        ' This runs in both branches, so clearing the code also refreshes the list.
        setmantaghe()

    End Sub
    ''' <summary>
    ''' The filter is set after SetData, so it applies to whatever dvMoshtari holds once SetData
    ''' returns. The group text is inserted unquoted, so a group of 3 gives " M_Goroh = 3". When the
    ''' group box is empty, the current RowFilter is left as it is.
    ''' </summary>
    Private Sub setmantaghe()
        SetData()
        If cmbtp1GrpMoshtari.Text <> "" Then
            dvMoshtari.RowFilter = " M_Goroh = " & cmbtp1GrpMoshtari.Text
        End If
    End Sub


    Private Sub cmbtp1GrpMoshtari_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtp1GrpMoshtari.Load

    End Sub

    Private Sub txtmantaghFrom_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmantaghFrom.Load

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub txtTavalod_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTavalod.Load

    End Sub

    ''' <summary>
    ''' Values 0 to 2 for New, Edit and Show. The brackets let the keyword New serve as a member
    ''' name.
    ''' </summary>
    Public Enum Type As Integer
        [New] = 0
        Edit = 1
        Show = 2
    End Enum
End Class
