''' <summary>
''' Declares frmClientFamily as a window type based on Windows Forms Form.
''' </summary>
Public Class frmClientFamily
    Inherits System.Windows.Forms.Form
End Class
