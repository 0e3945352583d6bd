Option Strict Off
Option Explicit On

Partial Public Class Emp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblVamPerson2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vam1_MabKol() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson2.Vam1_MabKolColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vam1_MabKol' in table 'tblVamPerson2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson2.Vam1_MabKolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mande() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblVamPerson2.MandeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mande' in table 'tblVamPerson2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVamPerson2.MandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsV_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson2.V_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetV_CodeNull()
            Me(Me.tabletblVamPerson2.V_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsV_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson2.V_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetV_NameNull()
            Me(Me.tabletblVamPerson2.V_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson2.P_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_CodeNull()
            Me(Me.tabletblVamPerson2.P_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPNameNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson2.PNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPNameNull()
            Me(Me.tabletblVamPerson2.PNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVam2_DatePNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson2.Vam2_DatePColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVam2_DatePNull()
            Me(Me.tabletblVamPerson2.Vam2_DatePColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVam2_MabNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson2.Vam2_MabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVam2_MabNull()
            Me(Me.tabletblVamPerson2.Vam2_MabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVam2_RadifNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson2.Vam2_RadifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVam2_RadifNull()
            Me(Me.tabletblVamPerson2.Vam2_RadifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVam1_MabKolNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson2.Vam1_MabKolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVam1_MabKolNull()
            Me(Me.tabletblVamPerson2.Vam1_MabKolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMandeNull() As Boolean
            Return Me.IsNull(Me.tabletblVamPerson2.MandeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMandeNull()
            Me(Me.tabletblVamPerson2.MandeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblAmarPRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblAmarP As tblAmarPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAmarP = CType(Me.Table,tblAmarPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAmarP.P1_YearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Year' in table 'tblAmarP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAmarP.P1_YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAmarP.P1_MonColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mon' in table 'tblAmarP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAmarP.P1_MonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mar_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAmarP.Mar_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mar_Name' in table 'tblAmarP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAmarP.Mar_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Markz() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAmarP.P1_MarkzColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Markz' in table 'tblAmarP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAmarP.P1_MarkzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vah_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAmarP.Vah_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vah_Name' in table 'tblAmarP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAmarP.Vah_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Vhed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAmarP.P1_VhedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Vhed' in table 'tblAmarP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAmarP.P1_VhedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TdatPerson() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAmarP.TdatPersonColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TdatPerson' in table 'tblAmarP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAmarP.TdatPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mard() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAmarP.MardColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mard' in table 'tblAmarP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAmarP.MardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_YearNull() As Boolean
            Return Me.IsNull(Me.tabletblAmarP.P1_YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_YearNull()
            Me(Me.tabletblAmarP.P1_YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MonNull() As Boolean
            Return Me.IsNull(Me.tabletblAmarP.P1_MonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MonNull()
            Me(Me.tabletblAmarP.P1_MonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMar_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblAmarP.Mar_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMar_NameNull()
            Me(Me.tabletblAmarP.Mar_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MarkzNull() As Boolean
            Return Me.IsNull(Me.tabletblAmarP.P1_MarkzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MarkzNull()
            Me(Me.tabletblAmarP.P1_MarkzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVah_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblAmarP.Vah_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVah_NameNull()
            Me(Me.tabletblAmarP.Vah_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_VhedNull() As Boolean
            Return Me.IsNull(Me.tabletblAmarP.P1_VhedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_VhedNull()
            Me(Me.tabletblAmarP.P1_VhedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTdatPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblAmarP.TdatPersonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTdatPersonNull()
            Me(Me.tabletblAmarP.TdatPersonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMardNull() As Boolean
            Return Me.IsNull(Me.tabletblAmarP.MardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMardNull()
            Me(Me.tabletblAmarP.MardColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblFishVijeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblFishVije As tblFishVijeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblFishVije = CType(Me.Table,tblFishVijeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Code() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblFishVije.P_CodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Code' in table 'tblFishVije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFishVije.P_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFishVije.P_FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_FullName' in table 'tblFishVije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFishVije.P_FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fil_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFishVije.Fil_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fil_Name' in table 'tblFishVije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFishVije.Fil_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maz_Mab() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblFishVije.Maz_MabColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maz_Mab' in table 'tblFishVije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFishVije.Maz_MabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mar_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFishVije.Mar_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mar_Name' in table 'tblFishVije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFishVije.Mar_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vah_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFishVije.Vah_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vah_Name' in table 'tblFishVije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFishVije.Vah_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblFishVije.P_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_CodeNull()
            Me(Me.tabletblFishVije.P_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_FullNameNull() As Boolean
            Return Me.IsNull(Me.tabletblFishVije.P_FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_FullNameNull()
            Me(Me.tabletblFishVije.P_FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFil_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblFishVije.Fil_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFil_NameNull()
            Me(Me.tabletblFishVije.Fil_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaz_MabNull() As Boolean
            Return Me.IsNull(Me.tabletblFishVije.Maz_MabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaz_MabNull()
            Me(Me.tabletblFishVije.Maz_MabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMar_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblFishVije.Mar_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMar_NameNull()
            Me(Me.tabletblFishVije.Mar_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVah_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblFishVije.Vah_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVah_NameNull()
            Me(Me.tabletblFishVije.Vah_NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblHokm1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblHokm1 As tblHokm1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHokm1 = CType(Me.Table,tblHokm1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property H1_No() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.H1_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H1_No' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.H1_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.P_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Code' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.P_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.P_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Name' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.P_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Family() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.P_FamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Family' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.P_FamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Shnas() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.P_ShnasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Shnas' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.P_ShnasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Mhal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.P_MhalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Mhal' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.P_MhalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_DateT() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.P_DateTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_DateT' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.P_DateTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_GensName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.P_GensNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_GensName' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.P_GensNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Pdar() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.P_PdarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Pdar' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.P_PdarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mad_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.Mad_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mad_Name' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.Mad_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Es_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.Es_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Name' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.Es_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mar_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.Mar_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mar_Name' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.Mar_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vah_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.Vah_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vah_Name' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.Vah_NameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
