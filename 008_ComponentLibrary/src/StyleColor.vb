''' <summary>
''' Gives the colour a style or scheme name stands for: a known colour name, or the longest known
''' colour name inside it (GreenWhite -> Green, FuchsiaRed -> Fuchsia), or the Persian words for
''' brown and violet. Names that hold no colour give Color.Empty, which the controls draw with
''' their first (blue) colours.
''' </summary>
Friend Module StyleColor

    Public Function FromName(ByVal name As String) As Color
        Dim best As String = ""
        If name Is Nothing Then Return Color.Empty
        If name.StartsWith("Flat") AndAlso name.Length > 4 Then name = name.Substring(4)
        If name.Contains("قهوه") Then Return Color.SaddleBrown
        If name.Contains("بنفش") Then Return Color.Violet
        For Each known As KnownColor In [Enum].GetValues(GetType(KnownColor))
            Dim c As Color = Color.FromKnownColor(known)
            If c.IsSystemColor Then Continue For
            Dim kn As String = known.ToString
            ' "Tan" would match inside Standard.
            If kn = "Tan" AndAlso name <> "Tan" Then Continue For
            If name.IndexOf(kn, StringComparison.OrdinalIgnoreCase) >= 0 AndAlso kn.Length > best.Length Then
                best = kn
            End If
        Next
        If best = "" Then Return Color.Empty
        Return Color.FromName(best)
    End Function

    ''' <summary>
    ''' The border and button colour of a style; names without a colour draw as FlatBlue.
    ''' </summary>
    Public Function Border(ByVal name As String) As Color
        Dim c As Color = FromName(name)
        If c.IsEmpty Then c = Color.SteelBlue
        Return c
    End Function

    ''' <summary>
    ''' A light tint of the style colour for button faces and highlights.
    ''' </summary>
    Public Function Light(ByVal name As String, ByVal amount As Double) As Color
        Dim c As Color = Border(name)
        Return Color.FromArgb(c.R + (255 - c.R) * amount, c.G + (255 - c.G) * amount, c.B + (255 - c.B) * amount)
    End Function

    ''' <summary>
    ''' The text colour that reads on a background: black on light colours, white on dark ones.
    ''' </summary>
    Public Function Text(ByVal back As Color) As Color
        If back.R * 0.299 + back.G * 0.587 + back.B * 0.114 > 180 Then Return Color.Black
        Return Color.White
    End Function

End Module
