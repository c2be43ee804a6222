''' <summary>
''' When the form loads, it checks for an internet connection through clsCheckInternetConnection. If
''' connected, the embedded browser opens a fixed plan page. Otherwise it shows an error message and
''' does not navigate.
''' </summary>
Public Class frmViewNAV

    Private Sub frmViewNAV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objcheckconnection As New clsCheckInternetConnection
        Dim blnconnection As Boolean

        blnconnection = objcheckconnection.IsConnected()

        If blnconnection = False Then
            MessageBox.Show("Internet connection is not available. Please check the connection.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            WebBrowser1.Navigate("https://www.licindia.in/plannav/newplannav.htm")
        End If
    End Sub
End Class
