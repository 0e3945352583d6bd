' Links an item code to a similarity group by inserting one row into Tashaboh. On load, the group
' combo is filled from GorohT and preselected with TagTsh. The item code is typed, or picked from
' a popup opened on drop-down, and is checked against Kala when the field is left. OK validates,
' inserts, and closes with DialogResult.OK only if the insert succeeds. Every query runs on the
' shared clsGeneralModule.DBYear connection, which this code never opens or closes.
Imports System.Data.SqlClient
Imports Class_Library
Imports الماس
Public Class dlgStrKalaTsh

    Private WithEvents PopupMenuKala As dlgStrMenuKala

    ''' <summary>
    ''' Set by the caller before the form loads, because Ins2CmbTsh assigns it to
    ''' cmbTsh.SelectedItem to preselect a group.
    ''' </summary>
    Public TagTsh As String
    Private frmTshKala As strTshKala

    ''' <summary>
    ''' The form reference is stored before InitializeComponent runs.
    ''' </summary>
    Public Sub New(ByVal Form As strTshKala)

        ' This call is required by the designer.
        frmTshKala = Form
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Validation runs before the insert, and any failure returns early, so the dialog stays open
    ''' for correction.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        If Not CheckInformation() Then Exit Sub

        If INSERT_TshKALA() = False Then Exit Sub

        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' The group code comes from the selected cmbTsh entry and the item code from the cmbKala text.
    ''' </summary>
    Private Function INSERT_TshKALA()
        Try
            Dim myCom As New SqlCommand

            myCom.Connection = الماس.clsGeneralModule.DBYear
            myCom.CommandText = "INSERT INTO Tashaboh VALUES (@TCode, @KCode)"
            myCom.Parameters.AddWithValue("@TCode", Me.cmbTsh.IteamTag(cmbTsh.SelectedIndex))
            myCom.Parameters.AddWithValue("@KCode", Me.cmbKala.Text)
            myCom.ExecuteNonQuery()

            Return True

        Catch myother As SqlException

            ' 2627 is SQL Server's unique key violation, meaning this group and item are already
            ' linked. Other SQL errors show their own message and return False.
            If myother.Number = 2627 Then
                MessageBox.ShowMessage("!کد وارد شده، تکراری می باشد", MessageBox.MessageDlgType.Information)

                cmbKala.Focus()
            Else
                MessageBox.ShowMessage(myother.Message, MessageBox.MessageDlgType.Information)
            End If

            Return False
        End Try

    End Function

    ''' <summary>
    ''' The group is checked before the item, so only the first empty field is reported and focused.
    ''' </summary>
    Private Function CheckInformation() As Boolean

        If cmbTsh.Text = "" Then
            MessageBox.ShowMessage("!عنوان تشابه کالا را وارد نمایید", MessageBox.MessageDlgType.Information)
            cmbTsh.Focus()
            Return False
        End If
        If cmbKala.Text = "" Then
            MessageBox.ShowMessage(".عنوان كالا را وارد نمایید", MessageBox.MessageDlgType.Information)
            cmbKala.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmAddTshhsb_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub


    Private Sub dlgKalaTsh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Ins2CmbTsh()
    End Sub

    ''' <summary>
    ''' Any read error ends the loop silently and keeps the rows already added.
    ''' </summary>
    Private Sub Ins2CmbTsh()
        Dim cmd As New SqlCommand("SELECT  T_Code,T_Name FROM GorohT ", الماس.clsGeneralModule.DBYear)
        Dim dr As SqlDataReader = cmd.ExecuteReader
        Try
            Do While dr.Read
                cmbTsh.AddItem(dr(1), dr(0))
            Loop
        Catch
        End Try
        ' Placed outside the Try so the reader is closed even when reading fails partway.
        dr.Close()

        cmbTsh.SelectedItem = TagTsh

    End Sub

    Private Sub cmbKala_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKala.DropDown
        ' A new popup is built on each drop-down, and its Closed handler disposes it.
        PopupMenuKala = New dlgStrMenuKala(dlgStrMenuKala.BankName.Kala, Me.cmbKala)
    End Sub

    Private Sub PopupMenuKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuKala.Closed
        ' An empty returnCode means nothing was picked, so the typed text stays as it is.
        If Not PopupMenuKala.returnCode = "" Then
            Me.txtKala.Text = PopupMenuKala.returnTitle
            Me.cmbKala.Text = PopupMenuKala.returnCode
        End If
        PopupMenuKala.Dispose()
    End Sub

    Private Sub cmbKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKala.Leave
        If Me.cmbKala.Text = "" Then
            txtKala.Text = ""
            Exit Sub
        End If

        Dim cmd As New SqlCommand("SELECT  K_Code, K_Name FROM Kala WHERE K_Code = @KCode", الماس.clsGeneralModule.DBYear)
        cmd.Parameters.AddWithValue("@KCode", cmbKala.Text)
        Dim dr As SqlDataReader = cmd.ExecuteReader
        Try
            ' The fields are reset first. If the code has no match, Read returns False and dr(1)
            ' throws, so the Catch leaves code 0 and an empty name.
            cmbKala.Text = 0
            txtKala.Text = ""
            dr.Read()
            txtKala.Text = dr(1).ToString
            cmbKala.Text = dr(0).ToString
        Catch
            cmbKala.Text = 0
            txtKala.Text = ""
        End Try
        dr.Close()

    End Sub

End Class
