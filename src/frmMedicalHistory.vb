''' <summary>
''' Window class inheriting from Windows Forms Form; nothing else declared here.
''' </summary>
Public Class frmMedicalHistory
    Inherits System.Windows.Forms.Form
End Class
