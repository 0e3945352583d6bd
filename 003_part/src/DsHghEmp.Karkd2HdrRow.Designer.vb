Option Strict Off
Option Explicit On

Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHghKarkd2HdrRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHghKarkd2Hdr = CType(Me.Table,tblHghKarkd2HdrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vah_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.Vah_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vah_Name' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.Vah_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mar_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.Mar_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mar_Name' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.Mar_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Msd1() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_Msd1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Msd1' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_Msd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Msd2() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_Msd2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Msd2' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_Msd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Msd3() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_Msd3Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Msd3' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_Msd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Msd4() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_Msd4Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Msd4' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_Msd4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Date1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_Date1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Date1' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_Date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Date2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_Date2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Date2' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_Date2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Date3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_Date3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Date3' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_Date3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Date4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_Date4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Date4' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_Date4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.k_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k_Name' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.k_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Code' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Karkrd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_KarkrdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Karkrd' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_KarkrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_EzafKar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_EzafKarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_EzafKar' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_EzafKarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_ShabKar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_ShabKarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_ShabKar' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_ShabKarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_NobatKar1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_NobatKar1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_NobatKar1' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_NobatKar1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_NobatKar2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_NobatKar2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_NobatKar2' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_NobatKar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_NobatKar3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2Hdr.K_NobatKar3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_NobatKar3' in table 'tblHghKarkd2Hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2Hdr.K_NobatKar3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVah_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.Vah_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVah_NameNull()
            Me(Me.tabletblHghKarkd2Hdr.Vah_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMar_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.Mar_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMar_NameNull()
            Me(Me.tabletblHghKarkd2Hdr.Mar_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_Msd1Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_Msd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_Msd1Null()
            Me(Me.tabletblHghKarkd2Hdr.K_Msd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_Msd2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_Msd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_Msd2Null()
            Me(Me.tabletblHghKarkd2Hdr.K_Msd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_Msd3Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_Msd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_Msd3Null()
            Me(Me.tabletblHghKarkd2Hdr.K_Msd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_Msd4Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_Msd4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_Msd4Null()
            Me(Me.tabletblHghKarkd2Hdr.K_Msd4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_Date1Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_Date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_Date1Null()
            Me(Me.tabletblHghKarkd2Hdr.K_Date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_Date2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_Date2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_Date2Null()
            Me(Me.tabletblHghKarkd2Hdr.K_Date2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_Date3Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_Date3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_Date3Null()
            Me(Me.tabletblHghKarkd2Hdr.K_Date3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_Date4Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_Date4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_Date4Null()
            Me(Me.tabletblHghKarkd2Hdr.K_Date4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.k_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_NameNull()
            Me(Me.tabletblHghKarkd2Hdr.k_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_CodeNull()
            Me(Me.tabletblHghKarkd2Hdr.K_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_KarkrdNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_KarkrdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_KarkrdNull()
            Me(Me.tabletblHghKarkd2Hdr.K_KarkrdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_EzafKarNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_EzafKarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_EzafKarNull()
            Me(Me.tabletblHghKarkd2Hdr.K_EzafKarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_ShabKarNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_ShabKarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_ShabKarNull()
            Me(Me.tabletblHghKarkd2Hdr.K_ShabKarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_NobatKar1Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_NobatKar1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_NobatKar1Null()
            Me(Me.tabletblHghKarkd2Hdr.K_NobatKar1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_NobatKar2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_NobatKar2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_NobatKar2Null()
            Me(Me.tabletblHghKarkd2Hdr.K_NobatKar2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_NobatKar3Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2Hdr.K_NobatKar3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_NobatKar3Null()
            Me(Me.tabletblHghKarkd2Hdr.K_NobatKar3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPayment1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblPayment1 As tblPayment1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPayment1 = CType(Me.Table,tblPayment1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_No() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P1_NoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_No' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P1_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Code' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.__Name_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[Name]' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.__Name_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Bimeh() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P1_BimehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Bimeh' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P1_BimehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Bank() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P1_BankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Bank' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P1_BankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Es_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.Es_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Name' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.Es_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mar_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.Mar_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mar_Name' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.Mar_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vah_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.Vah_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vah_Name' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.Vah_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_Ezafkar() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P1_Mab_EzafkarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_Ezafkar' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P1_Mab_EzafkarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Nobatkar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P1_NobatkarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Nobatkar' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P1_NobatkarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Shabkar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P1_ShabkarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Shabkar' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P1_ShabkarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Kar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P1_KarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Kar' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P1_KarColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
