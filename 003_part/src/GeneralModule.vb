' Opens the shared connection DBEMP on first use of the module, loads two year/month pairs from
' MonthHgh (the row flagged Active and the row flagged InMonth) into private fields, and restores
' the saved font. The connection must be open before the two loaders run, because both query
' DBEMP. The IsNullText helpers turn text-box input into SQL fragments for statements built as
' strings. LeaveCmb uses the same connection to resolve a combo's typed code into a title, and
' keeps the resolved code in Tag so that unchanged text skips a repeat query.
Option Explicit On

Imports الماس.clsGeneralModule

Public Module GeneralModule
    ''' <summary>
    ''' These fields back the Year/Month properties and stay 0 until a loader sets them.
    ''' </summary>
    Private yearActive, monthActive As Integer
    Private yearIn, monthIn As Integer

    ''' <summary>
    ''' A module's constructor runs once, before any of its members is first used. SQL error 4060
    ''' (the payroll database cannot be opened) is shown as information, other SQL errors as errors.
    ''' </summary>
    Sub New()
        Try
            ' The connection string is set only while DBEMP is not open, so an already open
            ' connection is reused unchanged.
            If DBEMP.State <> ConnectionState.Open Then
                DBEMP.ConnectionString = ConnString & "FentedorEMP"
                DBEMP.Open()
            End If
            ' If opening fails, control jumps to a Catch, which skips both loaders and the font;
            ' the year/month values then stay 0 instead of taking the loaders' fallbacks.
            GetMonthYearActive()
            GetMonthYearIn()
            ' Values are read from registry section "2" under keys "0", "1" and "2", with defaults
            ' "Tahoma", size 9 and style 1 (FontStyle.Bold).
            My.Settings.xFont = New Font(GetSetting(ProgramRegEdit, "2", "0", "Tahoma").ToString, CType(GetSetting(ProgramRegEdit, "2", "1", "9"), Single), CType(GetSetting(ProgramRegEdit, "2", "2", "1"), FontStyle))
        Catch exp As SqlClient.SqlException
            If exp.Number = 4060 Then
                Class_Library.MessageBox.ShowMessage(exp.Message, Class_Library.MessageBox.MessageDlgType.Information)
            Else
                Class_Library.MessageBox.ShowMessage(exp.Message, Class_Library.MessageBox.MessageDlgType.Error)
            End If
        Catch exp As Exception
            ' Non-SQL failures, such as a stored size or style that cannot be converted, are shown
            ' as information.
            Class_Library.MessageBox.ShowMessage(exp.Message, Class_Library.MessageBox.MessageDlgType.Information)
        End Try
    End Sub

    Public Property SetFont() As Font
        Get
            Return My.Settings.xFont
        End Get
        Set(ByVal Value As Font)
            ' The setter builds a new Font from the given one instead of storing the caller's
            ' instance.
            My.Settings.xFont = New Font(Value, Value.Style)
        End Set
    End Property

    Public Sub GetMonthYearActive()
        Dim mycmd As New SqlClient.SqlCommand("Select [Year], [Month] From MonthHgh Where Active = 1", DBEMP)
        Dim dtrY As SqlClient.SqlDataReader = Nothing
        Try
            dtrY = mycmd.ExecuteReader
            ' The result of Read is not checked: with no matching row, dtrY(0) throws and the
            ' Catch sets 1400 and 0. With several matching rows, only the first is used.
            dtrY.Read()
            YearEmpActive = CType(dtrY(0), Integer)
            MonthEmpActive = CType(dtrY(1), Integer)
        Catch exp As Exception
            YearEmpActive = CType("1400", Integer)
            MonthEmpActive = CType("00", Integer)
        Finally
            ' Closing here frees the shared connection, which cannot run another command while a
            ' reader is open unless MARS is enabled.
            If dtrY IsNot Nothing Then dtrY.Close()
        End Try
    End Sub
    ''' <summary>
    ''' This mirrors GetMonthYearActive for the row flagged InMonth, with the same fallback of 1400
    ''' and 0.
    ''' </summary>
    Public Sub GetMonthYearIn()
        Dim mycmd As New SqlClient.SqlCommand("Select [Year], [Month] From MonthHgh Where InMonth = 1", DBEMP)
        Dim dtrY As SqlClient.SqlDataReader = Nothing
        Try
            dtrY = mycmd.ExecuteReader
            dtrY.Read()
            YearEmpIn = CType(dtrY(0), Integer)
            MonthEmpIn = CType(dtrY(1), Integer)
        Catch exp As Exception
            YearEmpIn = CType("1400", Integer)
            MonthEmpIn = CType("00", Integer)
        Finally
            If dtrY IsNot Nothing Then dtrY.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The return type is Object. An empty array gives Nothing, while a Nothing array makes the
    ''' MemoryStream constructor throw. The stream is left open, which Image.FromStream needs for
    ''' the life of the image.
    ''' </summary>
    Public Function SetPic(ByVal arrPicture() As Byte)
        Dim ms As New System.IO.MemoryStream(arrPicture)
        If ms.Length = 0 Then
            Return Nothing
        Else
            Return Image.FromStream(ms)
        End If
    End Function
    Public Property YearEmpActive() As Integer
        Get
            Return yearActive
        End Get
        Set(ByVal Value As Integer)
            yearActive = Value
        End Set
    End Property
    Public Property MonthEmpActive() As Integer
        Get
            Return monthActive
        End Get
        Set(ByVal Value As Integer)
            monthActive = Value
        End Set
    End Property
    Public Property YearEmpIn() As Integer
        Get
            Return yearIn
        End Get
        Set(ByVal Value As Integer)
            yearIn = Value
        End Set
    End Property
    Public Property MonthEmpIn() As Integer
        Get
            Return monthIn
        End Get
        Set(ByVal Value As Integer)
            monthIn = Value
        End Set
    End Property
    ''' <summary>
    ''' Blank or whitespace-only text becomes the bare literal null. Otherwise embedded quotes are
    ''' doubled, so O'Neil becomes 'O''Neil'.
    ''' </summary>
    Public Function IsNullText(ByVal str As String) As String
        If LTrim(str) = "" Then
            Return "null"
        Else
            Return "'" & str.Replace("'", "''") & "'"
        End If
    End Function
    ''' <summary>
    ''' The text is passed through unquoted, so the caller must supply something SQL reads as a
    ''' number.
    ''' </summary>
    Public Function IsNullTextInt(ByVal str As String) As String
        If LTrim(str) = "" Then
            Return "null"
        Else
            Return str
        End If
    End Function
    ''' <summary>
    ''' Unlike IsNullTextInt, blank input gives 0 instead of null.
    ''' </summary>
    Public Function IsNullTextZero(ByVal str As String) As String
        If LTrim(str) = "" Then
            Return "0"
        Else
            Return str
        End If
    End Function

    Public Function IsNullTextMoney(ByVal str As String) As String
        If LTrim(str) = "" Then
            Return "null"
        Else
            Return Class_Library.Functions.Money2Float(str)
        End If
    End Function
    ''' <summary>
    ''' The command must return columns named Title and Code. Both controls are late-bound Objects.
    ''' When the text still equals the Tag set by a previous lookup, no query runs.
    ''' </summary>
    Public Sub LeaveCmb(ByVal command As String, ByVal cmbName As Object, ByVal ttlName As Object)
        If cmbName.Text = "" Then
            cmbName.Tag = ""
            ttlName.Text = ""
        ElseIf cmbName.Text <> cmbName.Tag Then
            Dim cmdCombo As New SqlClient.SqlCommand(command, DBEMP)
            ' ExecuteReader sits outside the Try, so SQL errors reach the caller.
            Dim dtrCombo As SqlClient.SqlDataReader = cmdCombo.ExecuteReader
            Try
                ttlName.Text = ""
                cmbName.Tag = ""
                ' If no row comes back, reading the columns throws and the empty Catch leaves both
                ' the title and the Tag cleared.
                dtrCombo.Read()
                ttlName.Text = dtrCombo("Title")
                cmbName.Tag = dtrCombo("Code")
            Catch exp As Exception
            End Try
            dtrCombo.Close()
        End If
    End Sub
End Module
