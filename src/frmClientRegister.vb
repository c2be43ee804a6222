''' <summary>
''' Declares the frmClientRegister window; this declaration only sets Form as base.
''' </summary>
Public Class frmClientRegister
    Inherits System.Windows.Forms.Form
End Class
