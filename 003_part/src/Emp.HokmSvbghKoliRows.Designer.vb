Partial Public Class Emp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHokm1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.Pos_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pos_Name' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.Pos_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tak_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.Tak_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tak_Name' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.Tak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mah_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.Mah_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mah_Name' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.Mah_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property H1_Shrh() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.H1_ShrhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H1_Shrh' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.H1_ShrhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Frznd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.FrzndColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Frznd' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.FrzndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tahol() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.TaholColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tahol' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.TaholColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.Date1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date1' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.Date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.Date2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date2' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.Date2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm1.Date3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date3' in table 'tblHokm1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm1.Date3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsH1_NoNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.H1_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetH1_NoNull()
            Me(Me.tabletblHokm1.H1_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.P_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_CodeNull()
            Me(Me.tabletblHokm1.P_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.P_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_NameNull()
            Me(Me.tabletblHokm1.P_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_FamilyNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.P_FamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_FamilyNull()
            Me(Me.tabletblHokm1.P_FamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_ShnasNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.P_ShnasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_ShnasNull()
            Me(Me.tabletblHokm1.P_ShnasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_MhalNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.P_MhalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_MhalNull()
            Me(Me.tabletblHokm1.P_MhalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_DateTNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.P_DateTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_DateTNull()
            Me(Me.tabletblHokm1.P_DateTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_GensNameNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.P_GensNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_GensNameNull()
            Me(Me.tabletblHokm1.P_GensNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_PdarNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.P_PdarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_PdarNull()
            Me(Me.tabletblHokm1.P_PdarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMad_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.Mad_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMad_NameNull()
            Me(Me.tabletblHokm1.Mad_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEs_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.Es_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEs_NameNull()
            Me(Me.tabletblHokm1.Es_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMar_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.Mar_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMar_NameNull()
            Me(Me.tabletblHokm1.Mar_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVah_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.Vah_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVah_NameNull()
            Me(Me.tabletblHokm1.Vah_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.Pos_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_NameNull()
            Me(Me.tabletblHokm1.Pos_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTak_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.Tak_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTak_NameNull()
            Me(Me.tabletblHokm1.Tak_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMah_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.Mah_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMah_NameNull()
            Me(Me.tabletblHokm1.Mah_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsH1_ShrhNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.H1_ShrhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetH1_ShrhNull()
            Me(Me.tabletblHokm1.H1_ShrhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrzndNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.FrzndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrzndNull()
            Me(Me.tabletblHokm1.FrzndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaholNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.TaholColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaholNull()
            Me(Me.tabletblHokm1.TaholColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate1Null() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.Date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate1Null()
            Me(Me.tabletblHokm1.Date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate2Null() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.Date2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate2Null()
            Me(Me.tabletblHokm1.Date2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate3Null() As Boolean
            Return Me.IsNull(Me.tabletblHokm1.Date3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate3Null()
            Me(Me.tabletblHokm1.Date3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHokm2Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblHokm2 As tblHokm2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHokm2 = CType(Me.Table,tblHokm2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property H2_No() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm2.H2_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H2_No' in table 'tblHokm2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm2.H2_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shrh() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm2.ShrhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shrh' in table 'tblHokm2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm2.ShrhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fil_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm2.Fil_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fil_Name' in table 'tblHokm2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm2.Fil_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property H2_Mab2() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHokm2.H2_Mab2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H2_Mab2' in table 'tblHokm2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHokm2.H2_Mab2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsH2_NoNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm2.H2_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetH2_NoNull()
            Me(Me.tabletblHokm2.H2_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShrhNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm2.ShrhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShrhNull()
            Me(Me.tabletblHokm2.ShrhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFil_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHokm2.Fil_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFil_NameNull()
            Me(Me.tabletblHokm2.Fil_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsH2_Mab2Null() As Boolean
            Return Me.IsNull(Me.tabletblHokm2.H2_Mab2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetH2_Mab2Null()
            Me(Me.tabletblHokm2.H2_Mab2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSvbghKoliRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSvbghKoli As tblSvbghKoliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSvbghKoli = CType(Me.Table,tblSvbghKoliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Year() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghKoli.P1_YearColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Year' in table 'tblSvbghKoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghKoli.P1_YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mon() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghKoli.P1_MonColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mon' in table 'tblSvbghKoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghKoli.P1_MonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mar_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghKoli.Mar_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mar_Name' in table 'tblSvbghKoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghKoli.Mar_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vah_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghKoli.Vah_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vah_Name' in table 'tblSvbghKoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghKoli.Vah_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Es_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghKoli.Es_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Name' in table 'tblSvbghKoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghKoli.Es_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghKoli.Pos_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pos_Name' in table 'tblSvbghKoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghKoli.Pos_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Kar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghKoli.P1_KarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Kar' in table 'tblSvbghKoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghKoli.P1_KarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_MabMazaya() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghKoli.P1_MabMazayaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_MabMazaya' in table 'tblSvbghKoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghKoli.P1_MabMazayaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_MabKosorat() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghKoli.P1_MabKosoratColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_MabKosorat' in table 'tblSvbghKoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghKoli.P1_MabKosoratColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_Bimeh() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghKoli.P1_Mab_BimehColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_Bimeh' in table 'tblSvbghKoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghKoli.P1_Mab_BimehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_NoMorakhasi() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghKoli.P1_NoMorakhasiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_NoMorakhasi' in table 'tblSvbghKoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghKoli.P1_NoMorakhasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_YearNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghKoli.P1_YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_YearNull()
            Me(Me.tabletblSvbghKoli.P1_YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MonNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghKoli.P1_MonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MonNull()
            Me(Me.tabletblSvbghKoli.P1_MonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMar_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghKoli.Mar_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMar_NameNull()
            Me(Me.tabletblSvbghKoli.Mar_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVah_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghKoli.Vah_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVah_NameNull()
            Me(Me.tabletblSvbghKoli.Vah_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEs_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghKoli.Es_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEs_NameNull()
            Me(Me.tabletblSvbghKoli.Es_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghKoli.Pos_NameColumn)
        End Function
        
    End Class
    
End Class
