Option Strict Off
Option Explicit On

Partial Public Class dsPrintFactor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblFactor2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Symbol() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.A_SymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Symbol' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.A_SymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Kdarsad() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_KdarsadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_Kdarsad' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_KdarsadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRadifNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.RadifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRadifNull()
            Me(Me.tabletblFactor2.RadifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_KalaNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_KalaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_KalaNull()
            Me(Me.tabletblFactor2.FK_KalaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_NameNull()
            Me(Me.tabletblFactor2.FK_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_ShrhNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_ShrhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_ShrhNull()
            Me(Me.tabletblFactor2.FK_ShrhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_NumNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_NumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_NumNull()
            Me(Me.tabletblFactor2.FK_NumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_NumKoliNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_NumKoliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_NumKoliNull()
            Me(Me.tabletblFactor2.FK_NumKoliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_VahedNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_VahedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_VahedNull()
            Me(Me.tabletblFactor2.FK_VahedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_TolAbzarNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_TolAbzarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_TolAbzarNull()
            Me(Me.tabletblFactor2.FK_TolAbzarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_TolNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_TolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_TolNull()
            Me(Me.tabletblFactor2.FK_TolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_ArzeNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_ArzeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_ArzeNull()
            Me(Me.tabletblFactor2.FK_ArzeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_TdadNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_TdadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_TdadNull()
            Me(Me.tabletblFactor2.FK_TdadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_MabNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_MabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_MabNull()
            Me(Me.tabletblFactor2.FK_MabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_SumNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_SumNull()
            Me(Me.tabletblFactor2.FK_SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_T2BasteNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_T2BasteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_T2BasteNull()
            Me(Me.tabletblFactor2.FK_T2BasteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_ModatNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_ModatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_ModatNull()
            Me(Me.tabletblFactor2.FK_ModatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB_ModatNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.B_ModatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB_ModatNull()
            Me(Me.tabletblFactor2.B_ModatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_FaniNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.K_FaniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_FaniNull()
            Me(Me.tabletblFactor2.K_FaniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_VaznNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.K_VaznColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_VaznNull()
            Me(Me.tabletblFactor2.K_VaznColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_ArzNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_ArzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_ArzNull()
            Me(Me.tabletblFactor2.FK_ArzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_SumArzNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_SumArzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_SumArzNull()
            Me(Me.tabletblFactor2.FK_SumArzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_SymbolNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.A_SymbolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_SymbolNull()
            Me(Me.tabletblFactor2.A_SymbolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_KdarsadNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor2.FK_KdarsadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_KdarsadNull()
            Me(Me.tabletblFactor2.FK_KdarsadColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _وارده_صادره_کالاRow
        Inherits Global.System.Data.DataRow
        
        Private _tableوارده_صادره_کالا As _وارده_صادره_کالاDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableوارده_صادره_کالا = CType(Me.Table,_وارده_صادره_کالاDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property تاریخ() As String
            Get
                Try 
                    Return CType(Me(Me._tableوارده_صادره_کالا.تاریخColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'تاریخ' in table 'وارده/صادره کالا' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableوارده_صادره_کالا.تاریخColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property نوع_سند() As String
            Get
                Try 
                    Return CType(Me(Me._tableوارده_صادره_کالا.نوع_سندColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'نوع سند' in table 'وارده/صادره کالا' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableوارده_صادره_کالا.نوع_سندColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property کد_کالا() As Integer
            Get
                Try 
                    Return CType(Me(Me._tableوارده_صادره_کالا.کد_کالاColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'کد کالا' in table 'وارده/صادره کالا' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableوارده_صادره_کالا.کد_کالاColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property نام_کالا() As String
            Get
                Try 
                    Return CType(Me(Me._tableوارده_صادره_کالا.نام_کالاColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'نام کالا' in table 'وارده/صادره کالا' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableوارده_صادره_کالا.نام_کالاColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property واحد() As String
            Get
                Try 
                    Return CType(Me(Me._tableوارده_صادره_کالا.واحدColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'واحد' in table 'وارده/صادره کالا' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableوارده_صادره_کالا.واحدColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _شخص_انبار() As String
            Get
                Try 
                    Return CType(Me(Me._tableوارده_صادره_کالا._شخص_انبارColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'شخص/انبار' in table 'وارده/صادره کالا' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableوارده_صادره_کالا._شخص_انبارColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property مقدار() As Decimal
            Get
                Try 
                    Return CType(Me(Me._tableوارده_صادره_کالا.مقدارColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'مقدار' in table 'وارده/صادره کالا' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableوارده_صادره_کالا.مقدارColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property فی() As Long
            Get
                Try 
                    Return CType(Me(Me._tableوارده_صادره_کالا.فیColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'فی' in table 'وارده/صادره کالا' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableوارده_صادره_کالا.فیColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsتاریخNull() As Boolean
            Return Me.IsNull(Me._tableوارده_صادره_کالا.تاریخColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetتاریخNull()
            Me(Me._tableوارده_صادره_کالا.تاریخColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isنوع_سندNull() As Boolean
            Return Me.IsNull(Me._tableوارده_صادره_کالا.نوع_سندColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setنوع_سندNull()
            Me(Me._tableوارده_صادره_کالا.نوع_سندColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isکد_کالاNull() As Boolean
            Return Me.IsNull(Me._tableوارده_صادره_کالا.کد_کالاColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setکد_کالاNull()
            Me(Me._tableوارده_صادره_کالا.کد_کالاColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isنام_کالاNull() As Boolean
            Return Me.IsNull(Me._tableوارده_صادره_کالا.نام_کالاColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setنام_کالاNull()
            Me(Me._tableوارده_صادره_کالا.نام_کالاColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsواحدNull() As Boolean
            Return Me.IsNull(Me._tableوارده_صادره_کالا.واحدColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetواحدNull()
            Me(Me._tableوارده_صادره_کالا.واحدColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_شخص_انبارNull() As Boolean
            Return Me.IsNull(Me._tableوارده_صادره_کالا._شخص_انبارColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_شخص_انبارNull()
            Me(Me._tableوارده_صادره_کالا._شخص_انبارColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsمقدارNull() As Boolean
            Return Me.IsNull(Me._tableوارده_صادره_کالا.مقدارColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetمقدارNull()
            Me(Me._tableوارده_صادره_کالا.مقدارColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsفیNull() As Boolean
            Return Me.IsNull(Me._tableوارده_صادره_کالا.فیColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetفیNull()
            Me(Me._tableوارده_صادره_کالا.فیColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSefareshRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSefaresh As tblSefareshDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSefaresh = CType(Me.Table,tblSefareshDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S1_No() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblSefaresh.S1_NoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S1_No' in table 'tblSefaresh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSefaresh.S1_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S1_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSefaresh.S1_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S1_Date' in table 'tblSefaresh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSefaresh.S1_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S1_Vahed() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSefaresh.S1_VahedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S1_Vahed' in table 'tblSefaresh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSefaresh.S1_VahedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Code() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblSefaresh.K_CodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Code' in table 'tblSefaresh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSefaresh.K_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSefaresh.K_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Name' in table 'tblSefaresh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSefaresh.K_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Vahed() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSefaresh.K_VahedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Vahed' in table 'tblSefaresh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSefaresh.K_VahedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mojodi() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSefaresh.MojodiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mojodi' in table 'tblSefaresh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSefaresh.MojodiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S2_Num() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSefaresh.S2_NumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S2_Num' in table 'tblSefaresh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSefaresh.S2_NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S2_DateR() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSefaresh.S2_DateRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S2_DateR' in table 'tblSefaresh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSefaresh.S2_DateRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S2_Shrh() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSefaresh.S2_ShrhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S2_Shrh' in table 'tblSefaresh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSefaresh.S2_ShrhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastKharid() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSefaresh.LastKharidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastKharid' in table 'tblSefaresh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSefaresh.LastKharidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S2_DateE() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSefaresh.S2_DateEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S2_DateE' in table 'tblSefaresh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSefaresh.S2_DateEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S2_Num2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSefaresh.S2_Num2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S2_Num2' in table 'tblSefaresh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSefaresh.S2_Num2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS1_NoNull() As Boolean
            Return Me.IsNull(Me.tabletblSefaresh.S1_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS1_NoNull()
            Me(Me.tabletblSefaresh.S1_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS1_DateNull() As Boolean
            Return Me.IsNull(Me.tabletblSefaresh.S1_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS1_DateNull()
            Me(Me.tabletblSefaresh.S1_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
