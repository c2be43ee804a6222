''' <summary>
''' Declares a window class with the Windows Forms Form as its base type.
''' </summary>
Public Class frmReceivedPremiumRegister
    Inherits System.Windows.Forms.Form
End Class
