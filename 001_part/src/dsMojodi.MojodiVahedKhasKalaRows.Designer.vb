Option Strict Off
Option Explicit On

Partial Public Class dsMojodi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Mojodi1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moj() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodi1.MojColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moj' in table 'Mojodi1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodi1.MojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MojKol() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodi1.MojKolColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MojKol' in table 'Mojodi1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodi1.MojKolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sefaresh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodi1.SefareshColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sefaresh' in table 'Mojodi1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodi1.SefareshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arzesh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodi1.ArzeshColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Arzesh' in table 'Mojodi1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodi1.ArzeshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fani() As String
            Get
                Try 
                    Return CType(Me(Me.tableMojodi1.FaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fani' in table 'Mojodi1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodi1.FaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeNull() As Boolean
            Return Me.IsNull(Me.tableMojodi1.CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeNull()
            Me(Me.tableMojodi1.CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableMojodi1.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableMojodi1.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVahedNull() As Boolean
            Return Me.IsNull(Me.tableMojodi1.VahedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVahedNull()
            Me(Me.tableMojodi1.VahedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMojNull() As Boolean
            Return Me.IsNull(Me.tableMojodi1.MojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMojNull()
            Me(Me.tableMojodi1.MojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMojKolNull() As Boolean
            Return Me.IsNull(Me.tableMojodi1.MojKolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMojKolNull()
            Me(Me.tableMojodi1.MojKolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSefareshNull() As Boolean
            Return Me.IsNull(Me.tableMojodi1.SefareshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSefareshNull()
            Me(Me.tableMojodi1.SefareshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArzeshNull() As Boolean
            Return Me.IsNull(Me.tableMojodi1.ArzeshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArzeshNull()
            Me(Me.tableMojodi1.ArzeshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaniNull() As Boolean
            Return Me.IsNull(Me.tableMojodi1.FaniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaniNull()
            Me(Me.tableMojodi1.FaniColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MojodiVahedRow
        Inherits Global.System.Data.DataRow
        
        Private tableMojodiVahed As MojodiVahedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMojodiVahed = CType(Me.Table,MojodiVahedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KM_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed.KM_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KM_Code' in table 'MojodiVahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed.KM_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed.K_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Name' in table 'MojodiVahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed.K_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Vahed() As String
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed.K_VahedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Vahed' in table 'MojodiVahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed.K_VahedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KM_Moj() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed.KM_MojColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KM_Moj' in table 'MojodiVahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed.KM_MojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KM_MojKol() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed.KM_MojKolColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KM_MojKol' in table 'MojodiVahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed.KM_MojKolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_VahedKoli() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed.K_VahedKoliColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_VahedKoli' in table 'MojodiVahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed.K_VahedKoliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KM_Arzesh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed.KM_ArzeshColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KM_Arzesh' in table 'MojodiVahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed.KM_ArzeshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Zarib() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed.K_ZaribColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Zarib' in table 'MojodiVahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed.K_ZaribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_AddressAnbar() As String
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed.K_AddressAnbarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_AddressAnbar' in table 'MojodiVahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed.K_AddressAnbarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Fani() As String
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed.K_FaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Fani' in table 'MojodiVahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed.K_FaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKM_CodeNull() As Boolean
            Return Me.IsNull(Me.tableMojodiVahed.KM_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKM_CodeNull()
            Me(Me.tableMojodiVahed.KM_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_NameNull() As Boolean
            Return Me.IsNull(Me.tableMojodiVahed.K_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_NameNull()
            Me(Me.tableMojodiVahed.K_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_VahedNull() As Boolean
            Return Me.IsNull(Me.tableMojodiVahed.K_VahedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_VahedNull()
            Me(Me.tableMojodiVahed.K_VahedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKM_MojNull() As Boolean
            Return Me.IsNull(Me.tableMojodiVahed.KM_MojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKM_MojNull()
            Me(Me.tableMojodiVahed.KM_MojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKM_MojKolNull() As Boolean
            Return Me.IsNull(Me.tableMojodiVahed.KM_MojKolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKM_MojKolNull()
            Me(Me.tableMojodiVahed.KM_MojKolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_VahedKoliNull() As Boolean
            Return Me.IsNull(Me.tableMojodiVahed.K_VahedKoliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_VahedKoliNull()
            Me(Me.tableMojodiVahed.K_VahedKoliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKM_ArzeshNull() As Boolean
            Return Me.IsNull(Me.tableMojodiVahed.KM_ArzeshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKM_ArzeshNull()
            Me(Me.tableMojodiVahed.KM_ArzeshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_ZaribNull() As Boolean
            Return Me.IsNull(Me.tableMojodiVahed.K_ZaribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_ZaribNull()
            Me(Me.tableMojodiVahed.K_ZaribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_AddressAnbarNull() As Boolean
            Return Me.IsNull(Me.tableMojodiVahed.K_AddressAnbarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_AddressAnbarNull()
            Me(Me.tableMojodiVahed.K_AddressAnbarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_FaniNull() As Boolean
            Return Me.IsNull(Me.tableMojodiVahed.K_FaniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_FaniNull()
            Me(Me.tableMojodiVahed.K_FaniColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KhasKalaRow
        Inherits Global.System.Data.DataRow
        
        Private tableKhasKala As KhasKalaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKhasKala = CType(Me.Table,KhasKalaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableKhasKala.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'KhasKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKhasKala.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KindP() As String
            Get
                Try 
                    Return CType(Me(Me.tableKhasKala.KindPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KindP' in table 'KhasKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKhasKala.KindPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKhasKala.NoPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoP' in table 'KhasKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKhasKala.NoPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NamePrsn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKhasKala.NamePrsnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NamePrsn' in table 'KhasKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKhasKala.NamePrsnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameKala() As String
            Get
                Try 
                    Return CType(Me(Me.tableKhasKala.NameKalaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameKala' in table 'KhasKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKhasKala.NameKalaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKhasKala.NumColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num' in table 'KhasKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKhasKala.NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fee() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKhasKala.FeeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fee' in table 'KhasKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKhasKala.FeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mab() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKhasKala.MabColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mab' in table 'KhasKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKhasKala.MabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableKhasKala.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableKhasKala.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKindPNull() As Boolean
            Return Me.IsNull(Me.tableKhasKala.KindPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKindPNull()
            Me(Me.tableKhasKala.KindPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoPNull() As Boolean
            Return Me.IsNull(Me.tableKhasKala.NoPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoPNull()
            Me(Me.tableKhasKala.NoPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNamePrsnNull() As Boolean
            Return Me.IsNull(Me.tableKhasKala.NamePrsnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNamePrsnNull()
            Me(Me.tableKhasKala.NamePrsnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameKalaNull() As Boolean
            Return Me.IsNull(Me.tableKhasKala.NameKalaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameKalaNull()
            Me(Me.tableKhasKala.NameKalaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumNull() As Boolean
            Return Me.IsNull(Me.tableKhasKala.NumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumNull()
            Me(Me.tableKhasKala.NumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeeNull() As Boolean
            Return Me.IsNull(Me.tableKhasKala.FeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeeNull()
            Me(Me.tableKhasKala.FeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabNull() As Boolean
            Return Me.IsNull(Me.tableKhasKala.MabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabNull()
            Me(Me.tableKhasKala.MabColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SoodoZianRow
        Inherits Global.System.Data.DataRow
        
        Private tableSoodoZian As SoodoZianDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSoodoZian = CType(Me.Table,SoodoZianDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSoodoZian.CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code' in table 'SoodoZian' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoodoZian.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoodoZian.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'SoodoZian' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoodoZian.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumAvg() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSoodoZian.SumAvgColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumAvg' in table 'SoodoZian' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoodoZian.SumAvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumRial() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSoodoZian.SumRialColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumRial' in table 'SoodoZian' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoodoZian.SumRialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumForoosh() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSoodoZian.NumForooshColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumForoosh' in table 'SoodoZian' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoodoZian.NumForooshColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
