''' <summary>
''' Declares this window class, taking all its behaviour from Windows Forms' Form.
''' </summary>
Public Class frmPartPaymentRegister
    Inherits System.Windows.Forms.Form
End Class
