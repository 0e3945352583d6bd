Option Strict Off
Option Explicit On

Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHghMaliBimeHghHesabdaryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colMsd() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colMsdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colMsd' in table 'tblHghMaliBimeHghHesabdary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colMsdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colVam() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colVamColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colVam' in table 'tblHghMaliBimeHghHesabdary' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colVamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colNoBime() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colNoBimeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colNoBime' in table 'tblHghMaliBimeHghHesabdary' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colNoBimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colMabBimeKarfarma() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colMabBimeKarfarmaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colMabBimeKarfarma' in table 'tblHghMaliBimeHghHesabdary"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colMabBimeKarfarmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colBimeBikary() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colBimeBikaryColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colBimeBikary' in table 'tblHghMaliBimeHghHesabdary' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colBimeBikaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colBimeKasr() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colBimeKasrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colBimeKasr' in table 'tblHghMaliBimeHghHesabdary' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colBimeKasrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colMabBime() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.colMabBimeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colMabBime' in table 'tblHghMaliBimeHghHesabdary' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.colMabBimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Mli() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghMaliBimeHghHesabdary.P_MliColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Mli' in table 'tblHghMaliBimeHghHesabdary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghMaliBimeHghHesabdary.P_MliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolMrkzNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colMrkzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolMrkzNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colMrkzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolVhdNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colVhdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolVhdNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colVhdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolCodeNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolNameNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolNameNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolHghMaltNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colHghMaltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolHghMaltNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colHghMaltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolMabMaltNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colMabMaltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolMabMaltNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colMabMaltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolHghKolNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colHghKolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolHghKolNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colHghKolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolKosoratNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colKosoratColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolKosoratNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colKosoratColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolHghDNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colHghDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolHghDNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colHghDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolMsdNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colMsdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolMsdNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colMsdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolVamNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colVamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolVamNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colVamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolNoBimeNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colNoBimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolNoBimeNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colNoBimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolMabBimeKarfarmaNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colMabBimeKarfarmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolMabBimeKarfarmaNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colMabBimeKarfarmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolBimeBikaryNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colBimeBikaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolBimeBikaryNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colBimeBikaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolBimeKasrNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colBimeKasrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolBimeKasrNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colBimeKasrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolMabBimeNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.colMabBimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolMabBimeNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.colMabBimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_MliNull() As Boolean
            Return Me.IsNull(Me.tabletblHghMaliBimeHghHesabdary.P_MliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_MliNull()
            Me(Me.tabletblHghMaliBimeHghHesabdary.P_MliColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHghKarkd2Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblHghKarkd2 As tblHghKarkd2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHghKarkd2 = CType(Me.Table,tblHghKarkd2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colDate' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colStart1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colStart1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colStart1' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colStart1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colEnd1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colEnd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colEnd1' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colEnd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colModat1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colModat1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colModat1' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colModat1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colStart2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colStart2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colStart2' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colStart2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colEnd2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colEnd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colEnd2' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colEnd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colModat2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colModat2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colModat2' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colModat2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colDate2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colDate2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colDate2' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colDate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colStart1_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colStart1_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colStart1_2' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colStart1_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colEnd1_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colEnd1_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colEnd1_2' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colEnd1_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colModat1_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colModat1_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colModat1_2' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colModat1_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colStart2_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colStart2_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colStart2_2' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colStart2_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colEnd2_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colEnd2_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colEnd2_2' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colEnd2_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colModat2_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghKarkd2.colModat2_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colModat2_2' in table 'tblHghKarkd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghKarkd2.colModat2_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolDateNull() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolDateNull()
            Me(Me.tabletblHghKarkd2.colDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolStart1Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colStart1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolStart1Null()
            Me(Me.tabletblHghKarkd2.colStart1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolEnd1Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colEnd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolEnd1Null()
            Me(Me.tabletblHghKarkd2.colEnd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolModat1Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colModat1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolModat1Null()
            Me(Me.tabletblHghKarkd2.colModat1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolStart2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colStart2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolStart2Null()
            Me(Me.tabletblHghKarkd2.colStart2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolEnd2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colEnd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolEnd2Null()
            Me(Me.tabletblHghKarkd2.colEnd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolModat2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colModat2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolModat2Null()
            Me(Me.tabletblHghKarkd2.colModat2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolDate2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colDate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolDate2Null()
            Me(Me.tabletblHghKarkd2.colDate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolStart1_2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colStart1_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolStart1_2Null()
            Me(Me.tabletblHghKarkd2.colStart1_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolEnd1_2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colEnd1_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolEnd1_2Null()
            Me(Me.tabletblHghKarkd2.colEnd1_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolModat1_2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colModat1_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolModat1_2Null()
            Me(Me.tabletblHghKarkd2.colModat1_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolStart2_2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colStart2_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolStart2_2Null()
            Me(Me.tabletblHghKarkd2.colStart2_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolEnd2_2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colEnd2_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolEnd2_2Null()
            Me(Me.tabletblHghKarkd2.colEnd2_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolModat2_2Null() As Boolean
            Return Me.IsNull(Me.tabletblHghKarkd2.colModat2_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolModat2_2Null()
            Me(Me.tabletblHghKarkd2.colModat2_2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblHghKarkd2HdrRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblHghKarkd2Hdr As tblHghKarkd2HdrDataTable
        
    End Class
    
End Class
