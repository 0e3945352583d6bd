' A label that paints its own background as a linear gradient from Color1 to Color2 and draws its
' text twice: first in the Shadow color, then in ForeColor shifted by an offset chosen from
' Effect. A positive offset leaves the shadow showing above and to the left, which looks raised; a
' negative one leaves it below and to the right, which looks carved. The base text position comes
' from TextAlign and the measured text size. Every property setter invalidates the control, so a
' change shows on the next paint.
#Region " Imports "

Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

#End Region

#Region " Namespace "

#End Region

#Region " Class CustomLabel "

Partial Public Class CustomLabel
	Inherits System.Windows.Forms.Label

	Sub New()
		MyBase.New()

		' Raised01 gives a one-pixel offset, so a new label shows the raised look until Effect is
		' set.
		mEffect = Effect3D.Raised01

		' This call is required by the Component Designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call 
	End Sub

#Region " Effect 3D propertie "

	''' <summary>
	''' OnPaint turns RaisedN into an offset of N pixels and CarvedN into -N; plain Carved and any
	''' member that OnPaint has no case for get an offset of 0.
	''' </summary>
	Public Enum Effect3D
		None
		Raised01
		Raised02
		Raised03
		Carved
		Carved01
		Carved02
		Carved03
		' Effects the parts' forms set: the Shadow ones draw a shadow offset by 2, the others like None.
		[Draw3D]
		[Drop]
		[FullShadow]
		[Glow]
		[HorizentalAndVerticalEmbossed]
		[Metal]
		[Shade]
		[Shadow3D]
		[Shadow_Dark]
		[Shadow_RightBottom]
		[Shadowed]
		[ShadowWithLinearGradient]
		[Smudge]
		[Style6]
	End Enum

#End Region

#Region " LinearGradient propertie "

	''' <summary>
	''' Vertical and Horizontal have the opposite numbers from LinearGradientMode, where Horizontal
	''' is 0 and Vertical is 1; the two diagonals share 2 and 3.
	''' </summary>
	Public Enum LinearGradients
		Vertical = 0
		Horizontal = 1
		ForwardDiagonal = 2
		BackwardDiagonal = 3
	End Enum

#End Region

#Region " Declarations canvas "

	Private mEffect As Effect3D
	Private mShadow As Color = Color.Gray
	''' <summary>
	''' Starts at 0, which is LinearGradientMode.Horizontal, so the LinearGradient property first
	''' reads Horizontal.
	''' </summary>
	Private mLinearGradient As LinearGradientMode
	''' <summary>
	''' Both colors start as the same back color, so the gradient is flat until Color1 or Color2
	''' changes.
	''' </summary>
	Private mColor1 As Color = Me.BackColor
	Private mColor2 As Color = Me.BackColor
	Private mOnEffectChanged As EventHandler
	Public Event EffectChanged(ByVal sender As Object, ByVal ev As EventArgs)

#End Region

#Region " Effect 3D "

	Public Property Effect() As Effect3D
		Get
			Return mEffect
		End Get
		Set(ByVal Value As Effect3D)
			mEffect = Value
			Me.Invalidate()
		End Set
	End Property

#End Region

#Region " LinearGradientMode propertie "

	Public Property LinearGradient() As LinearGradients
		Get
			If mLinearGradient = LinearGradientMode.Vertical Then
				Return LinearGradients.Vertical
			ElseIf mLinearGradient = LinearGradientMode.Horizontal Then
				Return LinearGradients.Horizontal
			End If
			' Only the first two values need swapping; the diagonal values match and are cast
			' straight across.
			Return CType(mLinearGradient, LinearGradients)
		End Get
		Set(ByVal Value As LinearGradients)
			If Value = LinearGradients.Vertical Then
				mLinearGradient = LinearGradientMode.Vertical
			ElseIf Value = LinearGradients.Horizontal Then
				mLinearGradient = LinearGradientMode.Horizontal
			Else
				mLinearGradient = CType(Value, LinearGradientMode)
			End If
			Me.Invalidate()
		End Set
	End Property

#End Region

#Region " Shadow propertie "

	Public Property Shadow() As Color
		Get
			Return mShadow
		End Get
		Set(ByVal Value As Color)
			mShadow = Value
			Me.Invalidate()
		End Set
	End Property

#End Region

#Region " Color1 propertie "

	Public Property Color1() As Color
		Get
			Return mColor1
		End Get
		Set(ByVal Value As Color)
			mColor1 = Value
			Me.Invalidate()
		End Set
	End Property

#End Region

