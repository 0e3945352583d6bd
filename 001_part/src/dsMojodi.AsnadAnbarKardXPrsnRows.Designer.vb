Option Strict Off
Option Explicit On

Partial Public Class dsMojodi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MojodiFirst2VahedRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZaribNull()
            Me(Me.tableMojodiFirst2Vahed.ZaribColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AsnadAnbarRow
        Inherits Global.System.Data.DataRow
        
        Private tableAsnadAnbar As AsnadAnbarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAsnadAnbar = CType(Me.Table,AsnadAnbarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsnadAnbar.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'AsnadAnbar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsnadAnbar.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kind() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsnadAnbar.KindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kind' in table 'AsnadAnbar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsnadAnbar.KindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sharh() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsnadAnbar.SharhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sharh' in table 'AsnadAnbar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsnadAnbar.SharhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vahed() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsnadAnbar.VahedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vahed' in table 'AsnadAnbar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsnadAnbar.VahedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumV() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAsnadAnbar.NumVColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumV' in table 'AsnadAnbar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsnadAnbar.NumVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumS() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAsnadAnbar.NumSColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumS' in table 'AsnadAnbar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsnadAnbar.NumSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MabV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAsnadAnbar.MabVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MabV' in table 'AsnadAnbar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsnadAnbar.MabVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MabKol() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAsnadAnbar.MabKolColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MabKol' in table 'AsnadAnbar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsnadAnbar.MabKolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableAsnadAnbar.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableAsnadAnbar.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKindNull() As Boolean
            Return Me.IsNull(Me.tableAsnadAnbar.KindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKindNull()
            Me(Me.tableAsnadAnbar.KindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSharhNull() As Boolean
            Return Me.IsNull(Me.tableAsnadAnbar.SharhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSharhNull()
            Me(Me.tableAsnadAnbar.SharhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVahedNull() As Boolean
            Return Me.IsNull(Me.tableAsnadAnbar.VahedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVahedNull()
            Me(Me.tableAsnadAnbar.VahedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumVNull() As Boolean
            Return Me.IsNull(Me.tableAsnadAnbar.NumVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumVNull()
            Me(Me.tableAsnadAnbar.NumVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumSNull() As Boolean
            Return Me.IsNull(Me.tableAsnadAnbar.NumSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumSNull()
            Me(Me.tableAsnadAnbar.NumSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabVNull() As Boolean
            Return Me.IsNull(Me.tableAsnadAnbar.MabVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabVNull()
            Me(Me.tableAsnadAnbar.MabVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabKolNull() As Boolean
            Return Me.IsNull(Me.tableAsnadAnbar.MabKolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabKolNull()
            Me(Me.tableAsnadAnbar.MabKolColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KardXPrsnRow
        Inherits Global.System.Data.DataRow
        
        Private tableKardXPrsn As KardXPrsnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKardXPrsn = CType(Me.Table,KardXPrsnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.NoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kind() As String
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.KindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kind' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.KindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.NumVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumV' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.NumVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumB() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.NumBColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumB' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.NumBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.NumSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumS' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.NumSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FeeS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.FeeSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FeeS' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.FeeSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MabS() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.MabSColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MabS' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.MabSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumAvg() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.NumAvgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumAvg' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.NumAvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arz() As String
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.ArzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Arz' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.ArzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anbar() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.AnbarColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anbar' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.AnbarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NMV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.NMVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NMV' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.NMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKardXPrsn.NMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NMS' in table 'KardXPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKardXPrsn.NMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableKardXPrsn.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableKardXPrsn.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKindNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.KindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKindNull()
            Me(Me.tableKardXPrsn.KindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableKardXPrsn.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumVNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.NumVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumVNull()
            Me(Me.tableKardXPrsn.NumVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumBNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.NumBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumBNull()
            Me(Me.tableKardXPrsn.NumBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumSNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.NumSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumSNull()
            Me(Me.tableKardXPrsn.NumSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeeSNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.FeeSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeeSNull()
            Me(Me.tableKardXPrsn.FeeSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabSNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.MabSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabSNull()
            Me(Me.tableKardXPrsn.MabSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumAvgNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.NumAvgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumAvgNull()
            Me(Me.tableKardXPrsn.NumAvgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArzNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.ArzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArzNull()
            Me(Me.tableKardXPrsn.ArzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnbarNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.AnbarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnbarNull()
            Me(Me.tableKardXPrsn.AnbarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNMVNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.NMVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNMVNull()
            Me(Me.tableKardXPrsn.NMVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNMSNull() As Boolean
            Return Me.IsNull(Me.tableKardXPrsn.NMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNMSNull()
            Me(Me.tableKardXPrsn.NMSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblMISHsbPrsnRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMISHsbPrsn As tblMISHsbPrsnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMISHsbPrsn = CType(Me.Table,tblMISHsbPrsnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMISHsbPrsn.M_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Code' in table 'tblMISHsbPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMISHsbPrsn.M_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMISHsbPrsn.M_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Name' in table 'tblMISHsbPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMISHsbPrsn.M_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_Atbar() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblMISHsbPrsn.M_AtbarColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Atbar' in table 'tblMISHsbPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMISHsbPrsn.M_AtbarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumForosh() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMISHsbPrsn.SumForoshColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumForosh' in table 'tblMISHsbPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMISHsbPrsn.SumForoshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxMandeHsb() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMISHsbPrsn.MaxMandeHsbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxMandeHsb' in table 'tblMISHsbPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMISHsbPrsn.MaxMandeHsbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MandeHsb() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMISHsbPrsn.MandeHsbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MandeHsb' in table 'tblMISHsbPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMISHsbPrsn.MandeHsbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumHazine() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMISHsbPrsn.SumHazineColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumHazine' in table 'tblMISHsbPrsn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMISHsbPrsn.SumHazineColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
