Option Strict Off
Option Explicit On

Partial Public Class Emp
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblChrtSazmanRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblChrtSazman As tblChrtSazmanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblChrtSazman = CType(Me.Table,tblChrtSazmanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mar_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblChrtSazman.Mar_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mar_Code' in table 'tblChrtSazman' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChrtSazman.Mar_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mar_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblChrtSazman.Mar_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mar_Name' in table 'tblChrtSazman' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChrtSazman.Mar_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vah_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblChrtSazman.Vah_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vah_Code' in table 'tblChrtSazman' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChrtSazman.Vah_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vah_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblChrtSazman.Vah_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vah_Name' in table 'tblChrtSazman' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChrtSazman.Vah_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblChrtSazman.Pos_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pos_Code' in table 'tblChrtSazman' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChrtSazman.Pos_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblChrtSazman.Pos_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pos_Name' in table 'tblChrtSazman' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChrtSazman.Pos_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Code() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblChrtSazman.P_CodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Code' in table 'tblChrtSazman' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChrtSazman.P_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblChrtSazman.P_FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_FullName' in table 'tblChrtSazman' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChrtSazman.P_FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tak_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblChrtSazman.Tak_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tak_Name' in table 'tblChrtSazman' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChrtSazman.Tak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mah_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblChrtSazman.Mah_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mah_Name' in table 'tblChrtSazman' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChrtSazman.Mah_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mad_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblChrtSazman.Mad_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mad_Name' in table 'tblChrtSazman' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChrtSazman.Mad_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Es_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblChrtSazman.Es_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Name' in table 'tblChrtSazman' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChrtSazman.Es_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_DateE() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblChrtSazman.P_DateEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_DateE' in table 'tblChrtSazman' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChrtSazman.P_DateEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMar_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblChrtSazman.Mar_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMar_CodeNull()
            Me(Me.tabletblChrtSazman.Mar_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMar_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblChrtSazman.Mar_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMar_NameNull()
            Me(Me.tabletblChrtSazman.Mar_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVah_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblChrtSazman.Vah_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVah_CodeNull()
            Me(Me.tabletblChrtSazman.Vah_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVah_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblChrtSazman.Vah_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVah_NameNull()
            Me(Me.tabletblChrtSazman.Vah_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblChrtSazman.Pos_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_CodeNull()
            Me(Me.tabletblChrtSazman.Pos_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblChrtSazman.Pos_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_NameNull()
            Me(Me.tabletblChrtSazman.Pos_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblChrtSazman.P_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_CodeNull()
            Me(Me.tabletblChrtSazman.P_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_FullNameNull() As Boolean
            Return Me.IsNull(Me.tabletblChrtSazman.P_FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_FullNameNull()
            Me(Me.tabletblChrtSazman.P_FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTak_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblChrtSazman.Tak_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTak_NameNull()
            Me(Me.tabletblChrtSazman.Tak_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMah_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblChrtSazman.Mah_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMah_NameNull()
            Me(Me.tabletblChrtSazman.Mah_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMad_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblChrtSazman.Mad_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMad_NameNull()
            Me(Me.tabletblChrtSazman.Mad_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEs_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblChrtSazman.Es_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEs_NameNull()
            Me(Me.tabletblChrtSazman.Es_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_DateENull() As Boolean
            Return Me.IsNull(Me.tabletblChrtSazman.P_DateEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_DateENull()
            Me(Me.tabletblChrtSazman.P_DateEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblLbaskarRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_DateDNull()
            Me(Me.tabletblLbaskar.L_DateDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_DatePNull() As Boolean
            Return Me.IsNull(Me.tabletblLbaskar.L_DatePColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_DatePNull()
            Me(Me.tabletblLbaskar.L_DatePColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblVamPerson1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblVamPerson1 As tblVamPerson1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVamPerson1 = CType(Me.Table,tblVamPerson1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vah_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson1.Vah_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vah_Name' in table 'tblVamPerson1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson1.Vah_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson1.P_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Code' in table 'tblVamPerson1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson1.P_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson1.PNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PName' in table 'tblVamPerson1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson1.PNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vam1_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson1.Vam1_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vam1_Date' in table 'tblVamPerson1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson1.Vam1_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vam1_MabKol() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson1.Vam1_MabKolColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vam1_MabKol' in table 'tblVamPerson1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson1.Vam1_MabKolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vam1_No() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson1.Vam1_NoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vam1_No' in table 'tblVamPerson1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson1.Vam1_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TdadPardakht() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson1.TdadPardakhtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TdadPardakht' in table 'tblVamPerson1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson1.TdadPardakhtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pardakht() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson1.PardakhtColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pardakht' in table 'tblVamPerson1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson1.PardakhtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVah_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson1.Vah_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVah_NameNull()
            Me(Me.tabletblVamPerson1.Vah_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson1.P_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_CodeNull()
            Me(Me.tabletblVamPerson1.P_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPNameNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson1.PNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPNameNull()
            Me(Me.tabletblVamPerson1.PNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVam1_DateNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson1.Vam1_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVam1_DateNull()
            Me(Me.tabletblVamPerson1.Vam1_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVam1_MabKolNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson1.Vam1_MabKolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVam1_MabKolNull()
            Me(Me.tabletblVamPerson1.Vam1_MabKolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVam1_NoNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson1.Vam1_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVam1_NoNull()
            Me(Me.tabletblVamPerson1.Vam1_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTdadPardakhtNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson1.TdadPardakhtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTdadPardakhtNull()
            Me(Me.tabletblVamPerson1.TdadPardakhtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPardakhtNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson1.PardakhtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPardakhtNull()
            Me(Me.tabletblVamPerson1.PardakhtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblVamPerson2Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblVamPerson2 As tblVamPerson2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVamPerson2 = CType(Me.Table,tblVamPerson2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson2.V_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_Code' in table 'tblVamPerson2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson2.V_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson2.V_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_Name' in table 'tblVamPerson2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson2.V_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson2.P_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Code' in table 'tblVamPerson2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson2.P_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson2.PNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PName' in table 'tblVamPerson2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson2.PNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vam2_DateP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson2.Vam2_DatePColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vam2_DateP' in table 'tblVamPerson2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson2.Vam2_DatePColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vam2_Mab() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson2.Vam2_MabColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vam2_Mab' in table 'tblVamPerson2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson2.Vam2_MabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vam2_Radif() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson2.Vam2_RadifColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vam2_Radif' in table 'tblVamPerson2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson2.Vam2_RadifColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
