' Holds the state for a tabbed personnel form whose constructor opens on the tab matching a tpName
' value. For each of seven record kinds it keeps a DataTable, a DataView, an SQL adapter, and, for
' the six detail kinds, an edit flag and a FormStatus. The main adapter takes no parameters, while
' each detail adapter filters on @No, which must be supplied before filling.
Imports الماس

Partial Public Class empPersonly


    Inherits clsForm

    Sub New(ByVal pageName As tpName)
        MyBase.New()
        InitializeComponent()

        ' Any pageName that matches no case leaves whichever tab the designer selected.
        Select Case pageName

            ' Personl opens tpShow, not a page named after it.
            Case tpName.Personl : TabControl1.SelectedTab = tpShow
            Case tpName.Takfol : TabControl1.SelectedTab = tpTakfol
            Case tpName.Morkhsi : TabControl1.SelectedTab = tpMorkhsi
            Case tpName.Mamoriat : TabControl1.SelectedTab = tpMamoriat
            Case tpName.Tahsil : TabControl1.SelectedTab = tpTahsil
            Case tpName.Amozesh : TabControl1.SelectedTab = tpAmozesh
            Case tpName.Lbaskar : TabControl1.SelectedTab = tpLbaskar

        End Select
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When called from a finalizer (disposing False), the designer components are left alone
        ' and only the base class runs.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Each table is named after its record kind.
    ''' </summary>
    Dim dtPersonly As New DataTable("Personly")
    Dim dtTakfol As New DataTable("Takfol")
    Dim dtMorkhsi As New DataTable("Morkhsi")
    Dim dtMamoriat As New DataTable("Mamoriat")
    Dim dtTahsil As New DataTable("Tahsil")
    Dim dtAmozesh As New DataTable("Amozesh")
    Dim dtLbaskar As New DataTable("Lbaskar")

    Dim dvPersonly As New DataView
    Dim dvTakfol As New DataView
    Dim dvMorkhsi As New DataView
    Dim dvMamoriat As New DataView
    Dim dvTahsil As New DataView
    Dim dvAmozesh As New DataView
    Dim dvLbaskar As New DataView

    ''' <summary>
    ''' Str pads positive numbers with a leading space, so 42 becomes " 42" and LTrim turns it back
    ''' into "42". The left outer joins keep a person whose lookup code has no match, with those
    ''' lookup columns null. Only rows with P_Active = 1 load.
    ''' </summary>
    Dim sda As New SqlClient.SqlDataAdapter("Select lTrim(Str(P_Code)) AS P_Code, P_Family + ' ' + P_Name As P_FullName, * From Personly Left Outer Join Estekhdam On ES_Code = P_KindE  Left Outer Join Markz On P_Markz = Mar_Code Left Outer Join Vahed On P_Vhed = Vah_Code Left Outer Join Post On P_Post = Pos_Code  Left Outer Join Bank On P_Shobeh = Ban_Code Left Outer Join Maharat On Mah_Code = P_Mhart Left Outer Join Takhasos On Tak_Code = P_Tkhsoss Left Outer Join Madrak On P_Mdrak = Mad_Code Where P_Active = 1", clsGeneralModule.DBEMP)
    ''' <summary>
    ''' A T_Nsbat outside 1–4 gives a null Nsbat. T_Gens of 1 gives one label, and any other value,
    ''' including null, gives the other.
    ''' </summary>
    Dim sdaTakfol As New SqlClient.SqlDataAdapter("Select 1 As Radif, Case T_Nsbat When 1 Then 'همسر' When 2 Then 'فرزند' When 3 Then 'پدر' When 4 Then 'مادر' End As Nsbat, Case T_Gens When 1 Then 'زن' Else 'مرد' End AS Gens, * From Takfol Left Outer Join Madrak On T_Mdrak = Mad_Code Where T_Code = @No", clsGeneralModule.DBEMP)
    ''' <summary>
    ''' These inner joins drop rows whose kind code has no match in the lookup table. Rows come back
    ''' in order of start date.
    ''' </summary>
    Dim sdaMorkhsi As New SqlClient.SqlDataAdapter("Select 1 AS Radif, * From MorkhsyP Join Morkhsy On Mo_Kind = Mor_Code Where Mo_Code = @No Order By Mo_DateS", clsGeneralModule.DBEMP)
    Dim sdaMamoriat As New SqlClient.SqlDataAdapter("Select 1 AS Radif, * From MamoriatP Join Mamoriat On Ma_Kind = Mam_Code Where Ma_Code = @No Order By Ma_DateS", clsGeneralModule.DBEMP)
    Dim sdaTahsil As New SqlClient.SqlDataAdapter("Select 1 AS Radif, * From Tahsil Inner Join Madrak On Ta_Kind = Mad_Code Where Ta_Code = @No Order By Ta_DateE", clsGeneralModule.DBEMP)
    Dim sdaAmozesh As New SqlClient.SqlDataAdapter("Select 1 AS Radif, * From Amozesh Where Am_Code = @No Order By AM_DateS", clsGeneralModule.DBEMP)
    Dim sdaLbaskar As New SqlClient.SqlDataAdapter("Select 1 AS Radif, * From Lbaskar Join KindLbaskar ON LK_Code = L_No Where L_Code = @No Order By L_DateD", clsGeneralModule.DBEMP)

    ''' <summary>
    ''' The edit flags start False.
    ''' </summary>
    Dim edtTakfol As Boolean = False
    Dim edtMorkhsi As Boolean = False
    Dim edtMamoriat As Boolean = False
    Dim edtTahsil As Boolean = False
    Dim edtAmozesh As Boolean = False
    Dim edtLbaskar As Boolean = False

    ''' <summary>
    ''' Every status starts at Show.
    ''' </summary>
    Dim frmStatus As FormStatus = FormStatus.Show
    Dim stTakfol As FormStatus = FormStatus.Show
    Dim stMorkhsi As FormStatus = FormStatus.Show
    Dim stMamoriat As FormStatus = FormStatus.Show
    Dim stTahsil As FormStatus = FormStatus.Show
    Dim stAmozesh As FormStatus = FormStatus.Show
    Dim stLbaskar As FormStatus = FormStatus.Show

End Class
