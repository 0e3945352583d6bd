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
    ''' <summary>
    ''' Mono's TableStyles refuses a style whose MappingName another style already has, also when
    ''' both are empty (.NET lets any number of empty ones in): a new style carries a name of its own
    ''' until a grid takes it, then is empty again, as the forms' designers leave it.
    ''' </summary>
    Private Shared mCount As Integer
    Private mNewName As String

    Public Sub New()
        MyBase.New()
        mCount += 1
        mNewName = ChrW(1) & mCount
        Me.MappingName = mNewName
        AddHandler Me.GridColumnStyles.CollectionChanged, AddressOf GridColumnStyles_CollectionChanged
    End Sub

    ''' <summary>
    ''' Mono's DataGrid also adds a column for each field a style with columns of its own leaves out
    ''' when the style is mapped to a table; .NET's shows only the style's columns, as the forms
    ''' expect: such a column is taken out again as it is added.
    ''' </summary>
    Private mMadeColumn As DataGridColumnStyle

    Protected Overrides Function CreateGridColumn(ByVal prop As System.ComponentModel.PropertyDescriptor, ByVal isDefault As Boolean) As DataGridColumnStyle
        If Me.GridColumnStyles.Count > 0 Then
            mMadeColumn = MyBase.CreateGridColumn(prop, isDefault)
            Return mMadeColumn
        End If
        Return MyBase.CreateGridColumn(prop, isDefault)
    End Function

    Private Sub GridColumnStyles_CollectionChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If e.Action = System.ComponentModel.CollectionChangeAction.Add AndAlso Not mMadeColumn Is Nothing AndAlso e.Element Is mMadeColumn Then
            mMadeColumn = Nothing
            Me.GridColumnStyles.Remove(CType(e.Element, DataGridColumnStyle))
        End If
    End Sub

    Public Overrides Property DataGrid() As System.Windows.Forms.DataGrid
        Get
            Return MyBase.DataGrid
        End Get
        Set(ByVal Value As System.Windows.Forms.DataGrid)
            MyBase.DataGrid = Value
            If Not Value Is Nothing AndAlso Me.MappingName = mNewName Then Me.MappingName = ""
        End Set
    End Property

    Public Property SchemeColor() As Scheme
        Get
            Return mScheme
        End Get
        Set(ByVal Value As Scheme)
            mScheme = Value
            Dim c As Color = StyleColor.FromName(Value.ToString)
            If c.IsEmpty Then Exit Property
            Me.HeaderBackColor = c
            Me.HeaderForeColor = StyleColor.Text(c)
            Me.SelectionBackColor = StyleColor.Light(Value.ToString, 0.3)
            Me.SelectionForeColor = Color.Black
            Me.AlternatingBackColor = StyleColor.Light(Value.ToString, 0.9)
        End Set
    End Property

End Class
