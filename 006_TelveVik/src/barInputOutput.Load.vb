' Sets up and fills a record form built on two in-memory tables: dtInput, kept to one goods row
' joined from Kala, and dtOutput, one row per customer joined from Moshtari. The constructor fixes
' the mode in status. On Load, SetData creates the columns and binds both grids, then NewBar
' starts a blank record or ShowBar1 reads a stored one from bar1 and Bar2 over the DBYear
' connection. NewBar ends with EnabledForm, which shows, hides and locks controls by status and
' reads dtInput's first row, so both must be set first. Loading a record ends by calling the
' form's leave, calculation and row-change handlers directly to refresh derived labels and totals.
Imports System.Data.SqlClient
Imports الماس

Partial Public Class barInputOutput
    Inherits clsForm

    ''' <summary>
    ''' Mode of the form: picks NewBar or ShowBar1 on Load, the control layout in EnabledForm and
    ''' the title set after a record is read; NewBar forces it back to New.
    ''' </summary>
    Private status As Type = Type.New
    Private ednw As Boolean = False
    Private swDelRow As Boolean = False
    Private codeK As String = ""
    ''' <summary>
    ''' Both codes are reset to empty each time NewBar starts a record.
    ''' </summary>
    Private codeM As String = ""

    ''' <summary>
    ''' The table names given here are the ones the grids' table styles are mapped to in SetData.
    ''' </summary>
    Private dtInput As New DataTable("tblInput")
    Private dtOutput As New DataTable("tblOutput")
    Private dvInput As New DataView
    Private dvOutput As New DataView

    ''' <summary>
    ''' The mode is stored before InitializeComponent, so it is already set when the Load handler
    ''' reads it.
    ''' </summary>
    Public Sub New(ByVal _type As Type)
        MyBase.New()

        status = _type

        'InitializeComponent() is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Must run only once per form: calling it again would add columns whose names already exist,
    ''' and DataTable rejects duplicate column names.
    ''' </summary>
    Private Sub SetData()
        dtInput.Columns.Add("Kala")
        dtInput.Columns.Add("KalaName")
        dtInput.Columns.Add("Num")
        dtInput.Columns.Add("Num2")
        dtInput.Columns.Add("NumKoli")
        dtInput.Columns.Add("Vahed")
        dtInput.Columns.Add("Mab")
        dtInput.Columns.Add("Sum")

        dvInput.Table = dtInput
        ' With AllowNew and AllowDelete off, the grid cannot add or remove rows itself; rows
        ' change only through code.
        dvInput.AllowDelete = False
        dvInput.AllowNew = False
        grdInput.DataSource = dvInput
        ' A DataGrid table style applies only when its MappingName equals the bound table's name,
        ' here "tblInput".
        grdInput.TableStyles(0).MappingName = dvInput.Table.TableName

        dtOutput.Columns.Add("Radif")
        dtOutput.Columns.Add("Moshtari")
        dtOutput.Columns.Add("MName")
        dtOutput.Columns.Add("MAcc")
        dtOutput.Columns.Add("NumKoli")
        dtOutput.Columns.Add("Vahed")
        dtOutput.Columns.Add("Num")
        dtOutput.Columns.Add("Num2")
        dtOutput.Columns.Add("Mab")
        dtOutput.Columns.Add("Sum")
        dtOutput.Columns.Add("Discount")
        dtOutput.Columns.Add("DateF")
        dtOutput.Columns.Add("DP")
        dtOutput.Columns.Add("Shrh")


        dvOutput.Table = dtOutput
        dvOutput.AllowDelete = False
        dvOutput.AllowNew = False
        grdOutput.DataSource = dvOutput
        grdOutput.TableStyles(0).MappingName = dvOutput.Table.TableName

        ' Both commands run on DBYear, the same connection the reads in this file use.
        Me.cmdExportSanad.Connection = DBYear
        Me.cmdDelBar.Connection = DBYear
    End Sub

    Private Sub barInputOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UseWaitCursor = True

        SetData()
        ' New mode starts a blank record; any other mode loads the record whose number is in B_NO.
        If status = Type.New Then
            NewBar()
        Else
            ShowBar1(B_NO)
        End If

        grdInput.Tip = Tip
        grdOutput.Tip = Tip

        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UseWaitCursor = False
    End Sub

    ''' <summary>
    ''' Applies the layout for the current status. In Show mode it reads dtInput.Rows(0), so the
    ''' input table must already hold a row.
    ''' </summary>
    Private Sub EnabledForm()

        Select Case status
            Case Type.Show
                btnDelete.Visible = True
                btnEdit.Visible = True
                btnSave.Visible = False
                btnNew.Visible = True
                btnRowDel.Visible = False
                btnRowNew.Visible = False

                txtNo.Enabled = False
                txtDate.Enabled = False
                grpInput.Enabled = False

                grdInput.ReadOnly = True
                grdOutput.ReadOnly = True
                txtShrh2.ReadOnly = True

                txtBar.Enabled = False
                txtBarGry.Enabled = False
                txtHazine.Enabled = False
                txtKsrBar.Enabled = False
                txtEzfBar.Enabled = False
                txtKomiceon.Enabled = False
                txtZNumKoli.Enabled = False
                txtZNum.Enabled = False
                txtZNum2.Enabled = False

                ' Once a sanad number is present, neither sanad button is offered. Otherwise the
                ' input row's Mab decides which one shows: "" or "0" shows btnSanadSafi, any other
                ' text shows btnSanad.
                If txtSanad.Text <> "" Then
                    btnSanad.Visible = False
                    btnSanadSafi.Visible = False
                Else
                    If dtInput.Rows(0).Item("Mab").ToString <> "" AndAlso dtInput.Rows(0).Item("Mab").ToString <> "0" Then
                        btnSanad.Visible = True
                        btnSanadSafi.Visible = False
                    Else
                        btnSanad.Visible = False
                        btnSanadSafi.Visible = True
                    End If
                End If

            ' New and Edit share one layout. Everything is editable, and both sanad buttons are
            ' hidden while the record is open for change.
            Case Type.Edit, Type.New
                btnDelete.Visible = False
                btnEdit.Visible = False
                btnSave.Visible = True
                btnNew.Visible = False
                btnRowDel.Visible = True
                btnRowNew.Visible = True

                txtNo.Enabled = True
                txtDate.Enabled = True
                grpInput.Enabled = True

                grdInput.ReadOnly = False
                grdOutput.ReadOnly = False
                txtShrh2.ReadOnly = False

                txtBar.Enabled = True
                txtBarGry.Enabled = True
                txtHazine.Enabled = True
                txtKsrBar.Enabled = True
                txtEzfBar.Enabled = True
                txtKomiceon.Enabled = True
                txtZNumKoli.Enabled = True
                txtZNum.Enabled = True
                txtZNum2.Enabled = True

                btnSanad.Visible = False
                btnSanadSafi.Visible = False

        End Select

        EnableHazine()

    End Sub

    ''' <summary>
    ''' Resets the form to an empty record in New mode. The statements run in an order the rest of
    ''' the code depends on.
    ''' </summary>
    Private Sub NewBar()

        ' Clearing and adding one blank row keeps dtInput at exactly one row, which EnabledForm
        ' and ShowBar reach as Rows(0).
        dtInput.Clear()
        Dim dr As DataRow = dtInput.NewRow
        dtInput.Rows.Add(dr)

        Me.Text = "تعریف بار جدید"
        ' Set before EnabledForm runs below, so the editable layout is applied even when coming
        ' from Show mode.
        status = Type.New

        ' The proposed number comes from Max over B_No of Bar1. The Tag keeps that value apart
        ' from whatever the user later types.
        txtNo.Text = Max("B_No", "Bar1", DBYear)
        txtNo.Tag = txtNo.Text
        ' Takes the first ten characters of sysInfo.today; Substring throws if that string is
        ' shorter than ten.
        txtDate.Text = sysInfo.today.Substring(0, 10)
        txtDateB.Text = sysInfo.today.Substring(0, 10)
        txtAnbar.Text = ""
        txtAnbarName.Text = ""
        txtPrsn.Text = ""
        txtPrsnName.Text = ""
        txtMashin.Text = ""
        txtNameN.Text = ""
        txtBarnameh.Text = ""
        txtSanad.Text = ""
        txtVznZrf.Text = ""
        txtShrh.Text = ""

        lblMab.Text = "0"

        lblSumNumKoli.Text = ""
        txtSumZ.Text = ""
        lblSumNum.Text = ""
        lblSumNum2.Text = ""

        txtBar.Text = ""
        txtBarGry.Text = ""
        txtHazine.Text = ""
        txtKsrBar.Text = ""
        txtEzfBar.Text = ""
        lblSumMab.Text = ""

        txtKomiceon.Text = ""
        ' The Tag carries the B_DrsdPorsant value for a stored record; a new record starts it at
        ' "0".
        txtKomiceon.Tag = "0"
        lblSafi.Text = ""

        txtZNumKoli.Text = ""
        txtZVahed.Text = ""
        txtZNum.Text = ""
        txtZNum2.Text = ""

        codeK = ""
        codeM = ""

        dtOutput.Clear()
        txtShrh2.Text = ""
        ' Reuses the row-add click handler with Nothing for sender and event args, so that handler
        ' must not rely on either.
        btnRowNew_Click(Nothing, Nothing)

        EnabledForm()

        TabControl1.SelectedIndex = 0
        txtNo.Focus()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' In Edit and New modes the button is hidden, so this exits and a new record cannot be
        ' started over one being edited.
        If Not btnNew.Enabled Or Not btnNew.Visible Then Exit Sub

        If Not sysAccess.U_ADD Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", Class_Library.MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If

        NewBar()
    End Sub

    ''' <summary>
    ''' Loads a stored record by number into the controls and both tables. It appends a new input
    ''' row without clearing dtInput, so it expects the table to be empty, as it is straight after
    ''' SetData on Load.
    ''' </summary>
    Private Sub ShowBar1(ByVal no As Integer)
        Dim dr As DataRow
        Dim dr1 As DataRow = dtInput.NewRow()
        ' no is an Integer, so only its digits are joined into the SQL text.
        Dim cmd As New SqlCommand("Select * From bar1 Join Kala on B_Kala = K_Code Where B_No = " & no, DBYear)
        Dim DataR As SqlDataReader = cmd.ExecuteReader
        Try
            ' A missing number shows a warning and exits. The Finally block still runs, but none
            ' of the refresh calls at the end do.
            If Not DataR.Read Then
                Class_Library.MessageBox.ShowMessage(".این بارنامه وجود ندارد", Class_Library.MessageBox.MessageDlgType.Warning)
                DataR.Close()
                Exit Sub
            End If

            txtNo.Text = DataR.Item("B_No")
            txtNo.Tag = txtNo.Text
            txtDate.Text = DataR.Item("B_Date").ToString & ""
            txtAnbar.Text = DataR.Item("B_Anbar")
            txtPrsn.Text = DataR.Item("B_Prsn")
            txtMashin.Text = DataR.Item("B_Mashin").ToString & ""
            txtNameN.Text = DataR.Item("B_NameN").ToString & ""
            txtBarnameh.Text = DataR.Item("B_Barnameh").ToString & ""
            txtDateB.Text = DataR.Item("B_DateB").ToString & ""
            txtSanad.Text = DataR.Item("B_Sanad").ToString & ""
            txtVznZrf.Text = DataR.Item("B_VznZrf").ToString & ""

            ' On an empty dtInput this added row becomes Rows(0), the row EnabledForm and ShowBar
            ' read.
            dr = dtInput.NewRow()
            dtInput.Rows.Add(dr)
            grdOutput.Focus()
            dr("Kala") = DataR.Item("B_Kala").ToString & ""
            dr("KalaName") = DataR.Item("K_Name").ToString & ""
            dr("Vahed") = DataR.Item("K_Vahed").ToString & ""
            dr("NumKoli") = DataR.Item("B_NumKoli").ToString & ""
            dr("Num") = DataR.Item("B_Num").ToString & ""
            dr("Num2") = DataR.Item("B_Num2").ToString & ""
            dr("Mab") = Class_Library.Functions.Int2Money(DataR.Item("B_Mab").ToString & "")
            lblMab.Text = Class_Library.Functions.Int2Money(DataR.Item("B_Mab2").ToString & "")
            txtShrh.Text = DataR.Item("B_Sharh").ToString & ""

            txtBar.Text = DataR.Item("B_Bar").ToString & ""
            txtBarGry.Text = DataR.Item("B_BarGry").ToString & ""
            txtHazine.Text = DataR.Item("B_Hazine").ToString & ""
            txtKsrBar.Text = DataR.Item("B_KsrBar").ToString & ""
            txtEzfBar.Text = DataR.Item("B_EzfBar").ToString & ""
            txtZNumKoli.Text = DataR.Item("B_ZNumKoli").ToString & ""
            ' The unit comes from the goods row just filled, not from bar1, and is reused below
            ' for every customer row.
            txtZVahed.Text = dr("Vahed").ToString
            txtZNum.Text = DataR.Item("B_ZNum").ToString & ""
            txtZNum2.Text = DataR.Item("B_ZNum2").ToString & ""
            txtKomiceon.Text = DataR.Item("B_MabPorsant").ToString & ""
            txtKomiceon.Tag = DataR.Item("B_DrsdPorsant").ToString & ""
            lblInputBar.Text = Class_Library.Functions.Int2Money(DataR.Item("B_InputBar").ToString & "")
            lblInputBarGry.Text = Class_Library.Functions.Int2Money(DataR.Item("B_InputBarGry").ToString & "")
            ' The reader is closed before the adapter runs because, without multiple active result
            ' sets, a connection allows only one open reader at a time.
            DataR.Close()

            ' @Vahed is selected as a constant, so each customer row gets the goods unit, e.g.
            ' with txtZVahed "kg" every row's Vahed is "kg". Rows are ordered by Radif.
            Dim da As New SqlDataAdapter("Select B2_Radif As Radif, B2_Moshtari As Moshtari, M_Name As MName, M_Acc As MAcc, B2_NumKoli As NumKoli, @Vahed As Vahed   ,B2_Num As Num, B2_Num2 As Num2, B2_Mab As Mab, B2_Discount As Discount, B2_DateF As DateF, B2_Sharh As Shrh From Bar2 Join Moshtari On B2_Moshtari = M_Code Where B2_No = " & no & " Order By Radif ", DBYear)
            da.SelectCommand.Parameters.AddWithValue("@Vahed", txtZVahed.Text)
            ' Fill adds to whatever the table holds, so clearing first leaves only this record's
            ' customer rows.
            dtOutput.Clear()
            da.Fill(dtOutput)

            ' The title changes only for Edit and Show; in New mode it is left as it was.
            If status = Type.Edit Then
                Me.Text = " ویرایش بارنامه - شماره " & txtNo.Text
            ElseIf status = Type.Show Then
                Me.Text = " نمایش بارنامه - شماره " & txtNo.Text
            End If
        Catch err As SqlException
            Class_Library.MessageBox.ShowMessage(err.Message, Class_Library.MessageBox.MessageDlgType.Warning)
        Finally
            DataR.Close()
        End Try

        ' These handlers run with Nothing arguments so names, sums and the current-row view are
        ' recomputed from the loaded values. They also run after a caught SqlException, with
        ' whatever was filled before the error.
        txtAnbar_Leave(Nothing, Nothing)
        txtprsn_Leave(Nothing, Nothing)
        colNum_txtLeave(Nothing, Nothing)
        CalInputSafi(Nothing, Nothing)
        CalcSum(Nothing, Nothing)
        grdOutput_CurrentRowChange(Nothing)
    End Sub

    ''' <summary>
    ''' Same load as ShowBar1, except that it overwrites dtInput.Rows(0) instead of adding a row.
    ''' Rows(0) must already exist, for example after NewBar or ShowBar1, or the indexer throws.
    ''' </summary>
    Private Sub ShowBar(ByVal no As Integer)
        Dim cmd As New SqlCommand("Select * From bar1 Join Kala on B_Kala = K_Code Where B_No = " & no, DBYear)
        Dim DataR As SqlDataReader = cmd.ExecuteReader
        Try
            If Not DataR.Read Then
                Class_Library.MessageBox.ShowMessage(".این بارنامه وجود ندارد", Class_Library.MessageBox.MessageDlgType.Warning)
                DataR.Close()
                Exit Sub
            End If

            txtNo.Text = DataR.Item("B_No")
            txtNo.Tag = txtNo.Text
            txtDate.Text = DataR.Item("B_Date").ToString & ""
            txtAnbar.Text = DataR.Item("B_Anbar")
            txtPrsn.Text = DataR.Item("B_Prsn")
            txtMashin.Text = DataR.Item("B_Mashin").ToString & ""
            txtNameN.Text = DataR.Item("B_NameN").ToString & ""
            txtBarnameh.Text = DataR.Item("B_Barnameh").ToString & ""
            txtDateB.Text = DataR.Item("B_DateB").ToString & ""
            txtSanad.Text = DataR.Item("B_Sanad").ToString & ""
            txtVznZrf.Text = DataR.Item("B_VznZrf").ToString & ""
            ' Writing into the existing row keeps dtInput at one row when a record is loaded over
            ' another.
            dtInput.Rows(0).Item("Kala") = DataR.Item("B_Kala").ToString & ""
            dtInput.Rows(0).Item("KalaName") = DataR.Item("K_Name").ToString & ""
            dtInput.Rows(0).Item("Vahed") = DataR.Item("K_Vahed").ToString & ""
            dtInput.Rows(0).Item("NumKoli") = DataR.Item("B_NumKoli").ToString & ""
            dtInput.Rows(0).Item("Num") = DataR.Item("B_Num").ToString & ""
            dtInput.Rows(0).Item("Num2") = DataR.Item("B_Num2").ToString & ""
            dtInput.Rows(0).Item("Mab") = Class_Library.Functions.Int2Money(DataR.Item("B_Mab").ToString & "")
            lblMab.Text = Class_Library.Functions.Int2Money(DataR.Item("B_Mab2").ToString & "")
            txtShrh.Text = DataR.Item("B_Sharh").ToString & ""

            txtBar.Text = DataR.Item("B_Bar").ToString & ""
            txtBarGry.Text = DataR.Item("B_BarGry").ToString & ""
            txtHazine.Text = DataR.Item("B_Hazine").ToString & ""
            txtKsrBar.Text = DataR.Item("B_KsrBar").ToString & ""
            txtEzfBar.Text = DataR.Item("B_EzfBar").ToString & ""
            txtZNumKoli.Text = DataR.Item("B_ZNumKoli").ToString & ""
            txtZVahed.Text = dtInput.Rows(0).Item("Vahed")
            txtZNum.Text = DataR.Item("B_ZNum").ToString & ""
            txtZNum2.Text = DataR.Item("B_ZNum2").ToString & ""
            txtKomiceon.Text = DataR.Item("B_MabPorsant").ToString & ""
            txtKomiceon.Tag = DataR.Item("B_DrsdPorsant").ToString & ""
            lblInputBar.Text = Class_Library.Functions.Int2Money(DataR.Item("B_InputBar").ToString & "")
            lblInputBarGry.Text = Class_Library.Functions.Int2Money(DataR.Item("B_InputBarGry").ToString & "")
            DataR.Close()

            Dim da As New SqlDataAdapter("Select B2_Radif As Radif, B2_Moshtari As Moshtari, M_Name As MName, M_Acc As MAcc, B2_NumKoli As NumKoli, @Vahed As Vahed   ,B2_Num As Num, B2_Num2 As Num2, B2_Mab As Mab, B2_Discount As Discount, B2_DateF As DateF, B2_Sharh As Shrh From Bar2 Join Moshtari On B2_Moshtari = M_Code Where B2_No = " & no & " Order By Radif ", DBYear)
            da.SelectCommand.Parameters.AddWithValue("@Vahed", txtZVahed.Text)
            dtOutput.Clear()
            da.Fill(dtOutput)

            If status = Type.Edit Then
                Me.Text = " ویرایش بارنامه - شماره " & txtNo.Text
            ElseIf status = Type.Show Then
                Me.Text = " نمایش بارنامه - شماره " & txtNo.Text
            End If
        Catch err As SqlException
            Class_Library.MessageBox.ShowMessage(err.Message, Class_Library.MessageBox.MessageDlgType.Warning)
        Finally
            DataR.Close()
        End Try

        txtAnbar_Leave(Nothing, Nothing)
        txtprsn_Leave(Nothing, Nothing)
        colNum_txtLeave(Nothing, Nothing)
        CalInputSafi(Nothing, Nothing)
        CalcSum(Nothing, Nothing)
        grdOutput_CurrentRowChange(Nothing)
    End Sub


End Class
