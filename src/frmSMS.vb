''' <summary>
''' Declares a window class whose only stated trait is inheriting Windows Forms' Form.
''' </summary>
Public Class frmSMS
    Inherits System.Windows.Forms.Form
End Class
