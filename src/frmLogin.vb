''' <summary>
''' A Windows Forms window type; this declaration only sets Form as base.
''' </summary>
Public Class frmLogin
    Inherits System.Windows.Forms.Form
End Class