#Region " Color2 propertie "

	Public Property Color2() As Color
		Get
			Return mColor2
		End Get
		Set(ByVal Value As Color)
			mColor2 = Value
			Me.Invalidate()
		End Set
	End Property

#End Region

#Region " Implements "

	''' <summary>
	''' Repaints, then calls the handler held in mOnEffectChanged if one is set, passing this label
	''' as the sender.
	''' </summary>
	Protected Overridable Sub OnEffecChanged(ByVal e As EventArgs)
		Me.Invalidate()
		If (Not (Me.mOnEffectChanged) Is Nothing) Then
			Me.mOnEffectChanged.Invoke(Me, e)
		End If
	End Sub

#End Region

#Region " Paint "

	Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
		Dim Deplacement, ampl As Int32
		Dim MyBrush As New SolidBrush(Color.Red)
		Dim HLBrush As LinearGradientBrush
		Dim Rect As Rectangle
		' The size is in floating-point pixels, and the Integer positions below round the result:
		' a label 100 pixels wide with text 41 wide centres at (100 - 41) / 2 = 29.5, which is
		' stored as 30.
		Dim SaveSizeF As SizeF = e.Graphics.MeasureString(Me.Text, Me.Font)
		Dim vPos, hPos As Int32
		Select Case Me.TextAlign
			Case ContentAlignment.BottomLeft
				hPos = 2
				' Bottom alignments put the text flush with the lower edge, while left, right and
				' top alignments keep a 2-pixel margin.
				vPos = Me.Height - SaveSizeF.Height
			Case ContentAlignment.BottomCenter
				hPos = (Me.Width - SaveSizeF.Width) / 2
				vPos = Me.Height - SaveSizeF.Height
			Case ContentAlignment.BottomRight
				hPos = Me.Width - SaveSizeF.Width - 2
				vPos = Me.Height - SaveSizeF.Height
			Case ContentAlignment.MiddleLeft
				hPos = 2
				vPos = (Me.Height - SaveSizeF.Height) / 2
			Case ContentAlignment.MiddleCenter
				hPos = (Me.Width - SaveSizeF.Width) / 2
				vPos = (Me.Height - SaveSizeF.Height) / 2
			Case ContentAlignment.MiddleRight
				hPos = Me.Width - SaveSizeF.Width - 2
				vPos = (Me.Height - SaveSizeF.Height) / 2
			Case ContentAlignment.TopLeft
				hPos = 2
				vPos = 2
			Case ContentAlignment.TopCenter
				hPos = (Me.Width - SaveSizeF.Width) / 2
				vPos = 2
			Case ContentAlignment.TopRight
				hPos = Me.Width - SaveSizeF.Width - 2
				vPos = 2
		End Select
		' The same amount moves the text right and down; effects without a case keep both at 0, so
		' the second string covers the shadow exactly.
		Select Case mEffect
			Case Effect3D.None
				Deplacement = 0
				ampl = 0
			Case Effect3D.Raised01
				Deplacement = 1
				ampl = 1
			Case Effect3D.Raised02
				Deplacement = 2
				ampl = 2
			Case Effect3D.Raised03
				Deplacement = 3
				ampl = 3
			Case Effect3D.Carved01
				Deplacement = -1
				ampl = -1
			Case Effect3D.Carved02
				Deplacement = -2
				ampl = -2
			Case Effect3D.Carved03
				Deplacement = -3
				ampl = -3
			Case Effect3D.Shadow_RightBottom, Effect3D.Shadowed, Effect3D.Shadow3D, Effect3D.Shadow_Dark, Effect3D.ShadowWithLinearGradient, Effect3D.FullShadow, Effect3D.Drop
				Deplacement = 2
				ampl = 2
		End Select
		' Order matters: the clear and the gradient fill go first, then the shadow text, then the
		' ForeColor text on top, so only the shifted-out edge of the shadow stays visible.
		MyBrush.Color = mShadow
		e.Graphics.Clear(Me.BackColor)
		Rect = New Rectangle(0, 0, Me.Width, Me.Height)
		HLBrush = New LinearGradientBrush(Rect, Color1, Color2, mLinearGradient)
		e.Graphics.FillRectangle(HLBrush, Rect)
		e.Graphics.DrawString(Me.Text, Me.Font, MyBrush, hPos, vPos)
		MyBrush.Color = Me.ForeColor
		e.Graphics.DrawString(Me.Text, Me.Font, MyBrush, hPos + Deplacement, vPos + ampl)
		MyBrush.Dispose()
		HLBrush.Dispose()
	End Sub

#End Region

End Class

#End Region
