Option Strict Off
Option Explicit On

Partial Public Class dsPrintFactor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSefareshRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS1_VahedNull() As Boolean
            Return Me.IsNull(Me.tabletblSefaresh.S1_VahedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS1_VahedNull()
            Me(Me.tabletblSefaresh.S1_VahedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblSefaresh.K_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_CodeNull()
            Me(Me.tabletblSefaresh.K_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblSefaresh.K_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_NameNull()
            Me(Me.tabletblSefaresh.K_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_VahedNull() As Boolean
            Return Me.IsNull(Me.tabletblSefaresh.K_VahedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_VahedNull()
            Me(Me.tabletblSefaresh.K_VahedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMojodiNull() As Boolean
            Return Me.IsNull(Me.tabletblSefaresh.MojodiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMojodiNull()
            Me(Me.tabletblSefaresh.MojodiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS2_NumNull() As Boolean
            Return Me.IsNull(Me.tabletblSefaresh.S2_NumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS2_NumNull()
            Me(Me.tabletblSefaresh.S2_NumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS2_DateRNull() As Boolean
            Return Me.IsNull(Me.tabletblSefaresh.S2_DateRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS2_DateRNull()
            Me(Me.tabletblSefaresh.S2_DateRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS2_ShrhNull() As Boolean
            Return Me.IsNull(Me.tabletblSefaresh.S2_ShrhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS2_ShrhNull()
            Me(Me.tabletblSefaresh.S2_ShrhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastKharidNull() As Boolean
            Return Me.IsNull(Me.tabletblSefaresh.LastKharidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastKharidNull()
            Me(Me.tabletblSefaresh.LastKharidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS2_DateENull() As Boolean
            Return Me.IsNull(Me.tabletblSefaresh.S2_DateEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS2_DateENull()
            Me(Me.tabletblSefaresh.S2_DateEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS2_Num2Null() As Boolean
            Return Me.IsNull(Me.tabletblSefaresh.S2_Num2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS2_Num2Null()
            Me(Me.tabletblSefaresh.S2_Num2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblForoshMonthRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblForoshMonth As tblForoshMonthDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblForoshMonth = CType(Me.Table,tblForoshMonthDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Code() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.K_CodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Code' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.K_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.K_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Name' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.K_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.Num1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num1' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.Num1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.Num2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num2' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.Num2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.Num3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num3' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.Num3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.Num4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num4' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.Num4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num5() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.Num5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num5' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.Num5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num6() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.Num6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num6' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.Num6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num7() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.Num7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num7' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.Num7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.Num8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num8' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.Num8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num9() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.Num9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num9' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.Num9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.Num10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num10' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.Num10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.Num11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num11' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.Num11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.Num12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num12' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.Num12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FMonth() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblForoshMonth.FMonthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FMonth' in table 'tblForoshMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForoshMonth.FMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.K_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_CodeNull()
            Me(Me.tabletblForoshMonth.K_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.K_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_NameNull()
            Me(Me.tabletblForoshMonth.K_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum1Null() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.Num1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum1Null()
            Me(Me.tabletblForoshMonth.Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum2Null() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.Num2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum2Null()
            Me(Me.tabletblForoshMonth.Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum3Null() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.Num3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum3Null()
            Me(Me.tabletblForoshMonth.Num3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum4Null() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.Num4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum4Null()
            Me(Me.tabletblForoshMonth.Num4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum5Null() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.Num5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum5Null()
            Me(Me.tabletblForoshMonth.Num5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum6Null() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.Num6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum6Null()
            Me(Me.tabletblForoshMonth.Num6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum7Null() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.Num7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum7Null()
            Me(Me.tabletblForoshMonth.Num7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum8Null() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.Num8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum8Null()
            Me(Me.tabletblForoshMonth.Num8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum9Null() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.Num9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum9Null()
            Me(Me.tabletblForoshMonth.Num9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum10Null() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.Num10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum10Null()
            Me(Me.tabletblForoshMonth.Num10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum11Null() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.Num11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum11Null()
            Me(Me.tabletblForoshMonth.Num11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum12Null() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.Num12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum12Null()
            Me(Me.tabletblForoshMonth.Num12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFMonthNull() As Boolean
            Return Me.IsNull(Me.tabletblForoshMonth.FMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFMonthNull()
            Me(Me.tabletblForoshMonth.FMonthColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtHagholamalKariRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtHagholamalKari As dtHagholamalKariDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtHagholamalKari = CType(Me.Table,dtHagholamalKariDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Code() As Long
            Get
                Try 
                    Return CType(Me(Me.tabledtHagholamalKari.K_CodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Code' in table 'dtHagholamalKari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHagholamalKari.K_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtHagholamalKari.K_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_Name' in table 'dtHagholamalKari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHagholamalKari.K_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumV() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtHagholamalKari.NumVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumV' in table 'dtHagholamalKari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHagholamalKari.NumVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumB() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtHagholamalKari.NumBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumB' in table 'dtHagholamalKari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHagholamalKari.NumBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumS() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtHagholamalKari.NumSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumS' in table 'dtHagholamalKari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHagholamalKari.NumSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumS() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtHagholamalKari.SumSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumS' in table 'dtHagholamalKari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHagholamalKari.SumSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drsd() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtHagholamalKari.DrsdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drsd' in table 'dtHagholamalKari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHagholamalKari.DrsdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mande() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtHagholamalKari.MandeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mande' in table 'dtHagholamalKari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHagholamalKari.MandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumB() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtHagholamalKari.SumBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumB' in table 'dtHagholamalKari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtHagholamalKari.SumBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_CodeNull() As Boolean
            Return Me.IsNull(Me.tabledtHagholamalKari.K_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_CodeNull()
            Me(Me.tabledtHagholamalKari.K_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_NameNull() As Boolean
            Return Me.IsNull(Me.tabledtHagholamalKari.K_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_NameNull()
            Me(Me.tabledtHagholamalKari.K_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumVNull() As Boolean
            Return Me.IsNull(Me.tabledtHagholamalKari.NumVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumVNull()
            Me(Me.tabledtHagholamalKari.NumVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumBNull() As Boolean
            Return Me.IsNull(Me.tabledtHagholamalKari.NumBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumBNull()
            Me(Me.tabledtHagholamalKari.NumBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumSNull() As Boolean
            Return Me.IsNull(Me.tabledtHagholamalKari.NumSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumSNull()
            Me(Me.tabledtHagholamalKari.NumSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumSNull() As Boolean
            Return Me.IsNull(Me.tabledtHagholamalKari.SumSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumSNull()
            Me(Me.tabledtHagholamalKari.SumSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrsdNull() As Boolean
            Return Me.IsNull(Me.tabledtHagholamalKari.DrsdColumn)
        End Function
        
    End Class
    
End Class
