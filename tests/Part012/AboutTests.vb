''' <summary>J1224: sysAbout shows the version and, with no registration on this computer, the unregistered state.</summary>
Public Class AboutTests
    Inherits Part012Test

    <Fact>
    Public Sub ShowsTheUnregisteredState()
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysAbout"))
                   Assert.False(Ctl(Of TextBox)(f, "lblSerialNumber").Visible)
                   Assert.Equal(Color.Maroon, Ctl(Of Label)(f, "lblCompanyName").ForeColor)
                   Assert.Equal("برنامه متعلق به مهندسی نرم افزار نمونه می باشد.", Ctl(Of Label)(f, "lblCompanyName").Text)
                   Click(f, "btnOK")
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

End Class
