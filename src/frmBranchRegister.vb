''' <summary>
''' A Windows Forms window whose declaration here adds nothing beyond Form.
''' </summary>
Public Class frmBranchRegister
    Inherits System.Windows.Forms.Form
End Class
