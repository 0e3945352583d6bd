''' <summary>
''' Sidebar panel with a bottom-docked button strip. The three hidden pnlImage panels only store the
''' button's normal, hover and pressed images.
''' </summary>
Public Class ButtonListBar

    Private m_items As ButtonListBarItems = Nothing

    ''' <summary>
    ''' Returns the collection of items associated with this control. 
    ''' </summary>
    <System.ComponentModel.Description("Returns the collection of items associated with this control.")> _
    Public ReadOnly Property Items() As ButtonListBarItems
        Get
            ' Returns m_items as is. It starts as Nothing, so callers must be ready for Nothing.
            Dim retItems As ButtonListBarItems = m_items
            Return retItems
        End Get
    End Property

    ''' <summary>
    ''' The normal image is stored on hidden pnlImage0, not on the visible pnlButton.
    ''' </summary>
    Public Property ButtonBackgroundImage() As Image
        Get
            Return Me.pnlImage0.BackgroundImage
        End Get
        Set(ByVal value As Image)
            Me.pnlImage0.BackgroundImage = value
        End Set

    End Property

    Public Property ButtonMouseMoveImage() As Image
        Get
            Return Me.pnlImage1.BackgroundImage
        End Get
        Set(ByVal value As Image)
            Me.pnlImage1.BackgroundImage = value
        End Set

    End Property

    ''' <summary>
    ''' The pressed image is stored on hidden pnlImage2.
    ''' </summary>
    Public Property ButtonClickImage() As Image
        Get
            Return Me.pnlImage2.BackgroundImage
        End Get
        Set(ByVal value As Image)
            Me.pnlImage2.BackgroundImage = value
        End Set

    End Property

   
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class

''' <summary>
''' Represents a collection of ButtonListBarItem objects.
''' </summary>
Public Class ButtonListBarItems
    Inherits CollectionBase

End Class

Public Class ButtonListBarItem
    Implements ICloneable

    ''' <summary>
    ''' Implementation of ICloneable.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone

        Dim newItem As Object

        Return newItem
    End Function
End Class
