''' <summary>The licence check every control and the year choice run through.</summary>
Public Class RegistryClientTests

    <Fact>
    Public Sub UnregisteredProgramAsksToRegisterAndStaysUnregisteredWhenDeclined()
        ' Dialogs records the messages shown and answers the next prompt with Cancel, turning down
        ' the offer to register.
        Dialogs.Reset()
        Dialogs.Answer = DialogResult.Cancel
        ' The check runs on the UI thread, and Using disposes of the client before the result
        ' comes back.
        Dim status As RegistryClient.RegistryClient.RegStatus = UI.Run(Function()
                                                                            Using rg As New RegistryClient.RegistryClient("+2053;87:@B?AEHM")
                                                                                Return rg.FunR1()
                                                                            End Using
                                                                        End Function)
        ' After the prompt is declined, the status is None and the message shown contains "ثبت".
        Assert.Equal(RegistryClient.RegistryClient.RegStatus.None, status)
        Assert.Contains("ثبت", Dialogs.Last)
    End Sub

End Class
