Option Strict Off
Option Explicit On

Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHghMazayaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ES_Bimeh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.ES_BimehColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ES_Bimeh' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.ES_BimehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ES_Bikary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.ES_BikaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ES_Bikary' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.ES_BikaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ES_Karfarma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.ES_KarfarmaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ES_Karfarma' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.ES_KarfarmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MabDay() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.MabDayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MabDay' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.MabDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_MabMazaya() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P1_MabMazayaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_MabMazaya' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P1_MabMazayaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_BimehMazaya() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P1_Mab_BimehMazayaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_BimehMazaya' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P1_Mab_BimehMazayaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_KolMazaya() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P1_Mab_KolMazayaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_KolMazaya' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P1_Mab_KolMazayaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_Bimeh() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P1_Mab_BimehColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_Bimeh' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P1_Mab_BimehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_BimehKarfarma() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P1_Mab_BimehKarfarmaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_BimehKarfarma' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P1_Mab_BimehKarfarmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_BimehBikari() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P1_Mab_BimehBikariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_BimehBikari' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P1_Mab_BimehBikariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mosaede() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P1_MosaedeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mosaede' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P1_MosaedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_MabKosorat() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P1_MabKosoratColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_MabKosorat' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P1_MabKosoratColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_MabPrdkhti() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P1_MabPrdkhtiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_MabPrdkhti' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P1_MabPrdkhtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_Maliat() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P1_Mab_MaliatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_Maliat' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P1_Mab_MaliatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_MaliatM() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMazaya.P1_Mab_MaliatMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_MaliatM' in table 'tblHghMazaya' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMazaya.P1_Mab_MaliatMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_CodeNull()
            Me(Me.tabletblHghMazaya.P_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_FullNameNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P_FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_FullNameNull()
            Me(Me.tabletblHghMazaya.P_FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_BimehNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P1_BimehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_BimehNull()
            Me(Me.tabletblHghMazaya.P1_BimehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.Pos_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_NameNull()
            Me(Me.tabletblHghMazaya.Pos_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_MliNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P_MliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_MliNull()
            Me(Me.tabletblHghMazaya.P_MliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_ShnasNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P_ShnasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_ShnasNull()
            Me(Me.tabletblHghMazaya.P_ShnasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_PdarNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P_PdarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_PdarNull()
            Me(Me.tabletblHghMazaya.P_PdarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_DateENull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P_DateEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_DateENull()
            Me(Me.tabletblHghMazaya.P_DateEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_DateEGHNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P_DateEGHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_DateEGHNull()
            Me(Me.tabletblHghMazaya.P_DateEGHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_KarNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P1_KarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_KarNull()
            Me(Me.tabletblHghMazaya.P1_KarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_GensNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P_GensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_GensNull()
            Me(Me.tabletblHghMazaya.P_GensColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsES_BimehNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.ES_BimehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetES_BimehNull()
            Me(Me.tabletblHghMazaya.ES_BimehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsES_BikaryNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.ES_BikaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetES_BikaryNull()
            Me(Me.tabletblHghMazaya.ES_BikaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsES_KarfarmaNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.ES_KarfarmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetES_KarfarmaNull()
            Me(Me.tabletblHghMazaya.ES_KarfarmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabDayNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.MabDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabDayNull()
            Me(Me.tabletblHghMazaya.MabDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MabMazayaNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P1_MabMazayaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MabMazayaNull()
            Me(Me.tabletblHghMazaya.P1_MabMazayaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_BimehMazayaNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P1_Mab_BimehMazayaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_BimehMazayaNull()
            Me(Me.tabletblHghMazaya.P1_Mab_BimehMazayaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_KolMazayaNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P1_Mab_KolMazayaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_KolMazayaNull()
            Me(Me.tabletblHghMazaya.P1_Mab_KolMazayaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_BimehNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P1_Mab_BimehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_BimehNull()
            Me(Me.tabletblHghMazaya.P1_Mab_BimehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_BimehKarfarmaNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P1_Mab_BimehKarfarmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_BimehKarfarmaNull()
            Me(Me.tabletblHghMazaya.P1_Mab_BimehKarfarmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_BimehBikariNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P1_Mab_BimehBikariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_BimehBikariNull()
            Me(Me.tabletblHghMazaya.P1_Mab_BimehBikariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MosaedeNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P1_MosaedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MosaedeNull()
            Me(Me.tabletblHghMazaya.P1_MosaedeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MabKosoratNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P1_MabKosoratColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MabKosoratNull()
            Me(Me.tabletblHghMazaya.P1_MabKosoratColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MabPrdkhtiNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P1_MabPrdkhtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MabPrdkhtiNull()
            Me(Me.tabletblHghMazaya.P1_MabPrdkhtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_MaliatNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P1_Mab_MaliatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_MaliatNull()
            Me(Me.tabletblHghMazaya.P1_Mab_MaliatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_MaliatMNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMazaya.P1_Mab_MaliatMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_MaliatMNull()
            Me(Me.tabletblHghMazaya.P1_Mab_MaliatMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblBnkRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblBnk As tblBnkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBnk = CType(Me.Table,tblBnkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Bank() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblBnk.P_BankColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Bank' in table 'tblBnk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBnk.P_BankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ban_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBnk.Ban_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ban_Name' in table 'tblBnk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBnk.Ban_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBnk.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'tblBnk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBnk.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Mli() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblBnk.P_MliColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Mli' in table 'tblBnk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBnk.P_MliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_MabPrdkhti() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblBnk.P1_MabPrdkhtiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_MabPrdkhti' in table 'tblBnk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBnk.P1_MabPrdkhtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_BankNull() As Boolean
            Return Me.IsNull(Me.tabletblBnk.P_BankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_BankNull()
            Me(Me.tabletblBnk.P_BankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBan_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblBnk.Ban_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBan_NameNull()
            Me(Me.tabletblBnk.Ban_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblBnk.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tabletblBnk.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_MliNull() As Boolean
            Return Me.IsNull(Me.tabletblBnk.P_MliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_MliNull()
            Me(Me.tabletblBnk.P_MliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MabPrdkhtiNull() As Boolean
            Return Me.IsNull(Me.tabletblBnk.P1_MabPrdkhtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MabPrdkhtiNull()
            Me(Me.tabletblBnk.P1_MabPrdkhtiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblHghStatusRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblHghStatus As tblHghStatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHghStatus = CType(Me.Table,tblHghStatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Code() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghStatus.P_CodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Code' in table 'tblHghStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghStatus.P_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghStatus.P_FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_FullName' in table 'tblHghStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghStatus.P_FullNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
