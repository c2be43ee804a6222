''' <summary>
''' A Windows Forms window; this declaration only names Form as its base.
''' </summary>
Public Class frmCoverPage
    Inherits System.Windows.Forms.Form
End Class
