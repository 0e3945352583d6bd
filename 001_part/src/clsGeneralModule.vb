' Keeps the application-wide font in My.Settings, loading it once from stored settings and letting
' callers read or replace it.
Imports Class_Library
Imports System.Data.SqlClient
Imports الماس

Public Module clsGeneralModule

#Region "Properties"
    Public Property SetFont() As Font
        Get
            Return My.Settings.xFont
        End Get
        Set(ByVal Value As Font)
            My.Settings.xFont = New Font(Value, Value.Style)
        End Set
    End Property

#End Region

    Sub New()
        Try
            ' Runs once, before the module is first used; a missing key falls back to its default,
            ' and a value that fails conversion is shown in a message box, leaving xFont as it
            ' was.
            My.Settings.xFont = New Font(GetSetting(ProgramRegEdit, "2", "0", "Tahoma").ToString, _
            CType(GetSetting(ProgramRegEdit, "2", "1", "9"), Single), _
            CType(GetSetting(ProgramRegEdit, "2", "2", "1"), FontStyle))
        Catch ex As SqlException
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Information)
        Catch ex As Exception
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Information)
        End Try
    End Sub
End Module
