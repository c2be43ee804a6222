''' <summary>
''' Declares this window as a class built on the Windows Forms Form.
''' </summary>
Public Class frmNewPlan
    Inherits System.Windows.Forms.Form
End Class
