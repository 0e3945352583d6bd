' Stand-in for the DSBarCode barcode control (DSBarCode.BarCodeCtrl): the original control can't be had here.
' It keeps the members strKala sets and draws the barcode itself with the NuGet package ZXing.Net (CODE_128).
Imports ZXing
Imports ZXing.Common

Namespace DSBarCode

    ''' <summary>
    ''' جای افقی بارکد در کنترل. NoSet یعنی از LeftMargin رسم شود.
    ''' </summary>
    Public Enum AlignType
        NoSet = 0
    End Enum

    ''' <summary>
    ''' پهنای هر میله بارکد به پیکسل.
    ''' </summary>
    Public Enum BarCodeWeight
        Med = 2
    End Enum

    ''' <summary>
    ''' کنترل نمایش بارکد: متن BarCode را به صورت CODE_128 رسم می کند، با سرتیتر و زیرنویس دلخواه.
    ''' </summary>
    Public Class BarCodeCtrl
        Inherits Control

        Private mBarCode As String = ""
        Private mBarCodeHeight As Integer = 50
        Private mHeaderText As String = ""
        Private mHeaderFont As New Font("Microsoft Sans Serif", 18.0!)
        Private mFooterFont As New Font("Microsoft Sans Serif", 8.0!)
        Private mShowHeader As Boolean = False
        Private mShowFooter As Boolean = True
        Private mLeftMargin As Integer = 10
        Private mTopMargin As Integer = 10
        Private mVertAlign As AlignType = AlignType.NoSet
        Private mWeight As BarCodeWeight = BarCodeWeight.Med

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
        End Sub

#Region " Properties "

        Public Property BarCode() As String
            Get
                Return mBarCode
            End Get
            Set(ByVal value As String)
                mBarCode = IIf(value Is Nothing, "", value)
                Invalidate()
            End Set
        End Property

        Public Property BarCodeHeight() As Integer
            Get
                Return mBarCodeHeight
            End Get
            Set(ByVal value As Integer)
                mBarCodeHeight = value
                Invalidate()
            End Set
        End Property

        Public Property HeaderText() As String
            Get
                Return mHeaderText
            End Get
            Set(ByVal value As String)
                mHeaderText = value
                Invalidate()
            End Set
        End Property

        Public Property HeaderFont() As Font
            Get
                Return mHeaderFont
            End Get
            Set(ByVal value As Font)
                mHeaderFont = value
                Invalidate()
            End Set
        End Property

        Public Property FooterFont() As Font
            Get
                Return mFooterFont
            End Get
            Set(ByVal value As Font)
                mFooterFont = value
                Invalidate()
            End Set
        End Property

        Public Property ShowHeader() As Boolean
            Get
                Return mShowHeader
            End Get
            Set(ByVal value As Boolean)
                mShowHeader = value
                Invalidate()
            End Set
        End Property

        Public Property ShowFooter() As Boolean
            Get
                Return mShowFooter
            End Get
            Set(ByVal value As Boolean)
                mShowFooter = value
                Invalidate()
            End Set
        End Property

        Public Property LeftMargin() As Integer
            Get
                Return mLeftMargin
            End Get
            Set(ByVal value As Integer)
                mLeftMargin = value
                Invalidate()
            End Set
        End Property

        Public Property TopMargin() As Integer
            Get
                Return mTopMargin
            End Get
            Set(ByVal value As Integer)
                mTopMargin = value
                Invalidate()
            End Set
        End Property

        Public Property VertAlign() As AlignType
            Get
                Return mVertAlign
            End Get
            Set(ByVal value As AlignType)
                mVertAlign = value
                Invalidate()
            End Set
        End Property

        Public Property Weight() As BarCodeWeight
            Get
                Return mWeight
            End Get
            Set(ByVal value As BarCodeWeight)
                mWeight = value
                Invalidate()
            End Set
        End Property

#End Region

#Region " Drawing "

        ''' <summary>
        ''' تصویر میله ها را با ZXing می سازد: پهنای هر میله Weight پیکسل، مگر آنکه در پهنای کنترل
        ''' جا نشود. متنی که CODE_128 نمی پذیرد (غیر ASCII) یا متن خالی تصویری ندارد.
        ''' </summary>
        Private Function MakeBars(ByVal MaxWidth As Integer) As Bitmap
            If mBarCode = "" OrElse mBarCodeHeight <= 0 Then Return Nothing
            Try
                Dim Writer As New BarcodeWriter With {.Format = BarcodeFormat.CODE_128, _
                    .Options = New EncodingOptions With {.Width = 1, .Height = mBarCodeHeight, .Margin = 0, .PureBarcode = True}}
                ' با پهنای 1، هر میله یک پیکسل است و پهنای تصویر تعداد میله ها را می دهد.
                Dim Bmp As Bitmap = Writer.Write(mBarCode)
                Dim Modules As Integer = Bmp.Width
                Dim ModuleWidth As Integer = Math.Max(1, CInt(mWeight))
                If Modules * ModuleWidth > MaxWidth Then ModuleWidth = Math.Max(1, MaxWidth \ Modules)
                If ModuleWidth = 1 Then Return Bmp
                Bmp.Dispose()
                Writer.Options.Width = Modules * ModuleWidth
                Return Writer.Write(mBarCode)
            Catch ex As ArgumentException
                Return Nothing
            End Try
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim y As Integer = mTopMargin
            Dim Width As Integer = Math.Max(1, ClientSize.Width - 2 * mLeftMargin)
            If mShowHeader AndAlso mHeaderText <> "" Then
                g.DrawString(mHeaderText, mHeaderFont, Brushes.Black, mLeftMargin, y)
                y += CInt(g.MeasureString(mHeaderText, mHeaderFont).Height)
            End If
            Dim Bars As Bitmap = MakeBars(Width)
            If Bars IsNot Nothing Then
                g.DrawImageUnscaled(Bars, mLeftMargin, y)
                y += Bars.Height
                Bars.Dispose()
            End If
            If mShowFooter AndAlso mBarCode <> "" Then
                g.DrawString(mBarCode, mFooterFont, Brushes.Black, mLeftMargin, y)
            End If
        End Sub

#End Region

    End Class

End Namespace
