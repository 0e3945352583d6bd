''' <summary>
''' فهرست انتخاب کد از جدول های پایه (انبار، اشخاص، مرکز، گروه ها، واحد، ارز، بانک، کاربر ...)
''' </summary>
Public Class dlgAccMenuCode
    Inherits dlgMenu

    ''' <summary>
    ''' یک مقدار برای هر جدول؛ نام های دیگری که فراخواننده ها برای همان جدول به کار برده اند
    ''' به همان مقدار اشاره می کنند.
    ''' </summary>
    Public Enum BankName As Integer
        ''' <summary>
        ''' Each base value from 1 to 13 selects one branch in the constructor; the aliases below
        ''' share these values, so Select Case on an alias lands in the same branch as its base
        ''' member.
        ''' </summary>
        Kala = 1
        Moshtari = 2
        Markaz = 3
        GorohK = 4
        Mantagh = 5
        Vahed = 6
        Arz = 7
        GorohT = 8
        GorohM = 9
        Anbar = 10
        User = 11
        Bank = 12
        ''' <summary>
        ''' Onvan has no Case of its own, so it and any value outside 1 to 12 reach Case Else, which
        ''' lists accounts from Onvan.
        ''' </summary>
        Onvan = 13

        ' Kala
        HesabKCode = Kala
        ' Moshtari
        acKala = Moshtari
        ''' <summary>
        ''' Since every alias equals its base member, converting such a value back to a name may
        ''' yield either name; compare values rather than names.
        ''' </summary>
        acMoshtari = Moshtari
        all_acc_det_sel = Moshtari
        AllMoshtari = Moshtari
        bnMoshtari = Moshtari
        Customer = Moshtari
        FindPrsn = Moshtari
        FrmMoshtari = Moshtari
        KalaPrsn = Moshtari
        Peopel = Moshtari
        Prsn = Moshtari
        PrsnForosh = Moshtari
        SecondAcc = Moshtari
        SybPrsn = Moshtari
        tbl_M = Moshtari
        ' Markaz
        acMarkazHazinePleGroup = Markaz
        FrmMarkaz = Markaz
        MarkazCode = Markaz
        MarkazName = Markaz
        SybMarkaz = Markaz
        tbl_Z = Markaz
        ' GorohK
        acGroupKala = GorohK
        clsGorohK = GorohK
        FindGroupK = GorohK
        frmGorohK = GorohK
        Goroh = GorohK
        GorohCode = GorohK
        GorohKala = GorohK
        GorohPCodeG = GorohK
        Grohe = GorohK
        GroupK = GorohK
        GruhKala = GorohK
        KalaGormeCode = GorohK
        Keeping = GorohK
        Kol = GorohK
        گروه = GorohK
        ' GorohM
        GroupM = GorohM
        ' Mantagh
        acGroup = Mantagh
        ' Vahed
        ACC2 = Vahed
        ' GorohT
        tashaboh = GorohT
        ' Anbar
        AnbarCode = Anbar
        BankAnbar = Anbar
        clsAnbar = Anbar
        FindAnbar = Anbar
        frmAnbar = Anbar
        Logic = Anbar
        prmAnbar = Anbar
        Store = Anbar
        SybAnbar = Anbar
        tbl_A = Anbar
        tblAnbar = Anbar
        UserData = Anbar
        انبار = Anbar
        ' User
        UserCode = User
        ' Bank
        AllCntrlCode = Bank
    End Enum

    ''' <summary>
    ''' ترتیب فهرست: بر اساس کد یا نام
    ''' </summary>
    Public Enum SortBy As Integer
        ''' <summary>
        ''' Only equality with Name is tested in the constructor; any other value sorts by Code.
        ''' </summary>
        Code = 2
        Name = 8
    End Enum

    ''' <summary>
    ''' Filter is used only for Moshtari and ignored for every other table; Sort and Target go
    ''' straight to ShowMenu, which also shows the form.
    ''' </summary>
    Public Sub New(ByVal Bank As BankName, Optional ByVal Filter As String = "", Optional ByVal Sort As SortBy = SortBy.Code, Optional ByVal Target As Object = Nothing)
        MyBase.New()
        Dim dt As DataTable
        Select Case Bank
            Case BankName.Kala
                dt = Fill("Select K_Code As Code, K_Name As Title From Kala", DBYear)
                Me.Text = "کالا"
            Case BankName.Moshtari
                ' Filter is appended after Where 1 = 1, so it must begin with a connective such as
                ' " and ..."; an empty Filter lists every person.
                dt = Fill("Select M_Code As Code, M_Name As Title From Moshtari Where 1 = 1" & Filter, DBYear)
                Me.Text = "اشخاص"
            Case BankName.Markaz
                ' Markaz, Arz, User and Bank are read from DBBase; every other table comes from
                ' the fiscal-year database DBYear.
                dt = Fill("Select Z_Code As Code, Z_Name As Title From Markaz", DBBase)
                Me.Text = "مرکز"
            Case BankName.GorohK
                dt = Fill("Select GK_Code As Code, GK_Name As Title From GorohK", DBYear)
                Me.Text = "گروه کالا"
            Case BankName.Mantagh
                dt = Fill("Select Code_mantagh As Code, Name_mantagh As Title From Mantagh", DBYear)
                Me.Text = "منطقه"
            Case BankName.Vahed
                dt = Fill("Select V_Code As Code, V_Name As Title From Vahed", DBYear)
                Me.Text = "واحد سنجش"
            Case BankName.Arz
                dt = Fill("Select A_Code As Code, A_Name As Title From Arz", DBBase)
                Me.Text = "ارز"
            Case BankName.GorohT
                dt = Fill("Select T_Code As Code, T_Name As Title From GorohT", DBYear)
                Me.Text = "گروه تشابه"
            Case BankName.GorohM
                dt = Fill("Select GM_Code As Code, GM_Name As Title From GorohM", DBYear)
                Me.Text = "گروه اشخاص"
            Case BankName.Anbar
                dt = Fill("Select A_Code As Code, A_Name As Title From Anbar", DBYear)
                Me.Text = "انبار"
            Case BankName.User
                ' User is bracketed because it is a reserved word in SQL Server.
                dt = Fill("Select U_No As Code, U_Name As Title From [User]", DBBase)
                Me.Text = "کاربر"
            Case BankName.Bank
                dt = Fill("Select BA_Code As Code, BA_Name As Title From Bank", DBBase)
                Me.Text = "بانک"
            Case Else
                ' Same query as dlgAccMenuAcc at level 0 with no group filter.
                dt = Fill("Select O_Acc As Code, O_Name As Title From Onvan Where O_Sub = '0'", DBYear)
                Me.Text = "حساب"
        End Select
        ' Every query aliases its columns to Code and Title, which ShowMenu and the filter depend
        ' on; e.g. SortBy.Name sorts the view on Title.
        ShowMenu(dt, IIf(Sort = SortBy.Name, "Title", "Code"), Target)
    End Sub

End Class
