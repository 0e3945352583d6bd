Partial Public Class Emp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSvbghKoliRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_NameNull()
            Me(Me.tabletblSvbghKoli.Pos_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_KarNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghKoli.P1_KarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_KarNull()
            Me(Me.tabletblSvbghKoli.P1_KarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MabMazayaNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghKoli.P1_MabMazayaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MabMazayaNull()
            Me(Me.tabletblSvbghKoli.P1_MabMazayaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MabKosoratNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghKoli.P1_MabKosoratColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MabKosoratNull()
            Me(Me.tabletblSvbghKoli.P1_MabKosoratColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_BimehNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghKoli.P1_Mab_BimehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_BimehNull()
            Me(Me.tabletblSvbghKoli.P1_Mab_BimehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_NoMorakhasiNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghKoli.P1_NoMorakhasiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_NoMorakhasiNull()
            Me(Me.tabletblSvbghKoli.P1_NoMorakhasiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblSvbghRizRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSvbghRiz As tblSvbghRizDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSvbghRiz = CType(Me.Table,tblSvbghRizDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_No() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_NoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_No' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_YearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Year' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_MonColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mon' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_MonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Kar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_KarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Kar' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_KarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_NoMorakhasi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_NoMorakhasiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_NoMorakhasi' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_NoMorakhasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Ezafkar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_EzafkarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Ezafkar' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_EzafkarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Nobatkar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_NobatkarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Nobatkar' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_NobatkarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Shabkar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_ShabkarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Shabkar' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_ShabkarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mosaede() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_MosaedeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mosaede' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_MosaedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_Bimeh() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_Mab_BimehColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_Bimeh' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_Mab_BimehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_Maliat() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_Mab_MaliatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_Maliat' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_Mab_MaliatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_MabMazaya() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_MabMazayaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_MabMazaya' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_MabMazayaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_MabKosorat() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_MabKosoratColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_MabKosorat' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_MabKosoratColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_Mamoriat() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghRiz.P1_Mab_MamoriatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_Mamoriat' in table 'tblSvbghRiz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghRiz.P1_Mab_MamoriatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_NoNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_NoNull()
            Me(Me.tabletblSvbghRiz.P1_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_YearNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_YearNull()
            Me(Me.tabletblSvbghRiz.P1_YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MonNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_MonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MonNull()
            Me(Me.tabletblSvbghRiz.P1_MonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_KarNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_KarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_KarNull()
            Me(Me.tabletblSvbghRiz.P1_KarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_NoMorakhasiNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_NoMorakhasiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_NoMorakhasiNull()
            Me(Me.tabletblSvbghRiz.P1_NoMorakhasiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_EzafkarNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_EzafkarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_EzafkarNull()
            Me(Me.tabletblSvbghRiz.P1_EzafkarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_NobatkarNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_NobatkarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_NobatkarNull()
            Me(Me.tabletblSvbghRiz.P1_NobatkarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_ShabkarNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_ShabkarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_ShabkarNull()
            Me(Me.tabletblSvbghRiz.P1_ShabkarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MosaedeNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_MosaedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MosaedeNull()
            Me(Me.tabletblSvbghRiz.P1_MosaedeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_BimehNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_Mab_BimehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_BimehNull()
            Me(Me.tabletblSvbghRiz.P1_Mab_BimehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_MaliatNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_Mab_MaliatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_MaliatNull()
            Me(Me.tabletblSvbghRiz.P1_Mab_MaliatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MabMazayaNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_MabMazayaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MabMazayaNull()
            Me(Me.tabletblSvbghRiz.P1_MabMazayaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MabKosoratNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_MabKosoratColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MabKosoratNull()
            Me(Me.tabletblSvbghRiz.P1_MabKosoratColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_MamoriatNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghRiz.P1_Mab_MamoriatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_MamoriatNull()
            Me(Me.tabletblSvbghRiz.P1_Mab_MamoriatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSvbghHdrRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSvbghHdr As tblSvbghHdrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSvbghHdr = CType(Me.Table,tblSvbghHdrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Code() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghHdr.P_CodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Code' in table 'tblSvbghHdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghHdr.P_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghHdr.P1_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Name' in table 'tblSvbghHdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghHdr.P1_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Bimeh() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghHdr.P1_BimehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Bimeh' in table 'tblSvbghHdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghHdr.P1_BimehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gens() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghHdr.GensColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gens' in table 'tblSvbghHdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghHdr.GensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Shnas() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghHdr.P_ShnasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Shnas' in table 'tblSvbghHdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghHdr.P_ShnasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_DateE() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghHdr.P_DateEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_DateE' in table 'tblSvbghHdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghHdr.P_DateEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tahol() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghHdr.TaholColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tahol' in table 'tblSvbghHdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghHdr.TaholColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mar_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghHdr.Mar_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mar_Name' in table 'tblSvbghHdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghHdr.Mar_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vah_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghHdr.Vah_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vah_Name' in table 'tblSvbghHdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghHdr.Vah_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghHdr.Pos_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pos_Name' in table 'tblSvbghHdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghHdr.Pos_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tak_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghHdr.Tak_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tak_Name' in table 'tblSvbghHdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghHdr.Tak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mad_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSvbghHdr.Mad_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mad_Name' in table 'tblSvbghHdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSvbghHdr.Mad_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghHdr.P_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_CodeNull()
            Me(Me.tabletblSvbghHdr.P_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghHdr.P1_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_NameNull()
            Me(Me.tabletblSvbghHdr.P1_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_BimehNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghHdr.P1_BimehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_BimehNull()
            Me(Me.tabletblSvbghHdr.P1_BimehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGensNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghHdr.GensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGensNull()
            Me(Me.tabletblSvbghHdr.GensColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_ShnasNull() As Boolean
            Return Me.IsNull(Me.tabletblSvbghHdr.P_ShnasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_ShnasNull()
            Me(Me.tabletblSvbghHdr.P_ShnasColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
