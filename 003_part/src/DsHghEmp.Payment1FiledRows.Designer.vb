Option Strict Off
Option Explicit On

Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPayment1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_NoMorakhasi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P1_NoMorakhasiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_NoMorakhasi' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P1_NoMorakhasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_KolMorakhasi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P1_KolMorakhasiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_KolMorakhasi' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P1_KolMorakhasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Ezafkar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P1_EzafkarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Ezafkar' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P1_EzafkarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_BimehKarfrma() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P1_BimehKarfrmaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_BimehKarfrma' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P1_BimehKarfrmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_MabPrdkhti() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P1_MabPrdkhtiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_MabPrdkhti' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P1_MabPrdkhtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mandh() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.P1_MandhColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mandh' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.P1_MandhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MandehLast() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblPayment1.MandehLastColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MandehLast' in table 'tblPayment1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayment1.MandehLastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_NoNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P1_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_NoNull()
            Me(Me.tabletblPayment1.P1_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_CodeNull()
            Me(Me.tabletblPayment1.P_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_Name_Null() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.__Name_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_Name_Null()
            Me(Me.tabletblPayment1.__Name_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_BimehNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P1_BimehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_BimehNull()
            Me(Me.tabletblPayment1.P1_BimehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_BankNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P1_BankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_BankNull()
            Me(Me.tabletblPayment1.P1_BankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEs_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.Es_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEs_NameNull()
            Me(Me.tabletblPayment1.Es_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMar_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.Mar_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMar_NameNull()
            Me(Me.tabletblPayment1.Mar_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVah_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.Vah_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVah_NameNull()
            Me(Me.tabletblPayment1.Vah_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_EzafkarNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P1_Mab_EzafkarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_EzafkarNull()
            Me(Me.tabletblPayment1.P1_Mab_EzafkarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_NobatkarNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P1_NobatkarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_NobatkarNull()
            Me(Me.tabletblPayment1.P1_NobatkarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_ShabkarNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P1_ShabkarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_ShabkarNull()
            Me(Me.tabletblPayment1.P1_ShabkarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_KarNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P1_KarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_KarNull()
            Me(Me.tabletblPayment1.P1_KarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_NoMorakhasiNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P1_NoMorakhasiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_NoMorakhasiNull()
            Me(Me.tabletblPayment1.P1_NoMorakhasiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_KolMorakhasiNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P1_KolMorakhasiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_KolMorakhasiNull()
            Me(Me.tabletblPayment1.P1_KolMorakhasiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_EzafkarNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P1_EzafkarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_EzafkarNull()
            Me(Me.tabletblPayment1.P1_EzafkarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_BimehKarfrmaNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P1_BimehKarfrmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_BimehKarfrmaNull()
            Me(Me.tabletblPayment1.P1_BimehKarfrmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MabPrdkhtiNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P1_MabPrdkhtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MabPrdkhtiNull()
            Me(Me.tabletblPayment1.P1_MabPrdkhtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MandhNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.P1_MandhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MandhNull()
            Me(Me.tabletblPayment1.P1_MandhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMandehLastNull() As Boolean
            Return Me.IsNull(Me.tabletblPayment1.MandehLastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMandehLastNull()
            Me(Me.tabletblPayment1.MandehLastColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblFiledRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblFiled As tblFiledDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblFiled = CType(Me.Table,tblFiledDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Payment() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblFiled.P2_PaymentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_Payment' in table 'tblFiled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFiled.P2_PaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fil_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFiled.Fil_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fil_Code' in table 'tblFiled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFiled.Fil_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fil_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFiled.Fil_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fil_Name' in table 'tblFiled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFiled.Fil_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Mab() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblFiled.P2_MabColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_Mab' in table 'tblFiled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFiled.P2_MabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_MabM() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblFiled.P2_MabMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_MabM' in table 'tblFiled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFiled.P2_MabMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFiled.K_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Name' in table 'tblFiled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFiled.K_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Mab2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblFiled.P2_Mab2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_Mab2' in table 'tblFiled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFiled.P2_Mab2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_MabM2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblFiled.P2_MabM2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_MabM2' in table 'tblFiled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFiled.P2_MabM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_PaymentNull() As Boolean
            Return Me.IsNull(Me.tabletblFiled.P2_PaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_PaymentNull()
            Me(Me.tabletblFiled.P2_PaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFil_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblFiled.Fil_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFil_CodeNull()
            Me(Me.tabletblFiled.Fil_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFil_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblFiled.Fil_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFil_NameNull()
            Me(Me.tabletblFiled.Fil_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_MabNull() As Boolean
            Return Me.IsNull(Me.tabletblFiled.P2_MabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_MabNull()
            Me(Me.tabletblFiled.P2_MabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_MabMNull() As Boolean
            Return Me.IsNull(Me.tabletblFiled.P2_MabMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_MabMNull()
            Me(Me.tabletblFiled.P2_MabMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblFiled.K_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_NameNull()
            Me(Me.tabletblFiled.K_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Mab2Null() As Boolean
            Return Me.IsNull(Me.tabletblFiled.P2_Mab2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Mab2Null()
            Me(Me.tabletblFiled.P2_Mab2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_MabM2Null() As Boolean
            Return Me.IsNull(Me.tabletblFiled.P2_MabM2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_MabM2Null()
            Me(Me.tabletblFiled.P2_MabM2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblHghMazayaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblHghMazaya As tblHghMazayaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHghMazaya = CType(Me.Table,tblHghMazayaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Code() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P_CodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Code' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P_FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_FullName' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P_FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Bimeh() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P1_BimehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Bimeh' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P1_BimehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.Pos_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pos_Name' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.Pos_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Mli() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P_MliColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Mli' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P_MliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Shnas() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P_ShnasColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Shnas' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P_ShnasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Pdar() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P_PdarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Pdar' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P_PdarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_DateE() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P_DateEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_DateE' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P_DateEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_DateEGH() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P_DateEGHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_DateEGH' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P_DateEGHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Kar() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P1_KarColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Kar' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P1_KarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Gens() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P_GensColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Gens' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P_GensColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
