''' <summary>
''' Windows Forms window type; this declaration only names Form as its base.
''' </summary>
Public Class frmAbouto
    Inherits System.Windows.Forms.Form
End Class
