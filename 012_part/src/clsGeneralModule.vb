' Loads the saved font once, the first time the module is used, keeps it in
' My.MySettings.Default.xFont behind SetFont, and attaches databases through AttachDB, which then
' reconnects DBYear to them.
Option Explicit On
Imports System.Data.SqlClient
Imports الماس

Public Module clsGeneralModule
    Public program_ID_ As String

    Sub New()
        Try
            ' Name, size and style come from section 2, keys 0 to 2, defaulting to tahoma, 9 and
            ' style 1 (Bold). A bad stored value throws and is shown as an error, leaving xFont
            ' unset.
            My.MySettings.Default.xFont = New Font(GetSetting(ProgramRegEdit, "2", "0", "tahoma").ToString, CSng(GetSetting(ProgramRegEdit, "2", "1", "9")), CType(GetSetting(ProgramRegEdit, "2", "2", "1"), FontStyle))
        Catch ex As Exception
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
        End Try
    End Sub

    Public Property SetFont() As Font
        Get
            Return My.MySettings.Default.xFont
        End Get
        Set(ByVal Value As Font)
            ' The setter stores a new Font built from Value, not the caller's own instance.
            My.MySettings.Default.xFont = New Font(Value, Value.Style)
        End Set
    End Property

    Public Function AttachDB(ByVal dbName As String) As Boolean
        Dim cmdVar As New SqlCommand("", DBBase)

        Try
            If DBBase.State = ConnectionState.Closed Then DBBase.Open()
            cmdVar.CommandText = "Exec sys_AttachDB @dbName"
            ' Nothing is sent as an empty string, so the parameter always has a value.
            cmdVar.Parameters.AddWithValue("@dbName", If(dbName, ""))
            cmdVar.ExecuteNonQuery()
            If DBYear.State <> ConnectionState.Closed Then DBYear.Close()
            DBYear.ConnectionString = ConnString + dbName
            System.Windows.Forms.Application.DoEvents()
            DBYear.Open()

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Module
