''' <summary>
''' Declares the frmAgentCommReport window, deriving straight from the Windows Forms Form.
''' </summary>
Public Class frmAgentCommReport
    Inherits System.Windows.Forms.Form
End Class
