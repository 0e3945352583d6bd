''' <summary>
''' The test database: the stand-in server that .ci/run starts on 127.0.0.1 (port TEST_SQL_PORT,
''' default 14330), loaded from Database/.
''' </summary>
Public Module Db

    ''' <summary>
    ''' Read again on each use: an unset or empty TEST_SQL_PORT gives 14330, and a value that isn't
    ''' a number makes CInt throw.
    ''' </summary>
    Public ReadOnly Property Port() As Integer
        Get
            Dim p As String = Environment.GetEnvironmentVariable("TEST_SQL_PORT")
            Return If(String.IsNullOrEmpty(p), 14330, CInt(p))
        End Get
    End Property

    Public Function ConnectionString(ByVal database As String) As String
        ' With Pooling=false, closing the connection at the end of each Using also ends its server
        ' session.
        Return "Data Source=127.0.0.1," & Port & ";Initial Catalog=" & database & ";User ID=sa;Password=sa;Pooling=false"
    End Function

    ''' <summary>Runs a query on a database and returns its first result set.</summary>
    Public Function Query(ByVal database As String, ByVal sql As String, ByVal ParamArray parameters() As Object) As DataTable
        Using cn As New SqlConnection(ConnectionString(database))
            Dim cmd As New SqlCommand(sql, cn)
            ' Parameters are named by position, @p0, @p1 and so on. For example, Query(db, "select
            ' * from T where a=@p0", 5) binds 5 to @p0.
            For i As Integer = 0 To parameters.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, parameters(i))
            Next
            Dim dt As New DataTable
            cn.Open()
            dt.Load(cmd.ExecuteReader)
            Return dt
        End Using
    End Function

    Public Function Scalar(ByVal database As String, ByVal sql As String, ByVal ParamArray parameters() As Object) As Object
        Dim dt As DataTable = Query(database, sql, parameters)
        ' No rows gives Nothing, but a NULL first cell comes back as DBNull.Value.
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    Public Sub Execute(ByVal database As String, ByVal sql As String, ByVal ParamArray parameters() As Object)
        Using cn As New SqlConnection(ConnectionString(database))
            Dim cmd As New SqlCommand(sql, cn)
            For i As Integer = 0 To parameters.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, parameters(i))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Module
