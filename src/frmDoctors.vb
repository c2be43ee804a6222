''' <summary>
''' Window type for the program, inheriting from Windows Forms Form only.
''' </summary>
Public Class frmDoctors
    Inherits System.Windows.Forms.Form
End Class
