Imports الماس

''' <summary>The code pickers the parts open over their text boxes, and the numbering helpers.</summary>
Public Class PickerTests

    ''' <summary>Opens a picker over a text box on a form, as the parts' DropDown handlers do.</summary>
    Private Shared Function Pick(ByVal make As Func(Of Control, dlgMenu), ByVal typed As String, ByRef rows As Integer, ByRef closedSeen As Boolean) As dlgMenu
        ' The host form is shown so the text box is on screen before a picker is opened over it.
        Dim host As New Form
        Dim txt As New TextBox
        host.Controls.Add(txt)
        host.Show()
        Dim menu As dlgMenu = make(txt)
        Dim seen As Boolean = False
        ' A lambda cannot capture a ByRef parameter, so the Closed event sets a local that is
        ' copied into closedSeen after the pump.
        AddHandler menu.Closed, Sub() seen = True
        UI.Pump()
        ' Setting the filter text makes the picker filter its grid, and the row count is read
        ' after that.
        menu.Controls.Find("txtFilter", True)(0).Text = typed
        rows = CType(menu.Controls.Find("grdMenu", True)(0), DataGridView).Rows.Count
        ' Choose takes the current row, fills the return values and closes the picker, which
        ' raises Closed.
        menu.Choose()
        UI.Pump()
        closedSeen = seen
        ' The picker is returned after its host is closed, so the caller can still read returnCode
        ' and returnTitle.
        host.Close()
        Return menu
    End Function

    <Fact>
    Public Sub CodePickerFiltersAsTypedAndReturnsTheChosenRow()
        Program.SignIn()
        Dim rows As Integer, closedSeen As Boolean
        ' Filtering the bank list by "ملت" leaves one row, and its code and title come back.
        Dim menu As dlgMenu = UI.Run(Function() Pick(Function(t) New dlgAccMenuCode(dlgAccMenuCode.BankName.AllCntrlCode, "", 0, t), "ملت", rows, closedSeen))
        Assert.Equal(1, rows)
        Assert.True(closedSeen)
        Assert.Equal("2", menu.returnCode)
        Assert.Equal("بانک ملت", menu.returnTitle)
    End Sub

    <Fact>
    Public Sub CodePickerClosedWithoutChoiceReturnsNothing()
        Program.SignIn()
        Dim code As String = UI.Run(Function()
                                        Dim host As New Form
                                        Dim txt As New TextBox
                                        host.Controls.Add(txt)
                                        host.Show()
                                        Dim menu As New dlgAccMenuCode(dlgAccMenuCode.BankName.Markaz, "", dlgAccMenuCode.SortBy.Name, txt)
                                        UI.Pump()
                                        ' Closing without Choose leaves returnCode as an empty
                                        ' string.
                                        menu.Close()
                                        host.Close()
                                        Return menu.returnCode
                                    End Function)
        Assert.Equal("", code)
    End Sub

    <Fact>
    Public Sub AccountPickerListsTheLevelUnderTheParentCode()
        Program.SignIn()
        Dim rows As Integer, closedSeen As Boolean
        ' Level 4 (moein) under the kol account 12: the two accounts 1201 and 1202.
        Dim menu As dlgMenu = UI.Run(Function() Pick(Function(t) New dlgAccMenuAcc(dlgAccMenuAcc.BankName.Accounting, "12", 4, t), "", rows, closedSeen))
        Assert.Equal(2, rows)
        Assert.Equal("1201", menu.returnCode)
        ' Without a level the leaf accounts of the listed groups: group 6 (income) has three.
        menu = UI.Run(Function() Pick(Function(t) New dlgAccMenuAcc("6", t), "", rows, closedSeen))
        Assert.Equal(3, rows)
    End Sub

    <Fact>
    Public Sub ReservedNumbersAreNotGivenTwiceUntilReleased()
        Program.SignIn()
        UI.Run(Sub()
                   ' ReservNo is emptied so that reservations left by other runs do not shift the
                   ' numbers.
                   Db.Execute("FentedorACC14031", "Delete From ReservNo")
                   Dim first As String = clsGeneralModule.Max("S1_No", "Sefaresh1", "S", sysLogin.UserID, "", "")
                   ' The first number stays reserved, so a second call gets the next one.
                   Dim second As String = clsGeneralModule.Max("S1_No", "Sefaresh1", "S", sysLogin.UserID, "", "")
                   Assert.Equal(CInt(first) + 1, CInt(second))
                   ' Releasing the second number lets Max hand it out again.
                   ExitFromReserv("S", second)
                   Assert.Equal(second, clsGeneralModule.Max("S1_No", "Sefaresh1", "S", sysLogin.UserID, "", ""))
                   ExitFromReserv("S", first)
                   ExitFromReserv("S", second)
                   ' Releasing both leaves no rows, so a released number leaves nothing behind in
                   ' ReservNo.
                   Assert.Equal(0, CInt(Db.Scalar("FentedorACC14031", "Select Count(*) From ReservNo")))
               End Sub)
    End Sub

End Class
