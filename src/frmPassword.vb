''' <summary>
''' Declares a window class that inherits from the Windows Forms Form type.
''' </summary>
Public Class frmPassword
    Inherits System.Windows.Forms.Form
End Class
