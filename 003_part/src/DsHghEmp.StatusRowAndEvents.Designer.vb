Option Strict Off
Option Explicit On

Partial Public Class DsHghEmp
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub tblHghEmpRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHghEmpRowChangeEvent)
    
    Public Delegate Sub tblEmpMorkhasyRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEmpMorkhasyRowChangeEvent)
    
    Public Delegate Sub tblHghMsadeShabRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHghMsadeShabRowChangeEvent)
    
    Public Delegate Sub tblHghKarkrdRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHghKarkrdRowChangeEvent)
    
    Public Delegate Sub tblHghMaliBimeHghHesabdaryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHghMaliBimeHghHesabdaryRowChangeEvent)
    
    Public Delegate Sub tblHghKarkd2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblHghKarkd2RowChangeEvent)
    
    Public Delegate Sub tblHghKarkd2HdrRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHghKarkd2HdrRowChangeEvent)
    
    Public Delegate Sub tblPayment1RowChangeEventHandler(ByVal sender As Object, ByVal e As tblPayment1RowChangeEvent)
    
    Public Delegate Sub tblFiledRowChangeEventHandler(ByVal sender As Object, ByVal e As tblFiledRowChangeEvent)
    
    Public Delegate Sub tblHghMazayaRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHghMazayaRowChangeEvent)
    
    Public Delegate Sub tblBnkRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBnkRowChangeEvent)
    
    Public Delegate Sub tblHghStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHghStatusRowChangeEvent)
    
    Partial Public Class tblHghStatusRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHghStatus.Pos_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pos_Name' in table 'tblHghStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghStatus.Pos_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Kar() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghStatus.P1_KarColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Kar' in table 'tblHghStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghStatus.P1_KarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MabDay() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghStatus.MabDayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MabDay' in table 'tblHghStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghStatus.MabDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_No() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblHghStatus.P1_NoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_No' in table 'tblHghStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghStatus.P1_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Ezafkar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHghStatus.P1_EzafkarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Ezafkar' in table 'tblHghStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghStatus.P1_EzafkarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_Ezafkar() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghStatus.P1_Mab_EzafkarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_Ezafkar' in table 'tblHghStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghStatus.P1_Mab_EzafkarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_KolMazaya() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghStatus.P1_Mab_KolMazayaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_KolMazaya' in table 'tblHghStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghStatus.P1_Mab_KolMazayaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_MabPrdkhti() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghStatus.P1_MabPrdkhtiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_MabPrdkhti' in table 'tblHghStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghStatus.P1_MabPrdkhtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_Mab_Bimeh() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghStatus.P1_Mab_BimehColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Mab_Bimeh' in table 'tblHghStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghStatus.P1_Mab_BimehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_MabMazaya() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghStatus.P1_MabMazayaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_MabMazaya' in table 'tblHghStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghStatus.P1_MabMazayaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1_MabKosorat() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblHghStatus.P1_MabKosoratColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_MabKosorat' in table 'tblHghStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHghStatus.P1_MabKosoratColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_CodeNull() As Boolean
            Return Me.IsNull(Me.tabletblHghStatus.P_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_CodeNull()
            Me(Me.tabletblHghStatus.P_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_FullNameNull() As Boolean
            Return Me.IsNull(Me.tabletblHghStatus.P_FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_FullNameNull()
            Me(Me.tabletblHghStatus.P_FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPos_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblHghStatus.Pos_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPos_NameNull()
            Me(Me.tabletblHghStatus.Pos_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_KarNull() As Boolean
            Return Me.IsNull(Me.tabletblHghStatus.P1_KarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_KarNull()
            Me(Me.tabletblHghStatus.P1_KarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMabDayNull() As Boolean
            Return Me.IsNull(Me.tabletblHghStatus.MabDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMabDayNull()
            Me(Me.tabletblHghStatus.MabDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_NoNull() As Boolean
            Return Me.IsNull(Me.tabletblHghStatus.P1_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_NoNull()
            Me(Me.tabletblHghStatus.P1_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_EzafkarNull() As Boolean
            Return Me.IsNull(Me.tabletblHghStatus.P1_EzafkarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_EzafkarNull()
            Me(Me.tabletblHghStatus.P1_EzafkarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_EzafkarNull() As Boolean
            Return Me.IsNull(Me.tabletblHghStatus.P1_Mab_EzafkarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_EzafkarNull()
            Me(Me.tabletblHghStatus.P1_Mab_EzafkarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_KolMazayaNull() As Boolean
            Return Me.IsNull(Me.tabletblHghStatus.P1_Mab_KolMazayaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_KolMazayaNull()
            Me(Me.tabletblHghStatus.P1_Mab_KolMazayaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MabPrdkhtiNull() As Boolean
            Return Me.IsNull(Me.tabletblHghStatus.P1_MabPrdkhtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MabPrdkhtiNull()
            Me(Me.tabletblHghStatus.P1_MabPrdkhtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_Mab_BimehNull() As Boolean
            Return Me.IsNull(Me.tabletblHghStatus.P1_Mab_BimehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_Mab_BimehNull()
            Me(Me.tabletblHghStatus.P1_Mab_BimehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MabMazayaNull() As Boolean
            Return Me.IsNull(Me.tabletblHghStatus.P1_MabMazayaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MabMazayaNull()
            Me(Me.tabletblHghStatus.P1_MabMazayaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1_MabKosoratNull() As Boolean
            Return Me.IsNull(Me.tabletblHghStatus.P1_MabKosoratColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1_MabKosoratNull()
            Me(Me.tabletblHghStatus.P1_MabKosoratColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHghEmpRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblHghEmpRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblHghEmpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblHghEmpRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblEmpMorkhasyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblEmpMorkhasyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblEmpMorkhasyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblEmpMorkhasyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHghMsadeShabRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblHghMsadeShabRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblHghMsadeShabRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblHghMsadeShabRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHghKarkrdRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblHghKarkrdRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblHghKarkrdRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblHghKarkrdRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHghMaliBimeHghHesabdaryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblHghMaliBimeHghHesabdaryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblHghMaliBimeHghHesabdaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblHghMaliBimeHghHesabdaryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHghKarkd2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblHghKarkd2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblHghKarkd2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblHghKarkd2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHghKarkd2HdrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblHghKarkd2HdrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblHghKarkd2HdrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblHghKarkd2HdrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPayment1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblPayment1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblPayment1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblPayment1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblFiledRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblFiledRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblFiledRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblFiledRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHghMazayaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblHghMazayaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblHghMazayaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblHghMazayaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblBnkRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblBnkRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblBnkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblBnkRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHghStatusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblHghStatusRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblHghStatusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblHghStatusRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
