Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.IO


''' <summary>
''' Activates the program on this machine and can remove that activation. The register button checks
''' the company name and serial boxes, then SetReg picks an identifier from RadioButton1, derives a
''' registry key name from it and calls Save. Save writes status, processor and encrypted serial and
''' company values under HKEY_CLASSES_ROOT, falling back to SaveSetting if that throws, then writes
''' three files in each of two folders built by SetFile. The shared fields carry names from SetReg
''' into Save and SetFile, so SetReg must run first. A phone check against VKALA hides GroupBox1,
''' and Button1 deletes the files using an identifier read from the database.
''' </summary>
Public Class dlgActive

    ''' <summary>
    ''' Counts Enter presses in TextBox1; the dialog closes only when a failed lookup happens at
    ''' exactly the third press.
    ''' </summary>
    Dim number As Byte
    ''' <summary>
    ''' Set in SetReg and sliced by both SetReg and SetFile, so it needs at least 7 characters.
    ''' </summary>
    Dim Program_ID As String
    Dim REG_NAME As String
    ''' <summary>
    ''' Value names set by SetReg before each Save; Reg_Val3 is empty, so it names the key's default
    ''' value, and the SaveSetting path uses "0004" in its place.
    ''' </summary>
    Dim Reg_Val1 As String
    Dim Reg_Val2 As String
    Dim Reg_Val3 As String
    Dim Reg_Val4 As String
    Dim Reg_Val5 As String
    ''' <summary>
    ''' Full paths of the three files, rebuilt by SetFile for each folder before Save writes them.
    ''' </summary>
    Dim FILE_NAME1 As String
    Dim FILE_NAME2 As String
    Dim FILE_NAME3 As String

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click

        ' Client mode hides txtSerial1, so its text is cleared to keep it out of the joined serial
        ' that SetReg measures.
        If Me.rdbClient.Checked = True Then Me.txtSerial1.Text = ""

        ' Rejected when blank after trimming or shorter than 5 characters.
        If Trim(Me.txtCompanyName.Text) = "" Or Me.txtCompanyName.Text.Length < 5 Then
            MsgBox(".نام شرکت را وارد نماييد")
            Me.txtCompanyName.Focus()

        ElseIf (Me.rdbClient.Checked = True And Len(Trim(Me.txtSerial2.Text)) <> 5 And Len(Trim(Me.txtSerial3.Text)) <> 5 And Len(Trim(Me.txtSerial4.Text)) <> 5 And Len(Trim(Me.txtSerial5.Text)) <> 5) Or (Me.rdbServer.Checked = True And Len(Trim(Me.txtSerial1.Text)) <> 5 And Len(Trim(Me.txtSerial2.Text)) <> 5 And Len(Trim(Me.txtSerial3.Text)) <> 5 And Len(Trim(Me.txtSerial4.Text)) <> 5 And Len(Trim(Me.txtSerial5.Text)) <> 5) Then
            MsgBox(".شماره سریال را وارد نمایید")
        Else
            ' DialogResult becomes OK whatever Save returns, since SetReg does not pass its
            ' Boolean back.
            SetReg()
            Me.DialogResult = Windows.Forms.DialogResult.OK


            Me.Close()
        End If

    End Sub

    Private Sub SetReg()
        Reg_Val1 = "0000"
        Reg_Val2 = "0001"
        Reg_Val3 = ""
        Reg_Val4 = "0002"
        Reg_Val5 = "0003"

        Program_ID = IIf(RadioButton1.Checked = True, "+2053;87:@B?AEHM", "+20313:<9=@EADJL")

        ' Braces wrap characters 4 to 6 of Program_ID, a literal "A", characters 2 to 4 and a
        ' fixed suffix.
        REG_NAME = "{" + Program_ID.Substring(4, 3) + "A" + Program_ID.Substring(2, 3) + "-5D718}"
        Dim SerialRead As String
        SerialRead = Trim(txtSerial1.Text) + Trim(txtSerial2.Text) + Trim(txtSerial3.Text) + Trim(txtSerial4.Text) + Trim(txtSerial5.Text)
        ' Five boxes of 5 characters give 25 and status S; in client mode txtSerial1 is empty, so
        ' four boxes give 20 and status C, as does any length other than 25.
        If SerialRead.Length = 25 Then
            Save(RegStatus.S, SerialRead, GetHardID(), txtCompanyName.Text)
        Else
            Save(RegStatus.C, SerialRead, GetHardID(), txtCompanyName.Text)
        End If
    End Sub

    ''' <summary>
    ''' Returns True after the registry or settings writes, all six files and the message; any
    ''' exception outside the inner registry Try returns False.
    ''' </summary>
    Private Function Save(ByVal value As RegStatus, ByVal serial As String, ByVal hardID As String, ByVal companyName As String) As Boolean

        Dim FileStm As FileStream
        Dim reg As RegistryKey = Nothing
        FileStm = Nothing
        Dim sw As StreamWriter = Nothing

        Try
            Dim i As Byte
            Try
                ' A missing key is created from the root and reopened writable, because the key
                ' CreateSubKey returns is not kept.
                reg = Registry.ClassesRoot.OpenSubKey(REG_NAME, True)
                If reg Is Nothing Then
                    reg = Registry.ClassesRoot
                    reg.CreateSubKey(REG_NAME)
                    reg = Registry.ClassesRoot.OpenSubKey(REG_NAME, True)
                End If

                reg.SetValue(Reg_Val1, value)
                reg.SetValue(Reg_Val2, 0)
                reg.SetValue(Reg_Val3, wmiProcessorInfo())
                reg.SetValue(Reg_Val4, Class_Library.Functions.Encrypt(serial))
                reg.SetValue(Reg_Val5, Class_Library.Functions.Encrypt(companyName))
                reg.Close()
                reg = Nothing


                ' The second key is named by the encrypted disk serial in braces and only has to
                ' exist; no values are written to it.
                reg = Registry.ClassesRoot.OpenSubKey("{" + Class_Library.Functions.Encrypt(hardID) + "}", True)
                If reg Is Nothing Then
                    reg = Registry.ClassesRoot
                    reg.CreateSubKey("{" + Class_Library.Functions.Encrypt(hardID) + "}")
                End If
                reg.Close()
                reg = Nothing
            Catch ex As Exception


                ' Reached on any exception in the registry block; values already written there
                ' stay, and the same data is stored under application REG_NAME, section "0".
                SaveSetting(REG_NAME, "0", Reg_Val1, value)
                SaveSetting(REG_NAME, "0", Reg_Val2, 0)
                SaveSetting(REG_NAME, "0", "0004", wmiProcessorInfo())
                SaveSetting(REG_NAME, "0", Reg_Val4, Class_Library.Functions.Encrypt(serial))
                SaveSetting(REG_NAME, "0", Reg_Val5, Class_Library.Functions.Encrypt(companyName))
                SaveSetting(REG_NAME, "0", "{" + Class_Library.Functions.Encrypt(hardID) + "}", "")
            End Try


            ' Each pass writes the same three files: pass 1 in the System folder, pass 2 in Common
            ' Program Files.
            For i = 1 To 2
                SetFile(i)

                ' write value in file 1
                FileStm = New FileStream(FILE_NAME1, FileMode.OpenOrCreate)
                sw = New StreamWriter(FileStm)
                sw.WriteLine(value)
                sw.Close()
                FileStm.Close()
                sw = Nothing

                ' write value in file 2
                FileStm = New FileStream(FILE_NAME2, FileMode.OpenOrCreate)
                sw = New StreamWriter(FileStm)
                sw.WriteLine(0)
                sw.Close()
                FileStm.Close()
                sw = Nothing


                ' write value in file 3
                FileStm = New FileStream(FILE_NAME3, FileMode.OpenOrCreate)
                sw = New StreamWriter(FileStm)
                sw.WriteLine(Class_Library.Functions.Encrypt(hardID))
                sw.Close()
                FileStm.Close()
                sw = Nothing

            Next

            ' Shows the joined serial that was saved.
            MsgBox(". ثبت شد ' " & serial & " ' برنامه با شماره سریال ")

            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
            ' The nested Try catches errors from closing objects that may be Nothing or already
            ' closed.
            Try
                reg.Close()
                reg = Nothing
                sw.Close()
                FileStm.Close()
            Catch ex2 As Exception
                MsgBox(ex2.Message)

            End Try

            Return False
        End Try

    End Function

    ''' <summary>
    ''' Joins every processor ID, each followed by vbNewLine; Trim drops only spaces, so Substring
    ''' removes the final newline. One ID "ABCD" gives "ABCD" plus two characters, length 6, and
    ''' Substring(0, 4) returns "ABCD"; two IDs keep one newline between them. No processors makes
    ''' the length argument -2, which throws and returns "".
    ''' </summary>
    Private Function wmiProcessorInfo() As String
        Dim nLen As Integer
        Dim nBuff As String
        Dim Buff As String = ""
        Dim st As String
        Try
            Dim objs = GetObject("winmgmts:{impersonationLevel=impersonate}").InstancesOf("Win32_Processor")
            For Each WmiProc In objs
                Buff = Buff & WmiProc.processorid & vbNewLine
            Next
            nBuff = Trim(Buff)
            nLen = Len(Trim(Buff))
            st = nBuff.Substring(0, nLen - 2)
        Catch ex As Exception
            st = ""
        End Try
        Return st
    End Function

    ''' <summary>
    ''' Type 2 switches the folder to Common Program Files. The base path gets suffix 0001 and 0002
    ''' before FILE_NAME1 receives 0000, because the first two are built from its unsuffixed value.
    ''' </summary>
    Private Sub SetFile(ByVal type As Byte)

        FILE_NAME1 = Environment.GetFolderPath( _
         Environment.SpecialFolder.System) & "\" & "c_1" & Program_ID.Substring(1, 4) & "2-"
        If type = 2 Then
            FILE_NAME1 = Environment.GetFolderPath( _
               Environment.SpecialFolder.CommonProgramFiles) & "\" & "c_1" & Program_ID.Substring(1, 4) & "2-"
        End If

        FILE_NAME2 = FILE_NAME1 + "0001"
        FILE_NAME3 = FILE_NAME1 + "0002"
        FILE_NAME1 = FILE_NAME1 + "0000"

    End Sub

    ''' <summary>
    ''' Concatenates the trimmed serial of every physical medium with no separator; any exception
    ''' discards partial results and returns "".
    ''' </summary>
    Public Function GetHardID() As String
        Dim id As String = ""
        Try
            Dim objs = GetObject("winmgmts:{impersonationLevel=impersonate}").InstancesOf("Win32_PhysicalMedia")
            For Each WmiProc In objs
                id = id & Trim(WmiProc.Serialnumber.ToString)
            Next
        Catch ex As Exception
            id = ""
        End Try
        Return id
    End Function

    Private Sub rdbClient_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbClient.CheckedChanged
        ' Paired with rdbServer_CheckedChanged to show txtSerial1 only in server mode.
        txtSerial1.Visible = False
    End Sub

    Private Sub rdbServer_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbServer.CheckedChanged
        txtSerial1.Visible = True
    End Sub

    
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            number += 1
            ' Looks for a VKALA row whose VA_Reg2 equals the encrypted typed text, passed as a
            ' parameter; any match hides GroupBox1.
            Dim cm As New SqlCommand("Select * From VKALA Where VA_Reg2 = @Reg2", الماس.clsGeneralModule.DBBase)
            cm.Parameters.AddWithValue("@Reg2", Class_Library.Functions.Encrypt(TextBox1.Text))
            Dim myReader As SqlDataReader = cm.ExecuteReader
            If myReader.Read() Then
                GroupBox1.Visible = False
            Else
                Class_Library.MessageBox.ShowMessage("شماره تلفن نادرست است ", Class_Library.MessageBox.MessageDlgType.Warning)
                If number = 3 Then
                    Close()
                End If
            End If
            myReader.Close()
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

    End Sub

    

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
       
    End Sub

    Private Sub dlgActive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
       
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("آیا مایل به حذف اطلاعات ثبت از روی این کامپیوتر هستید؟", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            Dim str As String = ""
            ' Takes VA_Reg4 from the first row returned; Del_reg slices it like Program_ID, so it
            ' needs at least 5 characters.
            Dim cmRead As New SqlCommand("Select VA_Reg4 From VKALA ", الماس.clsGeneralModule.DBBase)
            Dim readDtr As SqlDataReader = cmRead.ExecuteReader
            If readDtr.Read() Then
                str = readDtr.Item(0)
            End If
            readDtr.Close()

            ' Removes the files from both folders; registry keys and settings written by Save are
            ' left in place.
            Del_reg(str, 1)
            Del_reg(str, 2)
            MsgBox(" اطلاعات ثبت حذف شد", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the same paths as SetFile from a stored identifier; the locals shadow the fields,
    ''' so Save's paths are untouched, and only existing files are deleted.
    ''' </summary>
    Private Sub Del_reg(ByVal storedProgramID As String, ByVal type As Byte)
        Dim FILE_NAME1 As String
        Dim FILE_NAME2 As String
        Dim FILE_NAME3 As String

        If type = 1 Then
            FILE_NAME1 = Environment.GetFolderPath( _
             Environment.SpecialFolder.System) & "\" & "c_1" & storedProgramID.Substring(1, 4) & "2-"
        Else
            FILE_NAME1 = Environment.GetFolderPath( _
              Environment.SpecialFolder.CommonProgramFiles) & "\" & "c_1" & storedProgramID.Substring(1, 4) & "2-"
        End If
        FILE_NAME2 = FILE_NAME1 + "0001"
        FILE_NAME3 = FILE_NAME1 + "0002"
        FILE_NAME1 = FILE_NAME1 + "0000"

        If IO.File.Exists(FILE_NAME1) Then
            IO.File.Delete(FILE_NAME1)
        End If

        If IO.File.Exists(FILE_NAME2) Then
            IO.File.Delete(FILE_NAME2)
        End If

        If IO.File.Exists(FILE_NAME3) Then
            IO.File.Delete(FILE_NAME3)
        End If

        Try

        Catch ex As Exception

        End Try

    End Sub

  
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
