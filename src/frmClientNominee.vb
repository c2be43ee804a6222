''' <summary>
''' A window class for the program, inheriting directly from Windows Forms Form.
''' </summary>
Public Class frmClientNominee
    Inherits System.Windows.Forms.Form
End Class
