' A dialog for adding or editing one row of a parameter table, where the owning strParamtrVorodi
' form supplies the table name, code and name columns, the kind of list and the current grid row.
' On load, a non-empty owner code means edit mode: the grid row fills the fields and the code is
' locked. Otherwise the dialog proposes the next free code. OK checks both text fields, then
' inserts or updates, reloads the owner's dt through sda so its grid shows the change, and closes
' only when that succeeds.
Imports Component_Library
Imports Class_Library
Imports الماس
Imports System.Data.SqlClient
Public Class dlgStrParamtrGrp

    Private WithEvents frmParamtr As strParamtrVorodi

    Public Sub New(ByVal Form As strParamtrVorodi)
        frmParamtr = Form
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The grid row's columns are read by position: 0 code, 1 name, 2 to 4 the three flags, which
    ''' are converted implicitly to Boolean.
    ''' </summary>
    Private Sub dlgStrParamtr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If frmParamtr.code <> "" Then
            txtCode.Text = frmParamtr.grd.CurrentItem(0)
            txtName.Text = frmParamtr.grd.CurrentItem(1)

            chkKhardi.Checked = frmParamtr.grd.CurrentItem(2)
            chkForosh.Checked = frmParamtr.grd.CurrentItem(3)
            chk3.Checked = frmParamtr.grd.CurrentItem(4)

            txtCode.Enabled = False
        Else
            ' The proposed code is the column maximum plus one; a maximum of 7 gives 8, and an
            ' empty table returns NULL, which gives 1.
            Dim Scmd As New SqlCommand("Select Max(" & frmParamtr.fldCode & ") From " & frmParamtr.tblName, DBYear)
            Dim Sdr As SqlDataReader = Scmd.ExecuteReader
            Try
                If Sdr.Read AndAlso Not IsDBNull(Sdr(0)) Then
                    txtCode.Text = Sdr(0) + 1
                Else
                    txtCode.Text = 1
                End If
            Catch ex As Exception
                ' A failure leaves the code blank, so CheckInformation makes the user type one.
                txtCode.Text = ""
            Finally
                ' The reader is closed in Finally so it does not stay open on the shared DBYear
                ' connection.
                Sdr.Close()
            End Try
        End If
        ' Field limits depend on the list kind, and only GrpKala relabels the third checkbox; any
        ' kind not named here, GrpMoshtari included, falls to Case Else.
        Select Case frmParamtr.fName
            Case strParamtrVorodi.frmName.GrpKala
                Me.txtCode.MaxLength = 3
                Me.txtName.MaxLength = 30
                Me.chk3.Text = "خدمات"
            Case strParamtrVorodi.frmName.Vahed
                Me.txtCode.MaxLength = 2
                Me.txtName.MaxLength = 20
            Case Else
                Me.txtCode.MaxLength = 2
                Me.txtName.MaxLength = 8
        End Select


    End Sub

    ''' <summary>
    ''' Exit Function returns the Boolean default False, so only a non-empty code and name reach
    ''' True.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txtCode.Text = "" Then
            MessageBox.ShowMessage(clsMessages.EnterX("کد " & frmParamtr.grd.CaptionText), MessageBox.MessageDlgType.Information)
            txtCode.Focus()
            Exit Function
        End If
        If txtName.Text = "" Then
            MessageBox.ShowMessage(clsMessages.EnterX("عنوان " & frmParamtr.grd.CaptionText), MessageBox.MessageDlgType.Information)
            txtName.Focus()
            Exit Function
        End If
        Return True

    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not CheckInformation() Then Exit Sub
        If frmParamtr.code = "" Then
            If Not AddRecord() Then
                Exit Sub
            End If
        Else
            If Not EditRecord() Then Exit Sub
        End If
        ' The dialog closes only after a successful save; on failure it stays open for correction.
        Me.Close()
    End Sub

    Private Function AddRecord() As Boolean
        Try
            ' The values are positional, so the table's columns must be in the order code, name,
            ' then the three flags.
            Dim Scmd As New SqlCommand("Insert Into " & frmParamtr.tblName & " values ( @Code, @Name, " & Bit(chkKhardi.Checked) & ", " & Bit(chkForosh.Checked) & ", " & Bit(chk3.Checked) & " )", DBYear)
            Scmd.Parameters.AddWithValue("@Code", txtCode.Text)
            Scmd.Parameters.AddWithValue("@Name", txtName.Text)
            Scmd.ExecuteNonQuery()
            ' Clearing before Fill keeps rows that are already loaded from appearing twice.
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            Return True
        Catch Sqlex As SqlException
            Select Case Sqlex.Number
                ' SQL Server raises 2627 on a primary key or unique constraint violation.
                Case 2627
                    MessageBox.ShowMessage(".کد و یا نام تکراری می باشد", MessageBox.MessageDlgType.Information)
                    Me.txtCode.Focus()
                Case Else
                    MessageBox.ShowMessage(Sqlex.Number & ":" & Sqlex.Message, MessageBox.MessageDlgType.Information)
            End Select
            Return False
        End Try
    End Function

    Private Function EditRecord() As Boolean
        Try
            ' GrpMoshtari updates GM_ columns and GM_inPosnt; every other kind updates GK_ columns
            ' and GK_inKhadmat. The row is found by the owner's code, because the code field is
            ' locked in edit mode.
            Dim p As String = IIf(frmParamtr.fName = strParamtrVorodi.frmName.GrpMoshtari, "GM_", "GK_")
            Dim Scmd As New SqlCommand("Update " & frmParamtr.tblName & " Set " & _
                                       frmParamtr.fldName & " = @Name, " & p & "inKharid = " & Bit(chkKhardi.Checked) & ", " & _
                                       p & "inForosh = " & Bit(chkForosh.Checked) & ", " & _
                                       IIf(frmParamtr.fName = strParamtrVorodi.frmName.GrpMoshtari, " GM_inPosnt = ", " GK_inKhadmat = ") & Bit(chk3.Checked) & " Where " & frmParamtr.fldCode & " = " & frmParamtr.code, DBYear)
            Scmd.Parameters.AddWithValue("@Name", txtName.Text)
            Scmd.ExecuteNonQuery()
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            Return True
        Catch Sqlex As SqlException
            Select Case Sqlex.Number
                Case 2627
                    ' The code is not changed here, so a clash can only come from the name.
                    MessageBox.ShowMessage(".نام وارد شده، تکراری می باشد", MessageBox.MessageDlgType.Information)
                    Me.txtName.Focus()
                Case Else
                    MessageBox.ShowMessage(Sqlex.Number & ":" & Sqlex.Message, MessageBox.MessageDlgType.Information)
            End Select
            Return False
        End Try
    End Function
End Class
