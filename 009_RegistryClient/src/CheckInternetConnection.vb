Imports System.Net.Sockets

''' <summary>
''' بررسی ارتباط با سرور ثبت پیش از فراخوانی سرویس آن: یک اتصال TCP به میزبان و درگاه نشانی سرویس.
''' </summary>
Public Class CheckInternetConnection

    Public Function IsConnected() As Boolean
        Try
            Dim url As New Uri(My.MySettings.Default.RGC_RegistryService_Service)
            Using client As New TcpClient
                Dim result As IAsyncResult = client.BeginConnect(url.Host, url.Port, Nothing, Nothing)
                If Not result.AsyncWaitHandle.WaitOne(3000) Then Return False
                client.EndConnect(result)
                Return True
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
