''' <summary>
''' Declares the frmCustomers window type, inheriting from Windows Forms Form.
''' </summary>
Public Class frmCustomers
    Inherits System.Windows.Forms.Form
End Class
