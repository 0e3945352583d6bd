Partial Public Class dsMojodi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblMISHsbPrsnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lastNoFaktor() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMISHsbPrsn.lastNoFaktorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lastNoFaktor' in table 'tblMISHsbPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMISHsbPrsn.lastNoFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lastDateFaktor() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMISHsbPrsn.lastDateFaktorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lastDateFaktor' in table 'tblMISHsbPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMISHsbPrsn.lastDateFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblMISHsbPrsn.M_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_CodeNull()
            Me(Me.tabletblMISHsbPrsn.M_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblMISHsbPrsn.M_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_NameNull()
            Me(Me.tabletblMISHsbPrsn.M_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_AtbarNull() As Boolean
            Return Me.IsNull(Me.tabletblMISHsbPrsn.M_AtbarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_AtbarNull()
            Me(Me.tabletblMISHsbPrsn.M_AtbarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumForoshNull() As Boolean
            Return Me.IsNull(Me.tabletblMISHsbPrsn.SumForoshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumForoshNull()
            Me(Me.tabletblMISHsbPrsn.SumForoshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxMandeHsbNull() As Boolean
            Return Me.IsNull(Me.tabletblMISHsbPrsn.MaxMandeHsbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxMandeHsbNull()
            Me(Me.tabletblMISHsbPrsn.MaxMandeHsbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMandeHsbNull() As Boolean
            Return Me.IsNull(Me.tabletblMISHsbPrsn.MandeHsbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMandeHsbNull()
            Me(Me.tabletblMISHsbPrsn.MandeHsbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumHazineNull() As Boolean
            Return Me.IsNull(Me.tabletblMISHsbPrsn.SumHazineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumHazineNull()
            Me(Me.tabletblMISHsbPrsn.SumHazineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslastNoFaktorNull() As Boolean
            Return Me.IsNull(Me.tabletblMISHsbPrsn.lastNoFaktorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlastNoFaktorNull()
            Me(Me.tabletblMISHsbPrsn.lastNoFaktorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslastDateFaktorNull() As Boolean
            Return Me.IsNull(Me.tabletblMISHsbPrsn.lastDateFaktorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlastDateFaktorNull()
            Me(Me.tabletblMISHsbPrsn.lastDateFaktorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblForoshKalaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblForoshKala As tblForoshKalaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblForoshKala = CType(Me.Table,tblForoshKalaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Code() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshKala.K_CodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Code' in table 'tblForoshKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshKala.K_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshKala.K_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Name' in table 'tblForoshKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshKala.K_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Vahed() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshKala.K_VahedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Vahed' in table 'tblForoshKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshKala.K_VahedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshKala.NumFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumF' in table 'tblForoshKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshKala.NumFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshKala.NumMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumM' in table 'tblForoshKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshKala.NumMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshKala.SumFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumF' in table 'tblForoshKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshKala.SumFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumM() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshKala.SumMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumM' in table 'tblForoshKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshKala.SumMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshKala.K_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_CodeNull()
            Me(Me.tabletblForoshKala.K_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshKala.K_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_NameNull()
            Me(Me.tabletblForoshKala.K_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_VahedNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshKala.K_VahedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_VahedNull()
            Me(Me.tabletblForoshKala.K_VahedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumFNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshKala.NumFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumFNull()
            Me(Me.tabletblForoshKala.NumFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumMNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshKala.NumMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumMNull()
            Me(Me.tabletblForoshKala.NumMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumFNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshKala.SumFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumFNull()
            Me(Me.tabletblForoshKala.SumFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumMNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshKala.SumMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumMNull()
            Me(Me.tabletblForoshKala.SumMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblForoshMoshtariRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblForoshMoshtari As tblForoshMoshtariDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblForoshMoshtari = CType(Me.Table,tblForoshMoshtariDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_Code() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMoshtari.M_CodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Code' in table 'tblForoshMoshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMoshtari.M_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMoshtari.M_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Name' in table 'tblForoshMoshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMoshtari.M_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kind() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMoshtari.KindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kind' in table 'tblForoshMoshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMoshtari.KindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_Goroh() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMoshtari.M_GorohColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Goroh' in table 'tblForoshMoshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMoshtari.M_GorohColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMoshtari.NumFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumF' in table 'tblForoshMoshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMoshtari.NumFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMoshtari.NumMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumM' in table 'tblForoshMoshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMoshtari.NumMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMoshtari.SumFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumF' in table 'tblForoshMoshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMoshtari.SumFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumM() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMoshtari.SumMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumM' in table 'tblForoshMoshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMoshtari.SumMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshMoshtari.M_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_CodeNull()
            Me(Me.tabletblForoshMoshtari.M_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshMoshtari.M_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_NameNull()
            Me(Me.tabletblForoshMoshtari.M_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKindNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshMoshtari.KindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKindNull()
            Me(Me.tabletblForoshMoshtari.KindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_GorohNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshMoshtari.M_GorohColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_GorohNull()
            Me(Me.tabletblForoshMoshtari.M_GorohColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumFNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshMoshtari.NumFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumFNull()
            Me(Me.tabletblForoshMoshtari.NumFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumMNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshMoshtari.NumMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumMNull()
            Me(Me.tabletblForoshMoshtari.NumMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumFNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshMoshtari.SumFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumFNull()
            Me(Me.tabletblForoshMoshtari.SumFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumMNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshMoshtari.SumMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumMNull()
            Me(Me.tabletblForoshMoshtari.SumMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MojodiVahed1Row
        Inherits Global.System.Data.DataRow
        
        Private tableMojodiVahed1 As MojodiVahed1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMojodiVahed1 = CType(Me.Table,MojodiVahed1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KM_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed1.KM_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KM_Code' in table 'MojodiVahed1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed1.KM_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed1.K_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Name' in table 'MojodiVahed1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed1.K_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Vahed() As String
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed1.K_VahedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Vahed' in table 'MojodiVahed1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed1.K_VahedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KM_Moj() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed1.KM_MojColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KM_Moj' in table 'MojodiVahed1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed1.KM_MojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KM_MojKol() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed1.KM_MojKolColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KM_MojKol' in table 'MojodiVahed1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed1.KM_MojKolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_VahedKoli() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed1.K_VahedKoliColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_VahedKoli' in table 'MojodiVahed1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed1.K_VahedKoliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KM_Arzesh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed1.KM_ArzeshColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KM_Arzesh' in table 'MojodiVahed1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed1.KM_ArzeshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Zarib() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed1.K_ZaribColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Zarib' in table 'MojodiVahed1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed1.K_ZaribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_AddressAnbar() As String
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed1.K_AddressAnbarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_AddressAnbar' in table 'MojodiVahed1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed1.K_AddressAnbarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Fani() As String
            Get
                Try 
                    Return CType(Me(Me.tableMojodiVahed1.K_FaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Fani' in table 'MojodiVahed1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMojodiVahed1.K_FaniColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
