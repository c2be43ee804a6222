''' <summary>
''' Declares the frmDoctorRegister window, based directly on Windows Forms Form.
''' </summary>
Public Class frmDoctorRegister
    Inherits System.Windows.Forms.Form
End Class
