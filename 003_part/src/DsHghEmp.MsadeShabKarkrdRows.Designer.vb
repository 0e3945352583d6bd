Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHghMsadeShabRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMsadeShab.colCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colCode' in table 'tblHghMsadeShab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMsadeShab.colCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colHsb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMsadeShab.colHsbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colHsb' in table 'tblHghMsadeShab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMsadeShab.colHsbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_NobatKar1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMsadeShab.K_NobatKar1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_NobatKar1' in table 'tblHghMsadeShab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMsadeShab.K_NobatKar1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_NobatKar2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMsadeShab.K_NobatKar2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_NobatKar2' in table 'tblHghMsadeShab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMsadeShab.K_NobatKar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_NobatKar3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMsadeShab.K_NobatKar3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_NobatKar3' in table 'tblHghMsadeShab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMsadeShab.K_NobatKar3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colNum() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMsadeShab.colNumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colNum' in table 'tblHghMsadeShab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMsadeShab.colNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolVhdNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMsadeShab.colVhdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolVhdNull()
            Me(Me.tabletblHghMsadeShab.colVhdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolMrkzNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMsadeShab.colMrkzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolMrkzNull()
            Me(Me.tabletblHghMsadeShab.colMrkzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolNameNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMsadeShab.colNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolNameNull()
            Me(Me.tabletblHghMsadeShab.colNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolMabNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMsadeShab.colMabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolMabNull()
            Me(Me.tabletblHghMsadeShab.colMabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarsadNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMsadeShab.DarsadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarsadNull()
            Me(Me.tabletblHghMsadeShab.DarsadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolSharhNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMsadeShab.colSharhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolSharhNull()
            Me(Me.tabletblHghMsadeShab.colSharhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMsadeShab.colCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolCodeNull()
            Me(Me.tabletblHghMsadeShab.colCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolHsbNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMsadeShab.colHsbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolHsbNull()
            Me(Me.tabletblHghMsadeShab.colHsbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_NobatKar1Null() As Boolean
            Return Me.IsNull(Me.tabletblHghMsadeShab.K_NobatKar1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_NobatKar1Null()
            Me(Me.tabletblHghMsadeShab.K_NobatKar1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_NobatKar2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghMsadeShab.K_NobatKar2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_NobatKar2Null()
            Me(Me.tabletblHghMsadeShab.K_NobatKar2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_NobatKar3Null() As Boolean
            Return Me.IsNull(Me.tabletblHghMsadeShab.K_NobatKar3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_NobatKar3Null()
            Me(Me.tabletblHghMsadeShab.K_NobatKar3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolNumNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMsadeShab.colNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolNumNull()
            Me(Me.tabletblHghMsadeShab.colNumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHghKarkrdRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblHghKarkrd As tblHghKarkrdDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHghKarkrd = CType(Me.Table,tblHghKarkrdDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colVahed() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkrd.colVahedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colVahed' in table 'tblHghKarkrd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkrd.colVahedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkrd.colCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colCode' in table 'tblHghKarkrd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkrd.colCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkrd.colNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colName' in table 'tblHghKarkrd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkrd.colNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colMrkz() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkrd.colMrkzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colMrkz' in table 'tblHghKarkrd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkrd.colMrkzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colKarkrd() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkrd.colKarkrdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colKarkrd' in table 'tblHghKarkrd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkrd.colKarkrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colEzaf() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkrd.colEzafColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colEzaf' in table 'tblHghKarkrd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkrd.colEzafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colShab() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkrd.colShabColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colShab' in table 'tblHghKarkrd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkrd.colShabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colNobat() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkrd.colNobatColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colNobat' in table 'tblHghKarkrd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkrd.colNobatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colSumMsd() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkrd.colSumMsdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colSumMsd' in table 'tblHghKarkrd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkrd.colSumMsdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colDarsad() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkrd.colDarsadColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colDarsad' in table 'tblHghKarkrd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkrd.colDarsadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Kart() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkrd.P_KartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Kart' in table 'tblHghKarkrd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkrd.P_KartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colMamoriat() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkrd.colMamoriatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colMamoriat' in table 'tblHghKarkrd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkrd.colMamoriatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolVahedNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkrd.colVahedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolVahedNull()
            Me(Me.tabletblHghKarkrd.colVahedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkrd.colCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolCodeNull()
            Me(Me.tabletblHghKarkrd.colCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolNameNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkrd.colNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolNameNull()
            Me(Me.tabletblHghKarkrd.colNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolMrkzNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkrd.colMrkzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolMrkzNull()
            Me(Me.tabletblHghKarkrd.colMrkzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolKarkrdNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkrd.colKarkrdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolKarkrdNull()
            Me(Me.tabletblHghKarkrd.colKarkrdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolEzafNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkrd.colEzafColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolEzafNull()
            Me(Me.tabletblHghKarkrd.colEzafColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolShabNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkrd.colShabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolShabNull()
            Me(Me.tabletblHghKarkrd.colShabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolNobatNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkrd.colNobatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolNobatNull()
            Me(Me.tabletblHghKarkrd.colNobatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolSumMsdNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkrd.colSumMsdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolSumMsdNull()
            Me(Me.tabletblHghKarkrd.colSumMsdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolDarsadNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkrd.colDarsadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolDarsadNull()
            Me(Me.tabletblHghKarkrd.colDarsadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_KartNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkrd.P_KartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_KartNull()
            Me(Me.tabletblHghKarkrd.P_KartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolMamoriatNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkrd.colMamoriatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolMamoriatNull()
            Me(Me.tabletblHghKarkrd.colMamoriatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblHghMaliBimeHghHesabdaryRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblHghMaliBimeHghHesabdary As tblHghMaliBimeHghHesabdaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHghMaliBimeHghHesabdary = CType(Me.Table,tblHghMaliBimeHghHesabdaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colMrkz() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colMrkzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colMrkz' in table 'tblHghMaliBimeHghHesabdary' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colMrkzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colVhd() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colVhdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colVhd' in table 'tblHghMaliBimeHghHesabdary' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colVhdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colCode' in table 'tblHghMaliBimeHghHesabdary' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colName' in table 'tblHghMaliBimeHghHesabdary' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colHghMalt() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colHghMaltColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colHghMalt' in table 'tblHghMaliBimeHghHesabdary' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colHghMaltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colMabMalt() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colMabMaltColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colMabMalt' in table 'tblHghMaliBimeHghHesabdary' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colMabMaltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colHghKol() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colHghKolColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colHghKol' in table 'tblHghMaliBimeHghHesabdary' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colHghKolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colKosorat() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colKosoratColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colKosorat' in table 'tblHghMaliBimeHghHesabdary' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colKosoratColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colHghD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colHghDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colHghD' in table 'tblHghMaliBimeHghHesabdary' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colHghDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
