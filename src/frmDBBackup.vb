''' <summary>
''' Window class based on Windows Forms Form; no members in this declaration.
''' </summary>
Public Class frmDBBackup
    Inherits System.Windows.Forms.Form
End Class
