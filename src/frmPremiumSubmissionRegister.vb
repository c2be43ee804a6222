''' <summary>
''' Declares a window class derived from Windows Forms' Form, adding nothing here.
''' </summary>
Public Class frmPremiumSubmissionRegister
    Inherits System.Windows.Forms.Form
End Class
