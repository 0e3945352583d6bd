Option Strict Off
Option Explicit On

Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHghEmpRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colDate' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colTahol() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colTaholColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colTahol' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colTaholColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colAdress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colAdressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colAdress' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colAdressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colMrkz() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colMrkzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colMrkz' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colMrkzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colBime() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colBimeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colBime' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colBimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colIdKar() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colIdKarColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colIdKar' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colIdKarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colDateEl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colDateElColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colDateEl' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colDateElColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colDateT() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colDateTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colDateT' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colDateTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colFather() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colFatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colFather' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colFatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colMadrak() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colMadrakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colMadrak' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colMadrakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colNumT() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colNumTColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colNumT' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colNumTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colPost() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghEmp.colPostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colPost' in table 'tblHghEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghEmp.colPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolVahedNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colVahedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolVahedNull()
            Me(Me.tabletblHghEmp.colVahedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolCodeNull()
            Me(Me.tabletblHghEmp.colCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolNameNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolNameNull()
            Me(Me.tabletblHghEmp.colNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolIDNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolIDNull()
            Me(Me.tabletblHghEmp.colIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolKindNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colKindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolKindNull()
            Me(Me.tabletblHghEmp.colKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolDateNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolDateNull()
            Me(Me.tabletblHghEmp.colDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolTaholNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colTaholColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolTaholNull()
            Me(Me.tabletblHghEmp.colTaholColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolAdressNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colAdressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolAdressNull()
            Me(Me.tabletblHghEmp.colAdressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolMrkzNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colMrkzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolMrkzNull()
            Me(Me.tabletblHghEmp.colMrkzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolBimeNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colBimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolBimeNull()
            Me(Me.tabletblHghEmp.colBimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolIdKarNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colIdKarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolIdKarNull()
            Me(Me.tabletblHghEmp.colIdKarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolDateElNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colDateElColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolDateElNull()
            Me(Me.tabletblHghEmp.colDateElColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolDateTNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colDateTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolDateTNull()
            Me(Me.tabletblHghEmp.colDateTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolFatherNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colFatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolFatherNull()
            Me(Me.tabletblHghEmp.colFatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolMadrakNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colMadrakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolMadrakNull()
            Me(Me.tabletblHghEmp.colMadrakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolNumTNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colNumTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolNumTNull()
            Me(Me.tabletblHghEmp.colNumTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolPostNull() As Boolean
            Return Me.IsNull(Me.tabletblHghEmp.colPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolPostNull()
            Me(Me.tabletblHghEmp.colPostColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblEmpMorkhasyRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblEmpMorkhasy As tblEmpMorkhasyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEmpMorkhasy = CType(Me.Table,tblEmpMorkhasyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colVahed() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmpMorkhasy.colVahedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colVahed' in table 'tblEmpMorkhasy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmpMorkhasy.colVahedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblEmpMorkhasy.colCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colCode' in table 'tblEmpMorkhasy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmpMorkhasy.colCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmpMorkhasy.colNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colName' in table 'tblEmpMorkhasy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmpMorkhasy.colNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colKind() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmpMorkhasy.colKindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colKind' in table 'tblEmpMorkhasy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmpMorkhasy.colKindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colStDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmpMorkhasy.colStDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colStDate' in table 'tblEmpMorkhasy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmpMorkhasy.colStDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmpMorkhasy.colEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colEndDate' in table 'tblEmpMorkhasy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmpMorkhasy.colEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colEst() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmpMorkhasy.colEstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colEst' in table 'tblEmpMorkhasy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmpMorkhasy.colEstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colSharh() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmpMorkhasy.colSharhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colSharh' in table 'tblEmpMorkhasy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmpMorkhasy.colSharhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colModat() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblEmpMorkhasy.colModatColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colModat' in table 'tblEmpMorkhasy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmpMorkhasy.colModatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolVahedNull() As Boolean
            Return Me.IsNull(Me.tabletblEmpMorkhasy.colVahedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolVahedNull()
            Me(Me.tabletblEmpMorkhasy.colVahedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblEmpMorkhasy.colCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolCodeNull()
            Me(Me.tabletblEmpMorkhasy.colCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolNameNull() As Boolean
            Return Me.IsNull(Me.tabletblEmpMorkhasy.colNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolNameNull()
            Me(Me.tabletblEmpMorkhasy.colNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolKindNull() As Boolean
            Return Me.IsNull(Me.tabletblEmpMorkhasy.colKindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolKindNull()
            Me(Me.tabletblEmpMorkhasy.colKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolStDateNull() As Boolean
            Return Me.IsNull(Me.tabletblEmpMorkhasy.colStDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolStDateNull()
            Me(Me.tabletblEmpMorkhasy.colStDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolEndDateNull() As Boolean
            Return Me.IsNull(Me.tabletblEmpMorkhasy.colEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolEndDateNull()
            Me(Me.tabletblEmpMorkhasy.colEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolEstNull() As Boolean
            Return Me.IsNull(Me.tabletblEmpMorkhasy.colEstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolEstNull()
            Me(Me.tabletblEmpMorkhasy.colEstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolSharhNull() As Boolean
            Return Me.IsNull(Me.tabletblEmpMorkhasy.colSharhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolSharhNull()
            Me(Me.tabletblEmpMorkhasy.colSharhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolModatNull() As Boolean
            Return Me.IsNull(Me.tabletblEmpMorkhasy.colModatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolModatNull()
            Me(Me.tabletblEmpMorkhasy.colModatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblHghMsadeShabRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblHghMsadeShab As tblHghMsadeShabDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHghMsadeShab = CType(Me.Table,tblHghMsadeShabDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colVhd() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMsadeShab.colVhdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colVhd' in table 'tblHghMsadeShab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMsadeShab.colVhdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colMrkz() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMsadeShab.colMrkzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colMrkz' in table 'tblHghMsadeShab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMsadeShab.colMrkzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMsadeShab.colNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colName' in table 'tblHghMsadeShab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMsadeShab.colNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colMab() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMsadeShab.colMabColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colMab' in table 'tblHghMsadeShab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMsadeShab.colMabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Darsad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMsadeShab.DarsadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Darsad' in table 'tblHghMsadeShab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMsadeShab.DarsadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colSharh() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMsadeShab.colSharhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colSharh' in table 'tblHghMsadeShab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMsadeShab.colSharhColumn) = value
            End Set
        End Property
        
    End Class

End Class
