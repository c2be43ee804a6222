''' <summary>
''' Declares a window class built on Form, with no members declared in it.
''' </summary>
Public Class frmRegister
    Inherits System.Windows.Forms.Form
End Class
