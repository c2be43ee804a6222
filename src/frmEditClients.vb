''' <summary>
''' Declares frmEditClients as a window type deriving from Windows Forms Form.
''' </summary>
Public Class frmEditClients
    Inherits System.Windows.Forms.Form
End Class
