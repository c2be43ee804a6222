''' <summary>
''' Declares the frmEmail window, inheriting straight from Windows Forms Form.
''' </summary>
Public Class frmEmail
    Inherits System.Windows.Forms.Form
End Class
