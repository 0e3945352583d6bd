Partial Public Class dsMojodi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SoodoZianRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sood() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSoodoZian.SoodColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sood' in table 'SoodoZian' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoodoZian.SoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarSad() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSoodoZian.DarSadColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarSad' in table 'SoodoZian' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoodoZian.DarSadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Vahed() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoodoZian.K_VahedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Vahed' in table 'SoodoZian' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoodoZian.K_VahedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeNull() As Boolean
            Return Me.IsNull(Me.tableSoodoZian.CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeNull()
            Me(Me.tableSoodoZian.CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableSoodoZian.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableSoodoZian.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumAvgNull() As Boolean
            Return Me.IsNull(Me.tableSoodoZian.SumAvgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumAvgNull()
            Me(Me.tableSoodoZian.SumAvgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumRialNull() As Boolean
            Return Me.IsNull(Me.tableSoodoZian.SumRialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumRialNull()
            Me(Me.tableSoodoZian.SumRialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumForooshNull() As Boolean
            Return Me.IsNull(Me.tableSoodoZian.NumForooshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumForooshNull()
            Me(Me.tableSoodoZian.NumForooshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoodNull() As Boolean
            Return Me.IsNull(Me.tableSoodoZian.SoodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoodNull()
            Me(Me.tableSoodoZian.SoodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarSadNull() As Boolean
            Return Me.IsNull(Me.tableSoodoZian.DarSadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarSadNull()
            Me(Me.tableSoodoZian.DarSadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_VahedNull() As Boolean
            Return Me.IsNull(Me.tableSoodoZian.K_VahedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_VahedNull()
            Me(Me.tableSoodoZian.K_VahedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KardeXRow
        Inherits Global.System.Data.DataRow
        
        Private tableKardeX As KardeXDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKardeX = CType(Me.Table,KardeXDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.NoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kind() As String
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.KindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kind' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.KindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.NumVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumV' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.NumVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MabV() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.MabVColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MabV' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.MabVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.NumSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumS' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.NumSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MabS() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.MabSColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MabS' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.MabSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumAvg() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.NumAvgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumAvg' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.NumAvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MabAvg() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.MabAvgColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MabAvg' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.MabAvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arz() As String
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.ArzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Arz' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.ArzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anbar() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.AnbarColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anbar' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.AnbarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NMV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.NMVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NMV' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.NMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.NMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NMS' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.NMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumIn_k() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.SumIn_kColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumIn_k' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.SumIn_kColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumOut_k() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKardeX.SumOut_kColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOut_k' in table 'KardeX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardeX.SumOut_kColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableKardeX.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableKardeX.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKindNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.KindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKindNull()
            Me(Me.tableKardeX.KindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableKardeX.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumVNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.NumVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumVNull()
            Me(Me.tableKardeX.NumVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabVNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.MabVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabVNull()
            Me(Me.tableKardeX.MabVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumSNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.NumSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumSNull()
            Me(Me.tableKardeX.NumSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabSNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.MabSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabSNull()
            Me(Me.tableKardeX.MabSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumAvgNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.NumAvgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumAvgNull()
            Me(Me.tableKardeX.NumAvgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabAvgNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.MabAvgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabAvgNull()
            Me(Me.tableKardeX.MabAvgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArzNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.ArzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArzNull()
            Me(Me.tableKardeX.ArzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnbarNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.AnbarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnbarNull()
            Me(Me.tableKardeX.AnbarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNMVNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.NMVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNMVNull()
            Me(Me.tableKardeX.NMVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNMSNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.NMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNMSNull()
            Me(Me.tableKardeX.NMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumIn_kNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.SumIn_kColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumIn_kNull()
            Me(Me.tableKardeX.SumIn_kColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumOut_kNull() As Boolean
            Return Me.IsNull(Me.tableKardeX.SumOut_kColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumOut_kNull()
            Me(Me.tableKardeX.SumOut_kColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PriodKalaRow
        Inherits Global.System.Data.DataRow
        
        Private tablePriodKala As PriodKalaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePriodKala = CType(Me.Table,PriodKalaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePriodKala.CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code' in table 'PriodKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePriodKala.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePriodKala.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'PriodKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePriodKala.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumV() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePriodKala.NumVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumV' in table 'PriodKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePriodKala.NumVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MabV() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePriodKala.MabVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MabV' in table 'PriodKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePriodKala.MabVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumS() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePriodKala.NumSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumS' in table 'PriodKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePriodKala.NumSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MabS() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePriodKala.MabSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MabS' in table 'PriodKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePriodKala.MabSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumAvg() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePriodKala.NumAvgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumAvg' in table 'PriodKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePriodKala.NumAvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MabAvg() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePriodKala.MabAvgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MabAvg' in table 'PriodKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePriodKala.MabAvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arz() As String
            Get
                Try 
                    Return CType(Me(Me.tablePriodKala.ArzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Arz' in table 'PriodKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePriodKala.ArzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumMoj() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePriodKala.NumMojColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumMoj' in table 'PriodKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePriodKala.NumMojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MabMoj() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePriodKala.MabMojColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MabMoj' in table 'PriodKala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePriodKala.MabMojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeNull() As Boolean
            Return Me.IsNull(Me.tablePriodKala.CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeNull()
            Me(Me.tablePriodKala.CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablePriodKala.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tablePriodKala.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumVNull() As Boolean
            Return Me.IsNull(Me.tablePriodKala.NumVColumn)
        End Function
        
    End Class
    
End Class
