Partial Public Class dsMojodi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PriodKalaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumVNull()
            Me(Me.tablePriodKala.NumVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabVNull() As Boolean
            Return Me.IsNull(Me.tablePriodKala.MabVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabVNull()
            Me(Me.tablePriodKala.MabVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumSNull() As Boolean
            Return Me.IsNull(Me.tablePriodKala.NumSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumSNull()
            Me(Me.tablePriodKala.NumSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabSNull() As Boolean
            Return Me.IsNull(Me.tablePriodKala.MabSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabSNull()
            Me(Me.tablePriodKala.MabSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumAvgNull() As Boolean
            Return Me.IsNull(Me.tablePriodKala.NumAvgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumAvgNull()
            Me(Me.tablePriodKala.NumAvgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabAvgNull() As Boolean
            Return Me.IsNull(Me.tablePriodKala.MabAvgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabAvgNull()
            Me(Me.tablePriodKala.MabAvgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArzNull() As Boolean
            Return Me.IsNull(Me.tablePriodKala.ArzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArzNull()
            Me(Me.tablePriodKala.ArzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumMojNull() As Boolean
            Return Me.IsNull(Me.tablePriodKala.NumMojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumMojNull()
            Me(Me.tablePriodKala.NumMojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabMojNull() As Boolean
            Return Me.IsNull(Me.tablePriodKala.MabMojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabMojNull()
            Me(Me.tablePriodKala.MabMojColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RakedKalaRow
        Inherits Global.System.Data.DataRow
        
        Private tableRakedKala As RakedKalaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRakedKala = CType(Me.Table,RakedKalaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRakedKala.CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code' in table 'RakedKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRakedKala.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableRakedKala.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'RakedKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRakedKala.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vahed() As String
            Get
                Try 
                    Return CType(Me(Me.tableRakedKala.VahedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vahed' in table 'RakedKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRakedKala.VahedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moj() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRakedKala.MojColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moj' in table 'RakedKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRakedKala.MojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDateKh() As String
            Get
                Try 
                    Return CType(Me(Me.tableRakedKala.EndDateKhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDateKh' in table 'RakedKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRakedKala.EndDateKhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndMabKh() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRakedKala.EndMabKhColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndMabKh' in table 'RakedKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRakedKala.EndMabKhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDateF() As String
            Get
                Try 
                    Return CType(Me(Me.tableRakedKala.EndDateFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDateF' in table 'RakedKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRakedKala.EndDateFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MabF() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRakedKala.MabFColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MabF' in table 'RakedKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRakedKala.MabFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeNull() As Boolean
            Return Me.IsNull(Me.tableRakedKala.CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeNull()
            Me(Me.tableRakedKala.CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableRakedKala.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableRakedKala.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVahedNull() As Boolean
            Return Me.IsNull(Me.tableRakedKala.VahedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVahedNull()
            Me(Me.tableRakedKala.VahedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMojNull() As Boolean
            Return Me.IsNull(Me.tableRakedKala.MojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMojNull()
            Me(Me.tableRakedKala.MojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateKhNull() As Boolean
            Return Me.IsNull(Me.tableRakedKala.EndDateKhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateKhNull()
            Me(Me.tableRakedKala.EndDateKhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndMabKhNull() As Boolean
            Return Me.IsNull(Me.tableRakedKala.EndMabKhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndMabKhNull()
            Me(Me.tableRakedKala.EndMabKhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateFNull() As Boolean
            Return Me.IsNull(Me.tableRakedKala.EndDateFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateFNull()
            Me(Me.tableRakedKala.EndDateFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabFNull() As Boolean
            Return Me.IsNull(Me.tableRakedKala.MabFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabFNull()
            Me(Me.tableRakedKala.MabFColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PorsantRow
        Inherits Global.System.Data.DataRow
        
        Private tablePorsant As PorsantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePorsant = CType(Me.Table,PorsantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tablePorsant.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'Porsant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePorsant.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KindP() As String
            Get
                Try 
                    Return CType(Me(Me.tablePorsant.KindPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KindP' in table 'Porsant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePorsant.KindPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePorsant.NoPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoP' in table 'Porsant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePorsant.NoPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NamePrsn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePorsant.NamePrsnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NamePrsn' in table 'Porsant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePorsant.NamePrsnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_Mab() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePorsant.F_MabColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F_Mab' in table 'Porsant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePorsant.F_MabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Mab() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePorsant.P_MabColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Mab' in table 'Porsant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePorsant.P_MabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tablePorsant.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tablePorsant.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKindPNull() As Boolean
            Return Me.IsNull(Me.tablePorsant.KindPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKindPNull()
            Me(Me.tablePorsant.KindPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoPNull() As Boolean
            Return Me.IsNull(Me.tablePorsant.NoPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoPNull()
            Me(Me.tablePorsant.NoPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNamePrsnNull() As Boolean
            Return Me.IsNull(Me.tablePorsant.NamePrsnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNamePrsnNull()
            Me(Me.tablePorsant.NamePrsnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_MabNull() As Boolean
            Return Me.IsNull(Me.tablePorsant.F_MabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_MabNull()
            Me(Me.tablePorsant.F_MabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_MabNull() As Boolean
            Return Me.IsNull(Me.tablePorsant.P_MabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_MabNull()
            Me(Me.tablePorsant.P_MabColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MojodiFirst2VahedRow
        Inherits Global.System.Data.DataRow
        
        Private tableMojodiFirst2Vahed As MojodiFirst2VahedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMojodiFirst2Vahed = CType(Me.Table,MojodiFirst2VahedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMojodiFirst2Vahed.CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code' in table 'MojodiFirst2Vahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiFirst2Vahed.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMojodiFirst2Vahed.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'MojodiFirst2Vahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiFirst2Vahed.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vahed() As String
            Get
                Try 
                    Return CType(Me(Me.tableMojodiFirst2Vahed.VahedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vahed' in table 'MojodiFirst2Vahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiFirst2Vahed.VahedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moj() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodiFirst2Vahed.MojColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moj' in table 'MojodiFirst2Vahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiFirst2Vahed.MojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MojKol() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodiFirst2Vahed.MojKolColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MojKol' in table 'MojodiFirst2Vahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiFirst2Vahed.MojKolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sefaresh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodiFirst2Vahed.SefareshColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sefaresh' in table 'MojodiFirst2Vahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiFirst2Vahed.SefareshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arzesh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodiFirst2Vahed.ArzeshColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Arzesh' in table 'MojodiFirst2Vahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiFirst2Vahed.ArzeshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodeAnbar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMojodiFirst2Vahed.CodeAnbarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodeAnbar' in table 'MojodiFirst2Vahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiFirst2Vahed.CodeAnbarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VahedKoli() As String
            Get
                Try 
                    Return CType(Me(Me.tableMojodiFirst2Vahed.VahedKoliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VahedKoli' in table 'MojodiFirst2Vahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiFirst2Vahed.VahedKoliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zarib() As String
            Get
                Try 
                    Return CType(Me(Me.tableMojodiFirst2Vahed.ZaribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zarib' in table 'MojodiFirst2Vahed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiFirst2Vahed.ZaribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeNull() As Boolean
            Return Me.IsNull(Me.tableMojodiFirst2Vahed.CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeNull()
            Me(Me.tableMojodiFirst2Vahed.CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableMojodiFirst2Vahed.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableMojodiFirst2Vahed.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVahedNull() As Boolean
            Return Me.IsNull(Me.tableMojodiFirst2Vahed.VahedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVahedNull()
            Me(Me.tableMojodiFirst2Vahed.VahedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMojNull() As Boolean
            Return Me.IsNull(Me.tableMojodiFirst2Vahed.MojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMojNull()
            Me(Me.tableMojodiFirst2Vahed.MojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMojKolNull() As Boolean
            Return Me.IsNull(Me.tableMojodiFirst2Vahed.MojKolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMojKolNull()
            Me(Me.tableMojodiFirst2Vahed.MojKolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSefareshNull() As Boolean
            Return Me.IsNull(Me.tableMojodiFirst2Vahed.SefareshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSefareshNull()
            Me(Me.tableMojodiFirst2Vahed.SefareshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArzeshNull() As Boolean
            Return Me.IsNull(Me.tableMojodiFirst2Vahed.ArzeshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArzeshNull()
            Me(Me.tableMojodiFirst2Vahed.ArzeshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeAnbarNull() As Boolean
            Return Me.IsNull(Me.tableMojodiFirst2Vahed.CodeAnbarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeAnbarNull()
            Me(Me.tableMojodiFirst2Vahed.CodeAnbarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVahedKoliNull() As Boolean
            Return Me.IsNull(Me.tableMojodiFirst2Vahed.VahedKoliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVahedKoliNull()
            Me(Me.tableMojodiFirst2Vahed.VahedKoliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZaribNull() As Boolean
            Return Me.IsNull(Me.tableMojodiFirst2Vahed.ZaribColumn)
        End Function
        
    End Class
    
End Class
