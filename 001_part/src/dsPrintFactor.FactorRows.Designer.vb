Partial Public Class dsPrintFactor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblFactor1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_Ezafat() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.F_EzafatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F_Ezafat' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.F_EzafatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Sum() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.P1_SumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Sum' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.P1_SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MandeHesab() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.MandeHesabColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MandeHesab' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.MandeHesabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_Acc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.M_AccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Acc' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.M_AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kosorat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.KosoratColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kosorat' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.KosoratColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ezafat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.EzafatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ezafat' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.EzafatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_Porsant() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.F_PorsantColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F_Porsant' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.F_PorsantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorsantName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.PorsantNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorsantName' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.PorsantNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor1.U_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Name' in table 'tblFactor1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor1.U_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_NoNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.F_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_NoNull()
            Me(Me.tabletblFactor1.F_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_KindNameNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.F_KindNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_KindNameNull()
            Me(Me.tabletblFactor1.F_KindNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_SerialNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.F_SerialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_SerialNull()
            Me(Me.tabletblFactor1.F_SerialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZ_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.Z_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZ_NameNull()
            Me(Me.tabletblFactor1.Z_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_DateNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.F_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_DateNull()
            Me(Me.tabletblFactor1.F_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.A_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_NameNull()
            Me(Me.tabletblFactor1.A_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_KindNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.F_KindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_KindNull()
            Me(Me.tabletblFactor1.F_KindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccCode2Null() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.AccCode2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccCode2Null()
            Me(Me.tabletblFactor1.AccCode2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccName2Null() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.AccName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccName2Null()
            Me(Me.tabletblFactor1.AccName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_NoPayNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.F_NoPayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_NoPayNull()
            Me(Me.tabletblFactor1.F_NoPayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_KindPayNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.F_KindPayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_KindPayNull()
            Me(Me.tabletblFactor1.F_KindPayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_Tel1Null() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.M_Tel1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_Tel1Null()
            Me(Me.tabletblFactor1.M_Tel1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_Tel2Null() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.M_Tel2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_Tel2Null()
            Me(Me.tabletblFactor1.M_Tel2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_MobilNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.M_MobilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_MobilNull()
            Me(Me.tabletblFactor1.M_MobilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_AddressNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.M_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_AddressNull()
            Me(Me.tabletblFactor1.M_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_KosorNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.F_KosorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_KosorNull()
            Me(Me.tabletblFactor1.F_KosorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_EzafatNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.F_EzafatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_EzafatNull()
            Me(Me.tabletblFactor1.F_EzafatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_SumNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.P1_SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_SumNull()
            Me(Me.tabletblFactor1.P1_SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMandeHesabNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.MandeHesabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMandeHesabNull()
            Me(Me.tabletblFactor1.MandeHesabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_AccNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.M_AccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_AccNull()
            Me(Me.tabletblFactor1.M_AccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKosoratNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.KosoratColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKosoratNull()
            Me(Me.tabletblFactor1.KosoratColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEzafatNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.EzafatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEzafatNull()
            Me(Me.tabletblFactor1.EzafatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_PorsantNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.F_PorsantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_PorsantNull()
            Me(Me.tabletblFactor1.F_PorsantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorsantNameNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.PorsantNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorsantNameNull()
            Me(Me.tabletblFactor1.PorsantNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblFactor1.U_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_NameNull()
            Me(Me.tabletblFactor1.U_NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblFactor2Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblFactor2 As tblFactor2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblFactor2 = CType(Me.Table,tblFactor2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Radif() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.RadifColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Radif' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.RadifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Kala() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_KalaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_Kala' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_KalaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_Name' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Shrh() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_ShrhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_Shrh' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_ShrhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Num() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_NumColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_Num' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_NumKoli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_NumKoliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_NumKoli' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_NumKoliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Vahed() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_VahedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_Vahed' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_VahedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_TolAbzar() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_TolAbzarColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_TolAbzar' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_TolAbzarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Tol() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_TolColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_Tol' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_TolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Arze() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_ArzeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_Arze' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_ArzeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Tdad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_TdadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_Tdad' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_TdadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Mab() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_MabColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_Mab' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_MabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Sum() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_SumColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_Sum' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_T2Baste() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_T2BasteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_T2Baste' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_T2BasteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Modat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_ModatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_Modat' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_ModatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B_Modat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.B_ModatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B_Modat' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.B_ModatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Fani() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.K_FaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Fani' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.K_FaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Vazn() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.K_VaznColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Vazn' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.K_VaznColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Arz() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_ArzColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_Arz' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_ArzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_SumArz() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblFactor2.FK_SumArzColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_SumArz' in table 'tblFactor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFactor2.FK_SumArzColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
