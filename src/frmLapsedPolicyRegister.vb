''' <summary>
''' Declares frmLapsedPolicyRegister as a window based on Windows Forms Form.
''' </summary>
Public Class frmLapsedPolicyRegister
    Inherits System.Windows.Forms.Form
End Class
