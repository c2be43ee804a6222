''' <summary>
''' A Windows Forms window whose declaration here only names Form as base.
''' </summary>
Public Class frmDeposits
    Inherits System.Windows.Forms.Form
End Class
