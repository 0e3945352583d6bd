''' <summary>
''' Extends a menu item with a string tag kept in a private field.
''' </summary>
Public Class MenuItemControl
    Inherits MenuItem
    Private mTag As String

    Public Property Tag() As String
        Get
            Return mTag
        End Get
        Set(ByVal Value As String)
            mTag = Value
        End Set
    End Property


End Class
