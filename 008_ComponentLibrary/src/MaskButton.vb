' Draws a Button subclass's face itself, on top of the standard painting. The mouse, focus and
' Enabled handlers record the current state and a focus flag, then call Invalidate. WndProc lets
' the base class handle each message first, then redraws through DrawButton, DrawBorder and
' DrawText on a Graphics it creates and disposes for that message. SchemeColor picks the colour
' scheme and repaints at once, while MaskType only stores the kind of button.
Partial Public Class MaskButton

    Inherits System.Windows.Forms.Button

    ''' <summary>
    ''' Normal starts at 1, so the members are numbered 1 to 4 in order: Normal, MouseOver,
    ''' MouseDown, Disable.
    ''' </summary>
    Enum States
        Normal = 1
        MouseOver
        MouseDown
        Disable
    End Enum

    Enum Scheme
        Blue
        Green
        Orange
        Brown
        Olive
        ' Scheme names the parts' forms set; DrawButton takes the colour the name gives, others draw as Blue.
        [A]
        [Admin]
        [Beige]
        [Black]
        [BlueMoccaseen]
        [BotGreen]
        [ClassicWiseAndFormStyle]
        [Colorful]
        [CommandBar]
        [Cream2]
        [Custom]
        [Custom1]
        [Dark]
        [DarkPink]
        [EnableWine]
        [Exit]
        [Flat_Pink]
        [ForestGump]
        [freizeit]
        [General]
        [Generic]
        [Ghotoli]
        [Gray]
        [Green3]
        [GreenLeave]
        [GreenMask]
        [greenOriginal]
        [GreenWhite]
        [grid_steel]
        [HighWhite]
        [Khaki]
        [Lavander]
        [Mask]
        [MediumGoldenRod]
        [Mellow_Yellow]
        [MoccasinLemonChiffon]
        [None]
        [Ocean]
        [Office2003]
        [Office2007]
        [offWhite]
        [Pink]
        [Puprle]
        [Purple]
        [Red]
        [Rizz]
        [Rose]
        [Row]
        [RubineRed]
        [Scheme2]
        [Scheme_Green]
        [Scottish]
        [Silver]
        [Silver_And_Black]
        [SO2007Silver]
        [Style1]
        [Style2]
        [Style3]
        [System]
        [teal]
        [Ultra]
        [View]
        [Violet]
        [Warning]
        [WindowsBW]
        [xBrown]
        [YellowOrange]
        [بنفش]
        [قهوه_اي]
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
        ' Kinds the parts' forms set that draw as a plain button with its Text.
        [All]
        [Apply]
        [AutoType]
        [Beveled3D]
        [Bitmap]
        [btSave]
        [ButtonApplyChanges]
        [clear]
        [ContinueButton]
        [Custom]
        [DarkBall]
        [Data]
        [Date]
        [Enter]
        [Excel]
        [Find]
        [FixedMonth]
        [Flat]
        [Full]
        [GraphicButton]
        [Iedam]
        [ImageSearch]
        [Inquiry]
        [Irregular]
        [MaskUpDown]
        [No]
        [NoAccess]
        [NoMask]
        [Point]
        [preview]
        [Registration]
        [RETURN]
        [RoundedSquare]
        [Save]
        [Screen]
        [Search]
        [Second]
        [SPEC]
        [Static]
        [Style0]
        [T]
        [Text]
        [Third]
        [Traditional]
        [Update]
        [WARNING]
        [Write]
        [برجسته]
        [شيشه_اي]
    End Enum

    ''' <summary>
    ''' Nothing for an enum is its zero value, so the default kind is Type.None. The setter does not
    ''' call Invalidate, so a change shows only at the next repaint that has another cause.
    ''' </summary>
    Private mMaskType As Type = Nothing
    Public Property MaskType() As Type
        Get
            Return mMaskType
        End Get
        Set(ByVal Value As Type)
            mMaskType = Value

        End Set

    End Property


    ''' <summary>
    ''' Nothing here is Scheme.Blue, value 0, and the constructor sets Blue again explicitly.
    ''' </summary>
    Private mScheme As Scheme = Nothing
    Public Property SchemeColor() As Scheme
        Get
            Return mScheme
        End Get
        Set(ByVal Value As Scheme)
            mScheme = Value
            Me.Invalidate()
        End Set
    End Property
    Private BorderPen As Pen
    Private ArrowBrush As Brush
    Private ButtonBrush As Brush
    Private TextBrush As Brush
    Private MainRect As Rectangle
    Private ButtonSurRect As Rectangle
    Private ButtonRect As Rectangle
    Private pntArrow() As PointF = New PointF(2) {}
    Private VerticalMiddle As Integer
    Private ArrowPath As New Drawing2D.GraphicsPath

    Private TextLocation As PointF
    Private style As Scheme = Scheme.Blue
    Private state As States = States.Normal
    ''' <summary>
    ''' Holds the Graphics that WndProc creates for one message; it is disposed before WndProc
    ''' returns, so it is not usable between messages.
    ''' </summary>
    Private g As Graphics

    ''' <summary>
    ''' Set by OnEnter and cleared by OnLeave.
    ''' </summary>
    Private _focus As Boolean


    Sub New()

        InitializeComponent()

        mScheme = Scheme.Blue
    End Sub


    ''' <summary>
    ''' Focus changes only flip _focus and request a repaint; the base handler runs afterwards, so
    ''' Enter listeners see the updated flag.
    ''' </summary>
    Protected Overrides Sub OnEnter(ByVal eventargs As EventArgs)
        _focus = True
        Invalidate()

        MyBase.OnEnter(eventargs)
    End Sub

    Protected Overrides Sub OnLeave(ByVal eventargs As EventArgs)
        _focus = False
        Invalidate()
        MyBase.OnLeave(eventargs)
    End Sub

    ''' <summary>
    ''' Entering and leaving set the state regardless of any mouse button held, so leaving while
    ''' pressed returns the state to Normal.
    ''' </summary>
    Protected Overrides Sub OnMouseEnter(ByVal eventargs As EventArgs)
        state = States.MouseOver
        Me.Invalidate()
        MyBase.OnMouseEnter(eventargs)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal eventargs As EventArgs)
        state = States.Normal
        Me.Invalidate()
        MyBase.OnMouseLeave(eventargs)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal mevent As System.Windows.Forms.MouseEventArgs)
        ' The And mask tests the Left flag, so a right or middle press leaves the state unchanged
        ' but still invalidates and raises MouseDown.
        If (mevent.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then state = States.MouseDown
        Me.Invalidate()
        MyBase.OnMouseDown(mevent)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal mevent As System.Windows.Forms.MouseEventArgs)
        If (mevent.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then state = States.Normal
        Me.Invalidate()
        MyBase.OnMouseUp(mevent)
    End Sub

    Private Sub MaskButton_EnabledChanged( _
        ByVal sender As Object, _
        ByVal e As EventArgs) Handles Me.EnabledChanged
        ' IIf returns Object, so the chosen States value is converted back on assignment;
        ' re-enabling gives Normal even when the pointer is over the button.
        state = IIf(Me.Enabled, States.Normal, States.Disable)
        Me.Invalidate()
    End Sub


    Protected Overrides Sub WndProc(ByRef m As Message)
        ' The base procedure runs first, so the drawing below lands over whatever the standard
        ' Button painted for the same message.
        MyBase.WndProc(m)




        Select Case m.Msg
            ' &HF is WM_PAINT: the face is cleared to white when enabled or to the system control
            ' colour when disabled, then button, border without the focus flag and text are drawn
            ' in that order, each later layer over the earlier ones.
            Case &HF&
                g = Me.CreateGraphics()

                If Me.Enabled Then
                    g.Clear(Color.White)
                Else
                    g.Clear(Color.FromName("control"))
                End If

                DrawButton(g)
                DrawBorder(g, False)
                DrawText(g)
                g.Dispose()

            ' &H7 is WM_SETFOCUS: the same three layers are drawn on white with DrawBorder's flag
            ' set to True, whatever the Enabled state.
            Case &H7

                g = Me.CreateGraphics()
                g.Clear(Color.White)
                DrawButton(g)
                DrawBorder(g, True)
                DrawText(g)
                g.Dispose()

            Case &H7 'WM_SETFOCUS
            Case &H8 'WM_KILLFOCUS
            Case &H8
            Case &H200 'WM_MOUSEMOVE
            Case &H2AB

        End Select
    End Sub


End Class
