' An about dialog that fills its title and version labels, then checks registration through two
' RegistryClient instances for ProgramID, the second built with an extra argument of 1. When
' either FunR3 result is S, C or M, the company and serial labels are filled. The second check
' runs after the first, so its values replace the first's when both match. Both clients are
' disposed before loading ends.
#Region "Imports"
Imports System.Diagnostics
Imports RegistryClient.RegistryClient
Imports الماس
#End Region

Public NotInheritable Class sysAbout

#Region "Form_Load"
    Private Sub sysAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' lret records whether either registry check matched, and decides the label styling at the
        ' end of loading.
        Dim lret As Boolean
        ' Any failure while setting the title, icon or version is swallowed, so the link and
        ' registration setup still run.
        Try
            lblTitle.Text = My.Application.Info.Title
            ' Owner is Nothing when the dialog is shown without an owner; the form then keeps its own icon.
            If Owner IsNot Nothing Then Me.Icon = Owner.Icon
            lblVersion.Text = String.Format("نسخه  {0}", 10.0) & "    تولید سال 1385"
        Catch ex As Exception
        End Try

        ' The link covers characters 0 to 49 of the label, and its LinkData is what
        ' lnkMail_LinkClicked passes to Process.Start.
        lnkMail.Links.Add(0, 50, "mailto:info@office.example")

        Dim Reg As New RegistryClient.RegistryClient(ProgramID)

        lret = False
        ' Only statuses S, C and M count as registered. Any other result leaves the labels as
        ' designed.
        Select Case Reg.FunR3(0)
            Case RegStatus.S, RegStatus.C, RegStatus.M
                lret = True
                lblCompanyName.Text = "رجیستر شده برای: " & Reg.Company_Name
                lblSerialNumber.Text = "شماره سریال: " & Reg.Serial_Number
                Dim comp_name As String
                comp_name = Class_Library.Functions.Decrypt(Reg.Company_Name)
        End Select

        Dim UReg As RegistryClient.RegistryClient

        UReg = New RegistryClient.RegistryClient(ProgramID, 1)
        Select Case UReg.FunR3(1)
            Case RegStatus.S, RegStatus.C, RegStatus.M
                lret = True
                lblCompanyName.Text = "رجیستر شده برای: " & UReg.Company_Name
                lblSerialNumber.Text = "شماره سریال: " & UReg.Serial_Number
        End Select
        ' With no match, the serial label is hidden and the company label turns maroon. With a
        ' match, UReg's radio buttons are adjusted before disposal.
        If lret Then
            UReg.rdbTemporary.Visible = False
            UReg.rdbAlways.Visible = False
            UReg.rdbClear.Checked = True
        Else
            lblSerialNumber.Visible = False
            lblCompanyName.ForeColor = Color.Maroon
        End If
        UReg.Dispose()
        UReg = Nothing
        Reg.Dispose()
        Reg = Nothing
    End Sub
#End Region

#Region "Button_Click"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
#End Region

#Region "KeyDown"
    Private Sub sysAbout_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F1
                ' Help opens the page inside HelpURL whose path is built from fixed parts.
                Help.ShowHelp(Me, HelpURL, "URL/پرونده/" & "درباره" & ".htm")
        End Select
    End Sub
#End Region

#Region "lnkSite_LinkClicked"
    Private Sub lnkSite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSite.LinkClicked
        System.Diagnostics.Process.Start("http://www.software.example")
    End Sub
#End Region

#Region "lnkMail_LinkClicked"
    Private Sub lnkMail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkMail.LinkClicked
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString)
    End Sub
#End Region

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
