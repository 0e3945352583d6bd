''' <summary>
''' Gets the settings font, and on assignment stores a new Font built from the given font and its
''' style.
''' </summary>
Public Module GeneralModule

    Public Property SetFont() As Font
        Get
            Return (My.Settings.xFont)
        End Get
        Set(ByVal xFont As Font)
            My.Settings.xFont = New Font(xFont, xFont.Style)
        End Set
    End Property

End Module
