' Paints a Button subclass entirely from PNG images embedded in the executing assembly. MaskType
' and SchemeColor both default to None and repaint when set, and the mouse and Enabled handlers
' update State and repaint. OnPaint builds a resource name from these three values, loads the
' image through GetResBitmap and FindStream, resizes the control to the image and draws it over
' the background. If either property is None or no resource matches, nothing at all is painted.
Partial Public Class _MaskButton
    Inherits System.Windows.Forms.Button

    ''' <summary>
    ''' Its value becomes part of the resource name in OnPaint, so each state selects its own image.
    ''' </summary>
    Private State As State = State.Normal

    Enum Scheme
        None
        Blue
        Green
        Orange
        Brown
        Yellow
    End Enum


    Enum Type
        None
        Add
        Edit
        Delete
        OK
        Cancel
        Browse
        NextING
        Report
        Print
        [Exit]
    End Enum



    Private mMaskType As Type = Type.None
    Public Property MaskType() As Type
        Get
            Return mMaskType
        End Get
        Set(ByVal Value As Type)
            mMaskType = Value
            Invalidate()
        End Set
    End Property

    Private mScheme As Scheme = Scheme.None
    Public Property SchemeColor() As Scheme
        Get
            Return mScheme
        End Get
        Set(ByVal Value As Scheme)
            mScheme = Value
            Invalidate()
        End Set
    End Property

    Private mValue As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub
    Protected Overrides Sub OnMouseEnter(ByVal eventargs As EventArgs)
        State = State.MouseOver
        Invalidate()
        MyBase.OnMouseEnter(eventargs)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal eventargs As EventArgs)
        State = State.Normal
        Invalidate()
        MyBase.OnMouseLeave(eventargs)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal mevent As MouseEventArgs)
        ' Only the left button changes state; every button still raises MouseDown.
        If (mevent.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then State = State.MouseDown
        Invalidate()
        MyBase.OnMouseDown(mevent)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal mevent As Windows.Forms.MouseEventArgs)
        If (mevent.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then State = State.Normal
        Invalidate()
        MyBase.OnMouseUp(mevent)
    End Sub

    Private Sub MaskButton_EnabledChanged( _
        ByVal sender As Object, _
        ByVal e As EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            State = State.Normal
        Else
            State = State.Disable
        End If
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal pevent As Windows.Forms.PaintEventArgs)
        ' Or evaluates both sides; either value being None ends painting before anything,
        ' background included, is drawn.
        If mScheme = Scheme.None Or mMaskType = Type.None Then Exit Sub
        Dim objGraphics As Graphics = pevent.Graphics

        Dim str As String
        ' The & operator turns State into its numeric text: MaskType OK with scheme Green gives
        ' "Component_Library.OKG", then the state's number, then ".png".
        str = "Component_Library." & mMaskType.ToString & mScheme.ToString.Substring(0, 1) & State & ".png"
        Dim img As Image = GetResBitmap(str)

        If img Is Nothing Then Exit Sub


        ' The control takes the image's size on every paint, overriding any size set elsewhere.
        Me.Width = img.Width
        Me.Height = img.Height

        ' The background is painted first so the PNG's transparent areas show it.
        InvokePaintBackground(Me, New PaintEventArgs(pevent.Graphics, ClientRectangle))
        objGraphics.DrawImage(img, New Point(0, 0))
        ' GetResBitmap returns a new bitmap on each call, so it is released here after drawing.
        img.Dispose()

    End Sub

    ''' <summary>
    ''' Looks for an exact, case-sensitive match among the manifest resource names and opens that
    ''' stream, which the caller must dispose; returns Nothing when no name matches.
    ''' </summary>
    Protected Function FindStream(ByVal str As String) As IO.Stream
        Dim asm As System.Reflection.Assembly
        Dim manifest As String
        asm = System.Reflection.Assembly.GetExecutingAssembly()
        For Each manifest In asm.GetManifestResourceNames()
            If manifest = str Then
                Return asm.GetManifestResourceStream(manifest)
            End If
        Next
        Return Nothing

    End Function
    ''' <summary>
    ''' A Bitmap built from a stream needs that stream open for its lifetime, so the image is copied
    ''' before the source bitmap and stream are disposed. The caller owns the copy.
    ''' </summary>
    Protected Function GetResBitmap(ByVal str As String) As System.Drawing.Bitmap
        Dim stream As IO.Stream
        stream = FindStream(str)
        If stream Is Nothing Then
            Return Nothing
        Else
            Using stream
                Using src As New System.Drawing.Bitmap(stream)
                    Return New System.Drawing.Bitmap(src)
                End Using
            End Using
        End If
    End Function

End Class
