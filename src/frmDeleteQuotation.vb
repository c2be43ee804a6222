''' <summary>
''' Declares frmDeleteQuotation as a window deriving from Windows Forms Form.
''' </summary>
Public Class frmDeleteQuotation
    Inherits System.Windows.Forms.Form
End Class
