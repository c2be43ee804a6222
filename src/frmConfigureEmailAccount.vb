''' <summary>
''' Windows Forms window type, deriving from Form with no members declared here.
''' </summary>
Public Class frmConfigureEmailAccount
    Inherits System.Windows.Forms.Form
End Class
