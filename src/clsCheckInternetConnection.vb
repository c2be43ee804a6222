''' <summary>
''' Tells whether the internet answers, by looking up the host of the NAV page by name.
''' </summary>
Public Class clsCheckInternetConnection
    Public Function IsConnected() As Boolean
        Try
            Return System.Net.Dns.GetHostEntry("www.licindia.in").AddressList.Length > 0
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
