''' <summary>
''' A table style with a colour scheme: header, selection and alternating rows take the colour the
''' scheme's name gives.
''' </summary>
Public Class DataGridTableStyleControl
    Inherits System.Windows.Forms.DataGridTableStyle

    ''' <summary>
    ''' Scheme names the parts' forms set; names without a colour keep the style's own colours.
    ''' </summary>
    Enum Scheme
        None
        Armada
        Blue
        Blue_Orange
        BotGreen
        Bronze
        BROWN
        BurlyWood
        Classic
        [Default]
        Earth
        Element
        Financial2
        Forest
        FuchsiaRed
        Green
        Khakhi
        LightOrang
        LightYellow
        Mellow_Yellow
        Milky
        Normal
        [Object]
        Office2003
        Olive
        Pink
        Scheme3
        Style2
        Violett
        VS2005
        Web
        xWhite
        Yellow
        قهوه_اي
    End Enum

    Private mScheme As Scheme = Scheme.None

    Public Sub New()
        MyBase.New()
    End Sub

    Public Property SchemeColor() As Scheme
        Get
            Return mScheme
        End Get
        Set(ByVal Value As Scheme)
            mScheme = Value
            Dim c As Color = StyleColor.FromName(Value.ToString)
            If c.IsEmpty Then Exit Property
            Me.HeaderBackColor = c
            Me.HeaderForeColor = Color.White
            Me.SelectionBackColor = StyleColor.Light(Value.ToString, 0.3)
            Me.SelectionForeColor = Color.Black
            Me.AlternatingBackColor = StyleColor.Light(Value.ToString, 0.9)
        End Set
    End Property

End Class
